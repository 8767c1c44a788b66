' Reads the proposal text in TextBox1 and fills the in-memory import tables: one header row in
' cab_parcelas, one row per installment in parcelas, and one row in premios. Labels are searched
' in the text, and the first label search returns a line number, with 0 meaning not found. The
' value is taken from the text after the label on that line, split into blocks. Dates, installment
' count, amounts and payment forms are gathered first; the bank and CPF/CNPJ data go into the wc_
' variables declared outside this method; the installment rows are then written from all of these.
' The function returns True and sets stImporta.confirma on success; any exception returns False.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Public Function carregar_financeiro_05321_novorenovacao() As Boolean
        Try
            Dim txt2, txt3, wmes, wdia, ano, dt_vencimento As String
            Dim dt_1aparcela As Date
            Dim i, retle, wdi As Integer

            ' The IOF rate comes from row 0 of the ramos table and is used at the end as a
            ' percentage. If that table has no row, the exception is caught and the function
            ' returns False.
            Dim aliq_iof As Single = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            Dim valor_2_ate_n As Single
            Dim valor_1aparc As Single
            Dim wfor_1, wfor_dp As Integer

            valor_2_ate_n = 0
            valor_1aparc = 0
            dt_vencimento = ""
            ' Both payment forms default to code 3, the FICHA code below, when no payment keyword
            ' is found in the text.
            wfor_1 = 3 : wfor_dp = 3
            ' The first due date falls back to today unless a valid start-of-coverage or single
            ' due date is read below.
            dt_1aparcela = Today


            wdia = "" : wmes = "" : ano = ""
            ' The value -1 means no day of month was read; later installments then use today's day
            ' instead.
            wdi = -1

            Dim comAcento As Boolean = True
            ' The "SEMACENTO" version selects the unaccented label spellings used in every IIf
            ' below.
            If VariaveisPublicas.stImporta.versao = "SEMACENTO" Then comAcento = False

            ' inicio da vigencia 
            retle = verifica_linha_texto(TextBox1, IIf(comAcento, "Início da Vigência :", "Inicio da Vigencia :"))
            ' The text after "24h00 de" is taken when present, so the date block follows the time
            ' phrase rather than the label.
            If retle <> 0 Then
                txt2 = my_trim(conteudo_linha(TextBox1, retle))
                txt2 = my_trim(conteudo_linha_apostexto(txt2, IIf(comAcento, "Início da Vigência :", "Inicio da Vigencia :")))
                If verificar_texto_existe_string(txt2, "24h00 de") Then txt2 = my_trim(conteudo_linha_apostexto(txt2, "24h00 de"))
                txt2 = bloco_da_linha(txt2, 1)

                ' Text that is not a valid date leaves the default of today in place.
                If IsDate(txt2) Then dt_1aparcela = txt2
            End If



            ' vencimento de parcela unica
            retle = verifica_linha_texto(TextBox1, "Forma de Pagamento")
            ' This search runs after the start of coverage, so a valid single due date overrides
            ' it. The "Forma de Pagamento" line number is passed as a start, so the due-date label
            ' is looked for from that line on.
            If retle <> 0 Then
                retle = verifica_linha_texto_apartirdalinha(TextBox1, "Data de Vencimento :", retle)
                If retle <> 0 Then
                    txt2 = my_trim(conteudo_linha(TextBox1, retle))
                    txt2 = my_trim(conteudo_linha_apostexto(txt2, "Vencimento :"))
                    If IsDate(txt2) Then dt_1aparcela = txt2
                End If

            End If


            ' pegando dia de vencimento
            retle = verifica_linha_texto(TextBox1, "Dia do Vencimento das demais parcelas :")
            If retle <> 0 Then
                txt2 = my_trim(conteudo_linha(TextBox1, retle))
                txt2 = my_trim(conteudo_linha_apostexto(txt2, "demais parcelas :"))
                txt2 = bloco_da_linha(txt2, 1)
                If IsNumeric(txt2) Then
                    ' Days above 31 are ignored and wdi stays -1.
                    If Val(txt2) <= 31 Then
                        wdi = Val(txt2)
                    End If
                End If
            End If

            ' Rows(0) is treated as the header from here on; the quantity starts at 1 in case no
            ' installment line is found.
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1

            ' pegando quantidade de parcelas
            retle = verifica_linha_texto(TextBox1, "PAGAMENTO :")
            ' The spaced-out label is the fallback. Both spellings end in "MENTO :", which is why
            ' the cut below uses only that suffix.
            If retle = 0 Then retle = verifica_linha_texto(TextBox1, "PA GA MENTO :")
            If retle <> 0 Then
                txt2 = my_trim(conteudo_linha(TextBox1, retle))
                txt2 = my_trim(conteudo_linha_apostexto(txt2, "MENTO :"))

                ' A leading digit marks a plan; anything else takes the single-payment branch. A
                ' leading 0 pushes the first due date one month ahead.
                If IsNumeric(Mid(txt2, 1, 1)) Then
                    If Mid(txt2, 1, 1) = 0 Then dt_1aparcela = dt_1aparcela.AddMonths(1)

                    If Not verificar_texto_existe_string(txt2, "+") Then
                        VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1
                    Else

                        ' The third block is the count of further installments. When it is 4, a
                        ' leading 1 gives 5 installments and a leading 0 gives 4. Counts above 12
                        ' are ignored and the quantity stays 1.
                        txt3 = bloco_da_linha(txt2, 3)
                        If IsNumeric(txt3) Then
                            If Val(txt3) <= 12 Then
                                If Mid(txt2, 1, 1) = 0 Then
                                    VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Val(txt3)
                                Else
                                    VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Val(txt3) + 1
                                End If
                            End If
                        End If
                    End If

                    'Pegando o valor da primeira parcela
                    retle = verifica_linha_texto_apartirdalinha(TextBox1, "Primeira", retle)
                    ' The search starts from the payment line. FICHA, DÉBITO and CARTÃO map to
                    ' codes 3, 1 and 5; any other text keeps code 3.
                    If retle <> 0 Then
                        txt2 = my_trim(conteudo_linha(TextBox1, retle))
                        If verificar_texto_existe_string(txt2, "FICHA") Then
                            wfor_1 = 3
                        ElseIf verificar_texto_existe_string(txt2, IIf(comAcento, "DÉBITO", "DEBITO")) Then
                            wfor_1 = 1
                        ElseIf verificar_texto_existe_string(txt2, IIf(comAcento, "CARTÃO", "CARTAO")) Then
                            wfor_1 = 5
                        End If
                        txt2 = my_trim(conteudo_linha_apostexto(txt2, "Primeira"))
                        ' When "R$" is present the amount is the second block instead of the
                        ' first.
                        If verificar_texto_existe_string(txt2, "R$") Then
                            txt2 = bloco_da_linha(txt2, 2)
                        Else
                            txt2 = bloco_da_linha(txt2, 1)
                        End If

                        If IsNumeric(txt2) Then
                            valor_1aparc = txt2
                        End If
                    End If

                    'Pegando o valor das demais parcelas
                    retle = verifica_linha_texto_apartirdalinha(TextBox1, "Demais", retle)
                    If retle <> 0 Then
                        txt2 = my_trim(conteudo_linha(TextBox1, retle))

                        If verificar_texto_existe_string(txt2, "FICHA") Then
                            wfor_dp = 3
                        ElseIf verificar_texto_existe_string(txt2, IIf(comAcento, "DÉBITO", "DEBITO")) Then
                            wfor_dp = 1
                        ElseIf verificar_texto_existe_string(txt2, IIf(comAcento, "CARTÃO", "CARTAO")) Then
                            wfor_dp = 5
                        End If
                        txt2 = my_trim(conteudo_linha_apostexto(txt2, "Demais"))
                        ' The amount on this line is read two blocks later than on the "Primeira"
                        ' line: block 4 with "R$", block 3 without.
                        If verificar_texto_existe_string(txt2, "R$") Then
                            txt2 = bloco_da_linha(txt2, 4)
                        Else
                            txt2 = bloco_da_linha(txt2, 3)
                        End If
                        If IsNumeric(txt2) Then
                            valor_2_ate_n = txt2
                        End If
                    End If
                Else 'parcela unica
                    VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1
                    retle = verifica_linha_texto(TextBox1, IIf(comAcento, "Única", "Unica"))
                    If retle <> 0 Then
                        txt2 = my_trim(conteudo_linha(TextBox1, retle))
                        txt2 = my_trim(conteudo_linha_apostexto(txt2, IIf(comAcento, "Única", "Unica")))
                        txt3 = bloco_da_linha(txt2, 1)
                        ' If the first block is the currency sign, the amount is the second block.
                        If txt3 = "R$" Then txt3 = bloco_da_linha(txt2, 2)

                        If IsNumeric(txt3) Then
                            valor_1aparc = txt3
                        End If
                        ' The word after the amount picks the payment form. Only its first five
                        ' characters are compared, so "QUITA" also maps to code 1, and an
                        ' unmatched word keeps code 3.
                        If bloco_da_linha(txt2, 1) = "R$" Then txt3 = bloco_da_linha(txt2, 3) Else txt3 = bloco_da_linha(txt2, 2)

                        Select Case Mid(txt3, 1, 5)
                            Case "FICHA"
                                wfor_1 = 3
                            Case "QUITA", "DÉBIT", "DEBIT"
                                wfor_1 = 1
                            Case "CARTÃ", "CARTA"
                                wfor_1 = 5
                        End Select
                    End If
                End If 'parcela unica ou parcelada && linha de parcelas
            End If '  linha de parcelas

            ' Bank and document data are read only when some installment uses code 1. The bank is
            ' on the line after "Dados para Pagamento", and agency and account are on the second
            ' line after it.
            If wfor_1 = 1 Or wfor_dp = 1 Then
                retle = verifica_linha_texto(TextBox1, "Dados para Pagamento")
                If retle <> 0 Then
                    txt2 = my_trim(conteudo_linha(TextBox1, retle + 1))
                    txt2 = my_trim(conteudo_linha_apostexto(txt2, "Banco :"))
                    wc_banco = bloco_da_linha(txt2, 1)


                    txt2 = my_trim(conteudo_linha(TextBox1, retle + 2))
                    txt2 = my_trim(conteudo_linha_apostexto(txt2, IIf(comAcento, "gência :", "gencia :")))
                    wc_agencia = bloco_da_linha(txt2, 1)
                    ' A trailing dash is dropped, so "1234-" becomes "1234".
                    If Microsoft.VisualBasic.Right(wc_agencia, 1) = "-" Then wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)

                    ' The account is cut from the agency line's remainder, so it must follow the
                    ' agency on that line.
                    txt2 = my_trim(conteudo_linha_apostexto(txt2, "Conta :"))
                    wc_conta = bloco_da_linha(txt2, 1)
                End If

                ' Any value other than "F" is treated as a company and reads CNPJ. When a label is
                ' missing, the wc_ variables keep whatever they held before this call.
                If VariaveisPublicas.stImporta.pessoa = "F" Then
                    wc_pessoa = "F"
                    retle = verifica_linha_texto(TextBox1, "CPF :")
                    If retle <> 0 Then
                        txt2 = my_trim(conteudo_linha(TextBox1, retle))
                        txt3 = my_trim(conteudo_linha_apostexto(txt2, "CPF :"))
                        txt3 = bloco_da_linha(txt3, 1)
                        wc_cpfcnpj = txt3
                    End If
                Else
                    wc_pessoa = "J"
                    retle = verifica_linha_texto(TextBox1, "CNPJ :")
                    If retle <> 0 Then
                        txt2 = my_trim(conteudo_linha(TextBox1, retle))
                        txt3 = my_trim(conteudo_linha_apostexto(txt2, "CNPJ :"))
                        txt3 = bloco_da_linha(txt3, 1)

                        wc_cpfcnpj = txt3
                    End If
                End If
            End If

            ' Each pass appends a row and edits the last row, which is the one just added.
            For i = 1 To VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                With VariaveisPublicas.dsImportaMemoria.parcelas.Rows(VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' Only the first installment uses the first amount, its payment form and
                    ' dt_1aparcela unchanged.
                    If i = 1 Then
                        .Item("valor") = valor_1aparc
                        .Item("id_formapag") = wfor_1
                        .Item("vencimento") = dt_1aparcela
                        If wfor_1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If

                    Else
                        .Item("valor") = valor_2_ate_n
                        .Item("id_formapag") = wfor_dp

                        ' The running date advances one month per installment. Only its month and
                        ' year are kept; the day comes from wdia.
                        dt_1aparcela = dt_1aparcela.AddMonths(1)

                        wdia = IIf(wdi = -1, Today.Day, wdi)
                        wmes = strzeron(Month(dt_1aparcela), 2)
                        ano = strzeron(Year(dt_1aparcela), 4)
                        ' The string is built day first, so IsDate and CDate read it through the
                        ' current culture's date order.
                        dt_vencimento = wdia & "/" & wmes & "/" & ano

                        ' An invalid day steps down one at a time until a valid date is found. A
                        ' 31 in a 30-day month becomes 30, and a 31 in a 28-day February falls
                        ' through 30 and 29 to 28.
                        If IsDate(dt_vencimento) Then
                            .Item("vencimento") = CDate(dt_vencimento)
                        Else
                            If wdia = "29" Then
                                dt_vencimento = "28" & "/" & wmes & "/" & ano
                                If IsDate(dt_vencimento) Then .Item("vencimento") = CDate(dt_vencimento)
                            End If
                            If wdia = "30" Then
                                dt_vencimento = "29" & "/" & wmes & "/" & ano
                                If IsDate(dt_vencimento) Then
                                    .Item("vencimento") = CDate(dt_vencimento)
                                Else
                                    dt_vencimento = "28" & "/" & wmes & "/" & ano
                                    If IsDate(dt_vencimento) Then .Item("vencimento") = CDate(dt_vencimento)
                                End If
                            End If
                            If wdia = "31" Then
                                dt_vencimento = "30" & "/" & wmes & "/" & ano
                                If IsDate(dt_vencimento) Then
                                    .Item("vencimento") = CDate(dt_vencimento)
                                Else
                                    dt_vencimento = "29" & "/" & wmes & "/" & ano
                                    If IsDate(dt_vencimento) Then
                                        .Item("vencimento") = CDate(dt_vencimento)
                                    Else
                                        dt_vencimento = "28" & "/" & wmes & "/" & ano
                                        If IsDate(dt_vencimento) Then .Item("vencimento") = CDate(dt_vencimento)
                                    End If
                                End If
                            End If

                        End If
                        ' Bank data are copied only when the later installments use code 1,
                        ' independent of the first installment's form.
                        If wfor_dp = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next


            VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.premios.Rows(0)
                ' All amounts start at 0 so the IOF sum below works even when a label is missing.
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0

                retle = verifica_linha_texto(TextBox1, IIf(comAcento, "Preço Total do Seguro :", "Preco Total do Seguro :"))
                If retle <> 0 Then
                    txt2 = my_trim(conteudo_linha(TextBox1, retle))
                    txt2 = my_trim(conteudo_linha_apostexto(txt2, IIf(comAcento, "Preço Total do Seguro :", "Preco Total do Seguro :")))
                    ' A leading "R$" is cut away so the first block is the number itself.
                    If bloco_da_linha(txt2, 1) = "R$" Then txt2 = my_trim(conteudo_linha_apostexto(txt2, "R$"))
                    txt2 = bloco_da_linha(txt2, 1)
                    If IsNumeric(txt2) Then
                        .Item("premioliquido") = txt2
                    End If
                End If

                retle = verifica_linha_texto(TextBox1, IIf(comAcento, "Custo de Emissão :", "Custo de Emissao :"))
                If retle <> 0 Then
                    txt2 = my_trim(conteudo_linha(TextBox1, retle))
                    txt2 = my_trim(conteudo_linha_apostexto(txt2, IIf(comAcento, "Custo de Emissão :", "Custo de Emissao :")))
                    If bloco_da_linha(txt2, 1) = "R$" Then txt2 = my_trim(conteudo_linha_apostexto(txt2, "R$"))
                    txt2 = bloco_da_linha(txt2, 1)
                    If IsNumeric(txt2) Then
                        .Item("custoapolice") = txt2
                    End If
                End If
                ' tx_linha keeps whichever label was found, so the cut after it uses the matching
                ' text.
                Dim tx_linha As String
                tx_linha = "Juros :"
                retle = verifica_linha_texto(TextBox1, tx_linha)
                If retle = 0 Then
                    tx_linha = "Adic. de Fracionamento :"
                    retle = verifica_linha_texto(TextBox1, tx_linha)
                End If
                If retle <> 0 Then
                    txt2 = my_trim(conteudo_linha(TextBox1, retle))
                    txt2 = my_trim(conteudo_linha_apostexto(txt2, tx_linha))

                    If bloco_da_linha(txt2, 1) = "R$" Then txt2 = my_trim(conteudo_linha_apostexto(txt2, "R$"))
                    txt2 = bloco_da_linha(txt2, 1)

                    If IsNumeric(txt2) Then
                        ' Val stops at the comma, so "1,80" gives 1 and is not stored, while
                        ' "2,10" gives 2 and the text "2,10" is stored.
                        If Val(txt2) > 1 Then .Item("adicional") = txt2
                    End If
                End If
                ' For example, 1000 + 50 + 0 at a rate of 7 gives 1050 × 7 / 100 = 73.5.
                .Item("IOF") = ((.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * aliq_iof) / 100

                .Item("descontocorretor") = 0
                retle = verifica_linha_texto(TextBox1, "Desconto Especial")
                If retle <> 0 Then
                    ' The discount is read from the first block of the line after the label. Val
                    ' stops at the comma, so "12,50" is stored as 12.
                    txt2 = my_trim(conteudo_linha(TextBox1, retle + 1))
                    txt2 = my_trim(bloco_da_linha(txt2, 1))
                    If txt2 <> "0,00" Then .Item("descontocorretor") = Val(txt2)
                End If
            End With
            ' Only premios has its rows marked unchanged; cab_parcelas and parcelas keep their
            ' added state.
            VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Rows appended before the exception stay in the tables.
            Return False
        End Try
    End Function

End Class
