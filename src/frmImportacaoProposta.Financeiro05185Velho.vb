' Reads the proposal text held in TextBox1 by finding label lines and taking values from the lines
' after them. It fills three in-memory tables: one header row in cab_parcelas, one row per
' installment in parcelas, and one row in premios. The header must be filled first, because its
' qtdparcelas sets the loop count, and the start date and preferred day feed every due date. The
' debit branch sets the form-level fields wc_banco, wc_agencia, wc_conta, wc_pessoa and
' wc_cpfcnpj, which the installment rows then copy. The function returns True after setting
' stImporta.confirma, or False on any exception; rows already added stay in place.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Public Function carregar_financeiro_05185_VELHO() As Boolean
        Try
            Dim wc_aux, wc_dia_OK, wc_aux2 As String
            Dim wn_valor1_OK, wn_valor2_OK As Single
            Dim wn_diavenc As Integer
            Dim wn_parcela1, wn_parcresto As Integer
            Dim wn_iof As Single
            Dim wl_parce_sa_lanca_carteira As Boolean
            Dim wn_inx, xy As Integer
            Dim wc_aux3, wc_ano_at, wc_mes_at, wc_venc_string As String
            Dim wd_data As Date
            Dim wn_dia_inicio As Integer

            ' If ramos has no row, Rows(0) throws before anything is added, and the function
            ' returns False.
            wn_iof = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0)("iof")
            wn_valor1_OK = 0
            wn_valor2_OK = 0
            wn_parcela1 = 3
            wn_parcresto = 3
            wc_dia_OK = ""
            wd_data = Today
            wc_mes_at = ""
            wc_ano_at = ""
            wc_aux2 = ""
            ' -1 marks "no preferred payment day". Later steps test for it to fall back to the
            ' start date's day.
            wn_diavenc = -1
            wc_venc_string = ""
            wl_parce_sa_lanca_carteira = False

            '------------------------ cab_parcelas
            '------------------------ cab_parcelas
            wn_inx = verifica_linha_texto(Me.TextBox1, "Proposta Nº Vigência")
            ' The index is used as a Boolean, so any non-zero result counts as found, and the
            ' value is read from the following line.
            If wn_inx Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_inx + 1))
                wc_aux2 = bloco_da_linha(wc_aux, 2)
                ' A trailing letter "a" is dropped from the second block so that IsDate can accept
                ' the date that remains.
                If Len(wc_aux2) > 0 AndAlso Mid(wc_aux2, Len(wc_aux2), 1) = "a" Then
                    wc_aux2 = Mid(wc_aux2, 1, Len(wc_aux2) - 1)
                End If
                ' If the text is not a date, wd_data stays Today and serves as the start date.
                If IsDate(wc_aux2) Then
                    wd_data = wc_aux2
                End If
            End If
            ' The start day is kept apart because wd_data is moved month by month later on.
            wn_dia_inicio = wd_data.Day

            wn_inx = verifica_linha_texto(Me.TextBox1, "Dia Preferencial para Pagamento")
            If wn_inx Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_inx + 1))
                ' Values above 31 leave wn_diavenc at -1.
                If IsNumeric(wc_aux) AndAlso Val(wc_aux) <= 31 Then
                    wn_diavenc = Val(wc_aux)
                End If
            End If
            ' The header values go to row 0, which is the row just added when the table starts
            ' empty.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
                wn_inx = verifica_linha_texto(Me.TextBox1, "Tipo de Cobrança")
                If wn_inx Then
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_inx + 1))
                    ' A cash payment ("À VISTA", with or without a leading parenthesis) keeps a
                    ' single installment.
                    If Mid(wc_aux, 1, 7) = "À VISTA" Or Mid(wc_aux, 1, 7) = "(À VIST" Then
                        .Item("qtdparcelas") = 1
                    Else
                        ' For Affinity the counts may carry parentheses. For example, "(1 + 9)"
                        ' gives block 1 "(1", reduced to "1", and block 3 "9)", reduced to "9".
                        ' That makes qtdparcelas 10.
                        If stImporta.versao = "Affinity" Then
                            wc_aux2 = bloco_da_linha(wc_aux, 1)
                            wc_aux3 = bloco_da_linha(wc_aux, 3)
                            If Mid(wc_aux2, 1, 1) = "(" Then
                                wc_aux2 = conteudo_linha_apostexto(wc_aux2, "(")
                            End If
                            If verificar_texto_existe_string(wc_aux3, ")") Then
                                wc_aux3 = conteudo_linha_antestexto(wc_aux3, ")", False)
                            End If
                        Else
                            wc_aux2 = bloco_da_linha(wc_aux, 1)
                            wc_aux3 = bloco_da_linha(wc_aux, 3)
                        End If

                        If IsNumeric(wc_aux2) And IsNumeric(wc_aux3) Then
                            .Item("qtdparcelas") = Val(wc_aux2) + Val(wc_aux3)
                            ' A first count of 0, as in "0 + 10", sets the flag that moves the
                            ' first installment's due date one month ahead.
                            If Val(wc_aux2) = 0 Then
                                wl_parce_sa_lanca_carteira = True
                            End If
                        End If
                    End If
                    ' For Santander or Caixa Economica the amount is the last block three lines
                    ' below the label. Otherwise it is the last block of the same line. Either
                    ' way, first and later installments get the same value.
                    If verificar_texto_existe_string(wc_aux, "Santander") Or verificar_texto_existe_string(wc_aux, "Caixa Economica") Then
                        wc_aux2 = my_trim(conteudo_linha(Me.TextBox1, wn_inx + 3))
                        wc_aux2 = ultimo_bloco(wc_aux2)
                        If IsNumeric(wc_aux2) Then
                            wn_valor2_OK = wc_aux2
                            wn_valor1_OK = wc_aux2
                        End If
                    Else
                        wc_aux2 = ultimo_bloco(wc_aux)
                        If IsNumeric(wc_aux2) Then
                            wn_valor2_OK = ultimo_bloco(wc_aux)
                            wn_valor1_OK = ultimo_bloco(wc_aux)
                        End If
                    End If
                    wn_parcela1 = 3
                    wn_parcresto = 3

                    ' The payment-form ids are chosen by keyword in this order: CHEQUE gives 2,
                    ' CARNÊ gives 3, DÉBITO gives 1. Otherwise the 3 set just above remains.
                    If verificar_texto_existe_string(wc_aux, "CHEQUE") Then
                        wn_parcela1 = 2
                        wn_parcresto = 2
                    ElseIf verificar_texto_existe_string(wc_aux, "CARNÊ") Then
                        wn_parcela1 = 3
                        wn_parcresto = 3
                    ElseIf verificar_texto_existe_string(wc_aux, "DÉBITO") Then
                        wn_parcela1 = 1
                        wn_parcresto = 1
                        ' The bank code is taken from the text after "EM CONTA", passed through
                        ' conteudo_linha_enquanto_cadeia with the digits 0-9.
                        wc_aux2 = my_trim(conteudo_linha_apostexto(wc_aux, "EM CONTA"))
                        wc_aux2 = my_trim(conteudo_linha_enquanto_cadeia(wc_aux2, "0123456789"))
                        wc_banco = wc_aux2
                        If verificar_texto_existe_string(wc_aux, "Santander") Or verificar_texto_existe_string(wc_aux, "Caixa Economica") Then
                            wc_aux2 = my_trim(conteudo_linha(Me.TextBox1, wn_inx + 3))
                            wc_agencia = bloco_da_linha(wc_aux2, 1)
                            wc_conta = bloco_da_linha(wc_aux2, 2)

                        Else
                            ' For other banks, agency and account are the first two blocks after
                            ' the bank code on the same line, once conteudo_linha_numero has been
                            ' applied.
                            wc_aux2 = my_trim(conteudo_linha_apostexto(wc_aux, wc_banco))
                            wc_aux2 = my_trim(conteudo_linha_numero(wc_aux2))
                            wc_agencia = bloco_da_linha(wc_aux2, 1)
                            wc_conta = bloco_da_linha(wc_aux2, 2)
                        End If

                        ' Reusing wn_inx here is harmless, since the Tipo de Cobrança index is not
                        ' needed after this point.
                        wn_inx = verifica_linha_texto(Me.TextBox1, "Nome do Correntista")
                        If wn_inx Then
                            wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_inx + 1))
                            wc_aux = my_trim(ultimo_bloco(wc_aux))
                            ' The lengths match the masked formats: 14 characters for a CPF
                            ' ("000.000.000-00"), which sets pessoa F, and 18 characters for a
                            ' CNPJ ("00.000.000/0000-00"), which sets J. Any other length leaves
                            ' both fields unchanged.
                            If Len(wc_aux) = 14 Or Len(wc_aux) = 18 Then
                                wc_cpfcnpj = my_trim(wc_aux)
                                If Len(wc_cpfcnpj) = 14 Then
                                    wc_pessoa = "F"
                                Else
                                    wc_pessoa = "J"
                                End If
                            End If
                        End If
                    End If
                End If
            End With

            '------------------------ cab_parcelas

            '------------------------ parcelas
            '------------------------ parcelas
            For xy = 1 To dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas")
                ' The loop bound is read once from the header row. Each pass appends a row and
                ' then edits the last row of parcelas.
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first installment uses the start date as it is, unless the
                    ' zero-first-count flag is set.
                    If xy = 1 Then
                        .Item("valor") = wn_valor2_OK

                        .Item("id_formapag") = wn_parcela1
                        If wl_parce_sa_lanca_carteira Then
                            ' With the flag, the due date moves one month ahead. With a preferred
                            ' day as well, that day replaces the day of month; if the combination
                            ' is not a valid date, the shifted date is kept.
                            If wn_diavenc = -1 Then
                                wd_data = wd_data.AddMonths(1)
                            Else
                                wd_data = wd_data.AddMonths(1)
                                ' For example, a start day of 10 with a preferred day of 5 gives
                                ' "05/" plus the next month and year, zero-padded, read in
                                ' day-first order.
                                wc_aux3 = strzeron(wn_diavenc, 2) & "/" & strzeron(Month(wd_data), 2) & "/" & strzeron(Year(wd_data), 4)
                                If IsDate(wc_aux3) Then
                                    wd_data = wc_aux3
                                End If
                            End If
                        End If

                        ' Without the flag, the first due date is the proposal start date, or
                        ' Today if none was found.
                        .Item("vencimento") = wd_data

                        ' Only direct debit (id 1) copies the bank and account holder fields into
                        ' the row.
                        If wn_parcela1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If

                    Else
                        .Item("valor") = wn_valor1_OK
                        .Item("id_formapag") = wn_parcresto
                        ' wd_data advances once per installment. Only its month and year are used
                        ' below.
                        wd_data = wd_data.AddMonths(1)
                        ' Without a preferred day this uses the start date's day. The
                        ' day is not zero-padded, and the dd/mm/yyyy string relies on a culture
                        ' that reads the day first.
                        wc_dia_OK = IIf(wn_diavenc = -1, wn_dia_inicio, wn_diavenc)
                        wc_mes_at = strzeron(Month(wd_data), 2)
                        wc_ano_at = strzeron(Year(wd_data), 4)
                        wc_venc_string = wc_dia_OK & "/" & wc_mes_at & "/" & wc_ano_at

                        ' If the day does not exist in that month, lower days are tried in turn:
                        ' 31 tries 30, 29, 28; 30 tries 29, 28; 29 tries 28. For example, 31 in a
                        ' 28-day February fails at 30 and 29 and lands on 28. Days up to 28 always
                        ' parse.
                        If IsDate(wc_venc_string) Then
                            .Item("vencimento") = CDate(wc_venc_string)
                        Else
                            If wc_dia_OK = "29" Then
                                wc_venc_string = "28/" & wc_mes_at & "/" & wc_ano_at
                                If IsDate(wc_venc_string) Then
                                    .Item("vencimento") = CDate(wc_venc_string)
                                End If
                            End If
                            If wc_dia_OK = "30" Then
                                wc_venc_string = "29/" & wc_mes_at & "/" & wc_ano_at
                                If IsDate(wc_venc_string) Then
                                    .Item("vencimento") = CDate(wc_venc_string)
                                Else
                                    wc_venc_string = "28/" & wc_mes_at & "/" & wc_ano_at
                                    If IsDate(wc_venc_string) Then
                                        .Item("vencimento") = CDate(wc_venc_string)
                                    End If
                                End If
                            End If
                            If wc_dia_OK = "31" Then
                                wc_venc_string = "30/" & wc_mes_at & "/" & wc_ano_at
                                If IsDate(wc_venc_string) Then
                                    .Item("vencimento") = CDate(wc_venc_string)
                                Else
                                    wc_venc_string = "29/" & wc_mes_at & "/" & wc_ano_at
                                    If IsDate(wc_venc_string) Then
                                        .Item("vencimento") = CDate(wc_venc_string)
                                    Else
                                        wc_venc_string = "28/" & wc_mes_at & "/" & wc_ano_at
                                        If IsDate(wc_venc_string) Then
                                            .Item("vencimento") = CDate(wc_venc_string)
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' Later installments copy the bank fields only when their payment form is
                        ' direct debit.
                        If wn_parcresto = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            '------------------------ parcelas
            '------------------------

            '------------------------ premios
            '------------------------ premios
            '------------------------ premios
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                ' Every amount starts at 0, so a missing section or a non-numeric block leaves 0
                ' in place.
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                wn_inx = verifica_linha_texto(Me.TextBox1, "DEMONSTRATIVO DE PRÊMIO")
                If wn_inx Then
                    ' Two lines below the heading, blocks 1 to 4 hold, in order, the net premium,
                    ' the additional, the policy cost and the IOF. The strings are stored as they
                    ' are, leaving any conversion to the column types.
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_inx + 2))
                    wc_aux2 = my_trim(bloco_da_linha(wc_aux, 1))
                    If IsNumeric(wc_aux2) Then
                        .Item("premioliquido") = wc_aux2
                    End If
                    wc_aux2 = my_trim(bloco_da_linha(wc_aux, 2))
                    If IsNumeric(wc_aux2) Then
                        .Item("adicional") = wc_aux2
                    End If
                    wc_aux2 = my_trim(bloco_da_linha(wc_aux, 3))
                    If IsNumeric(wc_aux2) Then
                        .Item("custoapolice") = wc_aux2
                    End If
                    wc_aux2 = my_trim(bloco_da_linha(wc_aux, 4))
                    If IsNumeric(wc_aux2) Then
                        .Item("iof") = wc_aux2
                    End If
                End If

                .Item("descontocorretor") = 0
                wn_inx = verifica_linha_texto(Me.TextBox1, "Desconto Especial")
                If wn_inx Then
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_inx + 1))
                    ' A line starting with BONUS or BÔNUS carries the discount in its third block;
                    ' any other line carries it in its first. The first block of that result is
                    ' then taken once more.
                    If UCase(Mid(wc_aux, 1, 5)) = "BONUS" Or UCase(Mid(wc_aux, 1, 5)) = "BÔNUS" Then
                        wc_aux = my_trim(bloco_da_linha(wc_aux, 3))
                    Else
                        wc_aux = my_trim(bloco_da_linha(wc_aux, 1))
                    End If
                    wc_aux = my_trim(bloco_da_linha(wc_aux, 1))
                    ' "0,00" uses a comma decimal, so dots are dropped and the comma becomes a
                    ' point before Val reads the amount.
                    If wc_aux <> "0,00" Then
                        ' For example, "1.234,56" becomes "1234.56", and Val returns 1234.56.
                        .Item("descontocorretor") = Val(Replace(Replace(wc_aux, ".", ""), ",", "."))
                    End If
                End If
            End With
            ' AcceptChanges marks only the premios row as unchanged. The cab_parcelas and parcelas
            ' rows keep their Added state.
            dsImportaMemoria.premios.AcceptChanges()
            '------------------------ premios

            stImporta.confirma = True


            ' True is returned only after every table has been filled and confirma has been set.
            Return True

        Catch ex As Exception
            ' Any exception during parsing lands here. Rows added before the failure remain in
            ' dsImportaMemoria, and confirma is not set.
            Return False
        End Try

    End Function
End Class
