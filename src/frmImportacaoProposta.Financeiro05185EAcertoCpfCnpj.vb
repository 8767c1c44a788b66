' Reads a pasted insurance proposal from TextBox1 and fills the in-memory import tables: one
' installment header row, one row per installment and one premium row, then marks the import as
' confirmed. Each field is found by searching for a label line, reading the line before or after
' it, splitting that line into blocks and keeping a block only when it is numeric or a valid date.
' Start date, preferred day, installment count, amounts and payment form are gathered first, and
' the installment loop then uses them to build due dates and debit details. Two helpers format
' digit strings as CPF or CNPJ, returning an empty string when the digit count does not fit.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ' area do montador de texto para c/c

    Public Function carregar_financeiro_05185() As Boolean
        Dim wd_data As Date
        Dim WN_dia As Integer
        Dim WC_DiaRef As String
        Dim WC_mes As String
        Dim WC_AnoRef As String
        Dim WC_texto As String
        Dim WC_texto_bloco As String
        Dim WL_primeira_mudou As Boolean
        Dim wn_linha_rel As Integer
        Dim wn_primeira_valor As Single
        Dim wn_parcela_valor As Single
        Dim wn_parcela_forma As Integer
        Dim wn_parcela_forma_resto As Integer
        Dim wn_iof_porcentagem As Single
        Dim WN_CONTADOR As Integer


        Try

            ' The IOF percentage comes from the first row of the ramos table on
            ' frmFinanceiroProposta, so that table must be loaded before this call; otherwise this
            ' line throws, and the Catch makes the whole import return False.
            wn_iof_porcentagem = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0)("iof")

            wn_primeira_valor = 0
            wn_parcela_valor = 0
            ' Both payment forms start at 3, the same code the CARNÊ keyword gives below, so 3 is
            ' kept when no keyword matches.
            wn_parcela_forma = 3
            wn_parcela_forma_resto = 3

            ' The first due date starts as today and is replaced by the proposal's start date when
            ' one is found; WN_dia = -1 means no preferred payment day was read.
            wd_data = Today
            WC_DiaRef = ""
            WC_mes = ""
            WC_AnoRef = ""
            WN_dia = -1
            WC_texto = ""
            WL_primeira_mudou = False
            ' The label is searched in two spellings, with "º" and with "o"; the date sits in
            ' block 2 of the line that follows the label.
            wn_linha_rel = verifica_linha_texto_2(TextBox1, "Proposta Nº Vigência", "Proposta No Vigência")
            If wn_linha_rel <> 0 Then
                WC_texto = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 1))

                WC_texto_bloco = bloco_da_linha(WC_texto, 2)
                ' A trailing "a" is cut off, so a block like "dd/mm/yyyya" becomes "dd/mm/yyyy"
                ' and can pass IsDate; if it still does not, wd_data stays today.
                If Mid(WC_texto_bloco, Len(WC_texto_bloco), 1) = "a" Then
                    WC_texto_bloco = Mid(WC_texto_bloco, 1, Len(WC_texto_bloco) - 1)
                End If

                If IsDate(WC_texto_bloco) Then
                    wd_data = WC_texto_bloco
                End If
            End If

            wn_linha_rel = verifica_linha_texto(TextBox1, "Dia Preferencial para Pagamento")
            If wn_linha_rel <> 0 Then
                WC_texto = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 1))
                If IsNumeric(WC_texto) Then
                    ' Only numeric values up to 31 replace the -1 default, so a missing or larger
                    ' value leaves later due dates on today's day of the month.
                    If Val(WC_texto) <= 31 Then
                        WN_dia = Val(WC_texto)
                    End If
                End If
            End If


            Dim WL_PARCELADO As Boolean
            Dim WC_texto_parcela_bloco As String
            Dim WC_texto_parcela_bloco2 As String

            WL_PARCELADO = False
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
            ' The With block edits Rows(0), which is the row just added when cab_parcelas starts
            ' out empty.
            With VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                ' The count stays 1 when the label is missing, the line starts with "À VISTA" or
                ' "(À VIST", or the count blocks are not numeric.
                .Item("qtdparcelas") = 1
                wn_linha_rel = verifica_linha_texto(TextBox1, "Tipo de Cobrança")
                If wn_linha_rel <> 0 Then
                    WC_texto = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 1))

                    If Mid(WC_texto, 1, 7) = "À VISTA" Or Mid(WC_texto, 1, 7) = "(À VIST" Then
                        .Item("qtdparcelas") = 1
                    Else


                        ' In the "Affinity" layout, blocks 1 and 3 of a line like "(1 + 9)" hold
                        ' the two counts; the leading "(" and trailing ")" are cut off so both
                        ' parts can pass IsNumeric.
                        If VariaveisPublicas.stImporta.versao = "Affinity" Then
                            WC_texto_parcela_bloco = bloco_da_linha(WC_texto, 1)
                            WC_texto_parcela_bloco2 = bloco_da_linha(WC_texto, 3)
                            If Mid(WC_texto_parcela_bloco, 1, 1) = "(" Then
                                WC_texto_parcela_bloco = conteudo_linha_apostexto(WC_texto_parcela_bloco, "(")
                            End If
                            If verificar_texto_existe_string(WC_texto_parcela_bloco2, ")") Then
                                WC_texto_parcela_bloco2 = conteudo_linha_antestexto(WC_texto_parcela_bloco2, ")", False)
                            End If

                        Else

                            ' A "+" as the second character marks the compact form such as "1+9",
                            ' which sets WL_PARCELADO and takes single digits from positions 1 and
                            ' 3, so a count of 10 or more cannot be read this way.
                            If Mid(WC_texto, 2, 1) = "+" Then
                                WL_PARCELADO = True
                                WC_texto_parcela_bloco = Mid(WC_texto, 1, 1)
                                WC_texto_parcela_bloco2 = Mid(WC_texto, 3, 1)
                            Else
                                WC_texto_parcela_bloco = bloco_da_linha(WC_texto, 1)
                                WC_texto_parcela_bloco2 = bloco_da_linha(WC_texto, 3)
                            End If


                        End If
                        If IsNumeric(WC_texto_parcela_bloco) And IsNumeric(WC_texto_parcela_bloco2) Then
                            ' The total is the sum of both parts, so "1 + 9" gives 10 installment
                            ' rows; a first part of 0, as in "0 + 10", sets WL_primeira_mudou so
                            ' the first due date moves one month forward in the loop.
                            .Item("qtdparcelas") = Val(WC_texto_parcela_bloco) + Val(WC_texto_parcela_bloco2)
                            If Val(WC_texto_parcela_bloco) = 0 Then
                                WL_primeira_mudou = True
                            End If
                        End If

                    End If

                    ' montagem da primeira parcela
                    If WL_PARCELADO Then
                        ' In the compact form the amount is the last block of the line just above
                        ' "Dia Preferencial", and the same value is used for the first and every
                        ' later installment.
                        wn_linha_rel = verifica_linha_texto(TextBox1, "Dia Preferencial")
                        If wn_linha_rel <> 0 Then
                            WC_texto_parcela_bloco = my_trim(conteudo_linha(TextBox1, wn_linha_rel - 1))
                            WC_texto_parcela_bloco = ultimo_bloco(WC_texto_parcela_bloco)
                            If IsNumeric(WC_texto_parcela_bloco) Then
                                wn_primeira_valor = WC_texto_parcela_bloco
                                wn_parcela_valor = WC_texto_parcela_bloco
                            End If
                        End If
                    Else
                        If verificar_texto_existe_string(WC_texto, "Santander") Or verificar_texto_existe_string(WC_texto, "Caixa Economica") Then
                            ' In this branch wn_linha_rel still points at the "Tipo de Cobrança"
                            ' line, so the amount is the last block three lines below it.
                            WC_texto_parcela_bloco = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 3))
                            WC_texto_parcela_bloco = ultimo_bloco(WC_texto_parcela_bloco)
                            If IsNumeric(WC_texto_parcela_bloco) Then
                                wn_primeira_valor = WC_texto_parcela_bloco
                                wn_parcela_valor = WC_texto_parcela_bloco
                            End If
                        Else
                            ' In all other layouts the amount is the last block of the payment
                            ' line itself, used for every installment.
                            WC_texto_parcela_bloco = ultimo_bloco(WC_texto)
                            If IsNumeric(WC_texto_parcela_bloco) Then
                                wn_primeira_valor = ultimo_bloco(WC_texto)
                                wn_parcela_valor = ultimo_bloco(WC_texto)
                            End If
                        End If

                    End If

                    ' montagem do default das outras parcelas
                    wn_parcela_forma = 3
                    wn_parcela_forma_resto = 3

                    ' Keywords are tested in order and the first match wins: CHEQUE gives 2, CARNÊ
                    ' gives 3, DÉBITO gives 1. The first and later installments always get the
                    ' same form.
                    If verificar_texto_existe_string(WC_texto, "CHEQUE") Then
                        wn_parcela_forma = 2
                        wn_parcela_forma_resto = 2
                    ElseIf verificar_texto_existe_string(WC_texto, "CARNÊ") Then
                        wn_parcela_forma = 3
                        wn_parcela_forma_resto = 3
                    ElseIf verificar_texto_existe_string(WC_texto, "DÉBITO") Then
                        wn_parcela_forma = 1
                        wn_parcela_forma_resto = 1

                        ' montagem do texto em conta
                        If WL_PARCELADO Then
                            ' wn_linha_rel may now point at the "Dia Preferencial" line read
                            ' above, so "Tipo de Cobrança" is looked up again before reading the
                            ' bank line three rows below it.
                            wn_linha_rel = verifica_linha_texto(TextBox1, "Tipo de Cobrança")
                            If wn_linha_rel <> 0 Then
                                WC_texto = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 3))
                                ' The bank code is the leading run of digits on the line three
                                ' rows below "Tipo de Cobrança"; the agency is the last block of
                                ' the text between that line's first "-" and the next "-".
                                WC_texto_parcela_bloco = my_trim(conteudo_linha_enquanto_cadeia(WC_texto, "0123456789"))
                                If IsNumeric(WC_texto_parcela_bloco) Then
                                    wc_banco = WC_texto_parcela_bloco
                                End If
                                WC_texto_parcela_bloco = conteudo_linha_apostexto(WC_texto, "-")
                                WC_texto_parcela_bloco = conteudo_linha_antestexto(WC_texto_parcela_bloco, "-", False)
                                WC_texto_parcela_bloco = my_trim(WC_texto_parcela_bloco)
                                WC_texto_parcela_bloco = ultimo_bloco(WC_texto_parcela_bloco)
                                If IsNumeric(WC_texto_parcela_bloco) Then
                                    wc_agencia = WC_texto_parcela_bloco
                                End If

                                wn_linha_rel = verifica_linha_texto(TextBox1, "Dia Preferencial")
                                If wn_linha_rel <> 0 Then
                                    ' The account comes from the line above "Dia Preferencial":
                                    ' its last block (the amount read earlier) is dropped, and if
                                    ' spaces remain, only the last remaining block is kept.
                                    WC_texto_parcela_bloco = my_trim(conteudo_linha(TextBox1, wn_linha_rel - 1))
                                    WC_texto_parcela_bloco = tirar_ultimo_bloco(WC_texto_parcela_bloco)
                                    WC_texto_parcela_bloco = my_trim(WC_texto_parcela_bloco)
                                    If verificar_texto_existe_string(WC_texto_parcela_bloco, " ") Then
                                        WC_texto_parcela_bloco = ultimo_bloco(WC_texto_parcela_bloco)
                                    End If
                                    WC_texto_parcela_bloco = my_trim(WC_texto_parcela_bloco)
                                    wc_conta = WC_texto_parcela_bloco
                                End If

                            End If
                        Else
                            ' Outside the compact form, the bank code is the run of digits right
                            ' after "EM CONTA" on the payment line.
                            WC_texto_parcela_bloco = my_trim(conteudo_linha_apostexto(WC_texto, "EM CONTA"))
                            WC_texto_parcela_bloco = my_trim(conteudo_linha_enquanto_cadeia(WC_texto_parcela_bloco, "0123456789"))
                            wc_banco = WC_texto_parcela_bloco
                            If verificar_texto_existe_string(WC_texto, "Santander") Or verificar_texto_existe_string(WC_texto, "Caixa Economica") Then
                                ' wn_linha_rel still holds the "Tipo de Cobrança" line here, so
                                ' agency and account are the first two blocks three lines below
                                ' it.
                                WC_texto_parcela_bloco = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 3))
                                wc_agencia = bloco_da_linha(WC_texto_parcela_bloco, 1)
                                wc_conta = bloco_da_linha(WC_texto_parcela_bloco, 2)
                            Else
                                ' Agency and account are the first two blocks of the numeric text
                                ' that follows the bank code on the same line.
                                WC_texto_parcela_bloco = my_trim(conteudo_linha_apostexto(WC_texto, wc_banco))
                                WC_texto_parcela_bloco = my_trim(conteudo_linha_numero(WC_texto_parcela_bloco))

                                wc_agencia = bloco_da_linha(WC_texto_parcela_bloco, 1)
                                wc_conta = bloco_da_linha(WC_texto_parcela_bloco, 2)

                            End If
                        End If

                        ' montagem do cpfcnpj e pessoa
                        wn_linha_rel = verifica_linha_texto(TextBox1, "Nome do Correntista")
                        If wn_linha_rel <> 0 Then
                            WC_texto = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 1))
                            WC_texto_parcela_bloco = my_trim(ultimo_bloco(WC_texto))
                            ' Length 14 matches a formatted CPF such as "000.000.000-00" and
                            ' length 18 a formatted CNPJ such as "00.000.000/0000-00", the same
                            ' shapes acerto_cpf and acerto_cnpj build; any other length leaves
                            ' wc_cpfcnpj and wc_pessoa unchanged.
                            If Len(WC_texto_parcela_bloco) = 14 Or Len(WC_texto_parcela_bloco) = 18 Then
                                wc_cpfcnpj = my_trim(WC_texto_parcela_bloco)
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


            ' montagem do vetor de parcelas

            For WN_CONTADOR = 1 To VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                ' Each pass appends one parcelas row and edits it through the last index, so rows
                ' line up with the installment numbers 1 to qtdparcelas.
                VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                With VariaveisPublicas.dsImportaMemoria.parcelas.Rows(VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Count - 1)
                    If WN_CONTADOR = 1 Then
                        .Item("valor") = wn_primeira_valor
                        .Item("id_formapag") = wn_parcela_forma

                        ' The first installment falls due on the start date unless its count part
                        ' was zero. In that case it moves one month forward and, with a preferred
                        ' day, onto that day if the built date is valid; day 31 in a 30-day month
                        ' fails IsDate and keeps the plain one-month shift.
                        If WL_primeira_mudou Then
                            If WN_dia = -1 Then
                                wd_data = wd_data.AddMonths(1)

                            Else
                                wd_data = wd_data.AddMonths(1)
                                WC_texto = Rotinas.strzeron(WN_dia, 2) & "/" & Rotinas.strzeron(Month(wd_data), 2) & "/" & Rotinas.strzeron(Year(wd_data), 4)
                                If IsDate(WC_texto) Then
                                    wd_data = WC_texto
                                End If

                            End If
                        End If

                        .Item("vencimento") = wd_data

                        ' Bank, agency, account, person type and CPF/CNPJ are copied only for form
                        ' 1, so rows with other forms leave those columns unset.
                        If wn_parcela_forma = 1 Then ' débito em conta
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = wn_parcela_valor
                        .Item("id_formapag") = wn_parcela_forma_resto

                        ' montagem do vencimento
                        wd_data = wd_data.AddMonths(1)


                        ' wd_data moves forward a month on every later installment, cumulatively,
                        ' and the day is rebuilt from the preferred day, or from today's day when
                        ' none was read, so AddMonths' own day clamping does not matter here.
                        WC_DiaRef = IIf(WN_dia = -1, Today.Day, WN_dia)
                        WC_mes = Rotinas.strzeron(Month(wd_data), 2)
                        WC_AnoRef = Rotinas.strzeron(Year(wd_data), 4)

                        WC_texto = WC_DiaRef & "/" & WC_mes & "/" & WC_AnoRef

                        ' When the day does not exist in that month, it is lowered step by step:
                        ' day 31 in a 28-day February tries 31, 30 and 29, which all fail IsDate,
                        ' and ends on 28; days 1 to 28 always pass the first check.
                        If IsDate(WC_texto) Then
                            .Item("vencimento") = CDate(WC_texto)
                        Else
                            If WC_DiaRef = "29" Then
                                WC_texto = "28/" & WC_mes & "/" & WC_AnoRef
                                If IsDate(WC_texto) Then
                                    .Item("vencimento") = CDate(WC_texto)
                                End If
                            End If
                            If WC_DiaRef = "30" Then
                                WC_texto = "29/" & WC_mes & "/" & WC_AnoRef
                                If IsDate(WC_texto) Then
                                    .Item("vencimento") = CDate(WC_texto)
                                Else
                                    WC_texto = "28/" & WC_mes & "/" & WC_AnoRef
                                    If IsDate(WC_texto) Then
                                        .Item("vencimento") = CDate(WC_texto)
                                    End If
                                End If
                            End If
                            If WC_DiaRef = "31" Then
                                WC_texto = "30/" & WC_mes & "/" & WC_AnoRef
                                If IsDate(WC_texto) Then
                                    .Item("vencimento") = CDate(WC_texto)
                                Else
                                    WC_texto = "29/" & WC_mes & "/" & WC_AnoRef
                                    If IsDate(WC_texto) Then
                                        .Item("vencimento") = CDate(WC_texto)
                                    Else
                                        WC_texto = "28/" & WC_mes & "/" & WC_AnoRef
                                        If IsDate(WC_texto) Then
                                            .Item("vencimento") = CDate(WC_texto)
                                        End If
                                    End If
                                End If
                            End If

                        End If

                        If wn_parcela_forma_resto = 1 Then ' débito em conta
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
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0

                ' The values sit two lines below "DEMONSTRATIVO DE PRÊMIO", with blocks 1 to 4
                ' read as net premium, additional, policy cost and IOF; each column keeps its 0
                ' default unless its block is numeric.
                wn_linha_rel = verifica_linha_texto(TextBox1, "DEMONSTRATIVO DE PRÊMIO")
                If wn_linha_rel <> 0 Then
                    WC_texto = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 2))

                    WC_texto_bloco = my_trim(bloco_da_linha(WC_texto, 1))
                    If IsNumeric(WC_texto_bloco) Then
                        .Item("premioliquido") = WC_texto_bloco
                    End If

                    WC_texto_bloco = my_trim(bloco_da_linha(WC_texto, 2))
                    If IsNumeric(WC_texto_bloco) Then
                        .Item("adicional") = WC_texto_bloco
                    End If

                    WC_texto_bloco = my_trim(bloco_da_linha(WC_texto, 3))
                    If IsNumeric(WC_texto_bloco) Then
                        .Item("custoapolice") = WC_texto_bloco
                    End If

                    WC_texto_bloco = my_trim(bloco_da_linha(WC_texto, 4))
                    If IsNumeric(WC_texto_bloco) Then
                        ' The IOF block is only checked for being numeric; the stored value is
                        ' recomputed as (net premium + policy cost) × percentage / 100, so 1000 +
                        ' 50 at 7.38 gives 1050 × 7.38 / 100 = 77.49.
                        .Item("iof") = (.Item("premioliquido") + .Item("custoapolice")) * wn_iof_porcentagem / 100
                    End If

                End If


                .Item("descontocorretor") = 0
                wn_linha_rel = verifica_linha_texto(TextBox1, "Desconto Especial")
                If wn_linha_rel <> 0 Then
                    WC_texto = my_trim(conteudo_linha(TextBox1, wn_linha_rel + 1))

                    ' A discount line that starts with BONUS or BÔNUS keeps its amount in block 3,
                    ' and any other line keeps it in block 1.
                    If UCase(Mid(WC_texto, 1, 5)) = "BONUS" Or UCase(Mid(WC_texto, 1, 5)) = "BÔNUS" Then
                        WC_texto = my_trim(bloco_da_linha(WC_texto, 3))
                    Else
                        WC_texto = my_trim(bloco_da_linha(WC_texto, 1))
                    End If

                    ' Taking block 1 again keeps only the first word of the chosen block.
                    WC_texto = my_trim(bloco_da_linha(WC_texto, 1))
                    If WC_texto <> "0,00" Then
                        ' The Brazilian number format is converted before Val: "1.234,56" loses
                        ' its thousands dots, the comma becomes a point, and "1234.56" yields
                        ' 1234.56; "0,00" is skipped and the default 0 stays.
                        .Item("descontocorretor") = Val(Replace(Replace(WC_texto, ".", ""), ",", "."))
                    End If
                End If


            End With
            ' AcceptChanges is called only on premios; the parcelas and cab_parcelas rows keep
            ' their added state.
            VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()
            ' Success sets the confirmation flag; any exception on the way returns False without
            ' it, and rows added before the failure stay in the tables.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Non-digits are stripped first, so "123.456.789-01" and "12345678901" both give
    ''' "123.456.789-01"; any digit count other than 11 gives an empty string.
    ''' </summary>
    Public Function acerto_cpf(ByVal wc_cpf As String) As String
        Dim WC_CONTEUDO As String = ""

        WC_CONTEUDO = conteudo_string_caracteres_validos(wc_cpf, "0123456789")
        If Len(WC_CONTEUDO) = 11 Then
            WC_CONTEUDO = Mid(WC_CONTEUDO, 1, 3) & "." & Mid(WC_CONTEUDO, 4, 3) & "." & Mid(WC_CONTEUDO, 7, 3) & "-" & Mid(WC_CONTEUDO, 10, 2)
        Else
            WC_CONTEUDO = ""
        End If
        Return WC_CONTEUDO

    End Function

    ''' <summary>
    ''' Non-digits are stripped first, so 14 digits such as "12345678000190" become
    ''' "12.345.678/0001-90"; any other digit count gives an empty string.
    ''' </summary>
    Public Function acerto_cnpj(ByVal wc_cnpj As String) As String
        Dim WC_CONTEUDO As String = ""

        WC_CONTEUDO = conteudo_string_caracteres_validos(wc_cnpj, "0123456789")
        If Len(WC_CONTEUDO) = 14 Then
            WC_CONTEUDO = Mid(WC_CONTEUDO, 1, 2) & "." & Mid(WC_CONTEUDO, 3, 3) & "." & Mid(WC_CONTEUDO, 6, 3) & "/" & Mid(WC_CONTEUDO, 9, 4) & "-" & Mid(WC_CONTEUDO, 13, 2)
        Else
            WC_CONTEUDO = ""
        End If
        Return WC_CONTEUDO

    End Function


End Class
