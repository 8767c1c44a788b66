''' <summary>
''' Edits a working list of the instalments in frmFinanceiroProposta and writes it back when
''' confirmed. On load it copies the com_parcelas_oficial rows for which nulo_zero of status is 0
''' into the local wtab table, numbering them from 1. The user can append an instalment or drop the
''' last one, and a label tracks the sum. Confirming removes those status-0 rows from the proposal
''' table and appends the edited list in their place, leaving rows with any other status as they
''' were.
''' </summary>
Public Class frmComissaoLivre
    ''' <summary>
    ''' Holds parcela, data and valor for this form only. Nothing in frmFinanceiroProposta changes
    ''' until confirmation.
    ''' </summary>
    Dim wtab As New DataTable("parcelas")

    Private Sub frmComissaoLivre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wtab.Columns.Add("parcela", GetType(Integer))
        wtab.Columns.Add("data", GetType(Date))
        wtab.Columns.Add("valor", GetType(Double))
        For Each wr As DataRow In frmFinanceiroProposta.DsetFinanceiroProposta.com_parcelas_oficial.Rows
            If nulo_zero(wr("status")) = 0 Then wtab.Rows.Add(New Object() {wtab.Rows.Count + 1, wr("data"), wr("valor")})
        Next
        GridControl1.DataSource = wtab
        atualiza_total()
    End Sub

    Function atualiza_total()
        Dim wn_total As Double = 0
        For Each wr As DataRow In wtab.Rows
            ' Null values are skipped, so a value cell left empty adds nothing to the total.
            If Not IsDBNull(wr("valor")) Then wn_total += wr("valor")
        Next
        lblTotal.Text = "Total das parcelas: " & Format(wn_total, "#,##0.00")
        Return True
    End Function

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        atualiza_total()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        Dim wd_data As Object = Today
        ' The default date is today. When the last row has a date, the new date is maisummes of
        ' that last date instead.
        If wtab.Rows.Count > 0 AndAlso Not IsDBNull(wtab.Rows(wtab.Rows.Count - 1)("data")) Then wd_data = maisummes(wtab.Rows(wtab.Rows.Count - 1)("data"))
        ' The number is the count plus one, so with three rows the new one is parcela 4. Its value
        ' starts at 0, so the total needs no refresh here.
        wtab.Rows.Add(New Object() {wtab.Rows.Count + 1, wd_data, 0})
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If wtab.Rows.Count = 0 Then Exit Sub
        ' Only the last row can be removed, which keeps the parcela numbers running from 1 without
        ' gaps.
        wtab.Rows.RemoveAt(wtab.Rows.Count - 1)
        atualiza_total()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        For Each wr As DataRow In wtab.Rows
            ' Every row needs a date and a value before anything in the proposal table is touched.
            If IsDBNull(wr("data")) Or IsDBNull(wr("valor")) Then
                mensagem("Informe a data e o valor de todas as parcelas.")
                Exit Sub
            End If
        Next
        With frmFinanceiroProposta.DsetFinanceiroProposta.com_parcelas_oficial
            ' Walks backwards so RemoveAt does not shift the indexes of rows not yet checked.
            For i = .Rows.Count - 1 To 0 Step -1
                If nulo_zero(.Rows(i)("status")) = 0 Then .Rows.RemoveAt(i)
            Next
            For Each wr As DataRow In wtab.Rows
                ' Each edited instalment becomes a new row at the end with status 0. The local
                ' parcela number is not copied.
                .Rows.Add()
                .Rows(.Rows.Count - 1)("data") = wr("data")
                .Rows(.Rows.Count - 1)("valor") = wr("valor")
                .Rows(.Rows.Count - 1)("status") = 0
            Next
        End With
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
