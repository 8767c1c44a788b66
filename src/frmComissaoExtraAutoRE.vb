' Lets the user add or edit one extra commission installment in the com_parcelas_extra table of
' frmFinanceiroProposta's dataset. On load it fills the producers and the preconfigured extras,
' then, when wc_auxoperacao is "A", copies the grid's selected row into the controls. The option
' handlers switch between free text and a preconfigured extra, and between the same split and one
' chosen producer. Any change to the gross value recalculates the net value from the proposal's
' withheld-tax percentage. Confirm validates the inputs, writes a new row for "I" or overwrites
' the selected row otherwise, and then disposes the form.
Imports DevExpress.XtraEditors

Public Class frmComissaoExtraAutoRE

    Private Sub frmComissaoExtraAutoRE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'listo os produtores
        DsetCadastro.produtores.Rows.Clear()
        Me.ProdutoresTableAdapter.Connection = cn
        Me.ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
        ' Defaults to the first producer, so the producers table is assumed to have at least one
        ' row.
        cmbProdutores.EditValue = DsetCadastro.produtores.Rows(0).Item("codprod")

        'listo os lançamentos extras de acordo com a seguradora
        With frmFinanceiroProposta
            DsetCadastro.seguradorasextra.Rows.Clear()
            Me.SeguradorasextraTableAdapter.Connection = cn
            ' Extras are filtered by the ramo and seguradora in the first rows of
            ' frmFinanceiroProposta's dataset.
            Me.SeguradorasextraTableAdapter.Fill(DsetCadastro.seguradorasextra, CInt(.DsetCadastro.ramos.Rows(0).Item("codramo")), CInt(.DsetCadastro.seguradoras.Rows(0).Item("codseg")))
            If DsetCadastro.seguradorasextra.Rows.Count <> 0 Then cmbExtra.EditValue = DsetCadastro.seguradorasextra.Rows(0).Item("chave")
        End With

        optLivre.Checked = True
        ' Falls back to today when the proposal's commission date is null or myisdate rejects it.
        If IsDBNull(frmFinanceiroProposta.DsetPropostas.proposta.Rows(0).Item("dtparccomissao")) OrElse Not myisdate(CStr(frmFinanceiroProposta.DsetPropostas.proposta.Rows(0).Item("dtparccomissao"))) Then
            dteDataPrevista.EditValue = Today
        Else
            dteDataPrevista.EditValue = frmFinanceiroProposta.DsetPropostas.proposta.Rows(0).Item("dtparccomissao")
        End If
        calBruto.Value = 0
        calLiquido.Value = 0

        ' Checking these fires their CheckedChanged handlers, which set whether cmbProdutores is
        ' enabled and whether txtLivre is visible.
        optMesmo.Checked = True
        optLivre.Checked = True

        If wc_auxoperacao = "A" Then
            ' wn_linhadev gives the index of the row selected in GridView3, which is the row being
            ' edited.
            With frmFinanceiroProposta.DsetFinanceiroProposta.com_parcelas_extra.Rows(wn_linhadev(frmFinanceiroProposta.GridView3))
                cmbParcela.Value = .Item("nparcela")
                dteDataPrevista.EditValue = .Item("data")
                calBruto.EditValue = .Item("unb_vlbruto")
                calLiquido.EditValue = .Item("valor")
                optLivre.Checked = True
                txtLivre.Visible = True
                txtLivre.Text = .Item("refextra")
                cmbExtra.Visible = False
                ' "S" means the proposal's existing split applies, so no producer is chosen; any
                ' other value restores the saved producer.
                If .Item("rateioigual") = "S" Then
                    optMesmo.Checked = True
                    cmbProdutores.Enabled = False
                Else
                    optOutro.Checked = True
                    cmbProdutores.Enabled = True
                    cmbProdutores.EditValue = .Item("codprodextra")
                End If
            End With
        End If

        'caso não existam lançamentos pré-configurados, o formato livre é obrigatório
        If DsetCadastro.seguradorasextra.Rows.Count = 0 Then
            optLivre.Checked = True
            optConfigurado.Enabled = False
        Else
            optConfigurado.Enabled = True
        End If

    End Sub

    Private Sub optLivre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLivre.CheckedChanged

        txtLivre.Visible = optLivre.Checked

    End Sub

    Private Sub optConfigurado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optConfigurado.CheckedChanged

        cmbExtra.Visible = optConfigurado.Checked

        If optConfigurado.Checked Then
            ' cmbExtra.ItemIndex is used directly as the row index into seguradorasextra, so the
            ' combo's order must match the table's. Setting calBruto also triggers
            ' calBruto_EditValueChanged, which refreshes the net value.
            calBruto.Value = DsetCadastro.seguradorasextra.Rows(cmbExtra.ItemIndex).Item("vlextra")
        End If

    End Sub

    Private Sub calBruto_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles calBruto.EditValueChanged
        'coloco conforme o percentual de imposto retido
        With frmFinanceiroProposta
            If .DsetPropostas.proposta.Rows(0).Item("impostoretido") <> 0 Then
                ' The net value is the gross value less the percentage, e.g. gross 200 with
                ' impostoretido 10 gives 200 * (1 - 10/100) = 180.
                calLiquido.Value = calBruto.Value * (1 - (.DsetPropostas.proposta.Rows(0).Item("impostoretido") / 100))
            Else
                calLiquido.Value = calBruto.Value
            End If
        End With
    End Sub

    Private Sub optMesmo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMesmo.CheckedChanged

        cmbProdutores.Enabled = Not optMesmo.Checked

    End Sub

    Private Sub optOutro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutro.CheckedChanged

        cmbProdutores.Enabled = optOutro.Checked

    End Sub

    Private Sub cmbExtra_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExtra.EditValueChanged

        If optConfigurado.Checked Then
            ' The preset amount is copied only in configured mode, so free-text entries keep the
            ' gross value the user typed.
            calBruto.Value = DsetCadastro.seguradorasextra.Rows(cmbExtra.ItemIndex).Item("vlextra")
        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click

        ' Closes without writing anything back to frmFinanceiroProposta.
        Me.Dispose()

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' The checks run in order, and the first one that fails shows a message, focuses its field
        ' and stops.
        If dteDataPrevista.EditValue = Nothing Then
            mensagem("Informe a data prevista para receber a comissão.")
            dteDataPrevista.Focus()
            Exit Sub
        End If

        If optLivre.Checked Then
            If txtLivre.Text = "" Then
                mensagem("Informe a descrição do lançamento.")
                txtLivre.Focus()
                Exit Sub
            End If
        End If

        If calBruto.Value = 0 Then
            mensagem("Informe o valor bruto para o lançamento.")
            calBruto.Focus()
            Exit Sub
        End If

        If calLiquido.Value = 0 Then
            mensagem("Informe o valor líquido para o lançamento.")
            calLiquido.Focus()
            Exit Sub
        End If

        Dim li As Integer

        With frmFinanceiroProposta

            ' "I" appends an empty row and uses the last index. Any other operation overwrites the
            ' row selected in the grid.
            If wc_auxoperacao = "I" Then
                .DsetFinanceiroProposta.com_parcelas_extra.Rows.Add()
                li = .DsetFinanceiroProposta.com_parcelas_extra.Rows.Count - 1
            Else
                li = wn_linhadev(.GridView3)
            End If

            With .DsetFinanceiroProposta.com_parcelas_extra.Rows(li)

                .Item("nparcela") = cmbParcela.Value
                .Item("data") = dteDataPrevista.DateTime
                .Item("unb_vlbruto") = calBruto.Value
                .Item("valor") = calLiquido.Value
                ' The description comes from the free text or from the displayed text of the
                ' chosen extra.
                .Item("refextra") = IIf(optLivre.Checked, txtLivre.Text, cmbExtra.Text)
                .Item("unb_rateio") = IIf(optMesmo.Checked, "MESMO RATEIO", cmbProdutores.Text)
                .Item("rateioigual") = IIf(optMesmo.Checked, "S", "N")
                ' Producer code 0 marks the same split. Otherwise the selected producer's codprod
                ' is stored.
                .Item("codprodextra") = IIf(optMesmo.Checked, 0, cmbProdutores.EditValue)
                ' Both inserts and edits leave the row open, with status 0, "ABERTO" and no
                ' lancamentoca.
                .Item("lancamentoca") = 0
                .Item("status") = 0
                .Item("unb_status") = "ABERTO"

            End With

        End With

        Me.Dispose()


    End Sub

    Private Sub calBruto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calBruto.KeyPress
    End Sub

    Private Sub calLiquido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calLiquido.KeyPress
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Stores this form's name in wc_formhelp before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub


End Class
