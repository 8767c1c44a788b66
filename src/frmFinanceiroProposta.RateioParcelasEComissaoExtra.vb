' Splits the proposal's worked commission among producers, sets the client and commission
' installment controls for the chosen movement type, and handles extra commission entries.
' Changing the movement type may fill proposal defaults from the first insurer commission row and
' then rebuild the split through rateio_produtor. That routine calls atualiza_percentual_rateio,
' which then calls atualiza_valor_rateio, so percentages are settled before money values. Dialogs
' and this form share module-level flags such as wl_confirma, wc_nomeform and wc_auxoperacao,
' which are set before each dialog opens.
Imports System.Windows.Forms
Imports System.Math

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form


#Region "RATEIO"

    Private Sub cmdExcluiProdutorRateio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluiProdutorRateio.Click
        ' At least one split row is kept, because the percentage and value routines read Rows(0).
        ' After a removal, the freed percentage goes back to whichever row is now first.
        If DsetFinanceiroProposta.com_rateio.Rows.Count > 1 Then
            DsetFinanceiroProposta.com_rateio.Rows.Remove(DsetFinanceiroProposta.com_rateio.Rows(wn_linhadev(GridView1)))
            atualiza_percentual_rateio()
        End If
    End Sub

    Private Sub cmdRateio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRateio.Click
        ' A worked commission of zero blocks the split dialog entirely.
        If calComissaoTrabalhada.Value = 0 Then
            mensagem("Informe a comissão trabalhada.")
        Else
            ' wl_confirma is cleared first, so the split is recalculated only when the flag is
            ' true after the dialog closes.
            wl_confirma = False
            wc_nomeform = Me.Name
            frmRateioComissaoTrabalhada.ShowDialog()

            If wl_confirma = True Then atualiza_percentual_rateio()
        End If
    End Sub

    Private Sub cmdPremioLiquido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPremioLiquido.Click
        ' Movement type 1 opens the premium calculator, and every other type opens the restitution
        ' calculator.
        If cmbTipoMovimento.EditValue = 1 Then
            frmCalculadoraPremio.ShowDialog()
        Else
            frmCalculadoraPremioRestituicao.ShowDialog()
        End If
    End Sub


#End Region

#Region "GERA PARCELAS E RATEIO"

    ' Esta rotina gera as parcelas de clientes, gera o rateio para o produtor e valores da comissão consultor
    Private Sub cmbTipoMovimento_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoMovimento.EditValueChanged

        ' Both controls are re-enabled first, so each change starts unlocked and only the branches
        ' below lock them again.
        cmbParcelasCliente.Enabled = True
        cmbQtdParcelasComissao.Enabled = True

        ' Types 3, 4 and 5 force a single client installment and hide its panel. Only type 5 also
        ' shows the commission section, with one locked commission installment.
        If cmbTipoMovimento.EditValue = 3 Or cmbTipoMovimento.EditValue = 4 Or cmbTipoMovimento.EditValue = 5 Then
            cmbParcelasCliente.Enabled = False
            cmbParcelasCliente.Value = 1
            pnlParcelasCliente.Visible = False

            If cmbTipoMovimento.EditValue = 5 Then
                SplitComissao.Visible = True
                pnlComissaoExtra.Visible = True
                GridControl3.Visible = True

                cmbQtdParcelasComissao.Value = 1
                cmbQtdParcelasComissao.Enabled = False

                ' Defaults are written only when the split is empty and wl_primeira is false, so
                ' an existing split is never overwritten. The commission installment date is set
                ' to seven days from today.
                If DsetFinanceiroProposta.com_rateio.Rows.Count = 0 And wl_primeira = False Then
                    If DsetCadastro.seguradorascomissao.Rows.Count <> 0 Then
                        DsetPropostas.proposta.Rows(0)("ca") = DsetCadastro.seguradorascomissao.Rows(0)("ca")
                        DsetPropostas.proposta.Rows(0)("dtparccomissao") = Today.AddDays(7)

                        ' For type 5, the discount and worked commission come from the stored wn_
                        ' values unless wl_comissaocancelamento is set.
                        If wl_comissaocancelamento = False Then
                            DsetPropostas.proposta.Rows(0)("desccorretor") = wn_desccorretor
                            DsetPropostas.proposta.Rows(0)("comissaotrab") = wn_comissaotrab
                        End If

                        DsetPropostas.proposta.Rows(0)("impostoretido") = DsetCadastro.seguradorascomissao.Rows(0)("percentualiss")
                    End If

                    rateio_produtor()
                End If
            Else
                ' Types 3 and 4 hide the commission section and leave the split untouched.
                SplitComissao.Visible = False
                pnlComissaoExtra.Visible = False
                GridControl3.Visible = False
            End If
        Else
            ' Type 2 locks both installment counts at 1 and restores the stored discount and
            ' worked commission except on the first pass.
            If cmbTipoMovimento.EditValue = 2 Then
                cmbParcelasCliente.Enabled = False
                cmbParcelasCliente.Value = 1


                cmbQtdParcelasComissao.Value = 1
                cmbQtdParcelasComissao.Enabled = False

                If wl_primeira = False Then
                    DsetPropostas.proposta.Rows(0)("desccorretor") = wn_desccorretor
                    DsetPropostas.proposta.Rows(0)("comissaotrab") = wn_comissaotrab
                End If
            End If

            pnlParcelasCliente.Visible = True
            SplitComissao.Visible = True
            pnlComissaoExtra.Visible = True
            GridControl3.Visible = True

            If DsetFinanceiroProposta.com_rateio.Rows.Count = 0 And wl_primeira = False Then
                If DsetCadastro.seguradorascomissao.Rows.Count <> 0 Then
                    DsetPropostas.proposta.Rows(0)("ca") = DsetCadastro.seguradorascomissao.Rows(0)("ca")
                    DsetPropostas.proposta.Rows(0)("dtparccomissao") = Today.AddDays(7)

                    ' Types other than 2 take the worked commission from the insurer's pcomissao,
                    ' while type 2 keeps the values restored above.
                    If wl_comissaocancelamento = False And cmbTipoMovimento.EditValue <> 2 Then
                        DsetPropostas.proposta.Rows(0)("comissaotrab") = DsetCadastro.seguradorascomissao.Rows(0)("pcomissao")
                    End If

                    DsetPropostas.proposta.Rows(0)("impostoretido") = DsetCadastro.seguradorascomissao.Rows(0)("percentualiss")
                End If


                ' Any type other than 1 zeroes ca and impostoretido, even when the insurer
                ' defaults were just copied in.
                If cmbTipoMovimento.EditValue <> 1 Then
                    DsetPropostas.proposta.Rows(0)("ca") = 0
                    DsetPropostas.proposta.Rows(0)("impostoretido") = 0
                End If


                ' Rotina que gera o rateio de produtor  
                rateio_produtor()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the split from the producers loaded for the proposal's codprod, each starting with
    ''' value 0. AcceptChanges marks the new rows as unchanged before the recalculation runs. The
    ''' function always returns True.
    ''' </summary>
    Function rateio_produtor()

        DsetFinanceiroProposta.com_rateio.Rows.Clear()
        DsetCadastro.produtores.Rows.Clear()

        ProdutoresTableAdapter.Fill_ProdutorRateio(DsetCadastro.produtores, DsetPropostas.proposta.Rows(0)("codprod"))

        For n As Integer = 0 To DsetCadastro.produtores.Rows.Count - 1
            With DsetCadastro.produtores.Rows(n)
                DsetFinanceiroProposta.com_rateio.Rows.Add()
                ' Indexing by n works because the table was cleared, so each added row lands at
                ' position n.
                DsetFinanceiroProposta.com_rateio.Rows(n)("codprod") = .Item("codprod")
                DsetFinanceiroProposta.com_rateio.Rows(n)("nome") = .Item("nome")
                DsetFinanceiroProposta.com_rateio.Rows(n)("porcentagem") = .Item("porcentagem")
                DsetFinanceiroProposta.com_rateio.Rows(n)("valor") = 0
            End With
        Next


        ' atua_percentual_rateio, atualiza_valor_rateio
        DsetFinanceiroProposta.com_rateio.AcceptChanges()
        atualiza_percentual_rateio()

        Return True
    End Function

    ''' <summary>
    ''' The first row receives 100 minus the sum of all other rows. For example, others of 30 and 20
    ''' leave 50 for row 0. Both branches give the same result when the others sum to zero.
    ''' </summary>
    Function atualiza_percentual_rateio()
        ' Esta rotina atualiza os percentuais de comissão para o primeiro produtor
        Dim wn_soma As Single = 0

        For n As Byte = 0 To DsetFinanceiroProposta.com_rateio.Rows.Count - 1
            If n > 0 Then wn_soma += DsetFinanceiroProposta.com_rateio.Rows(n)("porcentagem")
        Next

        If wn_soma <> 0 Then
            DsetFinanceiroProposta.com_rateio.Rows(0)("porcentagem") = 100 - wn_soma
        Else
            DsetFinanceiroProposta.com_rateio.Rows(0)("porcentagem") = 100
        End If

        ' Rotina que atualiza o valor de comissão do rateio em p/ produtor
        atualiza_valor_rateio()

        Return True
    End Function
    ''' <summary>
    ''' Computes the commission from the net premium (plus the adicional unless
    ''' verifica_se_paga_adicional returns "N"), deducts the retained tax, and spreads the result by
    ''' percentage. Example: premium 1000 at 15% gives 150, and 5% tax leaves 142.5. Shares of
    ''' 33.33/33.33/33.34 round to 47.50/47.50/47.51, and the last row is then corrected to 47.50.
    ''' </summary>
    Function atualiza_valor_rateio()
        '   Esta rotina atualiza os valores de comissão para o primeiro produtor
        '   ao alterar o percentual de comissão
        Dim wn_valor, wn_comissao, wn_resto, wn_ValorTotalComissao As Single

        ' An empty split returns False before the proposal row is read.
        If DsetFinanceiroProposta.com_rateio.Rows.Count = 0 Then Return False

        wn_comissao = 0


        ' Pending edits in the bound controls are committed so the premium and percentage fields
        ' read below are current.
        PropostaBindingSource.EndEdit()

        With DsetPropostas.proposta.Rows(0)

            ' Se tiver seleciona Não no áudio
            If verifica_se_paga_adicional() = "N" Then
                ' Só usa o prêmio líquido. Para calcular a comissão trabalhada.
                wn_comissao = (.Item("premioliquido") * .Item("comissaotrab")) / 100
            Else
                ' Usa o prêmio líquido + o adicional para calcular a comissão trabalhada.
                wn_comissao = ((.Item("premioliquido") + .Item("adicional")) * .Item("comissaotrab")) / 100
            End If

            ' 27/01/2009
            ' Subtratir o percentual de iss retido ao final depois de calcular a comissão trabalhada

            If .Item("impostoretido") <> Nothing Then

                ' A rate of 100 or more leaves the commission undeducted.
                If .Item("impostoretido") < 100 Then
                    wn_comissao = wn_comissao * (1 - .Item("impostoretido") / 100)
                End If
            End If

        End With

        For n As Integer = 0 To DsetFinanceiroProposta.com_rateio.Rows.Count - 1
            With DsetFinanceiroProposta.com_rateio.Rows(n)
                wn_valor = Round((wn_comissao * .Item("porcentagem")) / 100, 2)

                .Item("valor") = wn_valor
                wn_ValorTotalComissao += wn_valor
            End With
        Next

        ' This remainder is the difference left by rounding each row to two decimals.
        wn_resto = Round(wn_comissao - wn_ValorTotalComissao, 2)

        If wn_resto <> 0 Then
            ' The remainder goes to the last row so the row values add up to the rounded
            ' commission.
            With DsetFinanceiroProposta.com_rateio.Rows(DsetFinanceiroProposta.com_rateio.Rows.Count - 1)

                .Item("valor") = Round(.Item("valor") + wn_resto, 2)
            End With
        End If

        Return True
    End Function

#End Region

#Region "COMISSÃO EXTRA"


    Private Sub cmdExtraBradesco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExtraBradesco.Click
        frmComissaoExtraBradesco.ShowDialog()
    End Sub

    Private Sub cmdIncluirExtra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirExtra.Click
        ' The shared operation flag is set to "I" here and to "A" in the alter handler before the
        ' same dialog opens.
        wc_auxoperacao = "I"
        frmComissaoExtraAutoRE.ShowDialog()
    End Sub

    Private Sub cmdAlterarExtra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarExtra.Click
        ' An empty grid is ignored, since the row lookup needs a selected row.
        If GridView3.RowCount = 0 Then Exit Sub

        ' Only entries whose status is 0 can be altered or deleted.
        If DsetFinanceiroProposta.com_parcelas_extra.Rows(wn_linhadev(GridView3))("status") <> 0 Then
            mensagem("Este lançamento já foi recebido/cancelado. Não pode ser alterado.")
            Exit Sub
        End If

        wc_auxoperacao = "A"
        frmComissaoExtraAutoRE.ShowDialog()

    End Sub

    Private Sub cmdExcluirExtra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirExtra.Click
        If GridView3.RowCount = 0 Then Exit Sub

        If DsetFinanceiroProposta.com_parcelas_extra.Rows(wn_linhadev(GridView3))("status") <> 0 Then
            mensagem("Este lançamento já foi recebido/cancelado. Não pode ser excluído.")
            Exit Sub
        End If

        ' The confirmation shows the trimmed refextra, and answering No leaves the entry in place.
        If MsgBox("Pode excluir lançamento " & Trim(DsetFinanceiroProposta.com_parcelas_extra.Rows(wn_linhadev(GridView3))("refextra")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Rows.Remove takes the row out of the table instead of marking it deleted.
        DsetFinanceiroProposta.com_parcelas_extra.Rows.Remove(DsetFinanceiroProposta.com_parcelas_extra.Rows(wn_linhadev(GridView3)))
    End Sub

#End Region

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        ' wl_confirmanivel2 is set and the form disposed only when salvar_proposta succeeds. On
        ' failure the form stays open.
        If salvar_proposta() Then
            wl_confirmanivel2 = True
            Me.Dispose()
        End If
    End Sub


End Class
