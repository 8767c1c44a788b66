' Reads a plain-text proposal held in TextBox1 and fills the in-memory import dataset with one
' payment header, one row per installment and one premium row. The steps run in a fixed order:
' first the start date and the payment code with the installment count, then the installment
' amounts, then the per-installment rows whose due dates and bank or card data depend on the
' payment code, and last the premium figures. Most values are located by finding a label line and
' reading a fixed number of lines below it, so the layout of the text decides what gets filled.
' Success sets stImporta.confirma and returns True, and any exception returns False.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form


#Region "Bloco Web_AlfaBet"

    Public Function carregar_financeiro_05355_web() As Boolean
        Dim ano_avanco, data_corrente, auxiliar, bloco, forma_pag, dia_vencimento, mes_avanco As String
        Dim data_vencimento, data_avanco As Date
        Dim linha, linha_parcela As Integer
        Dim valor, iof, valor_demais, imposto_iof, valor_total, valor_primeira As Decimal
        Dim cont, posicao As Integer

        Try
            data_corrente = ""
            ' IOF rate as a percentage, taken from the first ramos row of frmFinanceiroProposta;
            ' the reverse premium calculation for code "97" uses it.
            imposto_iof = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")

            valor_total = 0
            iof = 0
            valor_primeira = 0
            valor_demais = 0
            valor = 0
            dia_vencimento = ""
            mes_avanco = ""
            ano_avanco = ""
            ' Today is the fallback start date when no valid date sits five lines below the
            ' "VIGÊNCIA" label; for code "52" this value is advanced one month per installment.
            data_avanco = Today

            linha = verifica_linha_texto(TextBox1, "VIGÊNCIA")
            If linha <> 0 Then
                linha += 5
                auxiliar = conteudo_linha_caracteres_validos(TextBox1, linha, "0123456789/")
                If IsDate(auxiliar) Then
                    data_avanco = CDate(auxiliar)
                End If
            End If

            ' The header row is always Rows(0), which assumes cab_parcelas is empty on entry; the
            ' count defaults to 1 when no installment table is found.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1

                ' Code "11" is the default; it changes only when a parcel-table label is found.
                forma_pag = "11"
                linha = verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS")
                If linha = 0 Then
                    linha = verifica_linha_texto(TextBox1, "VALORES EM REAIS PARCELAS")
                End If
                ' Two lines below the label, a numeric first block is the payment code and the
                ' digits of the second block give the count, e.g. "52 10x" gives code "52" and 10
                ' installments. Otherwise the digits of the first block give the count and the
                ' code becomes 81.
                If linha <> 0 Then
                    auxiliar = conteudo_linha(TextBox1, linha + 2)
                    bloco = bloco_da_linha(auxiliar, 1)
                    If IsNumeric(bloco) Then
                        forma_pag = bloco
                        bloco = bloco_da_linha(auxiliar, 2)
                        bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789")
                        If IsNumeric(bloco) Then
                            .Item("qtdparcelas") = bloco
                        End If
                    Else
                        bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789")
                        If IsNumeric(bloco) Then
                            .Item("qtdparcelas") = bloco
                        End If
                        forma_pag = 81
                    End If
                End If
            End With

            ' The per-installment lines are read relative to this line; without a "Parcela Tipo"
            ' label, the line two below the parcel label is used.
            linha_parcela = verifica_linha_texto(TextBox1, "Parcela Tipo")
            If linha_parcela = 0 Then
                linha_parcela = linha + 2
            End If

            ' Scans up to 21 lines from the parcel label for a line that trims to exactly
            ' "I.O.F."; the last block of the line after it is the total amount. The first numeric
            ' hit ends the scan, and valor_total stays 0 if none is found.
            For cont = 0 To 20
                auxiliar = conteudo_linha(TextBox1, linha + cont)
                auxiliar = my_trim(auxiliar)
                If auxiliar = "I.O.F." Then
                    auxiliar = conteudo_linha(TextBox1, linha + cont + 1)
                    auxiliar = my_trim(auxiliar)
                    auxiliar = ultimo_bloco(auxiliar)
                    If IsNumeric(auxiliar) Then
                        valor_total = auxiliar
                        Exit For
                    End If
                End If
            Next

            ' A single installment carries the whole total. With more installments, the last block
            ' two lines below the label is used for every installment, first and later alike.
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1 Then
                If valor < 0 Then
                    valor *= -1
                End If
                valor_primeira = valor_total
                valor_demais = 0
            Else
                auxiliar = conteudo_linha(TextBox1, linha + 2)
                auxiliar = my_trim(auxiliar)
                auxiliar = ultimo_bloco(auxiliar)
                If IsNumeric(auxiliar) Then
                    valor_primeira = auxiliar
                    valor_demais = auxiliar
                End If
            End If

            ' One parcelas row per installment; a count of 0 adds none. Each new row is the last
            ' one in the table, so rows already present before the call are left alone.
            For cont = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If cont = 1 Then
                        .Item("valor") = valor_primeira
                    Else
                        .Item("valor") = valor_demais
                    End If

                    ' The payment code read from the text decides the stored payment type and
                    ' which extra columns each row receives; codes not listed fall to type 3 with
                    ' nothing else filled.
                    Select Case forma_pag
                        Case "97"
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5
                            .Item("ncartao") = ""
                            .Item("validadecartao") = ""

                        Case "11"
                            .Item("id_formapag") = 2
                            ' Dates are read only when the header at linha_parcela starts with
                            ' "Parcela"; installment N is then on the Nth line below it.
                            If linha <> 0 Then
                                auxiliar = conteudo_linha(TextBox1, linha_parcela)
                                auxiliar = my_trim(auxiliar)
                                If Mid(auxiliar, 1, 7) = "Parcela" Then
                                    auxiliar = conteudo_linha(TextBox1, linha_parcela + cont)
                                    auxiliar = my_trim(auxiliar)
                                    ' A one-digit installment number leaves a space in column 2,
                                    ' so the date starts one column earlier than with a two-digit
                                    ' number (10 instead of 11).
                                    If Mid(auxiliar, 2, 1) = " " Then
                                        posicao = 10
                                    Else
                                        posicao = 11
                                    End If
                                    auxiliar = Mid(auxiliar, posicao, 10)
                                    If IsDate(auxiliar) Then
                                        .Item("vencimento") = auxiliar
                                    End If
                                End If
                            End If

                        Case "51"
                            ' Only the first installment gets a due date and bank data here; later
                            ' installments get type 3 and nothing else.
                            If cont = 1 Then
                                .Item("id_formapag") = 1
                            Else
                                .Item("id_formapag") = 3
                            End If
                            If cont = 1 Then
                                If linha <> 0 Then
                                    auxiliar = conteudo_linha(TextBox1, linha_parcela + cont)
                                    auxiliar = my_trim(auxiliar)
                                    If Mid(auxiliar, 2, 1) = " " Then
                                        posicao = 7
                                    Else
                                        posicao = 8
                                    End If
                                    bloco = Mid(auxiliar, posicao, 10)
                                    If IsDate(bloco) Then
                                        .Item("vencimento") = bloco
                                    End If
                                    ' On success extrair_dados_conta_05886 leaves the parsed
                                    ' account in the wc_ fields, which are copied into the row.
                                    If extrair_dados_conta_05886(auxiliar) Then
                                        .Item("codbanco") = wc_banco
                                        .Item("agencia") = wc_agencia
                                        .Item("conta") = wc_conta
                                        .Item("pessoa") = wc_pessoa
                                        .Item("cpfcnpj") = wc_cpfcnpj
                                    End If
                                End If
                            End If

                        Case "52"
                            .Item("id_formapag") = 1
                            If linha <> 0 Then
                                auxiliar = conteudo_linha(TextBox1, linha_parcela + cont)
                                auxiliar = my_trim(auxiliar)
                                If Mid(auxiliar, 2, 1) = " " Then
                                    posicao = 7
                                Else
                                    posicao = 8
                                End If
                                bloco = Mid(auxiliar, posicao, 10)
                                If IsDate(bloco) Then
                                    .Item("vencimento") = bloco
                                End If
                                ' The third block of the installment line is either "-", which
                                ' keeps the current start date as the due date, or a day of the
                                ' month for a due date one month after the previous one.
                                bloco = my_trim(bloco_da_linha(auxiliar, 3))
                                If bloco = "-" Then
                                    .Item("vencimento") = data_avanco
                                Else
                                    ' data_avanco builds up across installments, so installment N
                                    ' with a day value falls N months after the start date, unless
                                    ' "-" rows came earlier.
                                    data_avanco = data_avanco.AddMonths(1)
                                    dia_vencimento = bloco
                                    mes_avanco = strzeron(Month(data_avanco), 2)
                                    ano_avanco = strzeron(Year(data_avanco), 4)
                                    ' Only the month and year come from data_avanco; the day comes
                                    ' from the text, built as day/month/year text.
                                    data_corrente = dia_vencimento & "/" & mes_avanco & "/" & ano_avanco
                                    If IsDate(data_corrente) Then
                                        .Item("vencimento") = CDate(data_corrente)
                                    Else
                                        ' Days that do not exist in the target month fall back to
                                        ' the last valid day. For example, day "31" with February
                                        ' of a non-leap year fails 31, 30 and 29 and ends on
                                        ' 28/02; day "30" in the same month ends on 28/02 too.
                                        If dia_vencimento = "29" Then
                                            data_corrente = "28/" & mes_avanco & "/" & ano_avanco
                                            If IsDate(data_corrente) Then
                                                .Item("vencimento") = CDate(data_corrente)
                                            End If
                                        End If
                                        If dia_vencimento = "30" Then
                                            data_corrente = "29/" & mes_avanco & "/" & ano_avanco
                                            If IsDate(data_corrente) Then
                                                .Item("vencimento") = CDate(data_corrente)
                                            Else
                                                data_corrente = "28/" & mes_avanco & "/" & ano_avanco
                                                If IsDate(data_corrente) Then
                                                    .Item("vencimento") = CDate(data_corrente)
                                                End If
                                            End If
                                        End If
                                        If dia_vencimento = "31" Then
                                            data_corrente = "30/" & mes_avanco & "/" & ano_avanco
                                            If IsDate(data_corrente) Then
                                                .Item("vencimento") = CDate(data_corrente)
                                            Else
                                                data_corrente = "29/" & mes_avanco & "/" & ano_avanco
                                                If IsDate(data_corrente) Then
                                                    .Item("vencimento") = CDate(data_corrente)
                                                Else
                                                    data_corrente = "28/" & mes_avanco & "/" & ano_avanco
                                                    If IsDate(data_corrente) Then
                                                        .Item("vencimento") = CDate(data_corrente)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                                ' Bank data is filled for every installment under this code, not
                                ' only the first.
                                If extrair_dados_conta_05886(auxiliar) Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If

                        Case "53"
                            ' The first installment gets type 2 with its date at a fixed column
                            ' 10; later installments get type 1, a date at column 7 or 8, and bank
                            ' data.
                            If cont = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 1
                            End If
                            If cont = 1 Then
                                auxiliar = conteudo_linha(TextBox1, linha_parcela + cont)
                                auxiliar = my_trim(auxiliar)
                                auxiliar = Mid(auxiliar, 10, 10)
                                If IsDate(auxiliar) Then
                                    .Item("vencimento") = auxiliar
                                End If
                            Else
                                auxiliar = conteudo_linha(TextBox1, linha_parcela + cont)
                                auxiliar = my_trim(auxiliar)
                                If Mid(auxiliar, 2, 1) = " " Then
                                    posicao = 7
                                Else
                                    posicao = 8
                                End If
                                bloco = Mid(auxiliar, posicao, 10)
                                If IsDate(bloco) Then
                                    .Item("vencimento") = bloco
                                End If
                                If extrair_dados_conta_05886(auxiliar) Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If

                        Case "62"
                            .Item("id_formapag") = 5
                            ' linha_parcela is overwritten with the card-line position, and each
                            ' installment finds that line again; the card number is the text after
                            ' that marker.
                            linha_parcela = verifica_linha_texto(TextBox1, "485005500")
                            If linha_parcela <> 0 Then
                                auxiliar = conteudo_linha(TextBox1, linha_parcela)
                                auxiliar = my_trim(auxiliar)
                                bloco = conteudo_linha_apostexto(auxiliar, "485005500")
                                Select Case Mid(bloco, 1, 1)
                                    Case "3"
                                        .Item("codbandeira") = 3
                                        bloco = Mid(bloco, 1, 15)
                                        bloco = Mid(bloco, 1, 4) & "." & Mid(bloco, 5, 6) & "." & Mid(bloco, 11, 5)
                                    Case "4"
                                        .Item("codbandeira") = 1
                                        bloco = Mid(bloco, 1, 16)
                                        bloco = Mid(bloco, 1, 4) & "." & Mid(bloco, 5, 4) & "." & Mid(bloco, 9, 4) & "." & Mid(bloco, 13, 4)
                                    Case "5"
                                        .Item("codbandeira") = 2
                                        bloco = Mid(bloco, 1, 16)
                                        bloco = Mid(bloco, 1, 4) & "." & Mid(bloco, 5, 4) & "." & Mid(bloco, 9, 4) & "." & Mid(bloco, 13, 4)
                                End Select
                                .Item("ncartao") = bloco
                                .Item("validadecartao") = ""
                            End If

                        Case "81"
                            ' The first installment gets type 2 and later installments type 3,
                            ' with no dates filled.
                            If cont = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 3
                            End If

                        Case "25"
                            .Item("id_formapag") = 3
                            ' The first due date follows "parcela:" two lines below the parcel
                            ' label; installment N adds N-1 months, so a first date of 10/05 puts
                            ' installment 3 on 10/07.
                            auxiliar = conteudo_linha(TextBox1, linha + 2)
                            auxiliar = my_trim(auxiliar)
                            auxiliar = my_trim(conteudo_linha_apostexto(auxiliar, "parcela:"))
                            auxiliar = conteudo_linha_enquanto_cadeia(auxiliar, "0123456789/")
                            If IsDate(auxiliar) Then
                                data_vencimento = CDate(auxiliar)
                                .Item("vencimento") = data_vencimento.AddMonths(cont - 1)
                            End If

                        Case "21"
                            .Item("id_formapag") = 6
                            ' The header movement type is reset on every installment, so the
                            ' amount of the last row decides it: 3 for a zero amount, otherwise 2.
                            If .Item("valor") = 0 Then
                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 3
                            Else
                                dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2
                            End If

                        Case Else
                            .Item("id_formapag") = 3
                    End Select
                End With
            Next

            ' The premium row is Rows(0), so premios is also expected to be empty; every figure
            ' starts at 0 and "0,00" or non-numeric text leaves it at 0.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = 0
                linha = verifica_linha_texto(TextBox1, "Adic. Frac.:")
                If linha <> 0 Then
                    bloco = conteudo_linha(TextBox1, linha)
                    ' The additional charge is the text after the label on the same line, while
                    ' policy cost, net premium and IOF below are read seven lines after their
                    ' labels with the currency sign removed.
                    auxiliar = my_trim(conteudo_linha_apostexto(bloco, "Adic. Frac.:"))
                    If auxiliar <> "0,00" Then
                        If IsNumeric(auxiliar) Then
                            .Item("adicional") = my_trim(auxiliar)
                        End If
                    End If
                End If

                .Item("custoapolice") = 0
                linha = verifica_linha_texto(TextBox1, "Custo de Apólice")
                If linha <> 0 Then
                    auxiliar = my_trim(conteudo_linha(TextBox1, linha + 7))
                    auxiliar = tirar_cifrao(auxiliar)
                    If auxiliar <> "0,00" Then
                        If IsNumeric(auxiliar) Then
                            .Item("custoapolice") = my_trim(auxiliar)
                        End If
                    End If
                End If

                .Item("premioliquido") = 0
                linha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If linha <> 0 Then
                    auxiliar = my_trim(conteudo_linha(TextBox1, linha + 7))
                    auxiliar = tirar_cifrao(auxiliar)
                    If auxiliar <> "0,00" Then
                        If IsNumeric(auxiliar) Then
                            .Item("premioliquido") = my_trim(auxiliar)
                        End If
                    End If
                End If

                ' For code "97" the net premium is worked back from the total: remove policy cost
                ' and additional charge with their IOF, then divide by 1 + rate. With a total of
                ' 1076.90, cost 50, no additional charge and a 7.38 rate: 1076.90 - 53.69 =
                ' 1023.21, and 1023.21 / 1.0738 gives 952.89.
                If forma_pag = "97" Then
                    iof = valor_total
                    iof -= (.Item("custoapolice") + (.Item("custoapolice") * imposto_iof / 100))
                    If .Item("adicional") <> 0 Then
                        iof -= (.Item("adicional") + (.Item("adicional") * imposto_iof / 100))
                    End If
                    iof /= (1 + (imposto_iof / 100))

                    .Item("premioliquido") = Math.Round(iof, 2)
                End If

                .Item("iof") = 0
                ' For code "97" IOF is recomputed from the derived figures, e.g. (952.89 + 50 + 0)
                ' * 7.38 / 100 = 74.01; other codes take the IOF printed in the text.
                If forma_pag = "97" Then
                    .Item("iof") = (.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * imposto_iof / 100
                Else
                    linha = verifica_linha_texto(TextBox1, "I.O.F.")
                    If linha <> 0 Then
                        auxiliar = my_trim(conteudo_linha(TextBox1, linha + 7))
                        auxiliar = tirar_cifrao(auxiliar)
                        If auxiliar <> "0,00" Then
                            If IsNumeric(auxiliar) Then
                                .Item("iof") = my_trim(auxiliar)
                            End If
                        End If
                    End If
                End If

                .Item("descontocorretor") = 0
                linha = verifica_linha_texto(TextBox1, "Desconto Emissão Especial")
                If linha <> 0 Then
                    auxiliar = conteudo_linha(TextBox1, linha)
                    bloco = conteudo_linha_apostexto(auxiliar, "Desconto Emissão Especial")
                    bloco = my_trim(bloco)
                    ' Only digits, dots and commas are kept from the text after the discount label
                    ' before the numeric check.
                    auxiliar = conteudo_string_caracteres_validos(bloco, "0123456789.,")
                    If IsNumeric(auxiliar) Then
                        .Item("descontocorretor") = my_trim(auxiliar)
                    End If
                End If
            End With
            ' Only the premium table is accepted here; the header and installment rows keep their
            ' added state.
            dsImportaMemoria.premios.AcceptChanges()

            ' confirma is set only when every step above ran without an exception.
            stImporta.confirma = True
            carregar_financeiro_05355_web = True
        Catch ex As Exception
            ' Rows added before the failure stay in dsImportaMemoria and confirma is not set.
            carregar_financeiro_05355_web = False
        End Try
    End Function

#End Region


End Class
