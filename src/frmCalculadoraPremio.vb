''' <summary>
''' Lets the user build a premium from the net premium taken from frmFinanceiroProposta, plus clause
''' and other premiums, less a percentage discount, and writes the result back to that form. Load
''' seeds the base value and zeroes the other three fields; confirming writes the result and closes,
''' cancelling closes without writing.
''' </summary>
Public Class frmCalculadoraPremio
    Private Sub frmCalculadoraPremio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        calPremioLiquido.Value = frmFinanceiroProposta.calPremioLiquido.Value

        calPremioClausulas.Value = 0
        calOutrosPremios.Value = 0
        calDescontoPremio.Value = 0
    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Disposing here leaves frmFinanceiroProposta unchanged.
        Me.Dispose()
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim premio As Decimal = 0
        ' Worked example: 1000 + 200 + 0 with discount 10 gives 1200 * (100 - 10) / 100 = 1080.
        premio = CDec(calPremioLiquido.Value) + CDec(calPremioClausulas.Value) + CDec(calOutrosPremios.Value)
        If premio < 0 Then
            mensagem("Valor dos prêmios não pode ser negativo.")
            Exit Sub
        End If

        ''Aplica desconto
        premio = premio * (100 - CDec(calDescontoPremio.Value)) / 100

        ' EndEdit commits the new value to the current record of the proposal's binding source.
        frmFinanceiroProposta.calPremioLiquido.Value = premio
        frmFinanceiroProposta.PropostaBindingSource.EndEdit()

        Me.Dispose()
    End Sub
    Private Sub calPremioLiquido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calPremioLiquido.KeyPress
        ' Swallowing the minus key stops a minus sign from being typed here; the other three
        ' fields do the same.
        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If
    End Sub
    Private Sub calPremioClausulas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calPremioClausulas.KeyPress
        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If
    End Sub
    Private Sub calOutrosPremios_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calOutrosPremios.KeyPress
        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If
    End Sub
    Private Sub calDescontoPremio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calDescontoPremio.KeyPress
        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Puts this form's name in the shared wc_formhelp before showing the help form.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
