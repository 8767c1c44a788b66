Imports System.Data.OleDb

''' <summary>
''' Lists the invoices of the proposal held in wn_auxchaveproposta, each with its installment count,
''' installment total and commission total, and lets the user add, edit or delete them. Add and edit
''' set wc_auxoperacao ("I" or "A") and wn_auxchavefatura, open frmFaturaDetalhe modally, then
''' reload the grid. Deletion is refused when any commission row has a nonzero status; otherwise the
''' invoice is removed from four tables in one transaction.
''' </summary>
Public Class frmFaturas

    Private Sub frmFaturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Adds the three columns the query computes. Checking one of them keeps a second Add from
        ' failing on a duplicate column name.
        If Not DsetFinanceiroProposta.faturas.Columns.Contains("qtdparcelas") Then
            DsetFinanceiroProposta.faturas.Columns.Add("qtdparcelas", GetType(Integer))
            DsetFinanceiroProposta.faturas.Columns.Add("valor", GetType(Double))
            DsetFinanceiroProposta.faturas.Columns.Add("comissao", GetType(Double))
        End If
        carrega_grid()
    End Sub

    Function carrega_grid()
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' For an invoice with no rows in seg_parcelas or com_parcelas, the count gives 0 but sum
        ' gives null, so valor and comissao can be empty.
        cm.CommandText = "select faturas.*," & _
            "(select count(*) from seg_parcelas where seg_parcelas.chavefatura=faturas.chavefatura) as qtdparcelas," & _
            "(select sum(valor) from seg_parcelas where seg_parcelas.chavefatura=faturas.chavefatura) as valor," & _
            "(select sum(valor) from com_parcelas where com_parcelas.chavefatura=faturas.chavefatura) as comissao " & _
            "from faturas where chaveproposta=@pchaveproposta order by dtlancamento,chavefatura"
        cm.Parameters.Add("pchaveproposta", OleDbType.Integer).Value = wn_auxchaveproposta
        ' Cleared before the fill so that only what the query returns now is shown, and a deleted
        ' invoice does not remain.
        DsetFinanceiroProposta.faturas.Clear()
        Try
            Dim adp As New OleDbDataAdapter(cm)
            adp.Fill(DsetFinanceiroProposta.faturas)
        Catch ex As Exception
            erro_comum()
        End Try
        ' Returns True even when the fill failed and the error was reported.
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wn_auxchavefatura = 0
        frmFaturaDetalhe.ShowDialog()
        carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click, GridControl1.DoubleClick
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wn_auxchavefatura = DsetFinanceiroProposta.faturas.Rows(wn_linhadev(Me.GridView1)).Item("chavefatura")
        frmFaturaDetalhe.ShowDialog()
        carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim wn_chavefatura As Integer = DsetFinanceiroProposta.faturas.Rows(wn_linhadev(Me.GridView1)).Item("chavefatura")
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select count(*) from com_parcelas where chavefatura=@pchavefatura and status<>0"
        cm.Parameters.Add("pchavefatura", OleDbType.Integer).Value = wn_chavefatura
        Dim tran As OleDbTransaction = Nothing
        Try
            abrir_cn()
            ' Any commission row with a status other than 0 blocks deletion before the user is
            ' even asked to confirm.
            If cm.ExecuteScalar() > 0 Then
                cn.Close()
                mensagem("Fatura possui comissões recebidas ou canceladas. Não pode ser excluída.")
                Exit Sub
            End If
            If MsgBox("Pode excluir a fatura de " & formatdate(DsetFinanceiroProposta.faturas.Rows(wn_linhadev(Me.GridView1)).Item("dtlancamento")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then
                cn.Close()
                Exit Sub
            End If
            ' The command is reused inside the transaction. Only its text changes, so
            ' @pchavefatura still holds the selected invoice key.
            tran = cn.BeginTransaction
            cm.Transaction = tran
            ' Child tables are emptied before faturas, and the header row is deleted last.
            For Each wc_tabela As String In New String() {"com_rateio", "com_parcelas", "seg_parcelas", "faturas"}
                cm.CommandText = "delete from " & wc_tabela & " where chavefatura=@pchavefatura"
                cm.ExecuteNonQuery()
            Next
            tran.Commit()
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            ' tran stays Nothing when the failure came before BeginTransaction, so a rollback is
            ' attempted only if a transaction was started.
            If tran IsNot Nothing Then tran.Rollback()
            cn.Close()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
