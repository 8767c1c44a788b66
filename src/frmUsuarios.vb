Imports System.Data.OleDb

Public Class frmUsuarios
    ''' <summary>
    ''' ds holds the usuarios table. Grid rows are copied from it in the same order, so a grid row
    ''' index is also the table row index.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table must exist in ds before carrega_tab fills it.
        criar_tabela("usuarios", ds)
        carrega_tab()
        trava_grid(dbgApoio)
    End Sub

    Function carrega_tab()
        Try
            carrega_tabela("usuarios", "usuarios", "nomeusuario", ds)
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Function carrega_grid()
        ' The grid is cleared and refilled by hand from ds on every reload, so it never shows rows
        ' left over from an earlier load.
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For i As Integer = 0 To ds.Tables("usuarios").Rows.Count - 1
            With ds.Tables("usuarios").Rows(i)
                dbgApoio.Rows.Add()
                dbgApoio.Item("CODIGO", i).Value = .Item("codusuario")
                dbgApoio.Item("NOME", i).Value = .Item("nomeusuario")
                ' Val reads the tipousuario text, and blank or DBNull text becomes 0 instead of
                ' raising an error.
                dbgApoio.Item("TIPO", i).Value = descricao_tipousuario(Val(.Item("tipousuario").ToString))
            End With
        Next
        Return True
    End Function

    Function descricao_tipousuario(ByVal wn_tipo As Integer) As String
        ' 1 always maps to ADMINISTRADOR. The enumTipoPerfil.Produtor value maps to PRODUTOR, and
        ' any other value maps to USUÁRIO.
        Select Case wn_tipo
            Case 1
                Return "ADMINISTRADOR"
            Case enumTipoPerfil.Produtor
                Return "PRODUTOR"
            Case Else
                Return "USUÁRIO"
        End Select
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        frmManutencaoUsuarios.ShowDialog()
        If wl_confirma Then carrega_tab()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If ds.Tables("usuarios").Rows.Count = 0 OrElse dbgApoio.CurrentRow Is Nothing Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmManutencaoUsuarios.ShowDialog()
        If wl_confirma Then carrega_tab()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If ds.Tables("usuarios").Rows.Count = 0 OrElse dbgApoio.CurrentRow Is Nothing Then Exit Sub
        Dim wDrow As DataRow = ds.Tables("usuarios").Rows(dbgApoio.CurrentRow.Index)
        ' The logged-in user can never be deleted from this form.
        If wDrow("codusuario") = stUsuario.CODUSUARIO Then
            mensagem("O usuário em uso não pode ser excluído.")
            Exit Sub
        End If
        ' Administrators are counted across all loaded rows. With two the delete goes on; with
        ' one, the row being deleted is the last, and the delete stops.
        If Val(wDrow("tipousuario").ToString) = 1 Then
            Dim wn_adm As Integer = 0
            For Each dr As DataRow In ds.Tables("usuarios").Rows
                If Val(dr("tipousuario").ToString) = 1 Then wn_adm += 1
            Next
            If wn_adm = 1 Then
                mensagem("Último administrador não pode ser excluído.")
                Exit Sub
            End If
        End If
        If MsgBox("Pode excluir o usuário " & Trim(wDrow("nomeusuario").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' One parameter serves both deletes, which run in turn on the same command.
        cm.Parameters.Add("pcodusuario", OleDbType.Integer)
        cm.Parameters("pcodusuario").Value = wDrow("codusuario")
        Try
            abrir_cn()
            ' Access rows are removed before the user row, so the user is deleted only after its
            ' acesso_usuarios entries are gone.
            cm.CommandText = "delete from acesso_usuarios where codusuario=@pcodusuario"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from usuarios where codusuario=@pcodusuario"
            cm.ExecuteNonQuery()
            cn.Close()
            carrega_tab()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub dbgApoio_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbgApoio.CellDoubleClick
        ' A double-click on a data row acts as Alterar. Header clicks have RowIndex -1 and are
        ' ignored.
        If e.RowIndex >= 0 Then cmdAlterar.PerformClick()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
