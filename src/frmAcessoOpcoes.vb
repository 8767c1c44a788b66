Imports System.Data.OleDb

''' <summary>
''' Edits per-user option permissions. Options load into dbgOpcoes, choosing a user ticks the
''' options that user may use, and Gravar rewrites that user's acesso_usuarios rows. Row i of
''' dbgOpcoes always stands for row i of ds.Tables("opcoes"), so every loop here pairs them by
''' index.
''' </summary>
Public Class frmAcessoOpcoes
    ''' <summary>
    ''' Form-local tables "usuarios", "opcoes" and "acesso". Load creates them and fills them from
    ''' the database.
    ''' </summary>
    Dim ds As New DataSet

    ' Nas guias 1000, 1100 e 1200 um registro em acesso_usuarios bloqueia a opção (acesso_opcao).
    Function guia_bloqueio(ByVal wn_guia As Integer) As Boolean
        ' Example: guia_bloqueio(1100) is True and guia_bloqueio(1150) is False.
        Return wn_guia = 1000 Or wn_guia = 1100 Or wn_guia = 1200
    End Function

    Private Sub frmAcessoOpcoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("usuarios", ds)
        criar_tabela("opcoes", ds)
        criar_tabela("acesso", ds)
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' Users with tipousuario 1 are left out, so they never appear in the combo and their
        ' permissions are not edited here.
        cm.CommandText = "select codusuario,nomeusuario from usuarios where tipousuario<>1 order by nomeusuario"
        Dim cmo As New OleDbCommand
        cmo.Connection = cn
        ' The left join keeps options whose guide has no acesso_guias row. Their descrguia comes
        ' back empty, and the grid fill below handles that.
        cmo.CommandText = "select acesso_opcoes.chaveguia,acesso_opcoes.chaveopcao,acesso_opcoes.subguia,acesso_opcoes.descricao,acesso_guias.descricao as descrguia " & _
            "from acesso_opcoes left join acesso_guias on acesso_opcoes.chaveguia=acesso_guias.chaveguia order by acesso_opcoes.chaveguia,acesso_opcoes.subguia,acesso_opcoes.chaveopcao"
        Try
            Dim da As New OleDbDataAdapter(cm)
            da.Fill(ds.Tables("usuarios"))
            da = New OleDbDataAdapter(cmo)
            da.Fill(ds.Tables("opcoes"))
        Catch ex As Exception
            ' After a failed fill the method carries on, and the grid is built from whatever rows
            ' the opcoes table holds.
            erro_comum()
        End Try
        If dbgOpcoes.Rows.Count <> 0 Then dbgOpcoes.Rows.Clear()
        For i As Integer = 0 To ds.Tables("opcoes").Rows.Count - 1
            With ds.Tables("opcoes").Rows(i)
                dbgOpcoes.Rows.Add()
                ' Falls back to the numeric guide key when the guide has no description. For
                ' example, a guide 1300 with no acesso_guias row shows "1300".
                dbgOpcoes.Item("GUIA", i).Value = IIf(Trim(.Item("descrguia").ToString) = "", .Item("chaveguia").ToString, .Item("descrguia").ToString)
                dbgOpcoes.Item("SUBGUIA", i).Value = .Item("subguia").ToString
                dbgOpcoes.Item("DESCRICAO", i).Value = .Item("descricao").ToString
            End With
        Next
        preenche_combo(cmbUsuario, "usuarios", "nomeusuario", ds)
        If ds.Tables("usuarios").Rows.Count = 0 Then
            mensagem("Não há usuários cadastrados além dos administradores, que têm acesso a todas as opções.")
        End If
    End Sub

    Private Sub cmbUsuario_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUsuario.SelectedIndexChanged
        ' The index is -1 before any item is chosen or when the combo is cleared, and nothing is
        ' loaded then.
        If cmbUsuario.SelectedIndex < 0 Then Exit Sub
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select chaveguia,chaveopcao from acesso_usuarios where codusuario=@pcodusuario"
        cm.Parameters.Add("pcodusuario", OleDbType.Integer)
        ' The combo index is used directly as a row index of usuarios, so the combo must list
        ' users in that table's row order.
        cm.Parameters("pcodusuario").Value = ds.Tables("usuarios").Rows(cmbUsuario.SelectedIndex)("codusuario")
        ' Clears the previous user's rows so their permissions never mix with this user's.
        ds.Tables("acesso").Clear()
        Try
            Dim da As New OleDbDataAdapter(cm)
            da.Fill(ds.Tables("acesso"))
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        For i As Integer = 0 To ds.Tables("opcoes").Rows.Count - 1
            Dim wl_acha As Boolean = False
            With ds.Tables("opcoes").Rows(i)
                ' Scans every stored row for each option. A match needs both the guide key and the
                ' option key to be equal.
                For Each dr As DataRow In ds.Tables("acesso").Rows
                    If dr("chaveguia") = .Item("chaveguia") And dr("chaveopcao") = .Item("chaveopcao") Then wl_acha = True
                Next
                ' MARCA means the user may use the option. In a normal guide a stored row grants
                ' it (True Xor False = True). In guide 1000, 1100 or 1200 a stored row blocks it
                ' (True Xor True = False), and a missing row leaves it ticked.
                dbgOpcoes.Item("MARCA", i).Value = (wl_acha Xor guia_bloqueio(.Item("chaveguia")))
            End With
        Next
    End Sub

    Function marca_todas(ByVal wl_marca As Boolean)
        For i As Integer = 0 To dbgOpcoes.Rows.Count - 1
            dbgOpcoes.Item("MARCA", i).Value = wl_marca
        Next
        Return True
    End Function

    Private Sub cmdMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMarcar.Click
        marca_todas(True)
    End Sub

    Private Sub cmdDesmarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDesmarcar.Click
        marca_todas(False)
    End Sub

    Private Sub cmdGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGravar.Click
        If cmbUsuario.SelectedIndex < 0 Then
            mensagem("Selecione o Usuário.")
            Exit Sub
        End If
        ' Commits the checkbox being edited so the last click is included in what is saved.
        dbgOpcoes.EndEdit()
        Dim wn_codusuario As Integer = ds.Tables("usuarios").Rows(cmbUsuario.SelectedIndex)("codusuario")
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' Saving replaces the user's rows: all are deleted, then one row is inserted for each
        ' option that needs a stored row.
        cmd.CommandText = "delete from acesso_usuarios where codusuario=@pcodusuario"
        cmd.Parameters.Add("pcodusuario", OleDbType.Integer)
        cmd.Parameters("pcodusuario").Value = wn_codusuario
        Dim cmi As New OleDbCommand
        cmi.Connection = cn
        cmi.CommandText = "insert into acesso_usuarios (codusuario,chaveguia,chaveopcao) values (@pcodusuario,@pchaveguia,@pchaveopcao)"
        cmi.Parameters.Add("pcodusuario", OleDbType.Integer)
        cmi.Parameters.Add("pchaveguia", OleDbType.Integer)
        cmi.Parameters.Add("pchaveopcao", OleDbType.Integer)
        cmi.Parameters("pcodusuario").Value = wn_codusuario
        Dim tran As OleDbTransaction
        Try
            ' If the connection can't be opened, nothing has changed yet, so the method stops
            ' before starting a transaction.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        tran = cn.BeginTransaction
        cmd.Transaction = tran
        cmi.Transaction = tran
        Try
            cmd.ExecuteNonQuery()
            For i As Integer = 0 To ds.Tables("opcoes").Rows.Count - 1
                With ds.Tables("opcoes").Rows(i)
                    ' This is the inverse of the load rule. A ticked option in a normal guide
                    ' inserts a row (True Xor False). An unticked option in guide 1000 inserts a
                    ' row that blocks it (False Xor True). The other two cases store nothing.
                    If (dbgOpcoes.Item("MARCA", i).Value = True) Xor guia_bloqueio(.Item("chaveguia")) Then
                        cmi.Parameters("pchaveguia").Value = .Item("chaveguia")
                        cmi.Parameters("pchaveopcao").Value = .Item("chaveopcao")
                        cmi.ExecuteNonQuery()
                    End If
                End With
            Next
            tran.Commit()
            cn.Close()
            mensagem("Permissões gravadas.")
        Catch ex As Exception
            ' Rolling back also undoes the delete, so a failed save leaves the user's previous
            ' permissions in place.
            tran.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Hands this form's name to the help form through the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
