' Reads a pasted insurance proposal from TextBox1 and turns it into instalment and premium rows in
' the in-memory import dataset. carregar_financeiro_06572 works through the text in a fixed order.
' It finds the first due date, then the Dados de Cobrança block for the instalment value, the
' instalment count and the payment type with any bank details. It then writes one parcelas row per
' instalment, and finally fills one premios row from the premium calculation block and the
' Sist.Proteção line. Every lookup relies on the helper routines that locate a labelled line and
' cut text after a label, so the labels here must match the proposal's wording exactly.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    'dados específico para 06059 deve ser mudado a cada variação da rotina
    'dados para carregar financeiro

    Public Function carregar_financeiro_06572() As Boolean

        ' wc_linha1 to wc_linha3 are reused scratch strings, so each holds different text in
        ' different sections and none keeps a value between sections.
        Dim wc_linha1 As String
        Dim wc_linha2 As String
        Dim wc_linha3 As String
        Dim wn_linha As Integer
        Dim wn_linha_aux As Integer
        ' Amounts are kept as Single, which holds about seven significant digits, so cents stay
        ' exact only for moderate values.
        Dim wn_valor_iof As Single
        Dim wn_valor_primeiraparcela As Single
        Dim wn_valor_outrasparcelas As Single
        Dim wn_contador As Integer
        Dim wdt_vencimento As DateTime
        ' Payment-type codes used below are 3 for boleto, 2 for cheque and 1 for debit; 3 stays as
        ' the default when no payment type is recognised.
        Dim wn_formapagamento As Integer
        Dim wn_formapagamento_nasoutras As Integer

        ' Line number where the premium calculation block starts, used as the starting point for
        ' every premium label search so earlier matches in the text are ignored.
        Dim wn_ultimo_bloco As Integer

        Dim ex As Exception
        Try


            ' Reads the first row of the ramos table on the financial form; an empty table makes
            ' Rows(0) throw, and the Catch then turns the whole call into a False result.
            wn_valor_iof = My.Forms.frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            wn_valor_primeiraparcela = 0
            wn_valor_outrasparcelas = 0
            wn_formapagamento = 3
            wn_formapagamento_nasoutras = 3
            ' Today is the fallback due date when neither the Vencimento label nor the validity
            ' period yields a parseable date.
            wdt_vencimento = Today

            'primeiro vamos pegar o vencimento, e depois ir pegar a primeira parcela e as outras
            wn_linha = verifica_linha_texto(TextBox1, "Vencimento:")

            ' Both spellings, with and without a space before the colon, are tried because
            ' proposal layouts differ only in that spacing.
            If wn_linha = 0 Then
                wn_linha = verifica_linha_texto(TextBox1, "Vencimento :")

            End If
            If wn_linha <> 0 Then
                wc_linha1 = (my_trim(conteudo_linha(TextBox1, wn_linha)))
                ' The line may carry either spelling, so the label actually present decides which
                ' one is cut off before parsing the date.
                If verificar_texto_existe_string(wc_linha1, "Vencimento:") Then
                    wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Vencimento:"))
                Else
                    wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Vencimento :"))
                End If

                If IsDate(wc_linha1) Then
                    wdt_vencimento = CDate(wc_linha1)
                End If

            Else
                ' Without a Vencimento line, the start of the coverage period on the following
                ' line is used as the first due date.
                wn_linha = verifica_linha_texto(TextBox1, "Período de Vigência")
                If wn_linha <> 0 Then
                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 1))

                    ' Takes the text between the two "24 hs do dia" phrases, which is the start
                    ' date, e.g. "Das 24 hs do dia 01/03/2020 às 24 hs do dia 01/03/2021" gives
                    ' "01/03/2020".
                    wc_linha2 = my_trim(conteudo_linha_entretexto(wc_linha1, "Das 24 hs do dia", "às 24 hs do dia"))
                    If IsDate(wc_linha2) Then
                        wdt_vencimento = CDate(wc_linha2)
                    End If

                End If
            End If

            ' A single header row is added and then read back as Rows(0), so this assumes
            ' cab_parcelas was empty before the call; otherwise Rows(0) would be an older row.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                ' Starts at one instalment so a proposal with no readable count still produces one
                ' parcelas row.
                .Item("qtdparcelas") = 1

                wn_linha = verifica_linha_texto(TextBox1, "Dados de Cobrança")
                ' If the Dados de Cobrança block is missing, the whole payment section is skipped,
                ' leaving one instalment of value 0 paid by boleto.
                If wn_linha <> 0 Then
                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                    ' Checks up to four lines after the header for one starting with "Parcela",
                    ' since blank or extra lines may come first; if none match, the fourth line is
                    ' used anyway.
                    If Mid(wc_linha1, 1, 7) <> "Parcela" Then
                        wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 2))
                    End If
                    If Mid(wc_linha1, 1, 7) <> "Parcela" Then
                        wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 3))
                    End If
                    If Mid(wc_linha1, 1, 7) <> "Parcela" Then
                        wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 4))
                    End If

                    If verificar_texto_existe_string(wc_linha1, "Parcela:") Then
                        wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha1, "Parcela:"))
                    Else
                        wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha1, "Parcela :"))
                    End If
                    ' Reduces the value text with the digit-and-separator set before IsNumeric,
                    ' and CSng then parses it under the current culture, so "1.234,56" gives
                    ' 1234.56 under a Brazilian culture.
                    wc_linha2 = conteudo_linha_enquanto_cadeia(wc_linha2, "0123456789.,")
                    If IsNumeric(wc_linha2) Then
                        wn_valor_primeiraparcela = CSng(wc_linha2)
                        wn_valor_outrasparcelas = CSng(wc_linha2)
                    End If
                    ' A zero value means the first layout failed, so the whole text is searched
                    ' for a Parcela label instead.
                    If wn_valor_primeiraparcela = 0 Then
                        'trata outro modelo de proposta
                        wn_linha_aux = verifica_linha_texto(TextBox1, "Parcela :")
                        If wn_linha_aux = 0 Then
                            wn_linha_aux = verifica_linha_texto(TextBox1, "Parcela:")
                        End If
                        If wn_linha_aux <> 0 Then
                            wc_linha2 = my_trim(conteudo_linha(TextBox1, wn_linha_aux))
                            If verificar_texto_existe_string(wc_linha2, "Parcela:") Then
                                wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha2, "Parcela:"))
                            Else
                                wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha2, "Parcela :"))
                            End If
                            ' An empty remainder after the label means the amount sits alone on
                            ' the next line, so that line is parsed instead.
                            If wc_linha2 <> "" Then
                                wc_linha2 = conteudo_linha_enquanto_cadeia(wc_linha2, "0123456789.,")
                                If IsNumeric(wc_linha2) Then
                                    wn_valor_primeiraparcela = CSng(wc_linha2)
                                    wn_valor_outrasparcelas = CSng(wc_linha2)
                                End If
                            Else
                                wc_linha2 = my_trim(conteudo_linha(TextBox1, wn_linha_aux + 1))
                                wc_linha2 = conteudo_linha_enquanto_cadeia(wc_linha2, "0123456789.,")
                                If IsNumeric(wc_linha2) Then
                                    wn_valor_primeiraparcela = CSng(wc_linha2)
                                    wn_valor_outrasparcelas = CSng(wc_linha2)
                                End If
                            End If

                        End If
                    End If
                    ' The payment form may share the Parcela line; otherwise the whole text is
                    ' searched for the label, and if neither spelling exists, wc_linha1 keeps the
                    ' Parcela line.
                    If verificar_texto_existe_string(wc_linha1, "Forma de Pagamento :") Then
                        wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Forma de Pagamento :"))
                    ElseIf verificar_texto_existe_string(wc_linha1, "Forma de Pagamento:") Then
                        wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Forma de Pagamento:"))
                    Else
                        wn_linha_aux = verifica_linha_texto(TextBox1, "Forma de Pagamento:")
                        If wn_linha_aux <> 0 Then
                            wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha_aux))
                            wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Forma de Pagamento:"))
                        Else
                            wn_linha_aux = verifica_linha_texto(TextBox1, "Forma de Pagamento :")
                            If wn_linha_aux <> 0 Then
                                wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha_aux))
                                wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Forma de Pagamento :"))
                            End If
                        End If
                    End If
                    ' Select Case True runs only the first case whose test is True, so a text
                    ' containing "+" is never tested for "x" or "à Vista".
                    Select Case True
                        Case verificar_texto_existe_string(wc_linha1, "+")
                            wc_linha2 = bloco_da_linha(wc_linha1, 1)
                            wc_linha3 = bloco_da_linha(wc_linha1, 3)
                            If IsNumeric(wc_linha2) And IsNumeric(wc_linha3) Then
                                ' Adds the first and third blocks of the text, so in a value like
                                ' "1 + 4", where those blocks are the two counts, qtdparcelas
                                ' becomes 5.
                                .Item("qtdparcelas") = Val(wc_linha2) + Val(wc_linha3)
                            End If

                        Case verificar_texto_existe_string(wc_linha1, "x")
                            ' For a value like "10x" or "10 x", the first block gives the count;
                            ' if it isn't numeric, the default of 1 stays.
                            wc_linha2 = bloco_da_linha(wc_linha1, 1)
                            If IsNumeric(wc_linha2) Then
                                .Item("qtdparcelas") = Val(wc_linha2)
                            End If

                        Case verificar_texto_existe_string(wc_linha1, "à Vista")
                            .Item("qtdparcelas") = 1
                        Case Else
                            'tenta pegar o valor total e dividir pela primeira parcela
                            wn_linha_aux = verifica_linha_texto(TextBox1, "Prêmio Total :")
                            If wn_linha_aux <> 0 Then
                                wc_linha2 = my_trim(conteudo_linha(TextBox1, wn_linha_aux))
                                wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha2, "Prêmio Total :"))
                                If IsNumeric(wc_linha2) Then
                                    If wn_valor_primeiraparcela <> 0 Then
                                        .Item("qtdparcelas") = Math.Round(CDbl(wc_linha2) / wn_valor_primeiraparcela, 0)
                                    End If
                                End If
                            End If
                    End Select


                    'agora vamos descobrir o tipo
                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                    ' Both first and later instalments get the same code here, because this layout
                    ' gives one collection type for the whole proposal.
                    If verificar_texto_existe_string(wc_linha1, "Tipo de Cobrança:") Then
                        wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Tipo de Cobrança:"))
                        If Mid(wc_linha1, 1, 5) = "Carnê" Then
                            wn_formapagamento = 3 'boleto
                            wn_formapagamento_nasoutras = 3
                        End If
                        If Mid(wc_linha1, 1, 6) = "Cheque" Then
                            wn_formapagamento = 2 'cheque
                            wn_formapagamento_nasoutras = 2
                        End If
                        If Mid(wc_linha1, 1, 6) = "Débito" Then
                            wn_formapagamento = 1 'Debito em cc
                            wn_formapagamento_nasoutras = 1
                            ' The bank code comes from the line after the header by keeping the
                            ' digits after "Banco:"; agency and account are then sought on the
                            ' same line or the one after.
                            wc_linha2 = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                            wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha2, "Banco:"))
                            wc_banco = conteudo_linha_enquanto_cadeia(wc_linha2, "0123456789")

                            ' When the agency is not on the line read in wc_linha2, the next line
                            ' is read in its place.
                            If verificar_texto_existe_string(wc_linha2, "Agência") = False Then
                                wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 2))
                            End If

                            wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha1, "Agência"))
                            wc_agencia = bloco_da_linha(wc_linha2, 1)
                            wc_linha3 = bloco_da_linha(wc_linha2, 3)
                            ' An empty third block means the account number is on the line two
                            ' below the header, so that line is used whole.
                            If wc_linha3 = "" Then
                                wc_linha3 = my_trim(conteudo_linha(TextBox1, wn_linha + 2))
                                ' Removes one closing parenthesis at the end of the line, e.g.
                                ' "12345-6)" becomes "12345-6".
                                If Mid(wc_linha3, Len(wc_linha3), 1) = ")" Then
                                    wc_linha3 = Mid(wc_linha3, 1, Len(wc_linha3) - 1)
                                End If
                                wc_conta = wc_linha3
                            Else
                                If Mid(wc_linha3, Len(wc_linha3), 1) = ")" Then
                                    wc_linha3 = Mid(wc_linha3, 1, Len(wc_linha3) - 1)
                                End If
                                wc_conta = wc_linha3
                            End If
                            ' Person type comes from the import state; F selects the CPF label and
                            ' any other value selects the CNPJ label.
                            wc_pessoa = stImporta.pessoa
                            If stImporta.pessoa = "F" Then
                                wn_linha = verifica_linha_texto(TextBox1, "CPF :")
                                If wn_linha <> 0 Then
                                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                                    wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "CPF :"))
                                    ' Only a 14-character CPF is accepted: the first 11 characters
                                    ' are kept and character 12 is replaced by a hyphen, e.g.
                                    ' "123.456.789 01" becomes "123.456.789-01".
                                    If Len(wc_linha1) = 14 Then
                                        wc_cpfcnpj = Mid(wc_linha1, 1, 11) & "-" & Mid(wc_linha1, 13, 2)
                                    End If
                                End If
                            Else
                                wn_linha = verifica_linha_texto(TextBox1, "CNPJ :")
                                If wn_linha <> 0 Then
                                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                                    wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "CNPJ :"))
                                    ' An 18-character CNPJ is stored unchanged; any other length
                                    ' leaves wc_cpfcnpj as it was.
                                    If Len(wc_linha1) = 18 Then
                                        wc_cpfcnpj = wc_linha1
                                    End If
                                End If

                            End If
                        End If

                    ElseIf verificar_texto_existe_string(Me.TextBox1.Text, "Cheque Pré-datado") Then
                        ' Without a Tipo de Cobrança line, the whole text is searched for payment
                        ' words, cheque first, so a text with both phrases is treated as cheque.
                        wn_formapagamento = 2 'cheque
                        wn_formapagamento_nasoutras = 2
                    ElseIf verificar_texto_existe_string(Me.TextBox1.Text, "Débito Em Conta") Then
                        wn_formapagamento = 1 'Debito em cc
                        wn_formapagamento_nasoutras = 1
                        Dim wstr_ As String
                        wstr_ = "Banco :"
                        ' wstr_ records which label spelling was found, so the cut below uses the
                        ' same spelling.
                        wn_linha = verifica_linha_texto(TextBox1, "Banco :")
                        If wn_linha = 0 Then
                            wn_linha = verifica_linha_texto(TextBox1, "Banco:")
                            wstr_ = "Banco:"
                        End If
                        If wn_linha <> 0 Then
                            wc_linha2 = my_trim(conteudo_linha(TextBox1, wn_linha))
                            wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha2, wstr_))
                            wc_banco = conteudo_linha_enquanto_cadeia(wc_linha2, "0123456789")
                        End If

                        ' Agency and account are found from the line containing "(Agência"; the
                        ' account may be in the third block there or after "Conta" on the next
                        ' line.
                        wn_linha = verifica_linha_texto(TextBox1, "(Agência")
                        If wn_linha <> 0 Then
                            wc_linha2 = my_trim(conteudo_linha(TextBox1, wn_linha))
                            wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha2, "Agência"))
                            wc_agencia = bloco_da_linha(wc_linha2, 1)
                            If verificar_texto_existe_string(wc_linha2, "Conta") Then
                                wc_linha3 = bloco_da_linha(wc_linha2, 3)
                            Else
                                wc_linha2 = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                                wc_linha2 = my_trim(conteudo_linha_apostexto(wc_linha2, "Conta"))
                                wc_linha3 = bloco_da_linha(wc_linha2, 1)
                            End If

                            ' If no account block was found, the whole next line is used, with any
                            ' trailing parenthesis removed below.
                            If wc_linha3 = "" Then
                                wc_linha3 = my_trim(conteudo_linha(TextBox1, wn_linha + 1))
                            End If
                            If Mid(wc_linha3, Len(wc_linha3), 1) = ")" Then
                                wc_linha3 = Mid(wc_linha3, 1, Len(wc_linha3) - 1)
                            End If
                            wc_conta = wc_linha3
                            wc_pessoa = stImporta.pessoa
                            If stImporta.pessoa = "F" Then
                                wn_linha = verifica_linha_texto(TextBox1, "CPF :")
                                If wn_linha <> 0 Then
                                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                                    wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "CPF :"))
                                    If Len(wc_linha1) = 14 Then
                                        wc_cpfcnpj = Mid(wc_linha1, 1, 11) & "-" & Mid(wc_linha1, 13, 2)
                                    End If
                                End If
                            Else
                                wn_linha = verifica_linha_texto(TextBox1, "CNPJ :")
                                If wn_linha <> 0 Then
                                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                                    wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "CNPJ :"))
                                    If Len(wc_linha1) = 18 Then
                                        wc_cpfcnpj = wc_linha1
                                    End If
                                End If

                            End If

                        End If
                    End If

                End If
            End With


            'preenche a tabela de parcelas diferentes
            'preencher o vencimento correto baseado na quantidade de meses
            For wn_contador = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                ' Each instalment adds months to the first due date, so a day 31 becomes 28 or 29
                ' only in a short month, and later instalments return to the original day.
                dsImportaMemoria.parcelas.Rows.Add()
                ' Rows.Add appends, so the new row is always the last one and Count - 1 addresses
                ' it.
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If wn_contador = 1 Then
                        ' The first instalment gets the first-instalment value and the due date as
                        ' read; later ones use the other-instalment value and shifted dates.
                        .Item("valor") = wn_valor_primeiraparcela
                        .Item("id_formapag") = wn_formapagamento
                        .Item("vencimento") = wdt_vencimento

                        ' Bank details are copied only for debit rows, so cheque and boleto rows
                        ' leave those columns untouched.
                        If wn_formapagamento = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If

                    Else
                        .Item("valor") = wn_valor_outrasparcelas
                        .Item("id_formapag") = wn_formapagamento_nasoutras
                        ' With a 15/03 first due date, instalment 3 gets AddMonths(2), giving
                        ' 15/05.
                        .Item("vencimento") = wdt_vencimento.AddMonths(wn_contador - 1)
                        If wn_formapagamento_nasoutras = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If

                    End If
                End With
            Next wn_contador


            'prepara os premios

            dsImportaMemoria.premios.Rows.Add()
            ' As with cab_parcelas, the premium row is read back as Rows(0), which assumes premios
            ' was empty.
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                ' All four amounts start at zero so the sums below have a numeric start, and a
                ' missing block leaves zeros rather than nulls.
                .Item("IOF") = 0

                wn_ultimo_bloco = 0
                wn_linha = verifica_linha_texto(TextBox1, "Cálculo do Prêmio")
                If wn_linha = 0 Then
                    ' Falls back to the second block title when "Cálculo do Prêmio" is absent.
                    wn_linha = verifica_linha_texto(TextBox1, "Conta Prêmio da Apólice")
                End If
                If wn_linha <> 0 Then
                    'somar todas as partes do premio liquido que forem encontradas
                    wn_ultimo_bloco = wn_linha 'esse sera a referencia para os outros blocos de premios
                    ' Net premium is summed from up to three lines, the car part, the home part
                    ' and a plain net-premium line, each taking the last block of its line.
                    wn_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido de Automóvel :", wn_ultimo_bloco)
                    ' wn_linha_aux keeps the line of the last component found, so later fixed
                    ' offsets still have an anchor if the plain net-premium line is missing.
                    wn_linha_aux = wn_linha
                    If wn_linha <> 0 Then
                        wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                        wc_linha1 = my_trim(ultimo_bloco(wc_linha1))
                        If IsNumeric(wc_linha1) Then
                            .Item("premioliquido") = .Item("premioliquido") + wc_linha1
                        End If
                    End If

                    wn_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido de Residencial :", wn_ultimo_bloco)
                    If wn_linha <> 0 Then
                        wn_linha_aux = wn_linha
                        wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                        wc_linha1 = my_trim(ultimo_bloco(wc_linha1))
                        If IsNumeric(wc_linha1) Then
                            .Item("premioliquido") = .Item("premioliquido") + wc_linha1
                        End If
                    End If

                    wn_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido :", wn_ultimo_bloco)
                    If wn_linha <> 0 Then
                        wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                        wc_linha1 = my_trim(ultimo_bloco(wc_linha1))
                        If IsNumeric(wc_linha1) Then
                            .Item("premioliquido") = .Item("premioliquido") + wc_linha1
                        End If

                    End If
                    ' When the plain net-premium line is missing, the offsets below count from the
                    ' last component line found instead.
                    If wn_linha = 0 Then wn_linha = wn_linha_aux

                    If verificar_texto_existe_string(wc_linha1, "Adicional / Juros :") Then
                        wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Adicional / Juros :"))
                        If IsNumeric(wc_linha1) Then
                            .Item("adicional") = wc_linha1
                        End If

                    End If
                    ' Additional/interest is also checked three lines below the anchor line, since
                    ' layouts place it at different distances.
                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 3))
                    If verificar_texto_existe_string(wc_linha1, "Adicional / Juros :") Then
                        wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Adicional / Juros :"))
                        If IsNumeric(wc_linha1) Then
                            .Item("adicional") = wc_linha1
                        End If
                    End If

                    'CUSTO DE APOLICE
                    If verificar_texto_existe_string(wc_linha1, "Custo de Apólice :") Then
                        wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Custo de Apólice :"))
                        If IsNumeric(wc_linha1) Then
                            .Item("custoapolice") = wc_linha1
                        End If
                    End If
                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha + 4))
                    If verificar_texto_existe_string(wc_linha1, "Custo de Apólice :") Then
                        wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "Custo de Apólice :"))
                        If IsNumeric(wc_linha1) Then
                            .Item("custoapolice") = wc_linha1
                        End If
                    End If

                    'iofproposta

                    wn_linha = verifica_linha_texto_apartirdalinha(TextBox1, "I.O.F. :", wn_ultimo_bloco)
                    ' IOF is taken from the last block of the first "I.O.F. :" line after the
                    ' calculation block start and stored as text in the row.
                    If wn_linha <> 0 Then
                        wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                        wc_linha1 = my_trim(ultimo_bloco(wc_linha1))
                        If IsNumeric(wc_linha1) Then
                            .Item("iof") = wc_linha1
                        End If
                    End If
                End If

                'vamos ver se existe desconto para o corretor
                'prêmio SSC padrão - 2X % de desconto

                .Item("descontocorretor") = 0

                wn_linha = verifica_linha_texto(TextBox1, "Sist.Proteção :")
                If wn_linha = 0 Then
                    wn_linha = verifica_linha_texto(TextBox1, "Sist.Proteção:")
                    wc_linha3 = "Sist.Proteção:"
                End If
                If wn_linha <> 0 Then
                    wc_linha1 = my_trim(conteudo_linha(TextBox1, wn_linha))
                    ' Takes the second block after "H-" and keeps its digits as a number.
                    wc_linha1 = my_trim(conteudo_linha_apostexto(wc_linha1, "H-"))
                    wc_linha1 = bloco_da_linha(wc_linha1, 2)
                    wc_linha1 = conteudo_linha_enquanto_cadeia(wc_linha1, "0123456789")
                    If IsNumeric(wc_linha1) Then
                        If Val(wc_linha1) < 2500 Then
                            ' Worked example: a value of 1500 gives 25 - 15 = 10; values of 2500
                            ' or more leave the discount at 0.
                            .Item("descontocorretor") = 25 - Val(wc_linha1) / 100
                        End If
                    End If
                End If

            End With
            ' Only premios is accepted; the cab_parcelas and parcelas rows added above keep their
            ' Added state.
            dsImportaMemoria.premios.AcceptChanges()
            ' The confirm flag is set only when every step above completed without an exception.
            stImporta.confirma = True
            carregar_financeiro_06572 = True

        Catch ex
            ' Any exception ends the import with False, but rows already added to the dataset
            ' before the error stay there.
            carregar_financeiro_06572 = False

        End Try

    End Function

End Class
