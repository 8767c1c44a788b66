' Builds extra commission installment rows and appends them to the com_parcelas_extra table of
' frmFinanceiroProposta. On load, it fills the producer list and copies the planned date,
' installment count and withheld tax percentage from that proposal form. On confirm, it splits the
' commission on net premium plus AD evenly across the installments, spaced one month apart. It
' then closes itself. The producer combo is enabled only when the "other producer" option is
' chosen.
Imports DevExpress.XtraEditors

Public Class frmComissaoExtraBradesco

    Dim ds As DataSet = New DataSet

    Private Sub frmComissaoExtraBradesco_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        dteDataPrevista.Focus()
    End Sub
    Private Sub frmComissaoExtraBradesco_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DsetCadastro.produtores.Rows.Clear()
        Me.ProdutoresTableAdapter.Connection = cn
        Me.ProdutoresTableAdapter.Fill(Me.DsetCadastro.produtores)
        ' Assumes at least one producer row exists; the first one becomes the default selection.
        cmbProdutores.EditValue = DsetCadastro.produtores.Rows(0).Item("codprod")

        ' Falls back to today when the proposal form's date is not a valid date according to
        ' myisdate.
        If Not myisdate(frmFinanceiroProposta.dteDataPrevista.DateTime) Then
            dteDataPrevista.EditValue = Today
        Else
            dteDataPrevista.EditValue = frmFinanceiroProposta.dteDataPrevista.DateTime
        End If

        calPL.Value = 0
        calAD.Value = 0
        optMesmo.Checked = True
        ' Starts disabled to match optMesmo being checked; both CheckedChanged handlers keep it in
        ' sync afterwards.
        cmbProdutores.Enabled = False
        calComissao.Value = 30
        cmbParcelasCliente.Value = frmFinanceiroProposta.cmbParcelasCliente.Value
        ' Reads the withheld tax percentage from the first proposal row, so the proposal table
        ' must already be loaded.
        calImposto.Value = frmFinanceiroProposta.DsetPropostas.proposta.Rows(0).Item("impostoretido")

    End Sub
    Private Sub optMesmo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMesmo.CheckedChanged
        cmbProdutores.Enabled = Not optMesmo.Checked
    End Sub
    Private Sub optOutro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutro.CheckedChanged
        cmbProdutores.Enabled = optOutro.Checked
    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Only the net premium and commission percentage must be non-zero; AD may stay 0.
        If calPL.Value = 0 Then
            mensagem("Informe o valor do prêmio líquido para o lançamento.")
            calPL.Focus()
            Exit Sub
        End If
        If calComissao.Value = 0 Then
            mensagem("% de Comissão inválido.")
            calComissao.Focus()
            Exit Sub
        End If

        If MsgBox("Confirma Lançamento ?", vbYesNo, "Confirmar") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim rs As DataRow, nlinha, i As Integer
        Dim dia_data As Date
        Dim vlParcela As Single
        With frmFinanceiroProposta

            ' Example: PL 1000, AD 200, 30% commission and 3 installments give 1200 × 0.30 / 3 =
            ' 120 per installment.
            vlParcela = ((calPL.Value + calAD.Value) * (calComissao.Value / 100)) / CSng(cmbParcelasCliente.Value)

            For i = 1 To cmbParcelasCliente.Value
                frmFinanceiroProposta.DsetFinanceiroProposta.com_parcelas_extra.Rows.Add()
                ' The newly added row is the last one, so its index is Count - 1.
                nlinha = frmFinanceiroProposta.DsetFinanceiroProposta.com_parcelas_extra.Rows.Count - 1
                rs = frmFinanceiroProposta.DsetFinanceiroProposta.com_parcelas_extra.Rows(nlinha)

                rs("nparcela") = i
                ' The first installment uses the chosen date; each later one adds a month to the
                ' previous date. AddMonths clamps the day, so Jan 31 becomes Feb 28 (or 29), and
                ' then Mar 28.
                If i = 1 Then
                    rs("data") = dteDataPrevista.DateTime
                    dia_data = dteDataPrevista.DateTime
                Else
                    dia_data = dia_data.AddMonths(1)
                    rs("data") = dia_data
                End If
                rs("unb_vlbruto") = vlParcela
                ' Net value after withheld tax, e.g. 120 with 10% gives 108; the gross amount
                ' stays in unb_vlbruto.
                If calImposto.Value <> 0 Then
                    rs("valor") = vlParcela * (1 - (calImposto.Value / 100))
                Else
                    rs("valor") = vlParcela
                End If
                rs("refextra") = "RESIDENCIAL"

                ' Same split stores the label MESMO RATEIO, flag S and producer code 0; otherwise
                ' it stores the chosen producer's name and code.
                rs("unb_rateio") = IIf(optMesmo.Checked, "MESMO RATEIO", cmbProdutores.Text)
                rs("rateioigual") = IIf(optMesmo.Checked, "S", "N")
                rs("codprodextra") = IIf(optMesmo.Checked, 0, cmbProdutores.EditValue)
                rs("lancamentoca") = 0
                rs("status") = 0
                rs("unb_status") = "ABERTO"

            Next

        End With

        ' Rows are only added to the proposal form's in-memory dataset; nothing is saved from
        ' here.
        Me.Dispose()

    End Sub
    Private Sub calPL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calPL.KeyPress
        ' Swallows the minus key so the value cannot be typed as negative.
        If e.KeyChar = Convert.ToChar("-") Then e.Handled = True
    End Sub
    Private Sub calAD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calAD.KeyPress
        If e.KeyChar = Convert.ToChar("-") Then e.Handled = True
    End Sub
    Private Sub calComissao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calComissao.KeyPress
        If e.KeyChar = Convert.ToChar("-") Then e.Handled = True
    End Sub
    Private Sub calImposto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calImposto.KeyPress
        If e.KeyChar = Convert.ToChar("-") Then e.Handled = True
    End Sub
    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
