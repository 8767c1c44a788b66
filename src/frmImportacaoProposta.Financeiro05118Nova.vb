' Reads the plain text of an imported proposal held in TextBox1 and turns it into an instalment
' plan and premium figures in the in-memory dataset dsImportaMemoria. The single function finds
' labelled lines with verifica_linha_texto and pulls fields out of them with the block and text
' helpers. It keeps intermediate results in local variables and in the class-level fields
' wc_banco, wc_agencia, wc_conta, wc_pessoa and wc_cpfcnpj. It takes the IOF and ca rates from
' frmFinanceiroProposta.DsetCadastro, then builds the cab_parcelas header row, the parcelas rows
' and the premios row, in that order, because the instalment loop reads its count back from the
' header. stImporta supplies the person type and receives the confirmation flag.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports TwainLib
Imports System.Drawing.Imaging

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True after filling the tables and setting stImporta.confirma. Any exception returns
    ''' False, and rows already added stay in place. Header and premium values are written through
    ''' Rows(0), so cab_parcelas and premios are expected to be empty on entry; otherwise the
    ''' earlier row is the one updated.
    ''' </summary>
    Public Function carregar_financeiro_05118_nova() As Boolean
        Try
            'CARREGA FINANCEIRO
            Dim z As Integer
            Dim wn_iof, wn_ca As Single
            Dim campo, wc_entrada, wc_linha, wc_data_vigencia, wc_valor As String
            Dim wc_mes, wc_ano, wc_dia, wc_vencimento_parcela As String
            Dim wn_qtd_parcelas As Integer
            Dim wn_id_formadepagamento_entrada, wn_id_formadepagamento_demais_parcelas, wn_melhor_dia As Integer
            Dim wd_data_vigencia_date As Date
            Dim wn_iof_ajustado, wn_valor_entrada_unica, wn_valor_demais_parcelas_unica As Single
            Dim wn_linha_dtvigencia As Integer
            Dim wc_parcela_aux As String
            Dim wc_ncartao As String


            ' Fallback IOF percentage and ca value, used when the rate tables give none; both feed
            ' the adicional calculation at the end.
            wn_iof = 7.38 '[iof]
            wn_ca = 60 '[ca]
            wn_valor_entrada_unica = 0.0
            wn_valor_demais_parcelas_unica = 0.0
            ' Method codes used below are 1 for debit, 3 for boleto, FCA or carnê, and 5 for card.
            ' Both start at 3, so a text without payment lines yields boleto rows.
            wn_id_formadepagamento_entrada = 3 'boleto
            wn_id_formadepagamento_demais_parcelas = 3 'boleto
            ' Due date of the first instalment, and the base that later instalments add months to;
            ' it stays Today when no valid Vigência date is found.
            wd_data_vigencia_date = VB.Today
            wc_dia = ""
            wc_mes = ""
            wc_ano = ""
            ' -1 means no usable Melhor dia, and later instalments then take the day of the month
            ' of Today.
            wn_melhor_dia = -1
            wc_vencimento_parcela = ""
            ' Stays 1 when the instalment line cannot be read, which gives a single entry row.
            wn_qtd_parcelas = 1
            wc_ncartao = ""
            'BUSCANDO A ALÍQUOTA DO IOF
            If IsDBNull(frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")) = False Then
                ' Only the first row of ramos is read; an empty table raises an exception and the
                ' function returns False.
                wn_iof = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            End If

            'BUSCANDO A ALÍQUOTA DA COMISSÃO
            If frmFinanceiroProposta.DsetCadastro.seguradorascomissao.Rows.Count <> 0 Then
                ' The count check lets an insurer with no commission row keep the default ca.
                If IsDBNull(frmFinanceiroProposta.DsetCadastro.seguradorascomissao.Rows(0).Item("ca")) = False Then
                    wn_ca = frmFinanceiroProposta.DsetCadastro.seguradorascomissao.Rows(0).Item("ca")
                End If
            End If

            'BUSCANDO A DATA DE VIGÊNCIA
            wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Vigência:")
            ' verifica_linha_texto returns 0 when the label is absent, and the lookups below treat
            ' 0 as not found.
            If wn_linha_dtvigencia <> 0 Then
                wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                ' The date is the second block of the line, right after the label; IsDate guards
                ' against a label followed by something else.
                wc_data_vigencia = bloco_da_linha(wc_linha, 2)
                If IsDate(wc_data_vigencia) = True Then
                    wd_data_vigencia_date = CDate(wc_data_vigencia)
                End If
            End If

            'BUSCANDO O VALOR DA ENTRADA E QTD DE PARCELAS

            wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Pagamento Entrada:")
            If wn_linha_dtvigencia <> 0 Then
                ' The instalment figures are looked for on the line just above the Pagamento
                ' Entrada label, and a numeric last block is taken as proof that this is the right
                ' line.
                wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia - 1))
                wc_valor = ultimo_bloco(wc_linha)
                If IsNumeric(wc_valor) = True Then
                    wc_valor = wc_linha
                Else
                    ' Second guess: the line above Modo de Cálculo, accepted under the same
                    ' numeric test.
                    wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Modo de Cálculo:")
                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia - 1))
                    wc_valor = ultimo_bloco(wc_linha)
                    If IsNumeric(wc_valor) = True Then
                        wc_valor = wc_linha
                    Else
                        wn_linha_dtvigencia = verifica_linha_texto_apartirdalinha(TextBox1, "COBERTURAS E GARANTIAS", 90)
                        If wn_linha_dtvigencia <> 0 Then
                            wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia + 4))
                            wc_valor = wc_linha
                        End If
                    End If
                End If
                ' A line mentioning vista is a single payment: the first block after that word is
                ' the whole amount and there are no later instalments.
                If verificar_texto_existe_string(wc_valor, "vista") = True Then
                    wc_parcela_aux = my_trim(conteudo_linha_apostexto(wc_valor, "vista"))
                    wc_parcela_aux = bloco_da_linha(wc_parcela_aux, 1)
                    If IsNumeric(wc_parcela_aux) = True Then
                        wn_valor_entrada_unica = wc_parcela_aux
                    End If
                    wn_valor_demais_parcelas_unica = 0.0
                    wn_qtd_parcelas = 1
                Else
                    ' With no sixth block, the next-to-last block becomes both the entry and the
                    ' later instalment value. These assignments convert text to Single without a
                    ' numeric check, so a non-numeric block raises and the function returns False.
                    If bloco_da_linha(wc_valor, 6) = "" Then 'SIGNIFICA QUE EXISTE 3 RECEBIMENTO DE ENTRADA (AMERICANO)
                        wc_valor = tirar_ultimo_bloco(wc_valor)
                        wc_parcela_aux = ultimo_bloco(wc_valor)
                        wn_valor_entrada_unica = wc_parcela_aux
                        wn_valor_demais_parcelas_unica = wc_parcela_aux
                    Else
                        ' With a sixth block, the last block is dropped, the next one from the end
                        ' is the later instalment value and the one before it the entry. A line
                        ' ending in 150 120 X gives an entry of 150 and instalments of 120.
                        wc_valor = tirar_ultimo_bloco(wc_valor)
                        wc_parcela_aux = ultimo_bloco(wc_valor)
                        wc_valor = tirar_ultimo_bloco(wc_valor)
                        wc_entrada = ultimo_bloco(wc_valor)
                        wn_valor_entrada_unica = wc_entrada
                        wn_valor_demais_parcelas_unica = wc_parcela_aux
                    End If
                    ' The count is the first and third blocks of the same line added together,
                    ' each used only when numeric and below 13. A first block of 1 and a third of
                    ' 9 give 10 instalments; otherwise the count stays 1.
                    wc_valor = bloco_da_linha(wc_linha, 1)
                    wc_parcela_aux = bloco_da_linha(wc_linha, 3)
                    If IsNumeric(wc_valor) = True And IsNumeric(wc_parcela_aux) = True Then
                        If Val(wc_valor) < 13 And Val(wc_parcela_aux) < 13 Then
                            wn_qtd_parcelas = CInt(wc_valor) + CInt(wc_parcela_aux)
                        End If
                    End If
                End If
                'BUSCANDO FORMA DE PAGAMENTO
                wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                ' The method is the text after Entrada: on the line at wn_linha_dtvigencia, which
                ' the fallbacks above may have moved off the Pagamento Entrada line.
                wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Entrada:"))

                If Len(wc_linha) >= 3 Then
                    ' Only the first three characters decide: FCA gives 3, CAR gives 5, and
                    ' anything else gives 1.
                    Select Case Mid(wc_linha, 1, 3)
                        Case "FCA"
                            wn_id_formadepagamento_entrada = 3 'FCA
                        Case "CAR"
                            wn_id_formadepagamento_entrada = 5 'cartão
                        Case Else
                            wn_id_formadepagamento_entrada = 1 'débito
                    End Select
                Else
                    ' When fewer than three characters follow Entrada:, the Pagamento Entrada line
                    ' is found again, because the index may have been reused. It is checked for
                    ' DÉBITO, FCA and CARTÃO in that order, and debit is the result when none
                    ' matches.
                    wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Pagamento Entrada:")
                    If wn_linha_dtvigencia <> 0 Then
                        wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                        If verificar_texto_existe_string(wc_linha, "DÉBITO") = True Then
                            wn_id_formadepagamento_entrada = 1 'débito
                        ElseIf verificar_texto_existe_string(wc_linha, "FCA") = True Then
                            wn_id_formadepagamento_entrada = 3 'FCA
                        ElseIf verificar_texto_existe_string(wc_linha, "CARTÃO") = True Then
                            wn_id_formadepagamento_entrada = 5 'cartão
                        Else
                            wn_id_formadepagamento_entrada = 1 'débito
                        End If
                    End If
                End If
            End If

            ' The later-instalment method and its bank data are read only when there is more than
            ' one instalment. A debit entry reads the bank data too, whatever the later method.
            If wn_qtd_parcelas > 1 Then

                'BUSCANDO FORMA DE PAGAMENTO DAS DEMAIS PARCELAS
                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Dados de Cobrança Demais Parcelas:")
                ' Without this label, later instalments keep the boleto default 3.
                If wn_linha_dtvigencia <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                    ' CARTÃO anywhere on the line wins; otherwise only the last block is examined,
                    ' and anything not starting with CARNÊ counts as debit.
                    If verificar_texto_existe_string(wc_linha, "CARTÃO") = True Then
                        wn_id_formadepagamento_demais_parcelas = 5 'cartão

                    Else
                        wc_linha = ultimo_bloco(wc_linha)
                        If Mid(wc_linha, 1, 5) = "CARNÊ" Then
                            wn_id_formadepagamento_demais_parcelas = 3 'boleto
                        Else
                            wn_id_formadepagamento_demais_parcelas = 1 'débito
                            ' Debit needs account data. The bank code is the first block after
                            ' Banco:, stored through Val in the class field wc_banco only when
                            ' numeric.
                            wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Banco:")
                            If wn_linha_dtvigencia <> 0 Then
                                wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                                wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Banco:"))
                                wc_linha = bloco_da_linha(wc_linha, 1)
                                If IsNumeric(wc_linha) = True Then
                                    wc_banco = Val(wc_linha)
                                End If
                            End If

                            wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Agência:")
                            If wn_linha_dtvigencia <> 0 Then
                                wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                                ' The agency is the text between Agência: and Conta, and the
                                ' account the text between Corrente: and Melhor, both on the same
                                ' line. Values longer than 10 or 15 characters are discarded, and
                                ' the fields keep what they held.
                                campo = my_trim(conteudo_linha_entretexto(wc_linha, "Agência:", "Conta"))
                                If campo <> "" And Len(campo) <= 10 Then
                                    wc_agencia = campo
                                End If
                                campo = my_trim(conteudo_linha_entretexto(wc_linha, " Corrente:", "Melhor"))
                                If campo <> "" And Len(campo) <= 15 Then
                                    wc_conta = campo
                                End If
                            End If

                            ' The document number comes from the CPF: line for person type F and
                            ' from the CNPJ: line for any other type; the first block after the
                            ' label is stored unchecked.
                            wc_pessoa = stImporta.pessoa
                            If stImporta.pessoa = "F" Then
                                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "CPF:")
                                If wn_linha_dtvigencia <> 0 Then
                                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                                    wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "CPF:"))
                                    wc_linha = bloco_da_linha(wc_linha, 1)
                                    wc_cpfcnpj = wc_linha
                                End If
                            Else
                                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "CNPJ:")
                                If wn_linha_dtvigencia <> 0 Then
                                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                                    wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "CNPJ:"))
                                    wc_linha = bloco_da_linha(wc_linha, 1)
                                    wc_cpfcnpj = wc_linha
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' The same bank, agency, account and document reads as for later debit instalments,
            ' repeated so a debit entry gets them even with one instalment or a non-debit later
            ' method. Both copies must be changed together.
            If wn_id_formadepagamento_entrada = 1 Then

                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Banco:")
                If wn_linha_dtvigencia <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                    wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Banco:"))
                    wc_linha = bloco_da_linha(wc_linha, 1)
                    If IsNumeric(wc_linha) = True Then
                        wc_banco = Val(wc_linha)
                    End If
                End If

                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Agência:")
                If wn_linha_dtvigencia <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                    campo = my_trim(conteudo_linha_entretexto(wc_linha, "Agência:", "Conta"))
                    If campo <> "" And Len(campo) <= 10 Then
                        wc_agencia = campo
                    End If
                    campo = my_trim(conteudo_linha_entretexto(wc_linha, " Corrente:", "Melhor"))
                    If campo <> "" And Len(campo) <= 15 Then
                        wc_conta = campo
                    End If
                End If

                wc_pessoa = stImporta.pessoa
                If stImporta.pessoa = "F" Then
                    wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "CPF:")
                    If wn_linha_dtvigencia <> 0 Then
                        wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                        wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "CPF:"))
                        wc_linha = bloco_da_linha(wc_linha, 1)
                        wc_cpfcnpj = wc_linha
                    End If
                Else
                    wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "CNPJ:")
                    If wn_linha_dtvigencia <> 0 Then
                        wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                        wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "CNPJ:"))
                        wc_linha = bloco_da_linha(wc_linha, 1)
                        wc_cpfcnpj = wc_linha
                    End If
                End If
            End If

            'RETORNA NÚMERO QUE SERVE DE MODELO PARA AS DEMAIS PARCELAS CASO SEJA BOLETO
            wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Melhor dia:")
            If wn_linha_dtvigencia <> 0 Then
                wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                ' The last block is kept only as a day from 1 to 31; whether it fits a given month
                ' is settled in the instalment loop.
                wc_linha = ultimo_bloco(wc_linha)
                If IsNumeric(wc_linha) Then
                    If Val(wc_linha) < 32 And Val(wc_linha) > 0 Then
                        wn_melhor_dia = wc_linha
                    End If
                End If
            End If

            ' Creates the header row that the loop below reads its instalment count from.
            If wn_qtd_parcelas <> 0 Then
                dsImportaMemoria.cab_parcelas.Rows.Add()
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    .Item("tipomovimento") = 1 'um novo tipo movimento que procura ou inclui agnci banco e conta e pessoa
                    .Item("qtdparcelas") = wn_qtd_parcelas
                End With
            End If

            ' The card number is read when either method is card. It is at most 20 characters
            ' after Crédito:, and every card row shares it.
            If wn_id_formadepagamento_entrada = 5 Or wn_id_formadepagamento_demais_parcelas = 5 Then
                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Número do Cartão de Crédito:")
                If wn_linha_dtvigencia <> 0 Then
                    wc_linha = conteudo_linha(TextBox1, wn_linha_dtvigencia)
                    wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Crédito:"))
                    wc_ncartao = Mid(wc_linha, 1, 20)
                End If
            End If

            ' The loop bound is read back from the header row rather than from wn_qtd_parcelas.
            For z = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                ' Each new row is reached as the last row of parcelas, so rows already in the
                ' table are left alone.
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first row is the entry, and its due date is the Vigência date itself,
                    ' with no adjustment.
                    If z = 1 Then
                        .Item("valor") = wn_valor_entrada_unica
                        .Item("id_formapag") = wn_id_formadepagamento_entrada
                        .Item("vencimento") = wd_data_vigencia_date
                        Select Case wn_id_formadepagamento_entrada
                            Case 1 'débito
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5 'cartão
                                .Item("ncartao") = wc_ncartao
                                ' Every card row gets the fixed code 6; no brand is read from the
                                ' text.
                                .Item("codbandeira") = 6
                            ' Codes 2, 3 and 4 set nothing beyond value, method and due date.
                            Case 2
                            Case 3
                            Case 4
                        End Select
                    Else
                        .Item("valor") = wn_valor_demais_parcelas_unica
                        .Item("id_formapag") = wn_id_formadepagamento_demais_parcelas

                        ' The date advances cumulatively, so row z falls z-1 months after
                        ' Vigência. Only its month and year are used below; the day comes from
                        ' Melhor dia or Today.
                        wd_data_vigencia_date = wd_data_vigencia_date.AddMonths(1)

                        wc_dia = IIf(wn_melhor_dia = -1, VB.Today.Day, wn_melhor_dia)
                        wc_mes = strzeron(VB.Month(wd_data_vigencia_date), 2)
                        wc_ano = strzeron(VB.Year(wd_data_vigencia_date), 4)
                        ' The due date is built as day/month/year text and tested with IsDate, so
                        ' a day past the end of the month is caught here. The text is read in the
                        ' current culture's date order.
                        wc_vencimento_parcela = wc_dia & "/" & wc_mes & "/" & wc_ano
                        If IsDate(wc_vencimento_parcela) Then
                            .Item("vencimento") = CDate(wc_vencimento_parcela)
                        Else
                            ' Invalid days step down toward 28: 31 tries 30, then 29, then 28; 30
                            ' tries 29, then 28; 29 tries 28. A Melhor dia of 31 gives the 30th in
                            ' a 30-day month and the 28th in a non-leap February. If nothing
                            ' parses, the row's vencimento is left unset.
                            If wc_dia = "29" Then
                                wc_vencimento_parcela = "28/" & wc_mes & "/" & wc_ano
                                If IsDate(wc_vencimento_parcela) Then
                                    .Item("vencimento") = CDate(wc_vencimento_parcela)
                                End If
                            End If

                            If wc_dia = "30" Then
                                wc_vencimento_parcela = "29/" & wc_mes & "/" & wc_ano
                                If IsDate(wc_vencimento_parcela) Then
                                    .Item("vencimento") = CDate(wc_vencimento_parcela)
                                Else
                                    wc_vencimento_parcela = "28/" & wc_mes & "/" & wc_ano
                                    If IsDate(wc_vencimento_parcela) Then
                                        .Item("vencimento") = CDate(wc_vencimento_parcela)
                                    End If
                                End If
                            End If

                            If wc_dia = "31" Then
                                wc_vencimento_parcela = "30/" & wc_mes & "/" & wc_ano
                                If IsDate(wc_vencimento_parcela) Then
                                    .Item("vencimento") = CDate(wc_vencimento_parcela)
                                Else

                                    wc_vencimento_parcela = "29/" & wc_mes & "/" & wc_ano
                                    If IsDate(wc_vencimento_parcela) Then
                                        .Item("vencimento") = CDate(wc_vencimento_parcela)
                                    Else

                                        wc_vencimento_parcela = "28/" & wc_mes & "/" & wc_ano
                                        If IsDate(wc_vencimento_parcela) Then
                                            .Item("vencimento") = CDate(wc_vencimento_parcela)
                                        End If

                                    End If

                                End If
                            End If
                        End If

                        ' Later rows copy the same bank or card data as a debit or card entry
                        ' would; a boleto method adds nothing.
                        Select Case wn_id_formadepagamento_demais_parcelas
                            Case 1 'débito
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5 'cartão
                                .Item("ncartao") = wc_ncartao
                                .Item("codbandeira") = 6
                        End Select
                    End If
                End With
            Next
            '=================================
            'LANÇA CALCULOS FINAIS NA GRID
            Dim wn_valor_ajuste_final_calculo, wn_premio_liquido, wn_valor_total_vista As Single
            wn_premio_liquido = 0.0
            wn_valor_ajuste_final_calculo = 0.0
            wn_valor_total_vista = 0.0

            ' Turns the IOF percentage into a multiplier, so the default 7.38 gives 1.0738.
            wn_iof_ajustado = (wn_iof / 100) + 1


            dsImportaMemoria.premios.Rows.Add()


            ' The four fields start at 0, so a missing label leaves 0 in them. IOF is not preset
            ' and stays unset when its line is absent.
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("descontocorretor") = 0


                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Valor Líquido:")
                If wn_linha_dtvigencia <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))

                    ' Each amount is the first block after its label, R$ included in the label,
                    ' and is stored only when numeric.
                    wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Valor Líquido: R$"))
                    wc_linha = bloco_da_linha(wc_linha, 1)
                    If IsNumeric(wc_linha) Then
                        .Item("premioliquido") = wc_linha
                        wn_premio_liquido = wc_linha
                    End If

                End If
                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Custo de Apólice:")
                If wn_linha_dtvigencia <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                    wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Custo de Apólice: R$"))
                    wc_linha = bloco_da_linha(wc_linha, 1)
                    If IsNumeric(wc_linha) Then
                        .Item("custoapolice") = wc_linha
                    End If
                End If

                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "IOF:")
                If wn_linha_dtvigencia <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                    wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "IOF: R$"))
                    wc_linha = bloco_da_linha(wc_linha, 1)
                    If IsNumeric(wc_linha) Then .Item("IOF") = wc_linha
                End If


                wn_linha_dtvigencia = verifica_linha_texto(TextBox1, "Valor Total à vista:")
                If wn_linha_dtvigencia <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, wn_linha_dtvigencia))
                    wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Valor Total à vista: R$"))
                    wc_linha = bloco_da_linha(wc_linha, 1)
                    If IsNumeric(wc_linha) Then
                        ' The cash total is kept only locally; it feeds the adicional and is not
                        ' stored in the row.
                        wn_valor_total_vista = wc_linha
                    End If
                End If

                ' Works out to total/(1+IOF) minus net premium minus ca; the parsed policy cost is
                ' not used. A total of 1200, net premium 1000, ca 60 and IOF 7.38 give 1200/1.0738
                ' - 1000 - 60, which is about 57.53.
                wn_valor_ajuste_final_calculo = (wn_valor_total_vista - (wn_premio_liquido * wn_iof_ajustado) - (wn_ca * wn_iof_ajustado)) / wn_iof_ajustado
                ' Any result of 10 or less, negatives included, is recorded as no adicional.
                If wn_valor_ajuste_final_calculo <= 10 Then wn_valor_ajuste_final_calculo = 0
                .Item("adicional") = wn_valor_ajuste_final_calculo

            End With

            ' Only premios is accepted here; rows added to cab_parcelas and parcelas keep their
            ' added state.
            dsImportaMemoria.premios.AcceptChanges()
            ' Marks the import as confirmed for code that reads stImporta.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' The exception is swallowed, and callers learn of a failure only through False.
            Return False
        End Try
    End Function


End Class
