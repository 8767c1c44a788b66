' Reads the payment terms of an imported proposal from the text in TextBox1 and fills the
' in-memory dataset with one installment header row, one row per installment and one premium row.
' Each section finds a labelled line, cuts a value out of it with helper functions, and falls back
' to defaults or to alternative labels when a label is absent. The payment forms chosen from the
' plan line for the first and for the later installments decide which later sections run: card
' details only when the first installment uses form 5, and bank account and holder only when
' either form is 1. The bank fields are declared outside this method, so values set earlier
' survive when the text lacks them. Any exception makes the method return False, and only success
' sets stImporta.confirma.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Public Function carregar_financeiro_05665() As Boolean
        Dim iof As Single

        Try
            ' Reads row 0 of the ramos table; if that table has no row, the exception goes to the
            ' Catch and the method returns False.
            iof = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0)!iof

            Dim w_primpremioliquido As Decimal = 0
            Dim w_demais_premioliquido As Decimal = 0
            ' The default payment form for both the first and the later installments is 3, and it
            ' is kept whenever the plan line is missing.
            Dim id_fpparc_um As Integer = 3
            Dim id_fpparc_demais As Integer = 3
            Dim ws_premios_aux As String = ""
            ' The first due date defaults to today and is replaced only when the text after
            ' 'Vigência:' yields a valid date.
            Dim w_datavencimento As Date = Today
            Dim wsdia As String = ""
            Dim wsmes As String = ""
            Dim wsano As String = ""
            ' -1 means no due day was read, and the installment loop then uses today's day of the
            ' month instead.
            Dim w_coldomes As Integer = -1
            Dim ws_linha_digitavel_boleto As String = ""
            Dim ws_aux As String
            Dim ws_aux2 As String
            Dim w_bandeira_cartao As Integer
            Dim ws_cartao As String
            Dim ws_validadecartao As String
            Dim x As Integer

            '---------------------------- VIGENCIA E PRIMEIRO VENCIMENTO
            x = verifica_linha_texto(TextBox1, "Vigência:")
            If x <> 0 Then
                ws_aux = my_trim(conteudo_linha(TextBox1, x))
                ws_aux = my_trim(conteudo_linha_apostexto(ws_aux, "Vigência:"))
                ' Only the first block after the label is tried as a date.
                ws_aux2 = bloco_da_linha(ws_aux, 1)
                If IsDate(ws_aux2) Then
                    w_datavencimento = ws_aux2
                End If
            End If

            '----------------------------
            '----- QTD PARCELAS
            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' The header row is taken as Rows(0), so cab_parcelas must be empty before the call;
            ' otherwise the values land on an older row.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                !tipomovimento = 1
                !qtdparcelas = 1
                ' The installment count comes from the plan line in one of three shapes, tried in
                ' order: a number after '+', a number before 'parc', or a number before
                ' 'Parcelas'. If none matches, the count stays 1.
                x = verifica_linha_texto(TextBox1, "Condições de Pagamento: Código do Plano:")
                If x <> 0 Then
                    ws_aux = my_trim(conteudo_linha(TextBox1, x))
                    If verificar_texto_existe_string(ws_aux, "+") Then
                        ws_aux = my_trim(conteudo_linha_apostexto(ws_aux, "+"))
                        ' Example: when the text after '+' begins with '4', the digits read are
                        ' '4' and the count becomes 5, the first installment plus four more.
                        ws_aux = conteudo_linha_enquanto_cadeia(ws_aux, "0123456789")
                        !qtdparcelas = Val(ws_aux) + 1
                    Else
                        If verificar_texto_existe_string(ws_aux, "parc") Then
                            ' With no digits before the word, Val returns 0, so the count is 0 and
                            ' the loop below adds no installment rows.
                            ws_aux = my_trim(conteudo_linha_antestexto(ws_aux, "parc", True))
                            ' The digits just before the word are read as the count.
                            ws_aux = StrReverse(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789"))
                            !qtdparcelas = Val(ws_aux)
                        Else
                            If verificar_texto_existe_string(ws_aux, "Parcelas") Then
                                ws_aux = my_trim(conteudo_linha_antestexto(ws_aux, "Parcelas", True))
                                ws_aux = StrReverse(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789"))
                                !qtdparcelas = Val(ws_aux)
                            End If
                        End If
                    End If
                End If
            End With

            '--------------------------------------
            '----- VALORES --------------------
            x = verifica_linha_texto(TextBox1, "Valor da Primeira:")
            If x <> 0 Then
                ws_aux = my_trim(conteudo_linha(TextBox1, x))
                ' The amount is cut from the end of the line by the digits-and-separators helper,
                ' applied twice. It is kept only if IsNumeric accepts it; otherwise the first
                ' amount stays 0.
                ws_aux = my_trim(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789,."))
                ws_aux = my_trim(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789,."))
                If IsNumeric(ws_aux) Then w_primpremioliquido = ws_aux
            Else
                ' The spelling 'Primera' is searched only when the 'Primeira' label is absent.
                x = verifica_linha_texto(TextBox1, "Valor da Primera:")
                If x <> 0 Then
                    ws_aux = my_trim(conteudo_linha(TextBox1, x))
                    ws_aux = my_trim(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789,."))
                    ws_aux = my_trim(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789,."))
                    If IsNumeric(ws_aux) Then w_primpremioliquido = ws_aux
                End If
            End If

            ' The later-installment amount is read only when more than one installment was found;
            ' with a single installment it stays 0.
            If dsImportaMemoria.cab_parcelas.Rows(0)!qtdparcelas > 1 Then
                x = verifica_linha_texto(TextBox1, "Valor das Demais:")
                If x <> 0 Then
                    ws_aux = my_trim(conteudo_linha(TextBox1, x))
                    ws_aux = my_trim(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789,."))
                    ws_aux = my_trim(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789,."))
                    If IsNumeric(ws_aux) Then w_demais_premioliquido = ws_aux
                End If

            End If

            '-------------------------
            '-----FORMA PAGTO DA PRIMEIRA
            x = verifica_linha_texto(TextBox1, "Prêmio Líquido: Encargos: Custo: IOF: Prêmio Total:")
            ' The header may have ChrW(1) between the labels, so that variant is searched when the
            ' plain header is not found.
            If x = 0 Then x = verifica_linha_texto(TextBox1, "Prêmio Líquido: " & ChrW(1) & "Encargos: " & ChrW(1) & "Custo: " & ChrW(1) & "IOF: " & ChrW(1) & "Prêmio Total:")
            If x <> 0 Then
                ' The premium values sit on the line after the header, and ws_premios_aux keeps
                ' that line for the premium row built at the end.
                ws_premios_aux = my_trim(conteudo_linha(TextBox1, x + 1))

                ' When the next line is a page footer, detected because its first 21 characters
                ' match a fixed text, the values are read three lines below the header. If that
                ' third line starts with 'Codificação', they are read four lines below instead.
                If Mid(ws_premios_aux, 1, 21) = "Mapfre Seguros Página" Then
                    ws_premios_aux = my_trim(conteudo_linha(TextBox1, x + 3))
                    If Mid(ws_premios_aux, 1, 11) = "Codificação" Then
                        ws_premios_aux = my_trim(conteudo_linha(TextBox1, x + 4))
                    End If
                End If

                ws_aux = ws_premios_aux

                If Mid(ws_aux, 1, 1) = "-" Then         'capa de endosso (nao trazem parcelas)
                    ' An endorsement sets the first form to 6 and the movement type to 2. Its
                    ' amount, read from this line, overrides any 'Valor da Primeira' value.
                    id_fpparc_um = 6
                    dsImportaMemoria.cab_parcelas.Rows(0)!tipomovimento = 2

                    ws_aux = my_trim(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789,."))
                    ws_aux = my_trim(conteudo_linha_enquanto_cadeia_inverso(ws_aux, "0123456789,."))
                    If IsNumeric(ws_aux) Then w_primpremioliquido = ws_aux

                Else
                    ' The plan line is split into blocks after 'Plano:'. A block 4 of 'FCA' gives
                    ' a first form of 3, and anything else gives 1.
                    x = verifica_linha_texto(TextBox1, "Condições de Pagamento: Código do Plano:")
                    If x <> 0 Then
                        ws_aux = my_trim(conteudo_linha(TextBox1, x))
                        ws_aux = my_trim(conteudo_linha_apostexto(ws_aux, "Plano:"))
                        If bloco_da_linha(ws_aux, 4) = "FCA" Then
                            id_fpparc_um = 3
                        Else
                            id_fpparc_um = 1
                        End If

                        ' For the later installments, block 7 starting with 'FICHA' gives 3 and
                        ' block 7 starting with 'CR' gives 5. Block 4 'Parcelas' with block 5
                        ' starting with 'CR' sets both forms to 5; otherwise the later form is 1.
                        If UCase(Mid(bloco_da_linha(ws_aux, 7), 1, 5)) = "FICHA" Then
                            id_fpparc_demais = 3
                        Else
                            If UCase(Mid(bloco_da_linha(ws_aux, 7), 1, 2)) = "CR" Then
                                id_fpparc_demais = 5
                            Else
                                If bloco_da_linha(ws_aux, 4) = "Parcelas" And UCase(Mid(bloco_da_linha(ws_aux, 5), 1, 2)) = "CR" Then
                                    id_fpparc_um = 5
                                    id_fpparc_demais = 5
                                Else
                                    id_fpparc_demais = 1
                                End If
                            End If
                        End If

                        ' This check runs last, so a block 3 of 'CR' overrides every earlier
                        ' choice and sets both forms to 5.
                        If bloco_da_linha(ws_aux, 3) = "CR" Then
                            id_fpparc_um = 5
                            id_fpparc_demais = 5
                        End If
                    End If
                End If
            End If

            '----- 
            ws_cartao = ""
            ws_validadecartao = ""

            ' The brand code defaults to 1 and changes only when the card number starts with 3
            ' (giving 3) or 5 (giving 2); a leading 4 keeps 1.
            w_bandeira_cartao = 1

            ' Card details are read only when the first installment uses form 5. If only the later
            ' installments use 5, their rows get an empty card number and validity with brand 1.
            If id_fpparc_um = 5 Then ' Para Cartao de Credito
                x = verifica_linha_texto(TextBox1, "Cartão de Crédito")
                If x <> 0 Then
                    ws_aux = my_trim(conteudo_linha(TextBox1, x))
                    ws_aux = my_trim(conteudo_linha_apostexto(ws_aux, "Crédito"))

                    ws_aux2 = bloco_da_linha(ws_aux, 1)
                    ws_aux2 = conteudo_linha_enquanto_cadeia(ws_aux2, "0123456789.")
                    ' A number longer than 20 characters is dropped, which leaves the card number
                    ' empty and the brand at its default.
                    If Len(ws_aux2) <= 20 Then
                        ws_cartao = ws_aux2
                        Select Case Mid(ws_aux2, 1, 1)
                            Case "3"
                                w_bandeira_cartao = 3
                            Case "4"
                                w_bandeira_cartao = 1
                            Case "5"
                                w_bandeira_cartao = 2
                        End Select

                    End If

                    ' Validity is searched on the same line, taken as the first block after
                    ' 'Cartão:' and also limited to 20 characters.
                    If verificar_texto_existe_string(ws_aux, "Validade Cartão:") Then
                        ws_aux = my_trim(conteudo_linha_apostexto(ws_aux, "Cartão:"))
                        ws_aux2 = bloco_da_linha(ws_aux, 1)
                        If Len(ws_aux2) <= 20 Then
                            ws_validadecartao = ws_aux2
                        End If
                    End If
                End If
            End If

            ' The bank account and the account holder are read when either installment group pays
            ' with form 1.
            If id_fpparc_um = 1 Or id_fpparc_demais = 1 Then
                '-----CONTAS

                x = verifica_linha_texto(TextBox1, "conta corrente Nº:")
                ' In the 'Nº:' layout, bank, branch and account share one line. The bank is the
                ' digits after 'Banco:', the branch lies between 'agência Nº:' and ', junto', and
                ' the account lies between its label and 'agência'.
                If x <> 0 Then
                    ws_aux = my_trim(conteudo_linha(TextBox1, x))

                    wc_banco = my_trim(conteudo_linha_apostexto(ws_aux, "Banco:"))
                    wc_banco = conteudo_linha_enquanto_cadeia(wc_banco, "0123456789")
                    wc_agencia = my_trim(conteudo_linha_entretexto(ws_aux, "agência Nº:", ", junto"))
                    ' An empty value is kept as it is.
                    If Microsoft.VisualBasic.Right(wc_agencia, 1) = "-" Then
                        wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                    End If

                    wc_conta = my_trim(conteudo_linha_entretexto(ws_aux, "conta corrente Nº:", "agência"))
                Else
                    ' In the lowercase 'nº' layout the data may spread over two lines; when
                    ' nothing follows the label, the account is taken from the next line, before
                    ' 'agência'.
                    x = verifica_linha_texto(TextBox1, "conta corrente nº")
                    If x <> 0 Then
                        ws_aux = my_trim(conteudo_linha(TextBox1, x))

                        If conteudo_linha_apostexto(ws_aux, "conta corrente nº") = "" Then
                            ws_aux = my_trim(conteudo_linha(TextBox1, x + 1))
                            wc_conta = my_trim(conteudo_linha_antestexto(ws_aux, "agência", False))
                        Else
                            If verificar_texto_existe_string(ws_aux, "agência") Then
                                wc_conta = my_trim(conteudo_linha_entretexto(ws_aux, "conta corrente nº", "agência"))
                            Else
                                wc_conta = my_trim(conteudo_linha_apostexto(ws_aux, "conta corrente nº"))
                            End If
                        End If
                        ' A trailing '-' or ';' is removed at most twice, so an ending such as
                        ' '-;' is stripped completely.
                        If Microsoft.VisualBasic.Right(wc_conta, 1) = "-" Or Microsoft.VisualBasic.Right(wc_conta, 1) = ";" Then
                            wc_conta = Mid(wc_conta, 1, Len(wc_conta) - 1)
                        End If
                        If Microsoft.VisualBasic.Right(wc_conta, 1) = "-" Or Microsoft.VisualBasic.Right(wc_conta, 1) = ";" Then
                            wc_conta = Mid(wc_conta, 1, Len(wc_conta) - 1)
                        End If

                        ' The branch is read from whichever line holds 'agência': this line or the
                        ' next one.
                        If verificar_texto_existe_string(ws_aux, "agência") = False Then
                            ws_aux2 = my_trim(conteudo_linha(TextBox1, x + 1))
                        Else
                            ws_aux2 = ws_aux
                        End If

                        wc_agencia = my_trim(conteudo_linha_entretexto(ws_aux2, "agência", "junto"))
                        If Microsoft.VisualBasic.Right(wc_agencia, 1) = "-" Or Microsoft.VisualBasic.Right(wc_agencia, 1) = ";" Then
                            wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                        End If
                        If Microsoft.VisualBasic.Right(wc_agencia, 1) = "-" Or Microsoft.VisualBasic.Right(wc_agencia, 1) = ";" Then
                            wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                        End If

                        ' The bank code comes from this line or the next one, keeping only the
                        ' digits after 'banco'. If neither line has it, wc_banco keeps its earlier
                        ' value.
                        If verificar_texto_existe_string(ws_aux, "banco") Then
                            wc_banco = my_trim(conteudo_linha_apostexto(ws_aux, "banco"))
                            wc_banco = conteudo_linha_enquanto_cadeia(wc_banco, "0123456789")
                        Else
                            ws_aux = my_trim(conteudo_linha(TextBox1, x + 1))
                            If verificar_texto_existe_string(ws_aux, "banco") Then
                                wc_banco = my_trim(conteudo_linha_apostexto(ws_aux, "banco"))
                                wc_banco = conteudo_linha_enquanto_cadeia(wc_banco, "0123456789")
                            End If
                        End If
                    End If
                End If
                '--------CPF/CNPJ CORRENTISTA
                x = verifica_linha_texto(TextBox1, "Correntista:")
                ' The holder document is read on the line after the label. 14 characters matches a
                ' formatted CPF (000.000.000-00) and gives person type 'F', and 18 matches a
                ' formatted CNPJ and gives 'J'. Any other length leaves both fields unchanged.
                If x <> 0 Then
                    ws_aux = my_trim(conteudo_linha(TextBox1, x + 1))
                    ws_aux = my_trim(conteudo_linha_apostexto(ws_aux, "CGC/CPF:"))
                    If Len(ws_aux) = 14 Or Len(ws_aux) = 18 Then
                        wc_cpfcnpj = ws_aux
                        If Len(wc_cpfcnpj) = 14 Then
                            wc_pessoa = "F"
                        Else
                            wc_pessoa = "J"
                        End If
                    End If
                Else
                    x = verifica_linha_texto(TextBox1, "Nome do correntista e/ou Segurado:")
                    If x <> 0 Then
                        ws_aux = my_trim(conteudo_linha(TextBox1, x + 1))

                        ' In this layout the CPF/CNPJ may sit one line further down.
                        If verificar_texto_existe_string(ws_aux, "CPF/CNPJ:") = False Then
                            ws_aux = my_trim(conteudo_linha(TextBox1, x + 2))
                        End If

                        ws_aux = my_trim(conteudo_linha_apostexto(ws_aux, "CPF/CNPJ:"))
                        If Len(ws_aux) = 14 Or Len(ws_aux) = 18 Then
                            wc_cpfcnpj = ws_aux
                            If Len(wc_cpfcnpj) = 14 Then
                                wc_pessoa = "F"
                            Else
                                wc_pessoa = "J"
                            End If
                        End If
                    End If
                End If
            End If

            '-------DIA DE VENCIMENTO
            x = verifica_linha_texto(TextBox1, "Dia de Vencimento:")
            ' The due day of the month applies to every later installment; without it, today's day
            ' is used.
            If x <> 0 Then
                ws_aux = my_trim(conteudo_linha(TextBox1, x))
                ws_aux = my_trim(conteudo_linha_apostexto(ws_aux, "Vencimento:"))
                If IsNumeric(ws_aux) Then
                    w_coldomes = Val(ws_aux)
                End If
            End If


            '------CRIA AS PARCELAS
            For x = 1 To dsImportaMemoria.cab_parcelas.Rows(0)!qtdparcelas
                dsImportaMemoria.parcelas.Rows.Add()
                ' Each new row is the last one in parcelas, so existing rows are kept and the
                ' installments are appended after them.
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first installment takes the first amount, form and date as read. Card
                    ' fields are filled only for form 5 and bank fields only for form 1.
                    If x = 1 Then
                        !valor = w_primpremioliquido
                        !id_formapag = id_fpparc_um
                        !vencimento = w_datavencimento

                        If id_fpparc_um = 5 Then
                            !codbandeira = w_bandeira_cartao
                            !ncartao = ws_cartao
                            !validadecartao = ws_validadecartao
                        End If

                        If id_fpparc_um = 1 Then
                            !codbanco = wc_banco
                            !agencia = wc_agencia
                            !conta = wc_conta
                            !pessoa = wc_pessoa
                            !cpfcnpj = wc_cpfcnpj
                        End If

                    Else
                        !valor = w_demais_premioliquido
                        !id_formapag = id_fpparc_demais

                        If id_fpparc_demais = 5 Then
                            !codbandeira = w_bandeira_cartao
                            !ncartao = ws_cartao
                            !validadecartao = ws_validadecartao
                        End If

                        ' Later due dates step one month at a time from a running date, and only
                        ' its month and year are used; the day is replaced below.
                        w_datavencimento = w_datavencimento.AddMonths(1)
                        ' Example: due day 31 with the running date in February gives
                        ' '31/02/yyyy', which is not a date. The code then tries 30 and 29, and in
                        ' a common year it stores 28.
                        wsdia = IIf(w_coldomes = -1, Today.Day, w_coldomes)
                        wsmes = strzeron(Month(w_datavencimento), 2)
                        wsano = strzeron(Year(w_datavencimento), 4)

                        ws_linha_digitavel_boleto = wsdia & "/" & wsmes & "/" & wsano

                        ' The string is built as day/month/year, so IsDate and CDate accept it
                        ' only under a culture that reads dates in that order.
                        If IsDate(ws_linha_digitavel_boleto) Then
                            !vencimento = CDate(ws_linha_digitavel_boleto)
                        Else
                            ' Fallbacks exist only for days 29, 30 and 31; an invalid date for any
                            ' other day leaves vencimento unset.
                            If wsdia = "29" Then
                                ws_linha_digitavel_boleto = "28/" & wsmes & "/" & wsano
                                If IsDate(ws_linha_digitavel_boleto) Then
                                    !vencimento = CDate(ws_linha_digitavel_boleto)
                                End If
                            End If

                            If wsdia = "30" Then
                                ws_linha_digitavel_boleto = "29/" & wsmes & "/" & wsano
                                If IsDate(ws_linha_digitavel_boleto) Then
                                    !vencimento = CDate(ws_linha_digitavel_boleto)
                                Else
                                    ws_linha_digitavel_boleto = "28/" & wsmes & "/" & wsano
                                    If IsDate(ws_linha_digitavel_boleto) Then
                                        !vencimento = CDate(ws_linha_digitavel_boleto)
                                    End If
                                End If
                            End If

                            If wsdia = "31" Then
                                ws_linha_digitavel_boleto = "30/" & wsmes & "/" & wsano
                                If IsDate(ws_linha_digitavel_boleto) Then
                                    !vencimento = CDate(ws_linha_digitavel_boleto)
                                Else
                                    ws_linha_digitavel_boleto = "29/" & wsmes & "/" & wsano
                                    If IsDate(ws_linha_digitavel_boleto) Then
                                        !vencimento = CDate(ws_linha_digitavel_boleto)
                                    Else
                                        ws_linha_digitavel_boleto = "28/" & wsmes & "/" & wsano
                                        If IsDate(ws_linha_digitavel_boleto) Then
                                            !vencimento = CDate(ws_linha_digitavel_boleto)
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' Later installments get bank fields only when their form is 1.
                        If id_fpparc_demais = 1 Then
                            !codbanco = wc_banco
                            !agencia = wc_agencia
                            !conta = wc_conta
                            !pessoa = wc_pessoa
                            !cpfcnpj = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            '--PARCELAS X PREMIOS
            dsImportaMemoria.premios.Rows.Add()
            ' Like the header row, the premium row is taken as Rows(0), which assumes premios was
            ' empty before the call.
            With dsImportaMemoria.premios.Rows(0)
                !premioliquido = 0
                !custoapolice = 0
                !adicional = 0
                !IOF = 0

                ' For an endorsement only the net premium is set, from the first amount. Otherwise
                ' the blocks of the saved premium line map in header order: net premium, then
                ' charges into adicional, cost into custoapolice and IOF; the total block is not
                ' stored.
                If id_fpparc_um = 6 Then
                    !premioliquido = w_primpremioliquido
                Else
                    If ws_premios_aux <> "" Then
                        !premioliquido = bloco_da_linha(ws_premios_aux, 1)
                        !adicional = bloco_da_linha(ws_premios_aux, 2)
                        !custoapolice = bloco_da_linha(ws_premios_aux, 3)
                        !iof = bloco_da_linha(ws_premios_aux, 4)
                    End If
                End If
                !descontocorretor = 0
            End With
            ' AcceptChanges marks only the premium table as unchanged; the rows added to the
            ' installment tables stay marked as added.
            dsImportaMemoria.premios.AcceptChanges()

            ' The confirmation flag is set only after every section has run without an exception.
            stImporta.confirma = True
            carregar_financeiro_05665 = True
        Catch ex As Exception
            ' On any exception the method returns False, and rows already added to the tables stay
            ' there.
            carregar_financeiro_05665 = False
        End Try
    End Function

End Class
