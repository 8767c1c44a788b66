' Works out a proposal's commission payment flow, splits the commission into dated installments
' and handles edits in the apportionment and installment grids. verifica_fluxo loads the flow rows
' for the insurer and branch and fills shared form fields: wc_tipofluxo, wn_pliquida,
' wc_pagaadicional, wc_caprimeira, wc_esgotamentodiferente, the percentage list in cmbFluxo and
' the commission installment count. calcula_comissao_total reads those fields, so verifica_fluxo
' has to run before it. calcula_comissao_total fills com_parcelas_oficial and then hands off to
' atualiza_valor_rateio. Grid focus handlers lock or unlock columns by row and by installment
' status, and edits to the premium fields recompute IOF.
#Region "Imports"

Imports DevExpress.XtraScheduler
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports System.Math
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns

#End Region

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

#Region "Variáveis"

#End Region

#Region "fluxo e cálculos"

    ''' <summary>
    ''' Returns False and changes nothing when, for any movement type except 5, net premium + CA +
    ''' additional + IOF is more than 5 above calSomatoria (for example 1000+50+0+70=1120 against
    ''' 1110 gives 10). Only a positive excess is checked. Otherwise it loads the flow, and a
    ''' branch-specific row takes precedence over the insurer-wide row.
    ''' </summary>
    Function verifica_fluxo() As Boolean
        Dim wn_qtd As Byte = 1

        If cmbTipoMovimento.EditValue <> 5 Then
            If calPremioLiquido.Value + calCA.Value + calAdicional.Value + calIOF.Value - calSomatoria.Value > 5 Then
                Return False
            End If
        End If

        'se achar o fluxo de seguradoras
        seguradorasfluxoTableAdapter.Connection = cn
        ' Filtered by insurer code and the client installment count, so the flow depends on how
        ' many installments the client pays. It needs at least one row in seguradoras.
        seguradorasfluxoTableAdapter.Fill(DsetCadastro.seguradorasfluxo, DsetCadastro.seguradoras.Rows(0)("codseg"), cmbParcelasCliente.Value)

        seguradorasramosfluxoTableAdapter.Connection = cn
        ' Same filter plus the branch code, which needs a loaded row in ramos.
        seguradorasramosfluxoTableAdapter.Fill_parcela(DsetCadastro.seguradorasramosfluxo, DsetCadastro.ramos.Rows(0)("codramo"), DsetCadastro.seguradoras.Rows(0)("codseg"), cmbParcelasCliente.Value)

        Dim wl_achou_fluxo As Boolean = False

        wn_qtd = 1
        wl_achou_fluxo = False

        ' Cleared on every call so percentages from an earlier lookup don't remain;
        ' calcula_comissao_total chooses percentage splitting whenever this list is not empty.
        cmbFluxo.Properties.Items.Clear()

        ' Movement types 2 and 5 force a single commission installment. The shared flow fields are
        ' not refreshed in this branch and keep whatever an earlier call stored.
        If cmbTipoMovimento.EditValue = 2 Or cmbTipoMovimento.EditValue = 5 Then
            cmbQtdParcelasComissao.Value = 1
            cmbQtdParcelasComissao.Enabled = False
        Else

            If DsetCadastro.seguradorasramosfluxo.Rows.Count <> 0 Then
                Dim wn_aux As Integer

                wl_achou_fluxo = True
                With DsetCadastro.seguradorasramosfluxo.Rows(0)
                    wn_qtd = .Item("qtdc")
                    wc_tipofluxo = CType(.Item("tipofluxo"), String)
                    wn_pliquida = CType(.Item("pliquida"), Single)
                    wc_pagaadicional = .Item("pagaadicional")
                    wc_caprimeira = .Item("ca_primeira")
                    wc_esgotamentodiferente = .Item("esgotamentodiferente")

                    ' A fixed flow ("F") that is not simple keeps up to twelve per-installment
                    ' percentages in columns 8 to 19. Zeros are skipped, so the list holds only
                    ' the nonzero entries in column order.
                    If .Item("tipofluxo") = "F" AndAlso .Item("simples") = "N" Then
                        For wn_aux = 8 To 19
                            If .Item(wn_aux) <> 0 Then
                                cmbFluxo.Properties.Items.Add(.Item(wn_aux))
                            End If
                        Next
                    End If
                End With
            Else
                If DsetCadastro.seguradorasfluxo.Rows.Count <> 0 Then
                    Dim wn_aux As Integer

                    wl_achou_fluxo = True
                    With DsetCadastro.seguradorasfluxo.Rows(0)
                        wn_qtd = .Item("qtdc")
                        wc_tipofluxo = CType(.Item("tipofluxo"), String)
                        wn_pliquida = CType(.Item("pliquida"), Single)
                        wc_pagaadicional = .Item("pagaadicional")
                        wc_caprimeira = .Item("ca_primeira")
                        wc_esgotamentodiferente = .Item("esgotamentodiferente")

                        If .Item("tipofluxo") = "F" AndAlso .Item("simples") = "N" Then
                            ' The insurer-wide table holds the same twelve percentages at ordinals
                            ' 7 to 18.
                            For wn_aux = 7 To 18
                                If .Item(wn_aux) <> 0 Then
                                    cmbFluxo.Properties.Items.Add(.Item(wn_aux))
                                End If
                            Next
                        End If
                    End With
                End If
            End If


            ' A qtdc of 0 lets the user pick the commission installment count; any other value
            ' fixes it. When no flow is found the count is also left free.
            If wl_achou_fluxo Then
                If wn_qtd = 0 Then
                    cmbQtdParcelasComissao.Enabled = True
                Else
                    cmbQtdParcelasComissao.Value = wn_qtd
                    cmbQtdParcelasComissao.Enabled = False
                End If
            Else
                cmbQtdParcelasComissao.Enabled = True
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Repeats the lookup in verifica_fluxo but only reports the pagaadicional flag, preferring the
    ''' branch row. Returns "N" when neither table has a row. It refills both shared flow tables as
    ''' a side effect.
    ''' </summary>
    Function verifica_se_paga_adicional() As String
        verifica_se_paga_adicional = "N"
        seguradorasfluxoTableAdapter.Connection = cn
        seguradorasfluxoTableAdapter.Fill(DsetCadastro.seguradorasfluxo, DsetCadastro.seguradoras.Rows(0)("codseg"), cmbParcelasCliente.Value)

        seguradorasramosfluxoTableAdapter.Connection = cn
        seguradorasramosfluxoTableAdapter.Fill_parcela(DsetCadastro.seguradorasramosfluxo, DsetCadastro.ramos.Rows(0)("codramo"), DsetCadastro.seguradoras.Rows(0)("codseg"), cmbParcelasCliente.Value)

        If DsetCadastro.seguradorasramosfluxo.Rows.Count <> 0 Then
            With DsetCadastro.seguradorasramosfluxo.Rows(0)
                verifica_se_paga_adicional = .Item("pagaadicional")
            End With
        Else
            If DsetCadastro.seguradorasfluxo.Rows.Count <> 0 Then
                With DsetCadastro.seguradorasfluxo.Rows(0)
                    verifica_se_paga_adicional = .Item("pagaadicional")
                End With
            End If

        End If

    End Function


    ''' <summary>
    ''' Rebuilds com_parcelas_oficial from scratch. With no commission percentage the table stays
    ''' empty, but the apportionment is still updated. There are three modes: a fixed flow split
    ''' evenly or by percentages; a fixed flow where the first installment is derived from the first
    ''' client payment (ca_primeira); and otherwise a split proportional to each client installment
    ''' until the commission is used up.
    ''' </summary>
    Function calcula_comissao_total()
        Dim wn_comissaoparcela As Single
        Dim wn_comissaoparcela_pliquida As Single
        Dim wn_comissaototal As Single
        Dim wn_parcela As Byte
        Dim wn_comissaoparcelaliquida As Single
        Dim wn_resto As Single
        Dim wn_valor As Single
        Dim wn_comissaoprimeira As Single = 0
        Dim wn_marcador_ca As Single
        Dim wn_valor_marcador As Single
        Dim wn_parcelacliente As Single
        Dim wn_marcador_iof As Single
        Dim wn_marcador_adicional As Single

        DsetFinanceiroProposta.com_parcelas_oficial.Rows.Clear()
        ' The base is net premium × commission%, for example 1000 × 20% = 200. When the flow pays
        ' on the additional, the additional is included: (1000+50) × 20% = 210.
        If calComissaoTrabalhada.EditValue <> Nothing Then
            'calcula a porcentagem de comissão sobre o liquido
            If wc_pagaadicional = "N" Then
                wn_comissaototal = calPremioLiquido.Value * calComissaoTrabalhada.Value / 100
            Else
                'caso pague adicional, a comissão também incide sobre o adicional
                wn_comissaototal = (calPremioLiquido.Value + calAdicional.Value) * calComissaoTrabalhada.Value / 100
            End If


            If wc_tipofluxo = "F" Then
                'se imposto for cadastrado
                If calImposto.EditValue <> Nothing Then
                    ' Tax is applied only below 100%, so the total is never zeroed or made
                    ' negative. For example 200 with 10% tax gives 180.
                    If calImposto.Value < 100 Then
                        wn_comissaototal = wn_comissaototal * (1 - (calImposto.Value / 100))
                    End If
                End If

                calPremioTotal.Value = calPremioLiquido.Value + calCA.Value + calAdicional.Value + calIOF.Value

                ' Without CA first, the total is split evenly (180 over 3 gives 60 each) or by the
                ' cmbFluxo percentages (50/30/20 gives 90, 54, 36). The percentage path indexes
                ' the list by installment, so the list must hold at least as many entries as
                ' installments.
                If wc_caprimeira = "N" Then
                    wn_comissaoparcela = wn_comissaototal / Rotinas.valor(cmbQtdParcelasComissao.Text)
                    For wn_parcela = 0 To cmbQtdParcelasComissao.Value - 1
                        DsetFinanceiroProposta.com_parcelas_oficial.Rows.Add()

                        'CALCULA A DATA
                        If wn_parcela = 0 Then
                            If dteDataPrevista.EditValue <> Nothing Then
                                DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("data") = dteDataPrevista.DateTime
                            End If
                        Else
                            If IsDate(DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela - 1)("data")) = True Then
                                DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("data") = Rotinas.maisummes(DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela - 1)("data"))
                            End If

                        End If

                        If cmbFluxo.Properties.Items.Count <> 0 Then
                            wn_comissaoparcelaliquida = Round(wn_comissaototal * CSng(cmbFluxo.Properties.Items(wn_parcela)) / 100, 2)
                            DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("valor") = wn_comissaoparcelaliquida
                        Else
                            DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("valor") = wn_comissaoparcela
                        End If
                    Next wn_parcela
                Else
                    ' The first commission comes from one even slice of the total premium: strip
                    ' IOF at the branch rate, subtract CA, apply commission% and then tax. For
                    ' example 1200/3=400; 400/1.0738≈372.51; −30=342.51; ×20%≈68.50; ×0.9≈61.65.
                    wn_valor = calPremioLiquido.Value + calCA.Value + calAdicional.Value + calIOF.Value
                    wn_comissaoparcela = wn_valor / Rotinas.valor(cmbQtdParcelasComissao.Text)
                    wn_comissaoprimeira = ((((((wn_comissaoparcela / (1 + (DsetCadastro.ramos.Rows(0)("iof") / 100)))) - calCA.Value) * calComissaoTrabalhada.Value) / 100))

                    ' Tax is applied here without the EditValue and below-100 checks used in the
                    ' other branches.
                    wn_comissaoprimeira = wn_comissaoprimeira * (1 - (calImposto.Value / 100))

                    ' The other installments share what is left of the taxed total equally. With a
                    ' single installment only the first carries a value.
                    If Rotinas.valor(cmbQtdParcelasComissao.Text) > 1 Then
                        wn_comissaoparcela_pliquida = (wn_comissaototal - wn_comissaoprimeira) / (Rotinas.valor(cmbQtdParcelasComissao.Text) - 1)
                    Else
                        wn_comissaoparcela_pliquida = 0
                    End If
                    For wn_parcela = 0 To cmbQtdParcelasComissao.Value - 1
                        DsetFinanceiroProposta.com_parcelas_oficial.Rows.Add()

                        'CALCULA A DATA
                        If wn_parcela = 0 Then
                            If dteDataPrevista.EditValue <> Nothing Then
                                DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("data") = dteDataPrevista.DateTime
                            End If
                        Else
                            If IsDate(DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela - 1)("data")) = True Then
                                DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("data") = Rotinas.maisummes(DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela - 1)("data"))
                            End If

                        End If

                        ' Flow percentages, when present, override the CA-first split entirely.
                        If cmbFluxo.Properties.Items.Count <> 0 Then
                            wn_comissaoparcelaliquida = Round(wn_comissaototal * CSng(cmbFluxo.Properties.Items(wn_parcela)) / 100, 2)
                            DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("valor") = wn_comissaoparcelaliquida
                        Else
                            If wn_parcela = 0 Then
                                DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("valor") = wn_comissaoprimeira
                            Else
                                DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("valor") = wn_comissaoparcela_pliquida
                            End If

                        End If
                    Next wn_parcela
                End If
            Else
                'PROTEGE O valor da comissão original
                wn_resto = wn_comissaototal

                If calImposto.EditValue <> Nothing Then
                    If calImposto.Value < 100 Then
                        wn_comissaototal = wn_comissaototal * (1 - (calImposto.Value / 100))
                    End If
                End If

                calPremioTotal.Value = calPremioLiquido.Value + calCA.Value + calAdicional.Value + calIOF.Value

                wn_comissaoparcela = 0
                wn_comissaoparcelaliquida = 0
                wn_valor = 0
                wn_valor_marcador = 0
                wn_marcador_iof = 0
                wn_marcador_ca = 0
                wn_marcador_adicional = 0

                'SE FOR BRADESCO, VERIFICA SE o valor da parcela do cliente É LINEAR, como não sabemos, forçamos o calculo

                If DsetCadastro.seguradoras.Rows(0)("codseg") = wn_segbradesco Then
                    wn_parcelacliente = calPremioTotal.Value / cmbParcelasCliente.Value
                End If

                ' Movement type 5 gets a single row with the expected date and the taxed total.
                If cmbTipoMovimento.EditValue = 5 Then
                    DsetFinanceiroProposta.com_parcelas_oficial.Rows.Add()
                    DsetFinanceiroProposta.com_parcelas_oficial.Rows(DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count - 1)("data") = dteDataPrevista.DateTime
                    DsetFinanceiroProposta.com_parcelas_oficial.Rows(DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count - 1)("valor") = wn_comissaototal
                Else
                    ' Rows are added only while at least 0.1 remains. The remainder never rises
                    ' again, so the rows stay contiguous from index 0 and Rows(wn_parcela) lines
                    ' up with the loop counter.
                    For wn_parcela = 0 To cmbParcelasCliente.Value - 1
                        If wn_resto >= 0.1 Then
                            If DsetCadastro.seguradoras.Rows(0)("codseg") <> wn_segbradesco Then
                                wn_parcelacliente = valor_da_parcela(wn_parcela + 1) 'Valor parcela integral com adicional
                            End If

                            ' Marker is the installment's share of the total premium. For example
                            ' 300 of 1200 is 25%, which gives CA 40→10, IOF 80→20 and additional
                            ' 40→10.
                            wn_valor_marcador = (((wn_parcelacliente) * 100) / CType(calPremioTotal.Value, Single))

                            wn_marcador_ca = ((CType(calCA.Value, Single) * wn_valor_marcador) / 100)
                            wn_marcador_iof = ((CType(calIOF.Value, Single) * wn_valor_marcador) / 100)
                            wn_marcador_adicional = (CType(calAdicional.Value, Single) * wn_valor_marcador) / 100

                            ' The subtraction always starts from valor_da_parcela, even for the
                            ' even-split insurer. With "N", 300−(10+20)=270; otherwise the
                            ' additional also comes off, giving 260. The result is then scaled by
                            ' pliquida%, for example 270 × 20% = 54.
                            If wc_esgotamentodiferente = "N" Then
                                wn_comissaoparcelaliquida = valor_da_parcela(wn_parcela + 1) - (wn_marcador_ca + wn_marcador_iof)
                            Else
                                wn_comissaoparcelaliquida = valor_da_parcela(wn_parcela + 1) - (wn_marcador_ca + wn_marcador_iof + wn_marcador_adicional)
                            End If

                            wn_comissaoparcelaliquida = (wn_comissaoparcelaliquida * wn_pliquida) / 100

                            DsetFinanceiroProposta.com_parcelas_oficial.Rows.Add()

                            'CALCULA A DATA
                            If wn_parcela = 0 Then
                                If dteDataPrevista.EditValue <> Nothing Then
                                    DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("data") = dteDataPrevista.DateTime
                                End If
                            Else
                                If IsDate(DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela - 1)("data")) = True Then
                                    DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("data") = Rotinas.maisummes(DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela - 1)("data"))
                                End If
                            End If

                            ' Installments take their own commission until it would reach the
                            ' remainder, and the last one takes what is left. For example, with
                            ' 200 remaining and 54 each, the installments are 54, 54, 54 and then
                            ' 38. Tax is applied to each written value only.
                            If wn_comissaoparcelaliquida < wn_resto Then
                                wn_valor = wn_comissaoparcelaliquida
                                If calImposto.EditValue <> Nothing Then
                                    If calImposto.Value < 100 Then
                                        wn_valor = wn_valor * (1 - (calImposto.Value / 100))
                                    End If
                                End If
                                DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("valor") = wn_valor
                                wn_resto -= wn_comissaoparcelaliquida
                            Else
                                wn_valor = wn_resto
                                If calImposto.EditValue <> Nothing Then
                                    If calImposto.Value < 100 Then
                                        wn_valor = wn_valor * (1 - (calImposto.Value / 100))
                                    End If
                                End If
                                DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_parcela)("valor") = wn_valor
                                wn_resto = 0
                            End If
                        End If
                    Next wn_parcela
                End If
            End If
        End If


        'se quiser que a comissão aumente todas proporcionalmente
        atualiza_valor_rateio()

        Return True
    End Function

    ''' <summary>
    ''' Maps installment numbers 1 to 12 to the calValor01..calValor12 editors. Any other number
    ''' yields 0, so client installments past twelve contribute nothing to the proportional split.
    ''' </summary>
    Function valor_da_parcela(ByVal x As Integer) As Single

        Select Case x
            Case 1
                Return CType(calValor01.Value, Single)
            Case 2
                Return CType(calValor02.Value, Single)
            Case 3
                Return CType(calValor03.Value, Single)
            Case 4
                Return CType(calValor04.Value, Single)
            Case 5
                Return CType(calValor05.Value, Single)
            Case 6
                Return CType(calValor06.Value, Single)
            Case 7
                Return CType(calValor07.Value, Single)
            Case 8
                Return CType(calValor08.Value, Single)
            Case 9
                Return CType(calValor09.Value, Single)
            Case 10
                Return CType(calValor10.Value, Single)
            Case 11
                Return CType(calValor11.Value, Single)
            Case 12
                Return CType(calValor12.Value, Single)
        End Select

        Return 0

    End Function

#End Region

    'ACERTO DE CALCULOS
    Function calcula_iof() As Boolean

        If cmbTipoMovimento.EditValue = 1 Then
            If wl_acertaiof Then
                calIOF.Value = Math.Round(((calPremioLiquido.Value + calCA.Value + calAdicional.Value) * DsetCadastro.ramos.Rows(0)("iof")) / 100, 2)
            End If
        End If

    End Function


    ''' <summary>
    ''' The edited column is identified by the focused column's visible position: 1 is treated as
    ''' porcentagem and 2 as valor. Row 0 belongs to the brokerage; editing it shows a message and
    ''' sets the field to 0 before the recalculation.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged


        Dim wn_index As Integer = 0
        Dim wn_coluna As Integer

        wn_coluna = GridView1.FocusedColumn.VisibleIndex

        Select Case wn_coluna
            Case 1
                'atualiza o valor
                If wn_linhadev(GridView1) = 0 Then
                    mensagem("Percentual a corretora não pode ser alterado diretamente.")
                    DsetFinanceiroProposta.com_rateio.Rows(0)("porcentagem") = 0
                End If
                wn_index = wn_linhadev(GridView1)
                With DsetFinanceiroProposta.com_rateio
                    ' Percentages are clamped to 0–100. EndEdit commits the grid edit to the table
                    ' before both recalculations read it.
                    If .Rows(wn_index)("porcentagem") < 0 Then .Rows(wn_index)("porcentagem") = 0
                    If .Rows(wn_index)("porcentagem") > 100 Then .Rows(wn_index)("porcentagem") = 100
                    ComrateioBindingSource.EndEdit()
                    atualiza_percentual_rateio()
                    atualiza_valor_rateio()

                End With
            ' A value edit is turned into a percentage of the grid's valor summary. For example 50
            ' of 200 gives 25%. A value above the total is capped to the total, and a zero total
            ' gives 0%. Only atualiza_percentual_rateio runs afterwards.
            Case 2
                Dim wn_total As Single
                Dim wn_valor As Single
                Dim wn_porcentagem As Single
                'atualiza o percentual
                If wn_linhadev(GridView1) = 0 Then
                    mensagem("Valor da corretora não pode ser alterado diretamente.")
                    DsetFinanceiroProposta.com_rateio.Rows(0)("valor") = 0
                End If
                wn_index = wn_linhadev(GridView1)
                wn_valor = DsetFinanceiroProposta.com_rateio.Rows(wn_index)("valor")
                wn_total = CType(GridView1.Columns("valor").SummaryItem.SummaryValue, Single)
                If wn_valor > wn_total Then
                    mensagem("Valor da comissão para o produtor não pode ser maior que o valor total de comissão.")
                    wn_valor = wn_total
                End If
                If wn_total = 0 Then
                    wn_porcentagem = 0
                Else
                    wn_porcentagem = wn_valor * 100 / wn_total
                End If
                DsetFinanceiroProposta.com_rateio.Rows(wn_index)("porcentagem") = wn_porcentagem

                DsetFinanceiroProposta.com_rateio.Rows(wn_index)("valor") = wn_valor
                atualiza_percentual_rateio()

        End Select
    End Sub

    Private Sub calPremioLiquido_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calPremioLiquido.EditValueChanged
        calcula_iof()
    End Sub

    Private Sub calCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calCA.EditValueChanged
        calcula_iof()
    End Sub

    Private Sub calAdicional_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calAdicional.EditValueChanged
        calcula_iof()
    End Sub

    Private Sub cmdFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFechar.Click
        'fecha o form corrente
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Percentage and value stay read-only on the brokerage row (row 0), and on every row when
    ''' wc_permitirtrocapercentual is "N".
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If wn_linhadev(GridView1) = 0 Then
            GridView1.Columns("porcentagem").OptionsColumn.AllowEdit = False
            GridView1.Columns("porcentagem").OptionsColumn.AllowFocus = False
            GridView1.Columns("valor").OptionsColumn.AllowEdit = False
            GridView1.Columns("valor").OptionsColumn.AllowFocus = False
        Else
            If wc_permitirtrocapercentual = "N" Then
                GridView1.Columns("porcentagem").OptionsColumn.AllowEdit = False
                GridView1.Columns("porcentagem").OptionsColumn.AllowFocus = False
                GridView1.Columns("valor").OptionsColumn.AllowEdit = False
                GridView1.Columns("valor").OptionsColumn.AllowFocus = False
            Else
                GridView1.Columns("porcentagem").OptionsColumn.AllowEdit = True
                GridView1.Columns("porcentagem").OptionsColumn.AllowFocus = True
                GridView1.Columns("valor").OptionsColumn.AllowEdit = True
                GridView1.Columns("valor").OptionsColumn.AllowFocus = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Installments with a nonzero status cannot be edited, and a null status counts as 0. A
    ''' negative handle, meaning no data row is focused, is ignored.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        Dim wn_status As Integer


        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If IsDBNull(DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_linhadev(GridView2))("status")) Then
            wn_status = 0
        Else
            wn_status = CType(DsetFinanceiroProposta.com_parcelas_oficial.Rows(wn_linhadev(GridView2))("status"), Integer)
        End If

        If wn_status = 0 Then
            GridView2.Columns("data").OptionsColumn.AllowEdit = True
            GridView2.Columns("valor").OptionsColumn.AllowEdit = True
            GridView2.Columns("data").OptionsColumn.AllowFocus = True
            GridView2.Columns("valor").OptionsColumn.AllowFocus = True
        Else
            GridView2.Columns("data").OptionsColumn.AllowEdit = False
            GridView2.Columns("valor").OptionsColumn.AllowEdit = False
            GridView2.Columns("data").OptionsColumn.AllowFocus = False
            GridView2.Columns("valor").OptionsColumn.AllowFocus = False
        End If
    End Sub


    ''' <summary>
    ''' The selection dialog reports back through shared fields: wl_confirma, wn_auxcodprodutor,
    ''' wc_auxnomeprodutor and wn_auxcomissaoprodutor. The flag is cleared first so a cancelled
    ''' dialog adds nothing. A producer already in the table by codprod is rejected. A new row
    ''' starts with the producer's default percentage and a value of 0.
    ''' </summary>
    Private Sub cmdIncluiProdutorRateio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluiProdutorRateio.Click
        Dim wn_aux As Integer

        wl_confirma = False
        frmProdutoresSelecionar.ShowDialog()
        If wl_confirma Then
            With DsetFinanceiroProposta.com_rateio
                'verifica se escolheu

                For wn_aux = 0 To .Rows.Count - 1
                    With .Rows(wn_aux)
                        If wn_auxcodprodutor = .Item("codprod") Then
                            mensagem("O produtor selecionado já foi incluído.")
                            Exit Sub
                        End If
                    End With
                Next wn_aux

                .Rows.Add()

                With .Rows(.Rows.Count - 1)
                    .Item("codprod") = wn_auxcodprodutor
                    .Item("nome") = wc_auxnomeprodutor
                    .Item("porcentagem") = wn_auxcomissaoprodutor
                    .Item("valor") = 0
                    atualiza_percentual_rateio()
                End With
            End With
        End If
    End Sub

End Class
