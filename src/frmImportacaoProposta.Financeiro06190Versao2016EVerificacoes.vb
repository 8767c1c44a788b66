' Reads an insurance proposal that has already been loaded as plain text into TextBox1 and turns
' it into rows of the in-memory dataset dsImportaMemoria: one installment header, one row per
' installment, and one premium row. The main routine finds anchor phrases with
' verifica_linha_texto, reads lines at fixed offsets from them with conteudo_linha, and trims them
' with my_trim, conteudo_linha_apostexto and the other helpers in this file. The line finders
' return 0 when nothing matches, and callers test the result with If linha, so 0 means "absent".
' It also holds a lookup that sets stImporta.codseg from stImporta.susepseguradora, and a check on
' the proposal layout based on the Proponente line.
Imports System.Data.OleDb

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True once all three tables are filled and stImporta.confirma is set; any exception
    ''' returns False and leaves whatever rows were already added.
    ''' </summary>
    Public Function carregar_financeiro_06190_novorenovacao_2016() As Boolean
        Try
            Dim iof As Single = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")

            Dim valor_primeira_parcela As Single = 0
            Dim valor_demais_parcelas As Single = 0

            ' Payment form codes: 1 is chosen when the payment text mentions DÉBITO/DEBITO, 3
            ' otherwise; 3 is also the default when no payment section is found.
            Dim wn_formapagamento_primeira_parcela As Integer = 3
            Dim wn_forma_pagamento_demais_parcelas As Integer = 3

            Dim wc_dia_primeiro_pagamento As String = ""
            Dim wd_vencimento_primeira_parcela As Date = Today
            Dim wc_ano_demais_parcelas As String = ""
            Dim wc_mes_demais_parcelas As String = ""
            Dim wc_vencimento_demais_parcelas As String = ""
            ' -1 means no valid payment day was read; the installment loop then uses today's day
            ' of the month instead.
            Dim wn_dia_de_pagamento As Integer = -1
            ' Stays 1 unless a numeric first block is read from the installment line, so a
            ' proposal without one still gets a single installment.
            Dim wn_qtd_parcelas As Integer = 1

            Dim linha As Integer


            '******************************************************************************************************************************

            linha = verifica_linha_texto(TextBox1, "Banco Agência Conta Cobrança")
            ' First layout: a header line "Banco Agência Conta Cobrança" followed by the payment
            ' kind on the next line. If it is missing, the older "Cobrança" layout in the Else
            ' branch is tried.
            If linha Then

                Dim conteudo As String

                conteudo = my_trim(conteudo_linha(TextBox1, linha + 1))
                ' Upper-cased so the DÉBITO/DEBITO test matches however the proposal capitalises
                ' it; both spellings are checked to cover text with or without the accent.
                conteudo = UCase(conteudo)

                If verificar_texto_existe_string(conteudo, "DÉBITO") Or verificar_texto_existe_string(conteudo, "DEBITO") Then
                    wn_formapagamento_primeira_parcela = 1
                    wn_forma_pagamento_demais_parcelas = 1
                    ' In the debit layout the installment details sit four lines below the header.
                    ' This replaces the upper-cased text, so the later searches for "R$" and "com
                    ' vencimento em" run on the line as written.
                    conteudo = my_trim(conteudo_linha(TextBox1, linha + 4))

                    Dim bloco As String
                    bloco = bloco_da_linha(conteudo, 1)

                    ' The first block is read as the installment count, e.g. "10 parcelas de R$
                    ' 350,00" gives 10; a non-numeric first block keeps the default of 1.
                    If bloco <> "" And IsNumeric(bloco) Then
                        wn_qtd_parcelas = Val(bloco)
                    End If

                    ' Keeps the text after "R$" and then only the leading number characters; a
                    ' trailing comma left by the sentence is dropped next, e.g. "350,00," becomes
                    ' "350,00".
                    bloco = conteudo_linha_apostexto(conteudo, "R$")
                    bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789.,")

                    If bloco <> "" AndAlso Mid(bloco, Len(bloco), 1) = "," Then
                        bloco = Mid(bloco, 1, Len(bloco) - 1)

                    End If
                    ' The first and later installments get the same amount, converted from the
                    ' string with Visual Basic's culture-aware conversion to Single.
                    If IsNumeric(bloco) Then
                        valor_primeira_parcela = bloco
                        valor_demais_parcelas = bloco
                    End If

                    ' The first due date follows "com vencimento em"; if the extracted text is not
                    ' a valid date, the default of today is kept.
                    bloco = conteudo_linha_apostexto(conteudo, "com vencimento em")
                    bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789/")

                    If IsDate(bloco) Then
                        wd_vencimento_primeira_parcela = bloco
                    End If

                Else
                    wn_formapagamento_primeira_parcela = 3
                    wn_forma_pagamento_demais_parcelas = 3

                    ' In the non-debit layout the installment line is three lines below the
                    ' header, and the date follows "vencendo em" instead.
                    conteudo = my_trim(conteudo_linha(TextBox1, linha + 3))

                    Dim bloco As String
                    bloco = bloco_da_linha(conteudo, 1)

                    If bloco <> "" And IsNumeric(bloco) Then
                        wn_qtd_parcelas = Val(bloco)
                    End If

                    bloco = conteudo_linha_apostexto(conteudo, "R$")
                    bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789.,")

                    If bloco <> "" AndAlso Mid(bloco, Len(bloco), 1) = "," Then
                        bloco = Mid(bloco, 1, Len(bloco) - 1)

                    End If

                    If IsNumeric(bloco) Then
                        valor_primeira_parcela = bloco
                        valor_demais_parcelas = bloco
                    End If


                    bloco = conteudo_linha_apostexto(conteudo, "vencendo em")
                    bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789/")

                    If IsDate(bloco) Then
                        wd_vencimento_primeira_parcela = bloco
                    End If
                End If

                ' The payment day is taken from the line after "Dia de Pagamento" and only
                ' accepted in the range 1 to 31; anything else leaves the -1 sentinel.
                linha = verifica_linha_texto(TextBox1, "Dia de Pagamento")
                If linha Then
                    conteudo = my_trim(conteudo_linha(TextBox1, linha + 1))
                    If IsNumeric(conteudo) Then
                        If Val(conteudo) >= 1 And Val(conteudo) <= 31 Then
                            wn_dia_de_pagamento = Val(conteudo)
                        End If
                    End If
                End If


            Else

                'Cobrança: Entrada e parcelas em boleto bancário.
                linha = verifica_linha_texto(TextBox1, "Cobrança")

                ' Older layout: the line holding "Cobrança" is the anchor, the payment kind is on
                ' the next line and the payment day on the line before it.
                If linha Then

                    Dim conteudo As String

                    conteudo = my_trim(conteudo_linha(TextBox1, linha + 1))
                    conteudo = UCase(conteudo)

                    If verificar_texto_existe_string(conteudo, "DÉBITO") Or verificar_texto_existe_string(conteudo, "DEBITO") Then
                        wn_formapagamento_primeira_parcela = 1
                        wn_forma_pagamento_demais_parcelas = 1
                    Else
                        wn_formapagamento_primeira_parcela = 3
                        wn_forma_pagamento_demais_parcelas = 3
                    End If

                    Dim bloco As String
                    ' A value on the line above "Cobrança" is used as the payment day only if it
                    ' is numeric and between 1 and 31.
                    bloco = my_trim(conteudo_linha(TextBox1, linha - 1))
                    If IsNumeric(bloco) Then
                        If Val(bloco) >= 1 And Val(bloco) <= 31 Then
                            wn_dia_de_pagamento = Val(bloco)
                        End If
                    End If

                    ' The search for "Forma de Pagamento" starts at the "Cobrança" line, so
                    ' earlier matches in the document are ignored. If it is not found, conteudo
                    ' still holds the upper-cased payment-kind line.
                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Forma de Pagamento", linha)

                    If linha Then
                        conteudo = my_trim(conteudo_linha(TextBox1, linha + 1))

                        bloco = bloco_da_linha(conteudo, 1)

                        ' If the line after the first "Forma de Pagamento" does not start with a
                        ' number, the next occurrence is searched from the following line, and the
                        ' installment data is read from the line above that one.
                        If Not IsNumeric(bloco) Then
                            linha = verifica_linha_texto_apartirdalinha(TextBox1, "Forma de Pagamento", linha + 1)
                            If linha Then
                                conteudo = my_trim(conteudo_linha(TextBox1, linha - 1))
                            End If
                        End If
                    End If

                    ' Kept in a separate variable because bloco is reused below, and the due-date
                    ' phrase is searched in this saved line.
                    Dim bloco_primeira_parcela As String
                    bloco_primeira_parcela = conteudo
                    bloco = bloco_da_linha(conteudo, 1)

                    If bloco <> "" And IsNumeric(bloco) Then
                        wn_qtd_parcelas = Val(bloco)
                    End If

                    bloco = conteudo_linha_apostexto(conteudo, "R$")
                    bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789.,")

                    If bloco <> "" AndAlso Mid(bloco, Len(bloco), 1) = "," Then
                        bloco = Mid(bloco, 1, Len(bloco) - 1)

                    End If
                    If IsNumeric(bloco) Then
                        valor_primeira_parcela = bloco
                        valor_demais_parcelas = bloco
                    End If

                    ' Two wordings of the first due date are accepted, "vencimento em" and
                    ' "vencendo dia"; with neither, the first due date stays today.
                    If verificar_texto_existe_string(bloco_primeira_parcela, "vencimento em") Then

                        'boleto bancário mesmo
                        bloco = conteudo_linha_apostexto(bloco_primeira_parcela, "vencimento em")
                        bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789/")

                        If IsDate(bloco) Then
                            wd_vencimento_primeira_parcela = bloco
                        End If

                    ElseIf verificar_texto_existe_string(bloco_primeira_parcela, "vencendo dia") Then

                        'boleto bancário mesmo
                        bloco = conteudo_linha_apostexto(bloco_primeira_parcela, "vencendo dia")
                        bloco = conteudo_linha_enquanto_cadeia(bloco, "0123456789/")

                        If IsDate(bloco) Then
                            wd_vencimento_primeira_parcela = bloco
                        End If
                    End If

                End If
            End If


            ' Bank account and payer document are only collected when a debit form was chosen, and
            ' they are written only on installments whose form is 1.
            If wn_formapagamento_primeira_parcela = 1 Or wn_forma_pagamento_demais_parcelas = 1 Then

                linha = verifica_linha_texto(TextBox1, "Autorização de débito")

                If linha Then

                    Dim wc_conteudo As String
                    Dim wc_cod_banco As String
                    Dim wc_cod_agencia As String
                    Dim wc_cod_conta As String
                    ' The bank code is looked for after the word "banco", first on the
                    ' "Autorização de débito" line itself. If nothing numeric follows it there,
                    ' the digits on the next line are used instead.
                    wc_conteudo = conteudo_linha(TextBox1, linha)

                    If verificar_texto_existe_string(wc_conteudo, "banco") Then
                        wc_cod_banco = conteudo_linha_apostexto(wc_conteudo, "banco")
                        wc_cod_banco = conteudo_linha_enquanto_cadeia(wc_cod_banco, "0123456789")
                        If wc_cod_banco <> "" Then
                            If IsNumeric(wc_cod_banco) Then
                                wc_banco = wc_cod_banco
                            End If
                        Else
                            wc_cod_banco = conteudo_linha(TextBox1, linha + 1)
                            wc_cod_banco = conteudo_linha_enquanto_cadeia(wc_cod_banco, "0123456789")
                            'CHEGAR A FRENTE COM PARAMETROS DENTRO DE POSICOES FIXAS

                            If wc_cod_banco <> "" Then
                                If IsNumeric(wc_cod_banco) Then
                                    wc_banco = wc_cod_banco
                                End If
                            End If
                        End If
                    Else
                        ' When the authorisation line lacks "banco", the next line is checked for
                        ' it.
                        wc_cod_banco = conteudo_linha(TextBox1, linha + 1)
                        If verificar_texto_existe_string(wc_cod_banco, "banco") Then
                            wc_cod_banco = conteudo_linha_apostexto(wc_cod_banco, "banco")
                            wc_cod_banco = conteudo_linha_enquanto_cadeia(wc_cod_banco, "0123456789")
                            If wc_cod_banco <> "" Then
                                If IsNumeric(wc_cod_banco) Then
                                    wc_banco = wc_cod_banco
                                End If
                            End If
                        End If
                    End If

                    ' Agency and account number both come from the line after the authorisation
                    ' line; each takes the first block after its label and drops a trailing comma,
                    ' e.g. "1234," becomes "1234".
                    wc_conteudo = conteudo_linha(TextBox1, linha + 1)
                    wc_cod_agencia = my_trim(conteudo_linha_apostexto(wc_conteudo, "agência nº"))
                    wc_cod_agencia = bloco_da_linha(wc_cod_agencia, 1)
                    If wc_cod_agencia <> "" AndAlso Mid(wc_cod_agencia, Len(wc_cod_agencia), 1) = "," Then
                        wc_cod_agencia = Mid(wc_cod_agencia, 1, Len(wc_cod_agencia) - 1)

                    End If
                    ' The results go into the form-level fields wc_banco, wc_agencia, wc_conta,
                    ' wc_pessoa and wc_cpfcnpj, so they survive this call and are read in the
                    ' installment loop.
                    wc_agencia = wc_cod_agencia


                    wc_conteudo = conteudo_linha(TextBox1, linha + 1)
                    wc_cod_conta = my_trim(conteudo_linha_apostexto(wc_conteudo, "conta corrente nº"))
                    wc_cod_conta = bloco_da_linha(wc_cod_conta, 1)
                    If wc_cod_conta <> "" AndAlso Mid(wc_cod_conta, Len(wc_cod_conta), 1) = "," Then
                        wc_cod_conta = Mid(wc_cod_conta, 1, Len(wc_cod_conta) - 1)

                    End If
                    wc_conta = wc_cod_conta


                End If

                ' The person type is chosen from the length of the formatted document number: a
                ' CPF written as 000.000.000-00 has 14 characters (F), and a CNPJ written as
                ' 00.000.000/0000-00 has 18 (J). Any other length leaves the fields unchanged.
                linha = verifica_linha_texto(TextBox1, "portador do CPF/CNPJ")
                If linha Then
                    Dim conteudo As String
                    conteudo = my_trim(conteudo_linha(TextBox1, linha))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "portador do CPF/CNPJ"))
                    conteudo = bloco_da_linha(conteudo, 1)
                    If Len(conteudo) = 14 Then
                        wc_pessoa = "F"
                        wc_cpfcnpj = conteudo
                    ElseIf Len(conteudo) = 18 Then
                        wc_pessoa = "J"
                        wc_cpfcnpj = conteudo
                    End If
                End If

            End If

            '******************************************************************************************************************************

            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' Writes to Rows(0) right after adding a row, so the table is expected to be empty
            ' when this routine runs; the same holds for premios below.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wn_qtd_parcelas
            End With

            ' The count is read back from the header row; a count of 0 read from the text produces
            ' no installment rows.
            For i As Integer = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")

                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)

                    ' Only the first installment uses the parsed due date directly; later ones are
                    ' derived from it month by month.
                    If i = 1 Then
                        .Item("valor") = valor_primeira_parcela
                        .Item("id_formapag") = wn_formapagamento_primeira_parcela
                        .Item("vencimento") = wd_vencimento_primeira_parcela
                        If wn_formapagamento_primeira_parcela = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else

                        .Item("valor") = valor_demais_parcelas
                        .Item("id_formapag") = wn_forma_pagamento_demais_parcelas

                        ' The running date advances one month per installment, and only its month
                        ' and year are used, so the day it carries does not affect the result.
                        wd_vencimento_primeira_parcela = wd_vencimento_primeira_parcela.AddMonths(1)

                        ' The due day is the payment day read from the text, or today's day when
                        ' none was read; IIf yields an Object, which becomes a string here, e.g. 5
                        ' becomes "5".
                        wc_dia_primeiro_pagamento = IIf(wn_dia_de_pagamento = -1, Today.Day, wn_dia_de_pagamento)
                        wc_mes_demais_parcelas = strzeron(Month(wd_vencimento_primeira_parcela), 2)
                        wc_ano_demais_parcelas = strzeron(Year(wd_vencimento_primeira_parcela), 4)

                        ' The date string is built day/month/year, so IsDate and CDate accept it
                        ' only where the current culture reads that order.
                        wc_vencimento_demais_parcelas = wc_dia_primeiro_pagamento & "/" & wc_mes_demais_parcelas & "/" & wc_ano_demais_parcelas
                        ' If the day does not exist in that month, the code steps the day down
                        ' through 30, 29 and 28 until a valid date is found. Example: day 31 with
                        ' a first due date of 15/01/2016 gives "31/02/2016", then "30/02/2016",
                        ' then the valid "29/02/2016". Other invalid days leave vencimento unset.
                        If IsDate(wc_vencimento_demais_parcelas) Then
                            .Item("vencimento") = CDate(wc_vencimento_demais_parcelas)
                        Else
                            If wc_dia_primeiro_pagamento = "29" Then
                                wc_vencimento_demais_parcelas = "28/" & wc_mes_demais_parcelas & "/" & wc_ano_demais_parcelas
                                If IsDate(wc_vencimento_demais_parcelas) Then
                                    .Item("vencimento") = CDate(wc_vencimento_demais_parcelas)
                                End If

                            End If
                            If wc_dia_primeiro_pagamento = "30" Then
                                wc_vencimento_demais_parcelas = "29/" & wc_mes_demais_parcelas & "/" & wc_ano_demais_parcelas
                                If IsDate(wc_vencimento_demais_parcelas) Then
                                    .Item("vencimento") = CDate(wc_vencimento_demais_parcelas)
                                Else
                                    wc_vencimento_demais_parcelas = "28/" & wc_mes_demais_parcelas & "/" & wc_ano_demais_parcelas
                                    If IsDate(wc_vencimento_demais_parcelas) Then
                                        .Item("vencimento") = CDate(wc_vencimento_demais_parcelas)
                                    End If
                                End If

                            End If
                            If wc_dia_primeiro_pagamento = "31" Then
                                wc_vencimento_demais_parcelas = "30/" & wc_mes_demais_parcelas & "/" & wc_ano_demais_parcelas
                                If IsDate(wc_vencimento_demais_parcelas) Then
                                    .Item("vencimento") = CDate(wc_vencimento_demais_parcelas)
                                Else
                                    wc_vencimento_demais_parcelas = "29/" & wc_mes_demais_parcelas & "/" & wc_ano_demais_parcelas
                                    If IsDate(wc_vencimento_demais_parcelas) Then
                                        .Item("vencimento") = CDate(wc_vencimento_demais_parcelas)
                                    Else
                                        wc_vencimento_demais_parcelas = "28/" & wc_mes_demais_parcelas & "/" & wc_ano_demais_parcelas
                                        If IsDate(wc_vencimento_demais_parcelas) Then
                                            .Item("vencimento") = CDate(wc_vencimento_demais_parcelas)
                                        End If
                                    End If


                                End If

                            End If
                        End If


                        ' Later installments carry the debit account only when their own form is
                        ' 1, independently of the first installment.
                        If wn_forma_pagamento_demais_parcelas = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            '******************************************************************************************************************************

            dsImportaMemoria.premios.Rows.Add()
            ' All four amounts start at 0, so a value that cannot be found or is not numeric stays
            ' 0 instead of being empty.
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                'Prêmio Líquido Total  1.644,00
                linha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                Dim conteudo As String
                If linha Then
                    conteudo = conteudo_linha(TextBox1, linha)
                    ' The net premium is usually the last block on its label line, e.g. "Prêmio
                    ' Líquido Total  1.644,00" gives "1.644,00".
                    conteudo = ultimo_bloco(conteudo)
                    If IsNumeric(conteudo) Then
                        .Item("premioliquido") = conteudo
                    Else
                        ' When the label line has no numeric last block, the CARGA version reads
                        ' the whole line just above "(*)Valor ajustado:", and other versions read
                        ' the last block of the line below the label.
                        If stImporta.versao = "CARGA" Then

                            linha = verifica_linha_texto(TextBox1, "(*)Valor ajustado:")
                            If linha Then
                                conteudo = conteudo_linha(TextBox1, linha - 1)
                                If IsNumeric(conteudo) Then
                                    .Item("premioliquido") = conteudo
                                End If
                            End If
                        Else
                            conteudo = conteudo_linha(TextBox1, linha + 1)
                            conteudo = ultimo_bloco(conteudo)
                            If IsNumeric(conteudo) Then
                                .Item("premioliquido") = conteudo
                            End If

                        End If
                    End If
                End If

                ' Issue cost and interest are each the last block of the line after their label.
                linha = verifica_linha_texto(TextBox1, "Custo de Emissão")
                If linha Then
                    conteudo = conteudo_linha(TextBox1, linha + 1)
                    conteudo = ultimo_bloco(conteudo)
                    If IsNumeric(conteudo) Then
                        .Item("custoapolice") = conteudo
                    End If
                End If


                linha = verifica_linha_texto(TextBox1, "Juros")
                If linha Then
                    conteudo = conteudo_linha(TextBox1, linha + 1)
                    conteudo = ultimo_bloco(conteudo)
                    If IsNumeric(conteudo) Then
                        .Item("adicional") = conteudo
                    End If
                End If

                ' The first line containing "IOF" anywhere is the anchor, and the tax is the
                ' second block of the line after it.
                linha = verifica_linha_texto(TextBox1, "IOF")
                If linha Then
                    conteudo = conteudo_linha(TextBox1, linha + 1)
                    conteudo = bloco_da_linha(conteudo, 2)
                    If IsNumeric(conteudo) Then
                        .Item("IOF") = conteudo
                    End If
                End If

                ' The broker discount is always set to 0 because nothing is read from the text for
                ' it.
                .Item("descontocorretor") = 0

            End With
            ' AcceptChanges marks the premium row as unchanged; it is called only on premios, not
            ' on the installment tables.
            dsImportaMemoria.premios.AcceptChanges()

            ' Set only after every table has been filled, so an exception earlier leaves confirma
            ' as it was.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sets stImporta.codseg to the codseg of the row whose codigosusep matches
    ''' stImporta.susepseguradora, or leaves it 0 when there is no match or the query fails; it
    ''' returns True on both paths.
    ''' </summary>
    Public Function verificar_codseg() As Boolean
        Try
            ' Reset first, so a failed or empty lookup can be told apart only by codseg being 0.
            stImporta.codseg = 0

            Dim wc_sql As String
            Dim wcmd_comando As New OleDbCommand
            wcmd_comando.Connection = cn

            ' The query takes its value from a parameter rather than from the text itself; OleDb
            ' binds parameters by position, and there is only one here.
            wc_sql = "select codseg from seguradoras where codigosusep=@pcodigosusep"

            wcmd_comando.CommandText = wc_sql
            wcmd_comando.Parameters.Add("pcodigosusep", OleDbType.VarChar)
            wcmd_comando.Parameters("pcodigosusep").Value = stImporta.susepseguradora

            abrir_cn()

            ' Only the first matching row is read.
            Dim wtbl_dr As OleDbDataReader = wcmd_comando.ExecuteReader()

            If wtbl_dr.Read Then
                stImporta.codseg = wtbl_dr.GetValue(0)
            End If
            wtbl_dr.Close()
            cn.Close()

            Return True
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            ' Failures are not reported through the return value; callers must check codseg.
            Return True
        End Try


    End Function

    ''' <summary>
    ''' Returns True only when a "Proponente" line is found, the proposal type is "NR",
    ''' propostas_tokio_carga() returns False, and the line above Proponente does not contain
    ''' "Sinistro". Every other case, and any exception, gives False.
    ''' </summary>
    Public Function verificar_tokionovocomformatoendosso() As Boolean
        Try
            verificar_tokionovocomformatoendosso = False
            Dim wc_contratante As String = ""
            Dim linha As Integer
            linha = verifica_linha_texto(TextBox1, "Proponente")
            If linha Then
                If stImporta.tipoproposta = "NR" Then
                    If propostas_tokio_carga() = False Then
                        wc_contratante = my_trim(conteudo_linha(TextBox1, linha - 1))

                        ' The empty Then branch means a "Sinistro" line above Proponente keeps the
                        ' result False.
                        If verificar_texto_existe_string(wc_contratante, "Sinistro") = True Then
                        Else
                            verificar_tokionovocomformatoendosso = True
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            verificar_tokionovocomformatoendosso = False
        End Try

        Return verificar_tokionovocomformatoendosso
    End Function


    ''' <summary>
    ''' Removes spaces and Chr(1) characters from both ends, alternating the two until neither
    ''' remains, e.g. " " &amp; Chr(1) &amp; " 12 " &amp; Chr(1) gives "12".
    ''' </summary>
    Public Function my_trim(ByVal wc_var As String) As String
        If IsDBNull(wc_var) Then
            Return ""
        End If

        ' For strings, = Nothing is also true for "", so an empty input returns "" here.
        If wc_var = Nothing Then
            Return ""
        End If
        wc_var = Trim(wc_var)
        Dim wn_tam As Integer
        ' Leading loop: when the string becomes empty, Mid returns "", which differs from Chr(1),
        ' so the loop ends.
        Do
            wc_var = Trim(wc_var)
            wn_tam = Len(wc_var)
            If Mid(wc_var, 1, 1) <> Convert.ToChar(1) Then
                Exit Do
            End If
            wc_var = Mid(wc_var, 2, wn_tam - 1)
        Loop

        ' Trailing loop: stops at an empty string or when the last character is not Chr(1).
        Do
            wc_var = Trim(wc_var)
            wn_tam = Len(wc_var)
            If wn_tam = 0 Then
                Exit Do
            End If
            If Mid(wc_var, wn_tam, 1) <> Convert.ToChar(1) Then
                Exit Do
            End If
            wc_var = Mid(wc_var, 1, wn_tam - 1)
        Loop

        Return wc_var
    End Function

    ''' <summary>
    ''' Returns True when the given line of the TextBox contains the text; an out-of-range line
    ''' index raises an exception inside, and the result is False.
    ''' </summary>
    Public Function verificar_texto_existe(ByVal txtBox As TextBox, ByVal wc_texto As String, ByVal wn_linha As Integer) As Boolean
        Try
            Dim wc_conteudo As String
            wc_conteudo = txtBox.Lines(wn_linha)
            ' InStr returns the 1-based position, or 0 when not found, and any nonzero value
            ' counts as True.
            If InStr(wc_conteudo, wc_texto) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' String version of verificar_texto_existe: True when wc_texto occurs anywhere in the first
    ''' argument, e.g. "DÉBITO EM CONTA" with "DEBITO" is False because the accent differs.
    ''' </summary>
    Public Function verificar_texto_existe_string(ByVal txtBox As String, ByVal wc_texto As String) As Boolean
        Try
            Dim wc_conteudo As String
            wc_conteudo = txtBox
            If InStr(wc_conteudo, wc_texto) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function verifica_linha_texto(ByVal txtBox As TextBox, ByVal wc_texto As String) As Integer
        Dim wc_conteudo As String
        Dim i As Integer
        Dim wn_linha As Integer = 0
        Try
            For i = 0 To txtBox.Lines.Length - 1
                wc_conteudo = txtBox.Lines(i)
                If InStr(wc_conteudo, wc_texto) Then
                    wn_linha = i
                    Exit For
                End If
            Next i
            Return wn_linha
        Catch ex As Exception
            Return wn_linha
        End Try
    End Function

    ''' <summary>
    ''' Case-insensitive search (CompareMethod.Text) for the first text; the second text is searched
    ''' only when the first gives 0. On exception the function ends without Return and yields the
    ''' Integer default 0.
    ''' </summary>
    Public Function verifica_linha_texto_2(ByVal txtBox As TextBox, ByVal wc_texto As String, ByVal wc_texto2 As String) As Integer
        Try
            Dim wc_conteudo As String
            Dim i As Integer
            Dim wn_linha As Integer = 0
            For i = 0 To txtBox.Lines.Length - 1
                wc_conteudo = txtBox.Lines(i)
                If InStr(wc_conteudo, wc_texto, CompareMethod.Text) Then
                    wn_linha = i
                    Exit For
                End If
            Next i
            If wn_linha = 0 Then
                For i = 0 To txtBox.Lines.Length - 1
                    wc_conteudo = txtBox.Lines(i)
                    If InStr(wc_conteudo, wc_texto2, CompareMethod.Text) Then
                        wn_linha = i
                        Exit For
                    End If
                Next i
            End If
            Return wn_linha
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same search as verifica_linha_texto, but lines before wn_inicio are skipped and line
    ''' wn_inicio itself is included; callers pass linha + 1 to find the next occurrence after a
    ''' known one.
    ''' </summary>
    Public Function verifica_linha_texto_apartirdalinha(ByVal txtBox As TextBox, ByVal wc_texto As String, ByVal wn_inicio As Integer) As Integer
        Dim wc_conteudo As String
        Dim i As Integer
        Dim wn_linha As Integer = 0
        Try
            For i = 0 To txtBox.Lines.Length - 1
                If i >= wn_inicio Then


                    wc_conteudo = txtBox.Lines(i)
                    If InStr(wc_conteudo, wc_texto) Then
                        wn_linha = i
                        Exit For
                    End If
                End If
            Next i
            Return wn_linha
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Case-insensitive variant that upper-cases both the line and the searched text before
    ''' comparing; it returns 0 when nothing matches.
    ''' </summary>
    Public Function verifica_linha_texto_ucase(ByVal txtBox As TextBox, ByVal wc_texto As String) As Integer
        Dim wc_conteudo As String
        Dim i As Integer
        Dim wn_linha As Integer = 0
        Try
            For i = 0 To txtBox.Lines.Length - 1
                wc_conteudo = txtBox.Lines(i)
                If InStr(UCase(wc_conteudo), UCase(wc_texto)) Then
                    wn_linha = i
                    Exit For
                End If
            Next i
            Return wn_linha
        Catch ex As Exception
        End Try
    End Function


    ''' <summary>
    ''' Returns "" for an index outside the TextBox lines, e.g. linha - 1 when linha is 0, so
    ''' callers can read neighbouring lines without bounds checks.
    ''' </summary>
    Public Function conteudo_linha(ByVal txtBox As TextBox, ByVal wn_linha As Integer) As String
        Try
            'FUNÇÃO QUE RETORNA O CONTEÚDO DE UMA CERTA LINHA
            Dim wc_conteudo As String
            wc_conteudo = txtBox.Lines(wn_linha)
            Return wc_conteudo
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Example: "Débito R$ 350,00" with "R$" finds the match at position 8, so the text from
    ''' position 10 on is kept and trimmed to "350,00".
    ''' </summary>
    Public Function conteudo_linha_apostexto(ByVal txtBox As String, ByVal wc_texto As String) As String
        'PEGA A STRING APÓS A PRIMEIRA OCORRÊNCIA DE (wc_texto)
        'NA FRENTE DE UMA STRING, CONTANDO SE FOR DO CARACTER 1

        Try

            Dim wc_conteudo As String
            wc_conteudo = txtBox
            wc_conteudo = my_trim(wc_conteudo)
            Dim wn_len_texto As Integer
            wn_len_texto = Len(wc_texto)


            Dim wn_pos_ultimo_texto As Integer
            wn_pos_ultimo_texto = 0

            ' The scan stops at the first match; if there is none, the position stays 0, Mid
            ' raises an exception for a start of 0, and the function returns "".
            For n As Integer = 1 To wc_conteudo.Length
                If (Mid(wc_conteudo, n, wn_len_texto) = wc_texto) Then
                    wn_pos_ultimo_texto = n + wn_len_texto
                    Exit For
                End If
            Next

            Return my_trim(Mid(wc_conteudo, wn_pos_ultimo_texto, Len(wc_conteudo) - wn_pos_ultimo_texto + 1))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The input is trimmed only when wl_my_trim is True, but the result is always trimmed;
    ''' example: "350,00 à vista" with " à" gives "350,00".
    ''' </summary>
    Public Function conteudo_linha_antestexto(ByVal txtBox As String, ByVal wc_texto As String, ByVal wl_my_trim As Boolean) As String
        'PEGA A STRING ANTES DA PRIMEIRA OCORRÊNCIA DE (WC_TEXTO)
        'NA FRENTE DE UMA STRING, CONTANDO SE FOR DO CARACTER 1

        Try

            Dim wc_conteudo As String
            wc_conteudo = txtBox
            If wl_my_trim Then
                wc_conteudo = my_trim(wc_conteudo)
            End If
            Dim wn_len_texto As Integer
            wn_len_texto = Len(wc_texto)


            Dim wn_pos_ultimo_texto As Integer
            wn_pos_ultimo_texto = 0

            For n As Integer = 1 To wc_conteudo.Length
                If (Mid(wc_conteudo, n, wn_len_texto) = wc_texto) Then
                    wn_pos_ultimo_texto = n
                    Exit For
                End If
            Next

            ' A match at position 1 gives Mid a length of 0 and returns ""; no match gives a
            ' length of -1, which raises an exception, so the result is also "".
            Return my_trim(Mid(wc_conteudo, 1, wn_pos_ultimo_texto - 1))
        Catch ex As Exception
            Return ""
        End Try


    End Function


End Class
