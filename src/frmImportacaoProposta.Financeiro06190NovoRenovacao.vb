' Reads a proposal's payment and premium figures out of the free text in TextBox1 and loads them
' into the in-memory import dataset: one header row in cab_parcelas, one row per instalment in
' parcelas, and one row in premios. It first finds a payment-section label to choose between debit
' (form 1) and the other form (3). It then reads the instalment count, value and first due date
' from a line at a fixed offset from that label. For debit it also fills wc_banco, wc_agencia,
' wc_conta, wc_pessoa and wc_cpfcnpj, variables declared outside this method, which the instalment
' loop copies into each debit row. Any exception makes the function return False; otherwise it
' sets stImporta.confirma and returns True.
Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports VwRelat

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region "20-12-57 - Carrega financeiro da tabela (sompo) 06.19.0 - novo/renovacao"
    ''' <summary>
    ''' Two text layouts are handled: one with the combined "Banco Agência Conta Cobrança" label and
    ''' a fallback with a bare "Banco" label. Each has its own line offsets. Lookups return 0 when a
    ''' label is absent, and every field keeps its default in that case.
    ''' </summary>
    Public Function carregar_financeiro_06190_novorenovacao() As Boolean
        Try
            ' If the ramos table has no rows, reading row 0 throws, and the Catch returns False
            ' before any import row is added.
            Dim wn_iof As Single = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            Dim wn_valor As Single = 0
            ' The _p variables feed only the first instalment and the plain ones feed the rest.
            ' Every parse branch below sets both to the same value.
            Dim wn_valor_p As Single = 0
            ' Form 3 is the default when no debit wording is found, or when neither payment label
            ' exists at all.
            Dim wn_formapag As Integer = 3

            Dim wn_formapag_p As Integer = 3

            Dim wd_data As Date = Today
            Dim wc_mes As String = ""
            Dim wc_ano As String = ""
            Dim wc_diavenc As String = ""
            ' -1 marks "no payment day read"; the instalment loop then uses today's day of the
            ' month for instalments after the first.
            Dim wn_diavenc_p As Integer = -1
            Dim wc_dvv As String = ""
            Dim wn_qtd As Integer = 1
            Dim wn_l As Integer
            Dim wn_x As Integer
            Dim wc_txt As String
            Dim wc_aux As String

            ' Layout A: the line after the label states the payment type, and the instalment line
            ' sits 4 lines below the label for debit and 3 lines below otherwise.
            wn_l = verifica_linha_texto(TextBox1, "Banco Agência Conta Cobrança")
            If (wn_l <> 0) Then
                wc_aux = my_trim(conteudo_linha(TextBox1, wn_l + 1))
                wc_aux = UCase(wc_aux)
                If verificar_texto_existe_string(wc_aux, "DÉBITO") Or verificar_texto_existe_string(wc_aux, "DEBITO") Then
                    wn_formapag = 1
                    wn_formapag_p = 1

                    wc_aux = my_trim(conteudo_linha(TextBox1, wn_l + 4))
                    ' The first block of the instalment line is the number of instalments. It
                    ' stays 1 when that block is empty or not numeric.
                    wc_txt = bloco_da_linha(wc_aux, 1)
                    If wc_txt <> "" And IsNumeric(wc_txt) Then
                        wn_qtd = Val(wc_txt)
                    End If
                    wc_txt = conteudo_linha_apostexto(wc_aux, "R$")
                    wc_txt = conteudo_linha_enquanto_cadeia(wc_txt, "0123456789.,")
                    ' The allowed characters include ",", so a trailing punctuation comma is
                    ' captured too, e.g. "1.234,56," becomes "1.234,56". An empty wc_txt is left
                    ' as it is and keeps a zero value.
                    If Len(wc_txt) > 0 AndAlso Mid(wc_txt, Len(wc_txt), 1) = "," Then
                        wc_txt = Mid(wc_txt, 1, Len(wc_txt) - 1)
                    End If
                    If IsNumeric(wc_txt) Then
                        ' The string is converted to Single with the current culture. For example,
                        ' "1.234,56" gives 1234.56 under a culture that uses a comma as the
                        ' decimal mark.
                        wn_valor_p = wc_txt
                        wn_valor = wc_txt
                    End If
                    ' The date digits and slashes are taken after the wording, and wd_data is kept
                    ' as today unless IsDate accepts them.
                    wc_txt = conteudo_linha_apostexto(wc_aux, "com vencimento em")
                    wc_txt = conteudo_linha_enquanto_cadeia(wc_txt, "0123456789/")
                    If IsDate(wc_txt) Then
                        wd_data = wc_txt
                    End If
                Else
                    wn_formapag = 3
                    wn_formapag_p = 3

                    wc_aux = my_trim(conteudo_linha(TextBox1, wn_l + 3))
                    wc_txt = bloco_da_linha(wc_aux, 1)
                    If wc_txt <> "" And IsNumeric(wc_txt) Then
                        wn_qtd = Val(wc_txt)
                    End If
                    wc_txt = conteudo_linha_apostexto(wc_aux, "R$")
                    wc_txt = conteudo_linha_enquanto_cadeia(wc_txt, "0123456789.,")
                    If Len(wc_txt) > 0 AndAlso Mid(wc_txt, Len(wc_txt), 1) = "," Then
                        wc_txt = Mid(wc_txt, 1, Len(wc_txt) - 1)
                    End If
                    If IsNumeric(wc_txt) Then
                        wn_valor_p = wc_txt
                        wn_valor = wc_txt
                    End If
                    wc_txt = conteudo_linha_apostexto(wc_aux, "vencendo em")
                    wc_txt = conteudo_linha_enquanto_cadeia(wc_txt, "0123456789/")
                    If IsDate(wc_txt) Then
                        wd_data = wc_txt
                    End If
                End If
                ' The payment day is taken from the line after "Dia de Pagamento" and only
                ' accepted in 1..31. Outside that range or when non-numeric, -1 stays.
                wn_l = verifica_linha_texto(TextBox1, "Dia de Pagamento")
                If wn_l <> 0 Then
                    wc_aux = my_trim(conteudo_linha(TextBox1, wn_l + 1))
                    If IsNumeric(wc_aux) Then
                        If Val(wc_aux) >= 1 And Val(wc_aux) <= 31 Then
                            wn_diavenc_p = Val(wc_aux)
                        End If
                    End If
                End If
            Else
                ' Fallback layout: the line after "Banco" carries both the payment type wording
                ' and, as its first block, the payment day.
                wn_l = verifica_linha_texto(TextBox1, "Banco")
                If (wn_l <> 0) Then
                    wc_aux = my_trim(conteudo_linha(TextBox1, wn_l + 1))
                    wc_aux = UCase(wc_aux)
                    If verificar_texto_existe_string(wc_aux, "DÉBITO") Or verificar_texto_existe_string(wc_aux, "DEBITO") Then
                        wn_formapag = 1
                        wn_formapag_p = 1
                    Else
                        wn_formapag = 3
                        wn_formapag_p = 3
                    End If
                    wc_txt = bloco_da_linha(wc_aux, 1)
                    If IsNumeric(wc_txt) Then
                        If Val(wc_txt) >= 1 And Val(wc_txt) <= 31 Then
                            wn_diavenc_p = Val(wc_txt)
                        End If
                    End If
                    ' The instalment line is the one just above "Forma de Pagamento". If its first
                    ' block is not a number, the next occurrence of the label is searched from the
                    ' following line on. If the label is missing, wc_aux still holds the bank line
                    ' and the count and value are parsed from it.
                    wn_l = verifica_linha_texto(TextBox1, "Forma de Pagamento")
                    If wn_l <> 0 Then
                        wc_aux = my_trim(conteudo_linha(TextBox1, wn_l - 1))
                        wc_txt = bloco_da_linha(wc_aux, 1)
                        If Not IsNumeric(wc_txt) Then
                            wn_l = verifica_linha_texto_apartirdalinha(TextBox1, "Forma de Pagamento", wn_l + 1)
                            If wn_l <> 0 Then
                                wc_aux = my_trim(conteudo_linha(TextBox1, wn_l - 1))
                            End If
                        End If
                    End If

                    wc_txt = wc_aux

                    wc_txt = bloco_da_linha(wc_aux, 1)
                    If wc_txt <> "" And IsNumeric(wc_txt) Then
                        wn_qtd = Val(wc_txt)
                    End If
                    wc_txt = conteudo_linha_apostexto(wc_aux, "R$")
                    wc_txt = conteudo_linha_enquanto_cadeia(wc_txt, "0123456789.,")
                    If Len(wc_txt) > 0 AndAlso Mid(wc_txt, Len(wc_txt), 1) = "," Then
                        wc_txt = Mid(wc_txt, 1, Len(wc_txt) - 1)
                    End If
                    If IsNumeric(wc_txt) Then
                        wn_valor_p = wc_txt
                        wn_valor = wc_txt
                    End If
                    ' This layout words the first due date in two ways; "vencimento em" is tried
                    ' before "vencendo dia". With neither, wd_data stays today.
                    If verificar_texto_existe_string(wc_aux, "vencimento em") Then
                        wc_txt = conteudo_linha_apostexto(wc_aux, "vencimento em")
                        wc_txt = conteudo_linha_enquanto_cadeia(wc_txt, "0123456789/")
                        If IsDate(wc_txt) Then
                            wd_data = wc_txt
                        End If
                    ElseIf verificar_texto_existe_string(wc_aux, "vencendo dia") Then
                        wc_txt = conteudo_linha_apostexto(wc_aux, "vencendo dia")
                        wc_txt = conteudo_linha_enquanto_cadeia(wc_txt, "0123456789/")
                        If IsDate(wc_txt) Then
                            wd_data = wc_txt
                        End If
                    End If
                End If
            End If

            ' Bank account and holder data are only sought when debit was detected.
            If wn_formapag = 1 Or wn_formapag_p = 1 Then
                wn_l = verifica_linha_texto(TextBox1, "Autorização de débito")
                If (wn_l <> 0) Then
                    ' The bank number is first taken from the digits after "banco" on the label
                    ' line. If none follow there, the digits from the next line are used. If
                    ' "banco" is absent from the label line, only a "banco" on the next line is
                    ' tried.
                    wc_aux = conteudo_linha(TextBox1, wn_l)
                    If verificar_texto_existe_string(wc_aux, "banco") Then
                        wc_aux = conteudo_linha_apostexto(wc_aux, "banco")
                        wc_aux = conteudo_linha_enquanto_cadeia(wc_aux, "0123456789")
                        If wc_aux <> "" Then
                            If IsNumeric(wc_aux) Then
                                wc_banco = wc_aux
                            End If
                        Else
                            wc_aux = conteudo_linha(TextBox1, wn_l + 1)
                            wc_aux = conteudo_linha_enquanto_cadeia(wc_aux, "0123456789")
                            If wc_aux <> "" Then
                                If IsNumeric(wc_aux) Then
                                    wc_banco = wc_aux
                                End If
                            End If
                        End If
                    Else
                        wc_aux = conteudo_linha(TextBox1, wn_l + 1)
                        If verificar_texto_existe_string(wc_aux, "banco") Then
                            wc_aux = conteudo_linha_apostexto(wc_aux, "banco")
                            wc_aux = conteudo_linha_enquanto_cadeia(wc_aux, "0123456789")
                            If wc_aux <> "" Then
                                If IsNumeric(wc_aux) Then
                                    wc_banco = wc_aux
                                End If
                            End If
                        End If
                    End If

                    ' Branch and account both come from the line after the label: the first block
                    ' after "agência nº" and after "conta corrente nº", with a trailing comma
                    ' removed.
                    wc_aux = conteudo_linha(TextBox1, wn_l + 1)
                    wc_txt = my_trim(conteudo_linha_apostexto(wc_aux, "agência nº"))
                    wc_txt = bloco_da_linha(wc_txt, 1)
                    If Len(wc_txt) > 0 AndAlso Mid(wc_txt, Len(wc_txt), 1) = "," Then
                        wc_txt = Mid(wc_txt, 1, Len(wc_txt) - 1)
                    End If
                    wc_agencia = wc_txt
                    wc_aux = conteudo_linha(TextBox1, wn_l + 1)
                    wc_txt = my_trim(conteudo_linha_apostexto(wc_aux, "conta corrente nº"))
                    wc_txt = bloco_da_linha(wc_txt, 1)
                    If Len(wc_txt) > 0 AndAlso Mid(wc_txt, Len(wc_txt), 1) = "," Then
                        wc_txt = Mid(wc_txt, 1, Len(wc_txt) - 1)
                    End If
                    wc_conta = wc_txt
                End If
                wn_l = verifica_linha_texto(TextBox1, "portador do CPF/CNPJ")
                If (wn_l <> 0) Then
                    wc_aux = my_trim(conteudo_linha(TextBox1, wn_l))
                    wc_aux = my_trim(conteudo_linha_apostexto(wc_aux, "portador do CPF/CNPJ"))
                    wc_aux = bloco_da_linha(wc_aux, 1)
                    ' Length tells the holder type: 14 characters fits a formatted CPF such as
                    ' 000.000.000-00 (person "F"), and 18 fits a formatted CNPJ such as
                    ' 00.000.000/0000-00 (person "J"). Any other length leaves wc_pessoa and
                    ' wc_cpfcnpj as they were.
                    If Len(wc_aux) = 14 Then
                        wc_pessoa = "F"
                        wc_cpfcnpj = wc_aux
                    ElseIf Len(wc_aux) = 18 Then
                        wc_pessoa = "J"
                        wc_cpfcnpj = wc_aux
                    End If
                End If
            End If

            ' The header is written through Rows(0), so cab_parcelas must be empty on entry for
            ' the new row to be the one filled.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = wn_qtd
            End With

            ' The loop bound is read back from the header. A count of 0 adds no instalment rows,
            ' since For 1 To 0 does not run.
            For wn_x = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first instalment takes the parsed due date as is. Later ones are built
                    ' from the payment day plus the month and year of wd_data, which moves one
                    ' month per pass.
                    If wn_x = 1 Then

                        .Item("valor") = wn_valor_p
                        .Item("id_formapag") = wn_formapag_p

                        .Item("vencimento") = wd_data
                        If wn_formapag_p = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = wn_valor
                        .Item("id_formapag") = wn_formapag

                        ' Only the month and year of wd_data are used below. So day clamping by
                        ' AddMonths (31 to 28, say) does not shift later due dates.
                        wd_data = wd_data.AddMonths(1)

                        ' The day is joined as day/month/year and checked with IsDate and CDate.
                        ' This relies on the current culture reading day-first strings.
                        wc_dvv = IIf(wn_diavenc_p = -1, Today.Day, wn_diavenc_p)
                        wc_mes = Rotinas.strzeron(Month(wd_data), 2)
                        wc_ano = Rotinas.strzeron(Year(wd_data), 4)
                        wc_diavenc = wc_dvv & "/" & wc_mes & "/" & wc_ano
                        If IsDate(wc_diavenc) Then
                            .Item("vencimento") = CDate(wc_diavenc)
                        Else
                            ' When the day does not exist in the month, it is stepped down. For
                            ' example, day 31 in a 30-day month gives "31" invalid, then "30"
                            ' valid. In February, 31 tries 30, then 29 (valid only in leap years),
                            ' then 28. Days below 29 have no fallback, and vencimento stays unset
                            ' if they fail.
                            If wc_dvv = "29" Then
                                wc_diavenc = "28/" & wc_mes & "/" & wc_ano
                                If IsDate(wc_diavenc) Then
                                    .Item("vencimento") = CDate(wc_diavenc)
                                End If
                            End If
                            If wc_dvv = "30" Then
                                wc_diavenc = "29/" & wc_mes & "/" & wc_ano
                                If IsDate(wc_diavenc) Then
                                    .Item("vencimento") = CDate(wc_diavenc)
                                Else
                                    wc_diavenc = "28/" & wc_mes & "/" & wc_ano
                                    If IsDate(wc_diavenc) Then
                                        .Item("vencimento") = CDate(wc_diavenc)
                                    End If
                                End If
                            End If
                            If wc_dvv = "31" Then
                                wc_diavenc = "30/" & wc_mes & "/" & wc_ano
                                If IsDate(wc_diavenc) Then
                                    .Item("vencimento") = CDate(wc_diavenc)
                                Else
                                    wc_diavenc = "29/" & wc_mes & "/" & wc_ano
                                    If IsDate(wc_diavenc) Then
                                        .Item("vencimento") = CDate(wc_diavenc)
                                    Else
                                        wc_diavenc = "28/" & wc_mes & "/" & wc_ano
                                        If IsDate(wc_diavenc) Then
                                            .Item("vencimento") = CDate(wc_diavenc)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ' Later instalments repeat the debit details only when their own form is
                        ' debit.
                        If wn_formapag = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next
            dsImportaMemoria.premios.Rows.Add()
            ' All four figures start at 0, so a missing label or a non-numeric value leaves that
            ' figure at zero.
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                'prêmio líquido
                wn_l = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If (wn_l <> 0) Then
                    wc_aux = conteudo_linha(TextBox1, wn_l)
                    ' The net premium is the last block of the label line. If that is not numeric,
                    ' the "CARGA" version reads the whole line above "(*)Valor ajustado:", and
                    ' other versions read the last block of the next line.
                    wc_aux = ultimo_bloco(wc_aux)
                    If IsNumeric(wc_aux) Then
                        .Item("premioliquido") = wc_aux
                    Else
                        If stImporta.versao = "CARGA" Then
                            wn_l = verifica_linha_texto(TextBox1, "(*)Valor ajustado:")
                            If (wn_l <> 0) Then
                                wc_aux = conteudo_linha(TextBox1, wn_l - 1)
                                If IsNumeric(wc_aux) Then
                                    .Item("premioliquido") = wc_aux
                                End If
                            End If
                        Else
                            wc_aux = conteudo_linha(TextBox1, wn_l + 1)
                            wc_aux = ultimo_bloco(wc_aux)
                            If IsNumeric(wc_aux) Then
                                .Item("premioliquido") = wc_aux
                            End If
                        End If
                    End If
                End If
                'custo de emissao
                wn_l = verifica_linha_texto(TextBox1, "Custo de Emissão")
                If (wn_l <> 0) Then
                    ' The issue cost is the last block of the line after its label.
                    wc_aux = conteudo_linha(TextBox1, wn_l + 1)
                    wc_aux = ultimo_bloco(wc_aux)
                    If IsNumeric(wc_aux) Then
                        .Item("custoapolice") = wc_aux
                    End If
                End If

                'adicional 
                wn_l = verifica_linha_texto(TextBox1, "Juros")
                If (wn_l <> 0) Then
                    ' The additional amount is read from the line before "Juros", not after it.
                    wc_aux = conteudo_linha(TextBox1, wn_l - 1)
                    wc_aux = ultimo_bloco(wc_aux)
                    If IsNumeric(wc_aux) Then
                        .Item("adicional") = wc_aux
                    End If
                End If
                'Iof
                wn_l = verifica_linha_texto(TextBox1, "IOF")
                If (wn_l <> 0) Then
                    wc_aux = conteudo_linha(TextBox1, wn_l + 1)
                    ' IOF is the second block of the line after the first line containing "IOF".
                    wc_aux = bloco_da_linha(wc_aux, 2)
                    If IsNumeric(wc_aux) Then
                        .Item("IOF") = wc_aux
                    End If
                End If
                .Item("descontocorretor") = 0
            End With
            ' Only premios is accepted here; the rows added to cab_parcelas and parcelas keep
            ' their Added state.
            dsImportaMemoria.premios.AcceptChanges()


            ' The confirmation flag is set only after every row has been filled.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            ' Rows already added before a failure stay in dsImportaMemoria, and stImporta.confirma
            ' is not set on this path.
            Return False
        End Try

    End Function
#End Region

End Class
