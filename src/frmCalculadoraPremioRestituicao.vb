''' <summary>
''' Back-calculates a net premium from a refunded commission amount and a commission percentage,
''' then writes both into frmFinanceiroProposta. Loading copies that form's worked percentage in and
''' clears the amount. Confirming checks both inputs, computes, pushes the results and commits the
''' binding source before disposing. Minus keys are blocked on both inputs.
''' </summary>
Public Class frmCalculadoraPremioRestituicao


    Private Sub frmCalculadoraPremioRestituicao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        calPercentualComissao.Value = frmFinanceiroProposta.calComissaoTrabalhada.Value

        calComissao.Value = 0

    End Sub

 
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        If calPercentualComissao.Value = 0 Then

            mensagem("Informe o percentual de comissão trabalhada.")

            Exit Sub

        End If

        If calComissao.Value = 0 Then

            mensagem("Informe o valor em reais de comissão restituída.")

            Exit Sub

        End If

        Dim vl_PremioLiquido As Decimal = 0

        ' Premium is commission over the rate as a fraction, e.g. 150 at 15% gives 150 / 0.15 =
        ' 1000; the zero checks above keep the divisor nonzero.
        vl_PremioLiquido = CDec(calComissao.Value / (calPercentualComissao.Value / 100))

        frmFinanceiroProposta.calPremioLiquido.Value = CDec(vl_PremioLiquido)

        frmFinanceiroProposta.calComissaoTrabalhada.Value = calPercentualComissao.Value

        ' Commits the pending edits so the bound proposal record keeps the new premium and
        ' percentage.
        frmFinanceiroProposta.PropostaBindingSource.EndEdit()

        Dispose()

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click

        Dispose()

    End Sub

    Private Sub calPercentualComissao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calPercentualComissao.KeyPress

        ' Swallowing the minus key stops a negative value from being typed.
        If e.KeyChar = CChar("-") Then

            e.Handled = True

        End If

    End Sub

    Private Sub calComissao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calComissao.KeyPress

        If e.KeyChar = CChar("-") Then

            e.Handled = True

        End If

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        ' The help form reads this shared name when it is shown.
        wc_formhelp = Trim(Me.Name)

        frmHelp.Show()

    End Sub
End Class
