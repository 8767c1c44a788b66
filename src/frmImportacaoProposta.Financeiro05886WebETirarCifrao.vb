' Reads a plain-text insurance proposal held in TextBox1 and fills the in-memory dataset with one
' installment header row, one row per installment and one premium row.
' carregar_financeiro_05886_web finds anchor phrases with the line-search helpers, reads values at
' fixed line offsets from them, and chooses how to fill each installment by a payment code read
' from the installment table. The variables pos, pos2 and inicio are reused from section to
' section, so later steps depend on where earlier ones left them. tirar_cifrao strips a leading
' "R$" from amounts before they are checked as numbers. The function returns True and sets
' stImporta.confirma on success; any exception makes it return False.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    'carrega as informações financeiras do processo 05886
    ' calculos de premio liquido, iof etc
    Public Function carregar_financeiro_05886_web() As Boolean

        Dim conteudo As String
        Dim conteudo2 As String
        Dim conteudo3 As String
        ' The line-search helpers return 0 when a phrase is not found, and every search below is
        ' guarded by that test.
        Dim pos As Integer
        Dim pos2 As Integer
        Dim post As String
        ' IOF is a percentage rate: it is always divided by 100 before use.
        Dim IOF As Single
        Dim premioliquido As Single
        Dim valor_iof As Single
        Dim comissao As Single
        Dim total As Single
        Dim parcela As Single
        Dim data_vencimento As Date
        Dim pos_vigencia As Integer
        ' Set when the residential heading is present without the combined auto text; every anchor
        ' search then moves on to the phrase's second occurrence.
        Dim texto_inverso As Boolean
        ' inicio is reused three ways: which installment heading matched (1 or 2), the column
        ' where a date starts, and the line offset from a label to its amount.
        Dim inicio As Integer
        Dim x As Integer
        Dim p As Integer
        Try

            ' Row 0 of ramos must exist; otherwise the exception handler returns False.
            IOF = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0)("iof")
            total = 0
            comissao = 0
            premioliquido = 0
            parcela = 0
            valor_iof = 0
            texto_inverso = False
            inicio = 1

            pos = verifica_linha_texto(TextBox1, "RESIDENCIAL SIMPLIFICADO") 'verifica se ja encontra a expressao
            If Not (pos = 0) Then
                'pela expressão encontra a linha onde comeca a msg sobre o seguro
                conteudo = conteudo_linha(TextBox1, pos)
                If verificar_texto_existe_string(conteudo, "Auto + Residencial Simplificado") = False Then

                    texto_inverso = True
                End If
            End If

            ' Only row 0 is written afterwards, so the header table is expected to be empty on
            ' entry.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
            End With

            ' post is the payment code that drives the Select Case below; "11" is used when no
            ' installment heading is found.
            post = "11"

            pos = verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS") ' marca o inicio para calcular onde começa o valor do IOF
            If pos = 0 Then
                ' Fallback heading; inicio = 2 records the match so the second-occurrence search
                ' uses the same phrase.
                pos = verifica_linha_texto(TextBox1, "VALORES EM REAIS PARCELAS") ' marca o inicio para calcular onde começa o valor do IOF
                inicio = 2
            End If
            If Not (pos = 0) Then ' verificou onde começa a parte de premios, custo e iof
                ' In the inverse layout the search restarts on the line after the first match; if
                ' there is no second occurrence, the first is kept.
                If texto_inverso = True Then
                    If inicio = 1 Then
                        pos2 = (verifica_linha_texto_apartirdalinha(TextBox1, "VALOR DAS PARCELAS", pos + 1))
                    Else
                        pos2 = (verifica_linha_texto_apartirdalinha(TextBox1, "VALORES EM REAIS PARCELAS", pos + 1))
                    End If

                    If Not (pos2 = 0) Then
                        pos = pos2
                    End If
                End If
                ' The installment table row is two lines below the heading. If its first block is
                ' numeric, that block becomes the payment code and the digits of the second block
                ' give the installment count.
                conteudo = conteudo_linha(TextBox1, pos + 2)

                conteudo2 = bloco_da_linha(conteudo, 1)

                If IsNumeric(conteudo2) Then
                    post = conteudo2
                    conteudo2 = bloco_da_linha(conteudo, 2)
                    conteudo2 = conteudo_linha_enquanto_cadeia(conteudo2, "0123456789")
                    If IsNumeric(conteudo2) Then
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = conteudo2
                    End If
                Else
                    ' With a non-numeric first block, that block's digits give the count and the
                    ' code falls back to 81.
                    conteudo2 = conteudo_linha_enquanto_cadeia(conteudo2, "0123456789")
                    If IsNumeric(conteudo2) Then
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = conteudo2
                    End If
                    ' The Integer 81 is converted to the String "81", so it matches Case "81".
                    post = 81
                End If
            End If

            ' vamos identificar o total de prestacoes
            pos2 = verifica_linha_texto(TextBox1, "Parcela Tipo")
            If pos2 = 0 Then
                ' Without a "Parcela Tipo" line, pos2 falls back to the amount row; pos can still
                ' be 0 here if no heading was found.
                pos2 = pos + 2
            End If
            conteudo = conteudo_linha(TextBox1, pos + 2)
            conteudo2 = ultimo_bloco(conteudo)
            ' Moves pos forward up to two lines so that line pos + 2 ends in a number. After a
            ' second miss, pos is advanced anyway without another check.
            If Not IsNumeric(conteudo2) Then
                pos = pos + 1
                conteudo = conteudo_linha(TextBox1, pos + 2)
                conteudo2 = ultimo_bloco(conteudo)
                If Not IsNumeric(conteudo2) Then
                    pos = pos + 1
                End If
            End If

            ' Scans 21 lines from pos for a line that is exactly "I.O.F." and takes the last block
            ' of the following line. The scan stops at the first numeric hit; otherwise valor_iof
            ' stays 0.
            For x = 0 To 20

                conteudo = conteudo_linha(TextBox1, pos + x)
                conteudo = my_trim(conteudo)
                If conteudo = "I.O.F." Then
                    conteudo = conteudo_linha(TextBox1, pos + x + 1)
                    conteudo = my_trim(conteudo)
                    conteudo = ultimo_bloco(conteudo)
                    If IsNumeric(conteudo) Then
                        valor_iof = conteudo
                        Exit For
                    End If
                End If
            Next

            ' Single installment: the amount under the I.O.F. label becomes the total and parcela
            ' is unused.
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1 Then
                If comissao < 0 Then
                    comissao = comissao * -1
                End If

                total = valor_iof
                parcela = 0
            Else

                ' Several installments: the last block of the amount row is used both for the
                ' first installment and for every later one.
                conteudo = conteudo_linha(TextBox1, pos + 2)
                conteudo = my_trim(conteudo)
                conteudo = ultimo_bloco(conteudo)
                If IsNumeric(conteudo) Then

                    total = conteudo
                    parcela = conteudo
                End If

            End If

            ' The upper bound is read once when the loop starts and is 1 when no count was parsed.
            ' Each pass appends a row and writes to the last row.
            For p = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()

                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If p = 1 Then
                        .Item("valor") = total
                    Else
                        .Item("valor") = parcela
                    End If

                    Select Case post

                        Case "97"
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5
                            .Item("ncartao") = ""
                            .Item("validadecartao") = ""

                        ' Code "11": if line pos2 starts with "Parcela", installment p sits on
                        ' line pos2 + p. Its date is read as 10 characters starting at column 10
                        ' for a one-digit number (second character blank, e.g. "1 ...") or at
                        ' column 11 for "10 ...".
                        Case "11"

                            .Item("id_formapag") = 2
                            If Not (pos = 0) Then
                                conteudo = conteudo_linha(TextBox1, pos2)
                                conteudo = my_trim(conteudo)
                                If Mid(conteudo, 1, 7) = "Parcela" Then
                                    conteudo = conteudo_linha(TextBox1, pos2 + p)
                                    conteudo = my_trim(conteudo)
                                    If Mid(conteudo, 2, 1) = " " Then
                                        inicio = 10
                                    Else
                                        inicio = 11
                                    End If
                                    conteudo = Mid(conteudo, inicio, 10)
                                    If IsDate(conteudo) Then
                                        .Item("vencimento") = conteudo
                                    End If
                                End If
                            End If
                        ' Code "51": the first installment uses form 1 and the rest use form 3.
                        ' Only the first reads a due date (column 7 or 8, chosen the same way) and
                        ' bank data.
                        Case "51"

                            If p = 1 Then
                                .Item("id_formapag") = 1
                            Else
                                .Item("id_formapag") = 3
                            End If

                            If p = 1 Then

                                If Not (pos = 0) Then
                                    conteudo = conteudo_linha(TextBox1, pos2 + p)
                                    conteudo = my_trim(conteudo)
                                    If Mid(conteudo, 2, 1) = " " Then
                                        inicio = 7
                                    Else
                                        inicio = 8
                                    End If
                                    conteudo2 = Mid(conteudo, inicio, 10)
                                    If IsDate(conteudo2) Then
                                        .Item("vencimento") = conteudo2
                                    End If
                                    ' extrair_dados_conta_05886 parses the whole line into the
                                    ' shared wc_ fields, which are copied only when it returns
                                    ' True.
                                    If extrair_dados_conta_05886(conteudo) Then
                                        .Item("codbanco") = wc_banco
                                        .Item("agencia") = wc_agencia
                                        .Item("conta") = wc_conta
                                        .Item("pessoa") = wc_pessoa
                                        .Item("cpfcnpj") = wc_cpfcnpj

                                    End If

                                End If

                            End If

                        ' Code "52": bank data comes from the line after the bank header. Block 2
                        ' is the bank code, block 3 is the agency, and the last block of the text
                        ' after the agency is the CPF/CNPJ. This overwrites pos, which later cases
                        ' and the premium section read.
                        Case "52"

                            .Item("id_formapag") = 1
                            pos = verifica_linha_texto(TextBox1, "Tipo Banco Agência Conta")
                            If Not (pos = 0) Then
                                conteudo = conteudo_linha(TextBox1, pos + 1)
                                conteudo = my_trim(conteudo)
                                conteudo2 = bloco_da_linha(conteudo, 2)
                                If IsNumeric(conteudo2) Then
                                    .Item("codbanco") = conteudo2
                                End If
                                conteudo2 = bloco_da_linha(conteudo, 3)
                                .Item("agencia") = conteudo2
                                conteudo = conteudo_linha_apostexto(conteudo, conteudo2)
                                conteudo2 = ultimo_bloco(conteudo)
                                conteudo2 = Trim(conteudo2)
                                ' A formatted CPF such as 123.456.789-09 has 14 characters, so
                                ' that length marks a natural person ("F"); any other length is
                                ' treated as a company ("J").
                                If Len(conteudo2) = 14 Then
                                    .Item("pessoa") = "F"
                                    .Item("cpfcnpj") = conteudo2
                                Else
                                    .Item("pessoa") = "J"
                                    .Item("cpfcnpj") = conteudo2
                                End If
                                ' With the document removed, the first and last remaining blocks
                                ' are the account and its digit. For example, "12345 6" gives
                                ' "12345-6", while a single block gives itself because both reads
                                ' match.
                                conteudo = tirar_ultimo_bloco(conteudo)
                                conteudo = Trim(conteudo)
                                conteudo2 = bloco_da_linha(conteudo, 1)
                                conteudo = ultimo_bloco(conteudo)
                                conteudo2 = Trim(conteudo2)
                                conteudo = Trim(conteudo)
                                If conteudo <> conteudo2 Then
                                    .Item("conta") = conteudo2 & "-" & conteudo
                                Else
                                    .Item("conta") = conteudo
                                End If

                                ' Due dates are not read for this code: installment 1 is today and
                                ' each later one is one month further.
                                .Item("vencimento") = Today.AddMonths(p - 1)


                            End If

                        ' Code "53": the first installment uses form 2 and the rest use form 1.
                        Case "53"

                            If p = 1 Then

                                .Item("id_formapag") = 2

                            Else

                                .Item("id_formapag") = 1

                            End If

                            If p = 1 Then
                                .Item("vencimento") = Today
                                ' The first due date defaults to today and is replaced by the
                                ' digits and slashes read five lines below "VIGÊNCIA" when they
                                ' form a date.
                                pos_vigencia = verifica_linha_texto(TextBox1, "VIGÊNCIA")
                                If Not (pos_vigencia = 0) Then
                                    pos_vigencia = pos_vigencia + 5
                                    conteudo = conteudo_linha_caracteres_validos(TextBox1, pos_vigencia, "0123456789/")
                                    If IsDate(conteudo) Then
                                        .Item("vencimento") = CDate(conteudo)
                                    End If
                                End If

                            Else
                                ' Later installments read line pos2 + p - 1, one line earlier than
                                ' code "51", so installment 2 uses the row right after pos2.
                                conteudo = conteudo_linha(TextBox1, pos2 + p - 1)
                                conteudo = my_trim(conteudo)
                                If Mid(conteudo, 2, 1) = " " Then
                                    inicio = 7
                                Else
                                    inicio = 8
                                End If
                                conteudo2 = Mid(conteudo, inicio, 10)
                                If IsDate(conteudo2) Then
                                    .Item("vencimento") = conteudo2
                                End If
                                If extrair_dados_conta_05886(conteudo) Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj

                                End If
                            End If

                        ' Code "62": a card. The line holding the fixed digit sequence is located,
                        ' and the text after that sequence is grouped according to its first
                        ' digit.
                        Case "62"


                            .Item("id_formapag") = 5
                            pos2 = verifica_linha_texto(TextBox1, "485005500")
                            If Not (pos2 = 0) Then
                                conteudo = conteudo_linha(TextBox1, pos2)
                                conteudo = my_trim(conteudo)
                                conteudo2 = conteudo_linha_apostexto(conteudo, "485005500")

                                conteudo3 = Mid(conteudo2, 1, 1)
                                If conteudo3 = "3" Then
                                    .Item("codbandeira") = 3
                                    conteudo2 = Mid(conteudo2, 1, 15)
                                    conteudo2 = Mid(conteudo2, 1, 4) & "." & Mid(conteudo2, 5, 6) & "." & Mid(conteudo2, 11, 5)
                                ElseIf conteudo3 = "4" Then
                                    .Item("codbandeira") = 1
                                    conteudo2 = Mid(conteudo2, 1, 16)
                                    conteudo2 = Mid(conteudo2, 1, 4) & "." & Mid(conteudo2, 5, 4) & "." & Mid(conteudo2, 9, 4) & "." & Mid(conteudo2, 13, 4)
                                ElseIf conteudo3 = "5" Then
                                    .Item("codbandeira") = 2
                                    conteudo2 = Mid(conteudo2, 1, 16)
                                    conteudo2 = Mid(conteudo2, 1, 4) & "." & Mid(conteudo2, 5, 4) & "." & Mid(conteudo2, 9, 4) & "." & Mid(conteudo2, 13, 4)
                                End If


                                .Item("ncartao") = conteudo2
                                .Item("validadecartao") = ""

                            End If
                        ' Code "81": forms only, with no dates or bank data.
                        Case "81"

                            If p = 1 Then

                                .Item("id_formapag") = 2

                            Else
                                .Item("id_formapag") = 3
                            End If

                        Case "25"

                            If p = 1 Then

                                .Item("id_formapag") = 2

                            Else

                                .Item("id_formapag") = 3

                            End If
                            ' Code "25": the due date comes from six lines below pos (as left by
                            ' earlier steps). It is filtered twice from the end for digits and
                            ' slashes and is then advanced p - 1 months per installment.
                            conteudo = conteudo_linha(TextBox1, pos + 6)
                            conteudo = my_trim(conteudo)
                            conteudo = conteudo_linha_enquanto_cadeia_inverso(conteudo, "0123456789/")
                            conteudo = conteudo_linha_enquanto_cadeia_inverso(conteudo, "0123456789/")
                            If IsDate(conteudo) Then
                                data_vencimento = CDate(conteudo)
                                .Item("vencimento") = data_vencimento.AddMonths(p - 1)
                            End If

                        ' Code "21": the header's movement type is rewritten on every pass, so the
                        ' value of the last installment decides between 3 (zero) and 2.
                        Case "21"
                            .Item("id_formapag") = 6

                            If .Item("valor") = 0 Then

                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 3

                            Else

                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2

                            End If

                        ' Any other code gets form 3 and no dates.
                        Case Else
                            .Item("id_formapag") = 3

                    End Select
                End With
            Next
            ' As with the header, only row 0 is filled, so premios is expected to be empty.
            dsImportaMemoria.premios.Rows.Add()
            'verificações de prêmios

            'Verifica se já encontra a descrição de Prêmio adicional (Referente a Juros (Parcelamento))
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = 0
                ' Keeps the amount-row position before pos is reused, for the "97" fallback below.
                pos_vigencia = pos
                pos = verifica_linha_texto(TextBox1, "Juros")

                If Not (pos = 0) Then  ' caso verifique a texto Juros, encontra a linha correspondente
                    ' Takes the second-to-last block of the line after "Juros" as the extra
                    ' premium. A nonzero number after "Juros" on the same line then overrides it.
                    conteudo = conteudo_linha(TextBox1, pos + 1)
                    conteudo = my_trim(conteudo)
                    conteudo = tirar_ultimo_bloco(conteudo)
                    conteudo = ultimo_bloco(conteudo)

                    If conteudo <> "0,00" Then
                        If IsNumeric(conteudo) Then

                            .Item("adicional") = my_trim(conteudo)
                        End If
                    End If
                    conteudo2 = conteudo_linha(TextBox1, pos)
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo2, "Juros"))

                    If conteudo <> "0,00" Then
                        If IsNumeric(conteudo) Then

                            .Item("adicional") = my_trim(conteudo)
                        End If


                    End If

                ElseIf post = "97" Then  'procura no parcelamento o primeiro valor de prêmio

                    ' Code "97" with no "Juros" line: the second-to-last block of the amount row
                    ' is used instead.
                    conteudo = conteudo_linha(TextBox1, pos_vigencia + 2)
                    conteudo = my_trim(conteudo)
                    conteudo = tirar_ultimo_bloco(conteudo)
                    conteudo = ultimo_bloco(conteudo)
                    If conteudo <> "0,00" Then
                        If IsNumeric(conteudo) Then
                            .Item("adicional") = my_trim(conteudo)
                        End If
                    End If

                End If

                ' inicio becomes the line offset from a label to its amount. It defaults to 8, is
                ' worked out at "Custo de Apólice", and is reused for "Prêmio Líquido Total" and
                ' "I.O.F.", which assumes the same spacing.
                inicio = 8
                .Item("custoapolice") = 0

                'novas posições
                pos = verifica_linha_texto(TextBox1, "Custo de Apólice")
                If Not (pos = 0) Then

                    If texto_inverso = True Then
                        pos2 = (verifica_linha_texto_apartirdalinha(TextBox1, "Custo de Apólice", pos + 1))
                        If Not (pos2 = 0) Then
                            pos = pos2
                        End If

                    End If


                    ' Probes line +11, then line +10. An "R$" at +11 gives 9, an "R$" at +10 gives
                    ' 8, a plain number at +10 gives 9, and anything else gives 7. For example,
                    ' "R$ 25,00" at +10 gives inicio 8.
                    conteudo2 = my_trim(conteudo_linha(TextBox1, pos + 11))

                    If Mid(conteudo2, 1, 2) = "R$" Then
                        inicio = 9
                    Else
                        conteudo2 = my_trim(conteudo_linha(TextBox1, pos + 10))
                        If Mid(conteudo2, 1, 2) = "R$" Then
                            inicio = 8
                        Else
                            If IsNumeric(conteudo2) Then
                                inicio = 9
                            Else
                                inicio = 7
                            End If


                        End If

                    End If
                    conteudo = my_trim(conteudo_linha(TextBox1, pos + inicio))
                    conteudo = tirar_cifrao(conteudo)

                    ' The zero test is textual and runs after the currency sign is removed, so "R$
                    ' 0,00" is also skipped and the field stays 0.
                    If conteudo <> "0,00" Then


                        If IsNumeric(conteudo) Then


                            .Item("custoapolice") = my_trim(conteudo)
                        End If
                    End If

                End If
                .Item("premioliquido") = 0
                pos = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If Not (pos = 0) Then
                    If texto_inverso = True Then
                        pos2 = (verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido Total", pos + 1))
                        If Not (pos2 = 0) Then
                            pos = pos2
                        End If

                    End If

                    conteudo = my_trim(conteudo_linha(TextBox1, pos + inicio))
                    conteudo = tirar_cifrao(conteudo)

                    If conteudo <> "0,00" Then


                        If IsNumeric(conteudo) Then
                            .Item("premioliquido") = my_trim(conteudo)
                        End If
                    End If

                End If
                ' Code "97": the net premium is worked back from the I.O.F.-labelled amount. Cost
                ' and extra, each grossed up by IOF, are removed, and the rest is divided by 1 +
                ' IOF/100. With IOF 5, amount 1000 and cost 10: (1000 - 10.5) / 1.05 = 942.38.
                If post = "97" Then

                    premioliquido = valor_iof

                    premioliquido = premioliquido - (.Item("custoapolice") + ((.Item("custoapolice") * IOF) / 100))

                    If .Item("adicional") <> 0 Then

                        premioliquido = premioliquido - (.Item("adicional") + ((.Item("adicional") * IOF) / 100))

                    End If

                    premioliquido = premioliquido / (1 + (IOF / 100))
                    .Item("premioliquido") = Math.Round(premioliquido, 2)

                End If


                .Item("iof") = 0

                If post = "97" Then

                    ' The IOF for code "97" is not rounded. Continuing the example: (942.38 + 10 +
                    ' 0) * 5 / 100 = 47.619.
                    .Item("iof") = ((.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * IOF) / 100

                Else

                    ' Other codes read the amount at the first "I.O.F." label plus inicio, without
                    ' the second-occurrence search used for the other labels.
                    pos = verifica_linha_texto(TextBox1, "I.O.F.")

                    If Not (pos = 0) Then


                        conteudo = my_trim(conteudo_linha(TextBox1, pos + inicio))
                        conteudo = tirar_cifrao(conteudo)

                        If conteudo <> "0,00" Then
                            If IsNumeric(conteudo) Then
                                .Item("iof") = my_trim(conteudo)
                            End If
                        End If

                    End If

                End If
            End With

            'deduzir comissao
            With dsImportaMemoria.premios.Rows(0)


                .Item("descontocorretor") = 0
                pos = verifica_linha_texto(TextBox1, "Desconto Emissão Especial")


                If Not (pos = 0) Then


                    conteudo = conteudo_linha(TextBox1, pos)
                    ' The broker discount is the text after the label on the same line, kept only
                    ' where it is digits, dots and commas.
                    conteudo2 = conteudo_linha_apostexto(conteudo, "Desconto Emissão Especial")
                    conteudo2 = my_trim(conteudo2)

                    conteudo = conteudo_string_caracteres_validos(conteudo2, "0123456789.,")

                    If IsNumeric(conteudo) Then
                        .Item("descontocorretor") = my_trim(conteudo)
                    End If

                End If
            End With

            ' Marks the premium row as unchanged and flags the import as confirmed. Both happen
            ' only when every step above succeeded.
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True


            carregar_financeiro_05886_web = True
        Catch ex As Exception

            ' Any failure (a missing row or column, or a bad conversion) lands here, and rows
            ' already added stay in the dataset.
            carregar_financeiro_05886_web = False

        End Try

    End Function

    ''' <summary>
    ''' Trims the text and removes a leading "R$" plus the spaces after it; "R$ 1.234,56" gives
    ''' "1.234,56". Any other text comes back only trimmed.
    ''' </summary>
    Public Function tirar_cifrao(wc_valor As String) As String
        wc_valor = Trim(wc_valor)
        If Mid(wc_valor, 1, 2) = "R$" Then
            wc_valor = Mid(wc_valor, 3, Len(wc_valor) - 2)
            wc_valor = Trim(wc_valor)
        End If
        Return wc_valor

    End Function
End Class
