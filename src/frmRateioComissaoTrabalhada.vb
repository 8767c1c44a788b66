''' <summary>
''' Lets the user edit how the worked commission set in frmFinanceiroProposta is split among the
''' com_rateio rows. Each share is shown in commission points instead of the stored percentage of
''' that commission. Confirm checks the values, converts them back into porcentagem and sets
''' wl_confirma; cancelling leaves com_rateio unchanged.
''' </summary>
Public Class frmRateioComissaoTrabalhada
    Dim wtab As New DataTable("rateio")
    Dim wn_comissaotrab As Double

    Private Sub frmRateioComissaoTrabalhada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The worked commission is read once on load, so later changes in frmFinanceiroProposta do
        ' not reach this form.
        wn_comissaotrab = frmFinanceiroProposta.calComissaoTrabalhada.Value
        lblComissao.Text = "Comissão trabalhada: " & Format(wn_comissaotrab, "0.00") & " %"
        wtab.Columns.Add("nome", GetType(String))
        wtab.Columns.Add("percentual", GetType(Double))
        For Each wr As DataRow In frmFinanceiroProposta.DsetFinanceiroProposta.com_rateio.Rows
            ' For example, a worked commission of 20 and a porcentagem of 25 show 5.00 points.
            wtab.Rows.Add(New Object() {wr("nome"), Math.Round(nulo_zero(wr("porcentagem")) * wn_comissaotrab / 100, 2)})
        Next
        GridControl1.DataSource = wtab
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim wn_soma As Double = 0
        For i = 1 To wtab.Rows.Count - 1
            If nulo_zero(wtab.Rows(i)("percentual")) < 0 Then
                mensagem("Percentual inválido.")
                Exit Sub
            End If
            wn_soma += nulo_zero(wtab.Rows(i)("percentual"))
        Next
        ' The points may add up to less than the worked commission, but never to more.
        If wn_soma > wn_comissaotrab Then
            mensagem("A soma dos percentuais não pode ser maior que a comissão trabalhada.")
            Exit Sub
        End If
        For i = 1 To wtab.Rows.Count - 1
            ' This reverses the load step: 5 points of 20 store 25 again.
            frmFinanceiroProposta.DsetFinanceiroProposta.com_rateio.Rows(i)("porcentagem") = nulo_zero(wtab.Rows(i)("percentual")) / wn_comissaotrab * 100
        Next
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Function nulo_zero(ByVal wo_obj As Object) As Double
        If IsDBNull(wo_obj) OrElse wo_obj Is Nothing Then Return 0
        Return CDbl(wo_obj)
    End Function

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
