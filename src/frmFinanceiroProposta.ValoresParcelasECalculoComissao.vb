' Loads a proposal's insurance installments and commission data into this form's editors and
' derives commission figures from them. carrega_valores_parcelas reads the first row of
' DsetPropostas.proposta and the seg_parcelas rows, filling each numbered group of installment
' controls through carrega_campos_parcelamento. It then labels the official commission rows,
' inverts signs for some movement types and totals the premium. The calculate button validates the
' proposal, runs the total and split routines and lancar_comissao_extra_CA, which rebuilds
' automatic policy-cost commission rows from the insurer settings. comissao_com_desconto
' recomputes the worked percentage when the broker discount editor loses focus.
Imports CydeVel.Rotinas

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every read goes to proposta.Rows(0), so the proposta table must already hold the current
    ''' proposal. It returns True whenever it finishes.
    ''' </summary>
    Function carrega_valores_parcelas()
        With DsetPropostas.proposta.Rows(0)
            cmbTipoMovimento.EditValue = .Item("tipomovimento")
            ' Installment controls are filled only for movement types 1 and 2. For other types the
            ' editors keep whatever they already showed.
            If .Item("tipomovimento") = 1 Or .Item("tipomovimento") = 2 Then
                cmbParcelasCliente.Value = .Item("qtdparcseguro")
                ' There are only twelve control groups. Rows past index 11 match no Case, so they
                ' are read but never displayed.
                For i = 0 To Me.DsetFinanceiroProposta.seg_parcelas.Rows.Count - 1
                    With Me.DsetFinanceiroProposta.seg_parcelas.Rows(i)
                        Select Case i
                            Case 0
                                carrega_campos_parcelamento(i, dteVencimento01, calValor01, cmbForma01, cmbBanco01, txtAgencia01, txtConta01, cmbPessoa01, txtCPFCNPJ01, cmbBandeira01, txtCartao01, txtValidade01, txtObs01)
                            Case 1
                                carrega_campos_parcelamento(i, dteVencimento02, calValor02, cmbForma02, cmbBanco02, txtAgencia02, txtConta02, cmbPessoa02, txtCPFCNPJ02, cmbBandeira02, txtCartao02, txtValidade02, txtObs02)
                            Case 2
                                carrega_campos_parcelamento(i, dteVencimento03, calValor03, cmbForma03, cmbBanco03, txtAgencia03, txtConta03, cmbPessoa03, txtCPFCNPJ03, cmbBandeira03, txtCartao03, txtValidade03, txtObs03)
                            Case 3
                                carrega_campos_parcelamento(i, dteVencimento04, calValor04, cmbForma04, cmbBanco04, txtAgencia04, txtConta04, cmbPessoa04, txtCPFCNPJ04, cmbBandeira04, txtCartao04, txtValidade04, txtObs04)
                            Case 4
                                carrega_campos_parcelamento(i, dteVencimento05, calValor05, cmbForma05, cmbBanco05, txtAgencia05, txtConta05, cmbPessoa05, txtCPFCNPJ05, cmbBandeira05, txtCartao05, txtValidade05, txtObs05)
                            Case 5
                                carrega_campos_parcelamento(i, dteVencimento06, calValor06, cmbForma06, cmbBanco06, txtAgencia06, txtConta06, cmbPessoa06, txtCPFCNPJ06, cmbBandeira06, txtCartao06, txtValidade06, txtObs06)
                            Case 6
                                carrega_campos_parcelamento(i, dteVencimento07, calValor07, cmbForma07, cmbBanco07, txtAgencia07, txtConta07, cmbPessoa07, txtCPFCNPJ07, cmbBandeira07, txtCartao07, txtValidade07, txtObs07)
                            Case 7
                                carrega_campos_parcelamento(i, dteVencimento08, calValor08, cmbForma08, cmbBanco08, txtAgencia08, txtConta08, cmbPessoa08, txtCPFCNPJ08, cmbBandeira08, txtCartao08, txtValidade08, txtObs08)
                            Case 8
                                carrega_campos_parcelamento(i, dteVencimento09, calValor09, cmbForma09, cmbBanco09, txtAgencia09, txtConta09, cmbPessoa09, txtCPFCNPJ09, cmbBandeira09, txtCartao09, txtValidade09, txtObs09)
                            Case 9
                                carrega_campos_parcelamento(i, dteVencimento10, calValor10, cmbForma10, cmbBanco10, txtAgencia10, txtConta10, cmbPessoa10, txtCPFCNPJ10, cmbBandeira10, txtCartao10, txtValidade10, txtObs10)
                            Case 10
                                carrega_campos_parcelamento(i, dteVencimento11, calValor11, cmbForma11, cmbBanco11, txtAgencia11, txtConta11, cmbPessoa11, txtCPFCNPJ11, cmbBandeira11, txtCartao11, txtValidade11, txtObs11)
                            Case 11
                                carrega_campos_parcelamento(i, dteVencimento12, calValor12, cmbForma12, cmbBanco12, txtAgencia12, txtConta12, cmbPessoa12, txtCPFCNPJ12, cmbBandeira12, txtCartao12, txtValidade12, txtObs12)
                        End Select
                    End With
                Next
            End If
        End With
        'preenche campos de status_parcela
        For i = 0 To Me.DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count - 1
            ' A status outside 0 to 2 leaves status_parcela as it was.
            With Me.DsetFinanceiroProposta.com_parcelas_oficial.Rows(i)
                Select Case .Item("status")
                    Case 0
                        .Item("status_parcela") = "ABERTO"
                    Case 1
                        .Item("status_parcela") = "RECEBIDO"
                    Case 2
                        .Item("status_parcela") = "CANCELADO"
                End Select
            End With
        Next
        With DsetPropostas.proposta.Rows(0)
            ' For types 2 and 5 the stored net premium and the first official commission row are
            ' negated; for type 2 the first displayed installment is negated too. For example,
            ' premioliquido 500 becomes -500. This happens on every call, so a second load of the
            ' same rows flips the values back.
            If .Item("tipomovimento") = 2 Or .Item("tipomovimento") = 5 Then
                .Item("premioliquido") = -1 * .Item("premioliquido")
                ' The count check avoids indexing an empty official commission table.
                If Me.DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count <> 0 Then
                    Me.DsetFinanceiroProposta.com_parcelas_oficial.Rows(0).Item("valor") = -1 * Me.DsetFinanceiroProposta.com_parcelas_oficial.Rows(0).Item("valor")
                End If
                If .Item("tipomovimento") = 2 Then
                    Me.calValor01.Value = -1 * Me.calValor01.Value
                End If
            End If
        End With
        With DsetPropostas.proposta.Rows(0)

            ' The total is built after any negation, so it follows the sign. For example, -500 +
            ' 20 + 0 + 37 gives -443.
            calPremioTotal.Value = .Item("premioliquido") + .Item("ca") + .Item("adicional") + .Item("iof")
        End With
        ' A commission installment count of 0 is stored as 1, so the editor and
        ' atualiza_valor_rateio never see zero installments.
        If Me.DsetPropostas.proposta.Rows(0).Item("qtdparccomissao") = 0 Then
            DsetPropostas.proposta.Rows(0).Item("qtdparccomissao") = 1
        End If
        Me.cmbQtdParcelasComissao.Value = DsetPropostas.proposta.Rows(0).Item("qtdparccomissao")
        atualiza_valor_rateio()

        Return True
    End Function

    ''' <summary>
    ''' y is the seg_parcelas row index. The other arguments are the editors of one numbered
    ''' installment group. The text boxes are typed as Object, so .Text is resolved late-bound at
    ''' run time. It returns True whenever it finishes.
    ''' </summary>
    Function carrega_campos_parcelamento(ByVal y As Integer, ByVal dteVencimentoDev As DevExpress.XtraEditors.DateEdit, ByVal calValorDev As DevExpress.XtraEditors.CalcEdit, ByVal cmbFormaDev As DevExpress.XtraEditors.LookUpEdit, ByVal cmbBancoDev As DevExpress.XtraEditors.LookUpEdit, ByVal txtAgenciaDev As Object, ByVal txtContaDev As Object, ByVal cmbPessoaDev As DevExpress.XtraEditors.ComboBoxEdit, ByVal txtCPFCNPJDev As Object, ByVal cmbBandeiraDev As DevExpress.XtraEditors.LookUpEdit, ByVal txtCartaoDev As Object, ByVal txtValidadeDev As Object, ByVal txtObsDev As Object) As Boolean

        With DsetFinanceiroProposta.seg_parcelas.Rows(y)

            dteVencimentoDev.DateTime = .Item("vencimento")
            calValorDev.Value = .Item("valor")
            cmbFormaDev.EditValue = .Item("formapag")
            ' The bank and the card brand are assigned only when nulo_zero returns True for the
            ' column. Otherwise the lookup keeps its previous value.
            If nulo_zero(.Item("codbanco")) Then
                cmbBancoDev.EditValue = .Item("codbanco")
            End If
            ' ToString turns database nulls into blank text instead of failing the assignment.
            txtAgenciaDev.Text = .Item("agencia").ToString
            txtContaDev.Text = .Item("conta").ToString
            ' Only "F" selects index 0. Any other value, including null-like content, selects
            ' index 1.
            If .Item("pessoa") = "F" Then
                cmbPessoaDev.SelectedIndex = 0
            Else
                cmbPessoaDev.SelectedIndex = 1
            End If
            txtCPFCNPJDev.Text = .Item("cpfcnpj").ToString
            If nulo_zero(.Item("codbandeira")) Then
                cmbBandeiraDev.EditValue = .Item("codbandeira")
            End If
            txtCartaoDev.Text = .Item("ncartao").ToString
            txtValidadeDev.Text = .Item("validadecartao").ToString
            txtObsDev.Text = .Item("obscartao").ToString
        End With

        Return True
    End Function

    Private Sub cmdCalcularComissao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcularComissao.Click
        botao_calcula_comissao()
    End Sub

    ''' <summary>
    ''' EndEdit first pushes pending edits from the bound editors into the proposta row, so the
    ''' checks below read current values. Exit Function in this Boolean function returns False.
    ''' </summary>
    Function botao_calcula_comissao() As Boolean
        Me.PropostaBindingSource.EndEdit()
        If Me.DsetPropostas.proposta.Rows(0).Item("premioliquido") = 0 Then
            mensagem("Informe o valor do Prêmio Líquido.")
            Exit Function
        End If
        If Me.DsetPropostas.proposta.Rows(0).Item("comissaotrab") = 0 Then
            mensagem("Informe o percentual de comissão trabalhada.")
            Exit Function
        End If
        ' A mismatch between the premium components and the installments only shows a warning. The
        ' calculation still continues.
        If verifica_fluxo() = False Then
            mensagem("A somatória dos valores: Prêmio Líquido + Custo de Apólice + Adicional de Fracionamento + IOF, está divergente do valor das parcelas do seguro. Verifique os valores e tente novamente.")
        End If
        ' The steps run in this order: the total commission, then the regenerated policy-cost
        ' extras, then the split percentages.
        calcula_comissao_total()
        lancar_comissao_extra_CA()
        atualiza_percentual_rateio()
        ' After the calculation, every official commission row is rounded to 2 decimals and reset
        ' to open with nothing received. Any earlier receipt state is overwritten.
        For i = 0 To DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count - 1
            With DsetFinanceiroProposta.com_parcelas_oficial.Rows(i)
                .Item("valor") = Math.Round(.Item("valor"), 2)
                'STATUS OBRIGATÓRIO QUANDO FOR GERADO 
                .Item("status") = 0
                .Item("status_parcela") = "ABERTO"
                .Item("vlrecebido") = 0
            End With

        Next
        Return True
    End Function

    ''' <summary>
    ''' It returns False at the first guard that fails and True only after extra rows have been
    ''' generated. It has no declared type, so it returns Object.
    ''' </summary>
    Public Function lancar_comissao_extra_CA()
        'Inserir as comissões quando recebido na agencia.
        '0 - não recebido
        '1 - C/A
        '2 - C/P
        'so lançar com data prenchenchida
        If Me.dteDataPrevista.EditValue = Nothing Then
            Return False
        End If
        'se a comissao extra nao esta integrado a alguma parcela do seguro.
        Dim salvar_pela_agenda As Boolean = True
        ' If any automatic row (lancamentoca = 1) already has a receipt date, nothing is
        ' regenerated. This keeps received entries from being deleted and rebuilt.
        For k = 0 To Me.DsetFinanceiroProposta.com_parcelas_extra.Rows.Count - 1
            With DsetFinanceiroProposta.com_parcelas_extra.Rows(k)
                If (.Item("lancamentoca") = 1) AndAlso Not (IsDBNull(.Item("dtrecebimento"))) Then
                    salvar_pela_agenda = False
                End If
            End With
        Next
        If salvar_pela_agenda = False Then
            Return False
        End If
        'ELIMINA LANCAMENTOS AUTOMATICOS PARA REAJUSTAR
        Try
            If Me.DsetFinanceiroProposta.com_parcelas_extra.Rows.Count <> 0 Then
                Dim linhadeletar As DataRow
                ' All automatic rows are deleted. AcceptChanges then removes them from the table,
                ' so the new rows are appended after the manual ones only. Errors during this
                ' cleanup are caught and the method continues.
                For Each linhadeletar In Me.DsetFinanceiroProposta.com_parcelas_extra
                    If linhadeletar.Item("lancamentoca") = 1 Then
                        linhadeletar.Delete()
                    End If
                Next
                Me.DsetFinanceiroProposta.com_parcelas_extra.AcceptChanges()
            End If
        Catch ex As Exception

        End Try
        ' Only the first row of seguradorascomissao is used as the insurer's configuration.
        If Me.DsetCadastro.seguradorascomissao.Rows.Count = 0 Then Return False
        'SO LANÇA C/A SE A CONFIGURAÇÃO DA SEGURADORA FOR SIM.
        If Me.DsetCadastro.seguradorascomissao.Rows(0).Item("pagaca") <> "S" Then
            Return False
        End If
        'SE LANÇA COMISSÃO EXTRA, BASEADA EM CUSTO DE APOLICE.
        If Me.calCA.Value <= 0 Then
            Return False
        End If
        If Me.DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count = 0 Then Return False
        'COMISSÃO C/A eh só para movimento de entrada.
        If Me.cmbTipoMovimento.EditValue <> 1 Then
            Return False
        End If
        With DsetCadastro.seguradorascomissao.Rows(0)
            If .Item("pagaca") = "S" Then
                Dim datavencimento As Date
                Dim nummeses As Integer
                ' The value of parcelada picks how many rows to create. Any value other than 0, 1
                ' or 2 leaves nummeses at 0, so the loop adds nothing, yet
                ' acertar_unb_comissao_extra still runs.
                Select Case .Item("parcelada")
                    'a vista
                    Case 0
                        nummeses = 1
                        'POR UMA COMISSAO EXTRA
                    Case 1
                        nummeses = Convert.ToInt32(cmbParcelasCliente.Value)
                        'PELA QUANTIDADE DE COMISSOES DA SEGURADORA
                    Case 2
                        nummeses = DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count
                End Select
                datavencimento = dteDataPrevista.DateTime
                ' The first row uses the expected date itself. Each later row takes its date from
                ' maisummes applied to the previous row's date.
                For i As Integer = 1 To nummeses
                    Me.DsetFinanceiroProposta.com_parcelas_extra.Rows.Add()
                    Dim indicefinal As Integer = Me.DsetFinanceiroProposta.com_parcelas_extra.Rows.Count - 1
                    Dim valor_parcela As Single = 0
                    ' Each row gets an equal share of the pca percent of the policy cost. For
                    ' example, calCA 100, pca 10 and 3 months give 3.333 each. With imposto "S"
                    ' and calImposto 5, each row stores about 3.167. Single precision applies.
                    valor_parcela = (Me.calCA.Value * .Item("pca")) / 100
                    valor_parcela /= nummeses
                    If i <> 1 Then datavencimento = maisummes(datavencimento)
                    Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("lancamentoca") = 1
                    Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("NPARCELA") = i
                    Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("data") = datavencimento
                    Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("parcelaextra") = "S"
                    If .Item("imposto") = "S" Then
                        Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("valor") = valor_parcela * (1 - (Me.calImposto.Value / 100))
                    Else
                        Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("valor") = valor_parcela
                    End If
                    Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("refextra") = "COMISSÃO C.APÓLICE"
                    ' With tiporateio 1, rateioigual is "S" and codprodextra is 0. Any other value
                    ' stores "N" together with the insurer's codprod.
                    If .Item("tiporateio") = 1 Then
                        Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("rateioigual") = "S"
                        Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("codprodextra") = 0
                    Else
                        Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("rateioigual") = "N"
                        Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("codprodextra") = .Item("codprod")
                    End If
                    Me.DsetFinanceiroProposta.com_parcelas_extra.Rows(indicefinal).Item("status") = 0
                    ' Accepting changes for each row leaves the generated rows in the Unchanged
                    ' state.
                    Me.DsetFinanceiroProposta.com_parcelas_extra.AcceptChanges()
                Next
                acertar_unb_comissao_extra()
            End If
        End With
        Return True
    End Function

    Private Sub cmdFluxoLivre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFluxoLivre.Click
        ' These checks read the editors directly, not the dataset. A zero premium total is taken
        ' to mean the calculation has not been run yet.
        If Me.calPremioLiquido.Value = 0 Then
            mensagem("Informe o valor do Prêmio Líquido.")
            Exit Sub
        End If
        If Me.calComissaoTrabalhada.Value = 0 Then
            mensagem("Informe o percentual de comissão trabalhada.")
            Exit Sub
        End If
        If Me.calPremioTotal.Value = 0 Then
            mensagem("Calculo a comissão clicando no botão CALCULAR COMISSÃO antes de utilizar esta opção.")
            Exit Sub
        End If
        'COMISSÃO LIVRE eh só para movimento de entrada.
        If Me.cmbTipoMovimento.EditValue <> 1 Then
            mensagem("Opção disponível somente para lançamento com comissão a receber.")
            Exit Sub
        End If
        frmComissaoLivre.ShowDialog()
    End Sub

    Private Sub calDescontoCorretor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles calDescontoCorretor.LostFocus
        comissao_com_desconto()
    End Sub

    ''' <summary>
    ''' The base rate is the insurer's pcomissao, or 0 when no insurer commission row exists. The
    ''' result is written to comissaotrab, and the method returns True.
    ''' </summary>
    Public Function comissao_com_desconto()
        Dim percentual_comissao_base As Single = 0
        Me.PropostaBindingSource.EndEdit()
        If Me.DsetCadastro.seguradorascomissao.Rows.Count <> 0 Then
            percentual_comissao_base = Me.DsetCadastro.seguradorascomissao.Rows(0).Item("pcomissao")
        End If
        If Me.DsetPropostas.proposta.Rows(0).Item("desccorretor") <> 0 Then
            Dim percentual_reajustado As Single = 0
            'equacao do cao (ja da uma comissão base)
            'X - 330 / 6500 - 330 = Y / 100
            If percentual_comissao_base <> 0 Then
                ' The reduced rate is computed only when the base is nonzero, the discount is
                ' below the base, and both are below 100. In every other case comissaotrab is set
                ' to 0.
                If (Me.DsetPropostas.proposta.Rows(0).Item("desccorretor") < percentual_comissao_base) And ((Me.DsetPropostas.proposta.Rows(0).Item("desccorretor") < 100) And (percentual_comissao_base < 100)) Then
                    If (Me.DsetCadastro.ramos.Rows(0).Item("tiporamo") <> "A") Then
                        ' For ramos whose tiporamo is not "A", or whose insurer tipocalculo is
                        ' "P", the discount is simply subtracted. For example, base 20 and
                        ' discount 5 give 15.
                        percentual_reajustado = percentual_comissao_base - Me.DsetPropostas.proposta.Rows(0).Item("desccorretor")
                    Else
                        If Me.DsetCadastro.seguradoras.Rows(0).Item("tipocalculo") = "P" Then
                            percentual_reajustado = percentual_comissao_base - Me.DsetPropostas.proposta.Rows(0).Item("desccorretor")
                        Else
                            Dim primeirocalculo As Single = percentual_comissao_base - Me.DsetPropostas.proposta.Rows(0).Item("desccorretor")
                            'ENTÃO
                            'X - 330 / 6500 - 330 = Y / 100
                            Dim segundocalculo As Single = 100 - Me.DsetPropostas.proposta.Rows(0).Item("desccorretor")
                            'se vc pegar os resultado por a em y
                            'X - 330 * 100 / 6500 - 330 = Y
                            percentual_reajustado = (primeirocalculo / (segundocalculo / 100))
                        End If
                    End If
                End If
            End If
            If percentual_reajustado > 0 Then
                DsetPropostas.proposta.Rows(0).Item("comissaotrab") = Math.Round(percentual_reajustado, 2)
            Else
                DsetPropostas.proposta.Rows(0).Item("comissaotrab") = 0
            End If
        Else
            'se não tem desconto trabalhado, da a prioridade para a preenchida na cotação
            If percentual_comissao_base <> 0 Then
                DsetPropostas.proposta.Rows(0).Item("comissaotrab") = percentual_comissao_base
            End If
        End If
        ' AcceptChanges clears the Modified state of the proposta table, so these edits are not
        ' reported as pending changes.
        DsetPropostas.proposta.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' It adds the first N installment editors, where N is cmbParcelasCliente. For example, N = 3
    ''' sums calValor01 to calValor03. A value below 1 gives 0, and any value of 12 or more adds all
    ''' twelve editors. The sum is written to calSomatoria.
    ''' </summary>
    Function somar_valores_parcelas() As Double
        Dim total_parcelas As Double = 0
        If cmbParcelasCliente.Value >= 1 Then
            total_parcelas += calValor01.Value
        End If
        If cmbParcelasCliente.Value >= 2 Then
            total_parcelas += calValor02.Value
        End If
        If cmbParcelasCliente.Value >= 3 Then
            total_parcelas += calValor03.Value
        End If
        If cmbParcelasCliente.Value >= 4 Then
            total_parcelas += calValor04.Value
        End If
        If cmbParcelasCliente.Value >= 5 Then
            total_parcelas += calValor05.Value
        End If
        If cmbParcelasCliente.Value >= 6 Then
            total_parcelas += calValor06.Value
        End If
        If cmbParcelasCliente.Value >= 7 Then
            total_parcelas += calValor07.Value
        End If
        If cmbParcelasCliente.Value >= 8 Then
            total_parcelas += calValor08.Value
        End If
        If cmbParcelasCliente.Value >= 9 Then
            total_parcelas += calValor09.Value
        End If
        If cmbParcelasCliente.Value >= 10 Then
            total_parcelas += calValor10.Value
        End If
        If cmbParcelasCliente.Value >= 11 Then
            total_parcelas += calValor11.Value
        End If
        If cmbParcelasCliente.Value >= 12 Then
            total_parcelas += calValor12.Value
        End If
        Me.calSomatoria.Value = total_parcelas
    End Function

End Class
