''' <summary>
''' Lists the payment forms held in the tipopagamento table in the dbgApoio grid, and lets the user
''' add, alter or delete them. ds holds the loaded rows. It is Public because
''' frmFormaPagamentoManutencao reads the selected row and the highest ordem from it. carrega_tab
''' reloads ds and then refills the grid, and each successful change path ends by calling it. Add
''' and alter pass the mode through wc_auxoperacao ("I" or "A"), and they learn of success through
''' wl_confirma, which the dialog sets True only after its SQL runs. Grid rows are added in table
''' order, so dbgApoio.CurrentRow.Index doubles as the index into ds.
''' </summary>
Public Class frmFormaPagamento
    Public ds As New DataSet

    Private Sub frmFormaPagamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' criar_tabela runs before the first load so that carrega_tab and carrega_grid, which look
        ' up ds.Tables("tipopagamento") by name, find the table.
        criar_tabela("tipopagamento", ds)
        carrega_tab()
        trava_grid(dbgApoio)
    End Sub

    Function carrega_tab()
        Try
            abrir_cn()
            carrega_tabela("tipopagamento", "tipopagamento", "ordem", ds)
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Returns True in every case, including after erro_comum, so callers cannot use the result
        ' to detect a failed load.
        Return True
    End Function

    Function carrega_grid()
        ' Clearing first means the grid ends with one row per table row, with grid row i mirroring
        ' table row i, which the alter and delete handlers rely on.
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For i As Integer = 0 To ds.Tables("tipopagamento").Rows.Count - 1
            With ds.Tables("tipopagamento").Rows(i)
                dbgApoio.Rows.Add()
                dbgApoio.Item("DESCRTIPO", i).Value = .Item("descrtipo")
                ' Any value other than "S", including a null column, shows as "NÃO".
                dbgApoio.Item("ICHEQUE", i).Value = IIf(.Item("icheque").ToString = "S", "SIM", "NÃO")
                dbgApoio.Item("ITERCEIROS", i).Value = IIf(.Item("iterceiros").ToString = "S", "SIM", "NÃO")
            End With
        Next
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        ' The dialog is modal, so the reload check runs only after it closes. wl_confirma is reset
        ' beforehand so that a cancelled or failed save skips the reload.
        frmFormaPagamentoManutencao.ShowDialog()
        If wl_confirma Then carrega_tab()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If ds.Tables("tipopagamento").Rows.Count = 0 Then Exit Sub
        ' The forms created with the payables tables (padrao S) are fixed.
        If ds.Tables("tipopagamento").Rows(dbgApoio.CurrentRow.Index)("padrao").ToString = "S" Then
            mensagem("Esta forma de pagamento é padrão do sistema. Não pode ser alterada.")
            Exit Sub
        End If
        wc_auxoperacao = "A"
        wl_confirma = False
        frmFormaPagamentoManutencao.ShowDialog()
        If wl_confirma Then carrega_tab()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If ds.Tables("tipopagamento").Rows.Count = 0 Then Exit Sub
        Dim wDrow As DataRow = ds.Tables("tipopagamento").Rows(dbgApoio.CurrentRow.Index)
        If wDrow("padrao").ToString = "S" Then
            mensagem("Esta forma de pagamento é padrão do sistema. Não pode ser excluída.")
            Exit Sub
        End If
        ' Deletion stops when verifica_utilizacao reports this chavetipopagto in use in
        ' pagpagar.codtipopagamento.
        If verifica_utilizacao("pagpagar", "codtipopagamento", wDrow("chavetipopagto")) Then
            mensagem("Forma de pagamento está sendo utilizada em pagamentos. Não pode ser excluída.")
            Exit Sub
        End If
        If MsgBox("Pode excluir a forma de pagamento " & Trim(wDrow("descrtipo").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from tipopagamento where chavetipopagto=@pchave"
        ' OleDb binds parameters by position, and this statement has a single integer key.
        cmd.Parameters.Add("pchave", OleDb.OleDbType.Integer).Value = wDrow("chavetipopagto")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The list is reloaded from the database instead of removing the row from ds, which
            ' keeps ds and the grid aligned index by index.
            carrega_tab()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp is set to this form's trimmed name before frmHelp is shown modeless.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
