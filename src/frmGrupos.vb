''' <summary>
''' Lists account groups from the grupoconta table, ordered by the ordem column, in the dbgApoio
''' grid, and lets the user add, edit, delete and reorder them. carrega_tab loads the rows into the
''' "grupos" table of ds, then carrega_grid copies them into the grid. Every change that goes
''' through reloads via carrega_tab, so grid row x always mirrors DataSet row x. The delete and move
''' handlers rely on that match. The maintenance dialog gets its mode through wc_auxoperacao and
''' reports success through wl_confirma.
''' </summary>
Public Class frmGrupos
    Public ds As New DataSet
    Private Sub frmGrupos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "grupos" table must exist in ds before carrega_tab fills it and carrega_grid reads
        ' it by name.
        criar_tabela("grupos", ds)
        carrega_tab()
        trava_grid(dbgApoio)
    End Sub
    Function carrega_tab()
        Try
            ' If loading fails, erro_comum runs and carrega_grid is skipped, so the grid keeps its
            ' previous rows.
            abrir_cn()
            carrega_tabela("grupos", "grupoconta", "ordem", ds)
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
    Function carrega_grid()
        ' Clearing first keeps reloads from appending duplicate rows.
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For x As Integer = 0 To ds.Tables("grupos").Rows.Count - 1
            dbgApoio.Rows.Add()
            dbgApoio.Item("NOME", x).Value = ds.Tables("grupos").Rows(x).Item("nomegrupo")
            dbgApoio.Item("ORDEM", x).Value = ds.Tables("grupos").Rows(x).Item("ordem")
            dbgApoio.Item("CHAVEGRUPO", x).Value = ds.Tables("grupos").Rows(x).Item("CHAVEGRUPO")
        Next
        Return True
    End Function
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub
    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        ' The flag is reset so that closing the dialog without confirming skips the reload.
        wl_confirma = FALSE
        frmGruposManutencao.ShowDialog()
        If wl_confirma Then
            carrega_tab()
        End If
    End Sub
    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' With no groups there is no selected row to edit.
        If ds.Tables("grupos").Rows.Count() = 0 Then
            Exit Sub
        End If
        wc_auxoperacao = "A"
        wl_confirma = FALSE
        frmGruposManutencao.ShowDialog()
        If wl_confirma Then
            carrega_tab()
        End If
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If ds.Tables("grupos").Rows.Count() = 0 Then
            Exit Sub
        End If
        Dim i As Integer
        Dim cmd As OleDb.OleDbCommand
        ' The grid row index is used directly as the DataSet row index, which holds because
        ' carrega_grid adds rows in the same order.
        i = ds.Tables("grupos").Rows(dbgApoio.CurrentRow.Index).Item("chavegrupo")
        ' A group referenced by accounts or by cabpagar entries cannot be deleted.
        If verifica_utilizacao("conta", "chavegrupo", i) Then
            mensagem("Grupo está sendo utilizado no cadastro de contas. Não pode ser excluído.")
            Exit Sub
        End If
        If verifica_utilizacao("cabpagar", "chavegrupo", i) Then
            mensagem("Grupo está sendo utilizado em lançamentos. Não pode ser excluído.")
            Exit Sub
        End If
        If MsgBox("Pode excluir o grupo " & Trim(ds.Tables("grupos").Rows(dbgApoio.CurrentRow.Index).Item("nomegrupo")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then
            Exit Sub
        End If
        cmd = New OleDb.OleDbCommand
        cmd.CommandText = "delete from grupoconta where chavegrupo=@pchavegrupo"
        cmd.Parameters.Add("pchavegrupo", OleDb.OleDbType.Integer)
        cmd.Parameters("pchavegrupo").Value = i
        cmd.Connection = cn
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            carrega_tab()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub
    Private Sub cmdCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCima.Click
        If move_para_cima(dbgApoio, "chavegrupo", "ordem", "grupoconta") = True Then
            carrega_tab()
            ' After the reload, selection moves to row wn_reg_move - 1, for example row 2 when
            ' wn_reg_move is 3.
            dbgApoio.CurrentCell = dbgApoio.Item(0, wn_reg_move - 1)
        End If
    End Sub
    Private Sub cmdBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click
        If move_para_baixo(dbgApoio, "chavegrupo", "ordem", "grupoconta") = True Then
            carrega_tab()
            ' This mirrors the up move: for example, row 4 is selected when wn_reg_move is 3.
            dbgApoio.CurrentCell = dbgApoio.Item(0, wn_reg_move + 1)
        End If
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's own name tells frmHelp which help to show.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
