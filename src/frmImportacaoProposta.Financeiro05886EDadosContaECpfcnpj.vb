' Parses the plain-text proposal held in TextBox1 into the in-memory import dataset: one header
' row in cab_parcelas, one parcelas row per installment and one premios row.
' verifica_proposta_nova_portoseguro_windows is called first and picks one of two text layouts,
' and every value is then found by locating a label line and reading lines at fixed offsets from
' it. The payment form code read from the text drives a Select Case that sets payment type, due
' dates, card data or bank data for each installment. For account debits,
' extrair_dados_conta_05886 writes form-level fields (wc_banco, wc_agencia, wc_conta, wc_pessoa,
' wc_cpfcnpj) that the caller copies at once, and completa_cpfcnpj pads the document number.
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.SearchLookUpEdit
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region "05886-Porto Seguro"
    ''' <summary>
    ''' Returns True and sets stImporta.confirma only when the whole parse finishes. Any exception
    ''' returns False, and rows already added to the dataset stay where they are. The installment
    ''' count must be in the header row before the loop, because the loop bound is read from it.
    ''' </summary>
    Function carregar_financeiro_05886() As Boolean
        Try
            Dim wc_linha, wc_bloco2, wc_bloco1, wc_forma As String
            Dim wd_iniciovigencia As DateTime
            Dim wn_linhades, wn_linhaparcela As Integer
            Dim wl_parcela As Boolean
            Dim wn_val1, wn_val2, wn_desconto, wn_taxa, wn_pc, wn_iof As Single
            Dim wn_z, wn_pos, wn_tam, wn_aux As Integer

            ' The rate from the first row of ramos is used only to compute IOF for form "97" in
            ' the older layout. For example, with a net premium of 1000, a policy cost of 50, an
            ' additional of 0 and a rate of 7.38, the IOF is 1050 * 7.38 / 100 = 77.49.
            wn_taxa = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0)("iof")
            wn_val2 = 0 'preco total
            wn_val1 = 0 'premiio liquido

            wl_parcela = False
            ' wl_parcela selects the layout. True means the newer layout, where values sit under
            ' the "1ª Parcela" and "Franquia:" labels. False means the older layout, which is read
            ' around "VALOR DAS PARCELAS" and "PRÊMIOS ANUAIS".
            If verifica_proposta_nova_portoseguro_windows() = True Then
                wl_parcela = True
            End If

            'cria foto do proposta-financeiro
            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' Rows(0) is the header row that was just added only if cab_parcelas starts empty. The
            ' count defaults to 1 so the loop still makes one installment when no count is found.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
            End With

            ' If the label is missing, the count stays 1 and wc_forma is never assigned. Such an
            ' unset value matches none of the listed codes, so the installment falls into Case
            ' Else.
            wn_linhades = verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS")
            If wn_linhades <> 0 Then
                wc_forma = "11" 'boleto por padrao

                If wl_parcela = True Then
                    wc_linha = conteudo_linha(TextBox1, wn_linhades + 2)
                    wc_bloco2 = bloco_da_linha(wc_linha, 2)
                    ' In the newer layout, a second block of "A" counts as one installment, and
                    ' any other text is stored as the count. Text that cannot be converted makes
                    ' the loop bound throw, and the function then returns False.
                    If wc_bloco2 = "A" Then
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1
                    Else
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = wc_bloco2 'qtde parcela
                    End If

                    ' The form code is taken from block 1 only when it is numeric. Otherwise the
                    ' boleto default "11" stays.
                    wc_bloco1 = bloco_da_linha(wc_linha, 1)
                    If IsNumeric(wc_bloco1) = True Then
                        wc_forma = wc_bloco1
                    End If
                Else
                    ' In the older layout the count is six lines below the label, filtered through
                    ' conteudo_linha_enquanto_cadeia with digits and "A". Only a numeric result
                    ' replaces the default of 1.
                    wc_linha = conteudo_linha(TextBox1, wn_linhades + 6)
                    wc_linha = conteudo_linha_enquanto_cadeia(wc_linha, "0123456789A")
                    If IsNumeric(wc_linha) = True Then
                        dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = wc_linha 'qtde parcela
                    End If

                    If wn_linhades <> 0 Then
                        wc_forma = conteudo_linha(TextBox1, wn_linhades + 4) 'forma parcelamento (boleto, cheque...)
                        wc_forma = conteudo_linha_enquanto_cadeia(wc_forma, "0123456789")
                    End If
                End If
            End If

            ' The "Parcela Tipo" line anchors the per-installment lines, and installment z is read
            ' from anchor + z. Without that label the anchor falls back to seven lines below the
            ' values label, or to 7 when that label was also missing.
            wn_linhaparcela = verifica_linha_texto(TextBox1, "Parcela Tipo")
            If wn_linhaparcela = 0 Then
                wn_linhaparcela = wn_linhades + 7
            End If

            ' wn_pc holds the first installment value and wn_iof holds the value shared by every
            ' later installment in the newer layout.
            wn_pc = 0 'parcela 1
            wn_iof = 0 'parcelas pos 1

            If wl_parcela = True Then
                ' The first installment value is the first block one line below "1ª Parcela". The
                ' value for the remaining installments is three lines below, and it is read only
                ' when the count is not 1.
                wn_linhades = verifica_linha_texto(TextBox1, "1ª Parcela")
                If wn_linhades <> 0 Then
                    wc_linha = conteudo_linha(TextBox1, wn_linhades + 1)
                    wc_linha = bloco_da_linha(wc_linha, 1)
                    If IsNumeric(wc_linha) = True Then
                        wn_pc = wc_linha
                    End If

                    If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") <> 1 Then
                        wc_linha = conteudo_linha(TextBox1, wn_linhades + 3)
                        wc_linha = bloco_da_linha(wc_linha, 1)
                        If IsNumeric(wc_linha) = True Then
                            wn_iof = wc_linha
                        End If
                    End If
                End If
            End If

            ' The bound is evaluated once, converting the stored count, so a count of "4" adds
            ' four rows. New rows are reached through Count - 1, so rows already in parcelas are
            ' kept.
            For wn_z = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If wl_parcela = True Then
                        If wn_z = 1 Then
                            .Item("valor") = wn_pc
                        Else
                            .Item("valor") = wn_iof
                        End If
                    Else
                        ' In this older layout wn_linhades still points at the "VALOR DAS
                        ' PARCELAS" label, and the values sit two lines below it. The first
                        ' installment takes the first number on that line. Every later installment
                        ' takes the first number after it, so installments 2..n all get the same
                        ' value.
                        If wn_linhades <> 0 Then
                            wc_linha = conteudo_linha(TextBox1, wn_linhades + 2) 'valor parcela
                            wc_linha = my_trim(wc_linha)
                            ' Only form "21" admits a minus sign in the value, so only that form
                            ' can reach the negative branch below.
                            If wc_forma = "21" Then
                                wc_bloco2 = conteudo_linha_enquanto_cadeia(wc_linha, "-0123456789.,")
                            Else
                                wc_bloco2 = conteudo_linha_enquanto_cadeia(wc_linha, "0123456789.,")
                            End If

                            If wn_z <> 1 Then
                                wc_bloco2 = conteudo_linha_apostexto(wc_linha, wc_bloco2)
                                wc_bloco2 = my_trim(wc_bloco2)
                                wc_bloco2 = conteudo_linha_enquanto_cadeia(wc_bloco2, "0123456789.,")
                            End If

                            ' A negative value is stored without its sign by dropping the first
                            ' character. For example, "-123,45" has length 7, so Mid(…, 2, 6)
                            ' gives "123,45".
                            If IsNumeric(wc_bloco2) = True Then
                                If Val(wc_bloco2) < 0 Then
                                    wn_pos = Len(my_trim(wc_bloco2)) - 1
                                    .Item("valor") = Mid(wc_bloco2, 2, wn_pos)
                                Else
                                    .Item("valor") = wc_bloco2
                                End If

                                wn_val2 = wn_val2 + .Item("valor")
                            End If
                        End If
                    End If

                    ' wc_forma chooses the payment mapping for the row. The id_formapag and
                    ' codbandeira codes set below are the numbers the rest of the program expects.
                    Select Case wc_forma
                        Case "97" 'cartao de credito parcelado
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5

                            ' In the newer layout wn_linhades now holds the "1ª Parcela" line
                            ' found above, not the values label. Here it only acts as a
                            ' found/not-found flag.
                            If wn_linhades <> 0 Then
                                ' The card number is block 3 of the installment line, and a "."
                                ' there means no card, so the card fields stay unset. For the
                                ' validity, characters 1–3 and 6–7 of the text after "Val:" are
                                ' kept, so "AB/CDEF" becomes "AB/EF".
                                wc_linha = conteudo_linha(TextBox1, wn_linhaparcela + wn_z)
                                wc_linha = my_trim(wc_linha)
                                wc_bloco1 = bloco_da_linha(wc_linha, 3)
                                wc_bloco1 = my_trim(wc_bloco1)
                                If wc_bloco1 <> "." Then
                                    .Item("ncartao") = wc_bloco1

                                    wc_bloco1 = conteudo_linha_apostexto(wc_linha, "Val:")
                                    wc_bloco1 = Mid(wc_bloco1, 1, 3) & Mid(wc_bloco1, 6, 2)
                                    .Item("validadecartao") = wc_bloco1
                                End If
                            End If
                        Case "11" 'boleto
                            .Item("id_formapag") = 2 'boleto

                            If wn_linhades <> 0 Then
                                wc_linha = conteudo_linha(TextBox1, wn_linhaparcela)
                                wc_linha = my_trim(wc_linha)

                                ' Due dates are read only when the anchor really is the "Parcela"
                                ' header line, not the fallback offset. A space as the second
                                ' character marks a one-character installment number, so the date
                                ' starts one column earlier (10 instead of 11).
                                If Mid(wc_linha, 1, 7) = "Parcela" Then
                                    wc_linha = conteudo_linha(TextBox1, wn_linhaparcela + wn_z)
                                    wc_linha = my_trim(wc_linha)

                                    If Mid(wc_linha, 2, 1) = " " Then
                                        wn_aux = 10
                                    Else
                                        wn_aux = 11
                                    End If

                                    wc_linha = Mid(wc_linha, wn_aux, 10)
                                    If IsDate(wc_linha) = True Then
                                        .Item("vencimento") = wc_linha
                                    End If
                                End If
                            End If

                        ' Under form "51", only the first installment reads a due date and bank
                        ' data. Later installments get only their payment type.
                        Case "51" 'debito em conta, credito em conta
                            If wn_z = 1 Then
                                .Item("id_formapag") = 1 'dinheiro
                            Else
                                .Item("id_formapag") = 3 'credito em conta
                            End If

                            If wn_z = 1 Then
                                If wn_linhades <> 0 Then
                                    wc_linha = conteudo_linha(TextBox1, wn_linhaparcela + wn_z)
                                    wc_linha = my_trim(wc_linha)

                                    If Mid(wc_linha, 2, 1) = " " Then
                                        wn_aux = 7
                                    Else
                                        wn_aux = 8
                                    End If

                                    wc_bloco1 = Mid(wc_linha, wn_aux, 10)
                                    If IsDate(wc_bloco1) = True Then
                                        .Item("vencimento") = wc_bloco1
                                    End If

                                    ' extrair_dados_conta_05886 returns its results through shared
                                    ' form fields. They must be copied right after the call,
                                    ' before anything else calls it again. On False the row keeps
                                    ' no bank data.
                                    If extrair_dados_conta_05886(wc_linha) = True Then
                                        .Item("codbanco") = wc_banco
                                        .Item("agencia") = wc_agencia
                                        .Item("conta") = wc_conta
                                        .Item("pessoa") = wc_pessoa
                                        .Item("cpfcnpj") = wc_cpfcnpj
                                    End If
                                End If
                            End If

                        Case "52" 'debito em conta
                            .Item("id_formapag") = 1 'dinheiro

                            If wn_linhades <> 0 Then
                                wc_linha = conteudo_linha(TextBox1, wn_linhaparcela + wn_z)
                                wc_linha = my_trim(wc_linha)

                                If Mid(wc_linha, 2, 1) = " " Then
                                    wn_aux = 7
                                Else
                                    wn_aux = 8
                                End If

                                wc_bloco1 = Mid(wc_linha, wn_aux, 10)
                                If IsDate(wc_bloco1) = True Then
                                    .Item("vencimento") = wc_bloco1
                                End If

                                If extrair_dados_conta_05886(wc_linha) = True Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If

                            End If
                        ' The first installment of form "53" reads its date at fixed column 10
                        ' with no bank data. This branch does not check whether a label was found
                        ' before it reads the lines.
                        Case "53" 'cobranca direta
                            If wn_z = 1 Then
                                .Item("id_formapag") = 2 'boleto
                            Else
                                .Item("id_formapag") = 1 'dinheiro
                            End If

                            If wn_z = 1 Then 'boleto a vista
                                wc_linha = conteudo_linha(TextBox1, wn_linhaparcela + wn_z)
                                wc_linha = my_trim(wc_linha)
                                wc_linha = Mid(wc_linha, 10, 10)
                                If IsDate(wc_linha) = True Then
                                    .Item("vencimento") = wc_linha
                                End If
                            Else

                                'parcelas do meio

                                wc_linha = conteudo_linha(TextBox1, wn_linhaparcela + wn_z)
                                wc_linha = my_trim(wc_linha)

                                If Mid(wc_linha, 2, 1) = " " Then
                                    wn_aux = 7
                                Else
                                    wn_aux = 8
                                End If

                                wc_bloco1 = Mid(wc_linha, wn_aux, 10)
                                If IsDate(wc_bloco1) = True Then
                                    .Item("vencimento") = wc_bloco1
                                End If

                                If extrair_dados_conta_05886(wc_linha) = True Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If
                        ' The card brand comes from the first digit of the card number: 3 gives 3,
                        ' 4 gives 1 and 5 gives 2. Any other leading character leaves codbandeira
                        ' unset, whereas form "97" always sets it to 5.
                        Case "62" 'cartao de credito
                            .Item("id_formapag") = 5 'cartao visa

                            If wn_linhades <> 0 Then
                                wc_linha = conteudo_linha(TextBox1, wn_linhaparcela + wn_z)
                                wc_linha = my_trim(wc_linha)
                                wc_bloco1 = bloco_da_linha(wc_linha, 3)
                                wc_bloco1 = my_trim(wc_bloco1)
                                If wc_bloco1 <> "." Then
                                    .Item("ncartao") = wc_bloco1
                                    Select Case Mid(wc_bloco1, 1, 1)
                                        Case "3"
                                            .Item("codbandeira") = 3
                                        Case "4"
                                            .Item("codbandeira") = 1
                                        Case "5"
                                            .Item("codbandeira") = 2
                                    End Select
                                    'verficar validade
                                    wc_bloco1 = conteudo_linha_apostexto(wc_linha, "Val:")
                                    wc_bloco1 = Mid(wc_bloco1, 1, 3) & Mid(wc_bloco1, 6, 2)
                                    .Item("validadecartao") = wc_bloco1
                                End If
                            End If

                        Case "81" 'cheque
                            If wn_z = 1 Then
                                .Item("id_formapag") = 2 'boleto
                            Else
                                .Item("id_formapag") = 3 'cheque
                            End If

                        ' Under form "25", the label is searched again on every pass, and the date
                        ' is filtered twice from the line six below it. Installment z is due z - 1
                        ' months after that date; for example, z = 3 adds two months. AddMonths
                        ' moves day 31 to the last day of a shorter month.
                        Case "25" 'Cobrança Direta
                            If wn_z = 1 Then
                                .Item("id_formapag") = 2 'boleto
                            Else
                                .Item("id_formapag") = 3 'cartao de credito
                            End If

                            wc_linha = conteudo_linha(TextBox1, verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS") + 6)
                            wc_linha = my_trim(wc_linha)
                            wc_linha = conteudo_linha_enquanto_cadeia_inverso(wc_linha, "0123456789/")
                            wc_linha = conteudo_linha_enquanto_cadeia_inverso(wc_linha, "0123456789/")
                            If IsDate(wc_linha) = True Then
                                wd_iniciovigencia = wc_linha

                                .Item("vencimento") = wd_iniciovigencia.AddMonths(wn_z - 1)

                            End If

                        ' The header's tipomovimento is overwritten on every pass, so the last
                        ' installment decides it. A zero value gives 3, and any other value gives
                        ' 2.
                        Case "21" 'cartao credito recorrente

                            .Item("id_formapag") = 6 'cartao de credito debito automàtico

                            If .Item("valor") = 0 Then 'parcela a vista com valor zerado
                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 3
                            Else
                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2
                            End If

                        Case Else
                            .Item("id_formapag") = 3 'verificar outra forma
                    End Select
                End With
            Next

            ' wn_z is reused below as a length. Rows(0) of premios is the row just added only if
            ' the table starts empty.
            wn_z = 1
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                If wl_parcela = True Then
                    ' In the newer layout the net premium is four lines below "Franquia:". A
                    ' leading minus is dropped in the same way as for installment values.
                    wn_linhades = verifica_linha_texto(TextBox1, "Franquia:")
                    If wn_linhades <> 0 Then
                        wc_linha = conteudo_linha(TextBox1, wn_linhades + 4)
                        If IsNumeric(wc_linha) = True Then
                            If Val(wc_linha) < 0 Then
                                wn_z = Len(my_trim(wc_linha)) - 1
                                .Item("premioliquido") = Mid(wc_linha, 2, wn_z)
                            Else
                                .Item("premioliquido") = my_trim(wc_linha)
                            End If

                            ' For form "97", a card-discount percentage found on its label line
                            ' reduces the net premium. For example, 1000 with a discount of 5
                            ' gives 1000 * 95 / 100 = 950.
                            If wc_forma = "97" Then
                                wn_linhades = verifica_linha_texto(TextBox1, "108-Desconto Cartao Porto Visa")
                                If wn_linhades <> 0 Then
                                    wc_linha = conteudo_linha(TextBox1, wn_linhades)
                                    wc_bloco1 = conteudo_linha_apostexto(wc_linha, "108-Desconto Cartao Porto Visa")
                                    wc_bloco1 = my_trim(wc_bloco1)

                                    wc_linha = conteudo_string_caracteres_validos(wc_bloco1, "0123456789.,")
                                    If IsNumeric(wc_linha) = True Then
                                        wn_desconto = my_trim(wc_linha)
                                        .Item("premioliquido") = (.Item("premioliquido") * (100 - wn_desconto)) / 100

                                    End If
                                End If
                            End If

                        End If
                    End If
                    ' The additional is the last block of the line three below "1ª Parcela", the
                    ' same line that gave the later installment value.
                    wn_linhades = verifica_linha_texto(TextBox1, "1ª Parcela")
                    If wn_linhades <> 0 Then
                        wc_bloco1 = conteudo_linha(TextBox1, wn_linhades + 3)
                        wc_bloco1 = ultimo_bloco(wc_bloco1)

                        If IsNumeric(wc_bloco1) = True Then
                            .Item("adicional") = my_trim(wc_bloco1)
                        End If
                    End If

                    ' The policy cost and the IOF are read one and two lines below the cash total
                    ' label, and each is stored only if numeric.
                    wn_linhades = verifica_linha_texto(TextBox1, "Prêmio Total À Vista")
                    If wn_linhades <> 0 Then
                        wc_bloco1 = conteudo_linha(TextBox1, wn_linhades + 1)
                        If IsNumeric(wc_bloco1) = True Then
                            .Item("custoapolice") = my_trim(wc_bloco1)
                        End If
                        wc_bloco1 = conteudo_linha(TextBox1, wn_linhades + 2)
                        If IsNumeric(wc_bloco1) = True Then
                            .Item("iof") = my_trim(wc_bloco1)
                        End If
                    End If
                Else
                    ' The additional defaults to 0 and is replaced by block 3 of the values line
                    ' when that block is numeric.
                    .Item("adicional") = 0 'rever
                    wn_linhades = verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS")
                    If wn_linhades <> 0 Then
                        wc_bloco1 = conteudo_linha(TextBox1, wn_linhades + 2)
                        wc_linha = bloco_da_linha(wc_bloco1, 3)

                        If IsNumeric(wc_linha) = True Then
                            .Item("adicional") = my_trim(wc_linha)
                        End If
                    End If

                    wn_linhades = verifica_linha_texto(TextBox1, "PRÊMIOS ANUAIS")
                    If wn_linhades <> 0 Then
                        wn_pos = 0
                        wc_linha = my_trim(conteudo_linha(TextBox1, wn_linhades - 1))
                        wc_bloco1 = my_trim(conteudo_linha(TextBox1, wn_linhades - 2))

                        If wc_linha = wc_bloco1 Then
                            wn_pos = 1
                        End If

                        .Item("custoapolice") = 0 'rever
                        wc_linha = my_trim(conteudo_linha(TextBox1, wn_linhades - 5 + wn_pos))
                        If IsNumeric(wc_linha) = True Then
                            .Item("custoapolice") = my_trim(wc_linha)
                        End If

                        .Item("premioliquido") = 0 'rever
                        wc_linha = my_trim(conteudo_linha(TextBox1, wn_linhades - 6 + wn_pos))
                        If IsNumeric(wc_linha) = True Then
                            If Val(wc_linha) < 0 Then
                                wn_tam = Len(my_trim(wc_linha)) - 1
                                .Item("premioliquido") = Mid(wc_linha, 2, wn_tam)
                            Else
                                .Item("premioliquido") = my_trim(wc_linha)
                            End If

                            ' This discount search overwrites wn_linhades. That only happens for
                            ' form "97", and that form computes IOF instead of reading it at
                            ' wn_linhades - 4 + wn_pos, so the IOF offset is only used while
                            ' wn_linhades still holds the label line.
                            If wc_forma = "97" Then
                                wn_linhades = verifica_linha_texto(TextBox1, "108-Desconto Cartao Porto Visa")
                                If wn_linhades <> 0 Then
                                    wc_linha = conteudo_linha(TextBox1, wn_linhades)
                                    wc_bloco1 = conteudo_linha_apostexto(wc_linha, "108-Desconto Cartao Porto Visa")
                                    wc_bloco1 = my_trim(wc_bloco1)

                                    wc_linha = conteudo_string_caracteres_validos(wc_bloco1, "0123456789.,")
                                    If IsNumeric(wc_linha) = True Then
                                        wn_desconto = my_trim(wc_linha)
                                        .Item("premioliquido") = (.Item("premioliquido") * (100 - wn_desconto)) / 100

                                    End If
                                End If
                            End If

                        End If

                        .Item("iof") = 0

                        If wc_forma = "97" Then
                            .Item("iof") = (.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * wn_taxa / 100
                        Else
                            wc_linha = my_trim(conteudo_linha(TextBox1, wn_linhades - 4 + wn_pos))
                            If IsNumeric(wc_linha) = True Then
                                .Item("iof") = my_trim(wc_linha)
                            End If
                        End If
                    End If
                End If

                ' The broker discount is the text after the special-issue discount label, kept to
                ' digits and separators, and it stays 0 when that text is not numeric.
                .Item("descontocorretor") = 0 'rever
                wn_linhades = verifica_linha_texto(TextBox1, "012-Desconto Emissão Especial")
                If wn_linhades <> 0 Then
                    wc_linha = conteudo_linha(TextBox1, wn_linhades)
                    wc_bloco1 = conteudo_linha_apostexto(wc_linha, "012-Desconto Emissão Especial")
                    wc_bloco1 = my_trim(wc_bloco1)

                    wc_linha = conteudo_string_caracteres_validos(wc_bloco1, "0123456789.,")
                    If IsNumeric(wc_linha) = True Then
                        .Item("descontocorretor") = my_trim(wc_linha)
                    End If
                End If
            End With
            ' Only premios is accepted here, so its row is marked unchanged. The cab_parcelas and
            ' parcelas rows keep their added state.
            dsImportaMemoria.premios.AcceptChanges()
            stImporta.confirma = True
            carregar_financeiro_05886 = True
        Catch ex As Exception
            carregar_financeiro_05886 = False
        End Try
    End Function

    ''' <summary>
    ''' Returns True once the fields are filled. An exception returns False, and in that case the
    ''' shared fields may hold values only partly set. With bank "33" or "151" and a combined block
    ''' of 6 or 7 characters, Mid gets a start below 1 and throws, so the result is False.
    ''' </summary>
    Function extrair_dados_conta_05886(ByVal wc_linha As String) As Boolean
        Try
            Dim wn_aux As Integer

            ' The shared fields are reset on every call so values from an earlier installment line
            ' do not carry over.
            wc_banco = ""
            wc_agencia = ""
            wc_conta = ""
            wc_pessoa = "F"
            wc_cpfcnpj = ""

            wc_banco = bloco_da_linha(wc_linha, 5)
            wc_agencia = bloco_da_linha(wc_linha, 6)
            wc_agencia = my_trim(wc_agencia)
            wn_aux = Len(wc_agencia)

            ' A block 6 longer than 5 characters holds the agency and account together, so the
            ' document number moves up to block 8. For banks "33" and "151", the last 8 characters
            ' are the account, joined by "-" to block 7, and the rest is the agency. For example,
            ' "123412345678" gives account "12345678-" plus block 7 and agency "1234". Any other
            ' bank clears both fields.
            If wn_aux > 5 Then
                wn_aux = Len(wc_agencia)
                Select Case wc_banco
                    Case "33", "151"
                        wc_conta = Mid(wc_agencia, wn_aux - 7, 8) & "-" & bloco_da_linha(wc_linha, 7)
                        wc_agencia = Mid(wc_agencia, 1, wn_aux - 8)
                    Case Else
                        wc_agencia = ""
                        wc_conta = ""

                End Select

                wc_cpfcnpj = bloco_da_linha(wc_linha, 8)
            Else
                ' In the separate layout, block 7 is the account, block 8 its suffix and block 9
                ' the document number.
                wc_conta = bloco_da_linha(wc_linha, 7) & "-" & bloco_da_linha(wc_linha, 8)
                wc_cpfcnpj = bloco_da_linha(wc_linha, 9)
            End If

            wc_cpfcnpj = my_trim(wc_cpfcnpj)
            ' A "/" marks a company number, giving pessoa "J". Anything else is treated as "F".
            ' The type chosen here also picks the padding in completa_cpfcnpj.
            If InStr(wc_cpfcnpj, "/") <> 0 Then
                wc_pessoa = "J"
                wc_cpfcnpj = completa_cpfcnpj(wc_cpfcnpj, "J")
            Else
                wc_pessoa = "F"
                wc_cpfcnpj = completa_cpfcnpj(wc_cpfcnpj, "F")
            End If

            extrair_dados_conta_05886 = True
        Catch ex As Exception
            extrair_dados_conta_05886 = False
        End Try
    End Function

    ''' <summary>
    ''' Left-pads the value with characters of a full mask to a fixed length: 14 for "F"
    ''' (000.000.000-00) and 18 for "J" (00.000.000/0000-00). The prefix is the mask's leading
    ''' characters that are missing. For example, a 15-character "J" value gets "00." in front, and
    ''' a 12-character "F" value gets "00". Lengths outside the listed cases, and any exception
    ''' (after erro_comum), return "".
    ''' </summary>
    Function completa_cpfcnpj(ByVal wc_cpfcnpjaux As String, ByVal wc_pessoaaux As String) As String
        completa_cpfcnpj = ""
        Try
            wc_cpfcnpjaux = my_trim(wc_cpfcnpjaux)
            If wc_pessoaaux = "F" Then
                Select Case Len(wc_cpfcnpjaux)
                    Case 6
                        completa_cpfcnpj = "000.000." & wc_cpfcnpjaux
                    Case 7
                        completa_cpfcnpj = "000.000" & wc_cpfcnpjaux
                    Case 8
                        completa_cpfcnpj = "000.00" & wc_cpfcnpjaux
                    Case 9
                        completa_cpfcnpj = "000.0" & wc_cpfcnpjaux
                    Case 10
                        completa_cpfcnpj = "000." & wc_cpfcnpjaux
                    Case 11
                        completa_cpfcnpj = "000" & wc_cpfcnpjaux
                    Case 12
                        completa_cpfcnpj = "00" & wc_cpfcnpjaux
                    Case 13
                        completa_cpfcnpj = "0" & wc_cpfcnpjaux
                    Case 14
                        completa_cpfcnpj = wc_cpfcnpjaux
                End Select
            Else
                Select Case Len(wc_cpfcnpjaux)
                    Case 9
                        completa_cpfcnpj = "00.000.00" & wc_cpfcnpjaux
                    Case 10
                        completa_cpfcnpj = "00.000.0" & wc_cpfcnpjaux
                    Case 11
                        completa_cpfcnpj = "00.000." & wc_cpfcnpjaux
                    Case 12
                        completa_cpfcnpj = "00.000" & wc_cpfcnpjaux
                    Case 13
                        completa_cpfcnpj = "00.00" & wc_cpfcnpjaux
                    Case 14
                        completa_cpfcnpj = "00.0" & wc_cpfcnpjaux
                    Case 15
                        completa_cpfcnpj = "00." & wc_cpfcnpjaux
                    Case 16
                        completa_cpfcnpj = "00" & wc_cpfcnpjaux
                    Case 17
                        completa_cpfcnpj = "0" & wc_cpfcnpjaux
                    Case 18
                        completa_cpfcnpj = wc_cpfcnpjaux
                End Select
            End If
        Catch ex As Exception
            erro_comum()
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the "Versão" line holds the one listed year string together with one
    ''' of the two month fragments. The function returns False if the label is missing, if the line
    ''' holds any of the three other year strings (checked first), or if nothing matches.
    ''' </summary>
    Function verifica_proposta_nova_portoseguro_windows() As Boolean
        Dim wc_versao As String
        Dim wn_linhades As Integer

        verifica_proposta_nova_portoseguro_windows = False
        wn_linhades = verifica_linha_texto(TextBox1, "Versão")
        If wn_linhades <> 0 Then
            wc_versao = conteudo_linha(TextBox1, wn_linhades)
            If verificar_texto_existe_string(wc_versao, "2013") = True Or verificar_texto_existe_string(wc_versao, "2014") = True Or verificar_texto_existe_string(wc_versao, "2015") = True Then
                verifica_proposta_nova_portoseguro_windows = False
            ElseIf verificar_texto_existe_string(wc_versao, "2012") = True AndAlso (verificar_texto_existe_string(wc_versao, "ovembro") = True Or verificar_texto_existe_string(wc_versao, "ezembro") = True) Then
                verifica_proposta_nova_portoseguro_windows = True
            End If
        End If

    End Function
#End Region


End Class
