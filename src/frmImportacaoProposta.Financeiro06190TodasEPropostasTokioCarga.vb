' Reads the proposal text in TextBox1 and turns its billing section into the financial rows of an
' imported proposal, and separately tells whether the text is a cargo-vehicle proposal.
' carregar_financeiro_06190_todas does the work in stages. It first finds the endorsement billing
' line, the payment day and the payment form. When the form is 1 it collects bank and CPF/CNPJ
' data into the wc_ values. It then writes one cab_parcelas header row, one parcelas row per
' installment and one premios row into dsImportaMemoria, and finally sets stImporta.confirma. The
' bank stage must run before the installment loop, because the loop copies the wc_ values into
' each installment paid by form 1. propostas_tokio_carga only checks for three marker texts.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region " Declaração "

#Region " Declaração Variáveis "

#End Region

#End Region

#Region "Rotinas Propostas Específicas"


    ''' <summary>
    ''' Returns False for an endorsement without charge or refund, and also when any exception is
    ''' raised, because the Catch swallows it. In that case rows already added to dsImportaMemoria
    ''' stay there. Otherwise it fills the three tables and returns True.
    ''' </summary>
    Function carregar_financeiro_06190_todas() As Boolean
        Dim linha As String
        Dim datab As Date
        Dim i As Integer
        Dim iof As Single
        Dim indice_financeiro As Integer
        Dim indice_financeiro_demais As Integer
        Dim diapag As Integer
        Dim textob1 As String
        Dim digito As String
        Dim datab2 As String
        Dim Fper_emp As Single
        Dim Fper_emp_demais As Single
        Dim i2 As Integer
        Dim esp_tipo_movimento As Integer
        Dim esp_tot_parcelas As Integer

        Try
            ' If the ramos table of frmFinanceiroProposta has no rows, Rows(0) throws and the
            ' function ends through the Catch with False.
            iof = My.Forms.frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            fper_emp = 0
            fper_emp_demais = 0
            indice_financeiro = 3
            indice_financeiro_demais = 3
            linha = ""
            datab = Today
            textob1 = ""
            digito = ""
            datab2 = ""
            diapag = -1
            ' Defaults used when the billing line is absent or unreadable: one installment and
            ' movement type 1.
            esp_tot_parcelas = 1
            esp_tipo_movimento = 1
            If verifica_linha_texto(TextBox1, "Endosso sem cobrança ou restituição de prêmio") Then
                mensagem("Endosso sem cobrança!")
                Return False
            End If

            ' Payment form codes used below: 1 makes the bank data be collected and copied into
            ' installments, 3 is chosen for a "Ficha" payment line, and 2 is the fallback.
            indice_financeiro = 2
            indice_financeiro_demais = 2

            ' MOVIMENTO DIA VISTA IMEDIATO
            i = verifica_linha_texto(TextBox1, "Endosso de cobrança em")

            ' verifica_linha_texto returns a line index, and the If treats any nonzero value as
            ' found, so an index of 0 reads as not found.
            If i Then

                linha = my_trim(conteudo_linha(TextBox1, i))

                ' TIPO TOTAL PARCELAS
                textob1 = conteudo_linha_apostexto(linha, "cobrança em")

                ' The installment count comes from the digits after "cobrança em". For example
                ' "cobrança em 3" gives 3. An empty result keeps the default of 1.
                textob1 = conteudo_linha_enquanto_cadeia(textob1, "0123456789")
                If textob1 <> "" Then
                    esp_tot_parcelas = Val(textob1)
                End If

                ' TIPO PRIMEIRO PARCELA
                textob1 = conteudo_linha_apostexto(linha, "de R$")

                textob1 = conteudo_linha_enquanto_cadeia(textob1, "0123456789.,")
                ' A trailing comma is removed so the amount ends with its last digit before
                ' IsNumeric and CSng. The same amount is then used for the first and for every
                ' later installment.
                If textob1 <> "" AndAlso Mid(textob1, Len(textob1), 1) = "," Then
                    textob1 = Mid(textob1, 1, Len(textob1) - 1)
                End If

                If IsNumeric(textob1) Then
                    Fper_emp = CSng(textob1)
                    Fper_emp_demais = CSng(textob1)
                End If

                ' VENCIMENTO PRIMEIRA PARCELA
                textob1 = conteudo_linha_apostexto(linha, "com vencimento em")
                textob1 = conteudo_linha_enquanto_cadeia(textob1, "0123456789/")

                ' An unparseable due date leaves datab at Today, so the first installment falls
                ' due today.
                If IsDate(textob1) Then
                    datab = textob1
                End If

                ' PROGRAMACAO PARCELAS
                i = verifica_linha_texto(TextBox1, "Dia de Pagto")

                ' The day is taken from the line after "Dia de Pagto". Only 1 to 31 is accepted;
                ' anything else keeps diapag at -1, which later means "use today's day of the
                ' month".
                If i Then
                    ' DIA PARCELAMENTO PARCELAS
                    linha = my_trim(conteudo_linha(TextBox1, i + 1))
                    linha = conteudo_linha_enquanto_cadeia(linha, "0123456789")

                    If IsNumeric(linha) Then
                        If Val(linha) >= 1 And Val(linha) <= 31 Then
                            diapag = Val(linha)
                        End If
                    End If

                    ' PAGTO DEMAIS PARCELAS ATRAVES DE BOLETO
                    linha = my_trim(conteudo_linha(TextBox1, i - 1))

                    ' The line just above "Dia de Pagto" decides the payment form. A start of
                    ' "Ficha" in any of the three casings gives form 3; anything else gives form
                    ' 1, which turns on the bank-data stage.
                    If Mid(linha, 1, 5) = "Ficha" Or Mid(linha, 1, 5) = "FICHA" Or _
                       Mid(linha, 1, 5) = "ficha" Then
                        indice_financeiro = 3
                        indice_financeiro_demais = 3
                    Else
                        indice_financeiro = 1
                        indice_financeiro_demais = 1
                    End If
                End If

            Else

                ' Without a billing line, and when tipoproposta is not "NR", the proposal is
                ' treated as movement type 2: one installment of value 0, which the premium stage
                ' later replaces with the negated net premium. For "NR" the defaults stay: type 1,
                ' one installment, value 0, form 2, due today.
                If stImporta.tipoproposta <> "NR" Then
                    linha = my_trim(conteudo_linha(TextBox1, i))
                    indice_financeiro = 2
                    indice_financeiro_demais = 2
                    esp_tot_parcelas = 1
                    esp_tipo_movimento = 2

                    ' TRAVA PARA INCLUIR PARCELA PREMIO A 0.00
                    Fper_emp = 0
                    Fper_emp_demais = 0
                End If
            End If

            ' INFORMACOES DADOS BANCARIOS
            If indice_financeiro = 1 Or indice_financeiro_demais = 1 Then
                ' The bank code comes from the line after "Banco". It is stored only when its
                ' digits are numeric; otherwise the previous wc_banco is kept.
                i = verifica_linha_texto(TextBox1, "Banco")

                If i Then
                    ' CODIGO BANCO DEBITO
                    linha = my_trim(conteudo_linha(TextBox1, i + 1)) ' Banco
                    textob1 = conteudo_linha_enquanto_cadeia(linha, "0123456789")
                    If IsNumeric(textob1) Then
                        wc_banco = textob1
                    End If
                End If

                i = verifica_linha_texto(TextBox1, "Agência")

                If i Then
                    ' AGENCIA DEBITO
                    linha = my_trim(conteudo_linha(TextBox1, i + 1)) ' Agencia
                    ' Values longer than the limits (10 characters for the agency on the next
                    ' line, 15 for the account on the previous line) are ignored, and earlier wc_
                    ' values stay in place.
                    If Len(linha) <= 10 Then
                        wc_agencia = linha
                    End If

                    ' CONTA CORRENTE
                    linha = my_trim(conteudo_linha(TextBox1, i - 1)) ' Conta
                    If Len(linha) <= 15 Then
                        wc_conta = linha
                    End If
                End If

                i = verifica_linha_texto(TextBox1, "portador do CPF/CNPJ")
                If i Then
                    ' EXCTRAI LINHA
                    linha = my_trim(conteudo_linha(TextBox1, i))

                    ' EXTRAI COMENTARIO
                    linha = my_trim(conteudo_linha_apostexto(linha, "portador do CPF/CNPJ"))
                    ' EXTRAI NUMERO CPF/CNPJ
                    linha = conteudo_linha_enquanto_cadeia(linha, "0123456789-./")
                    ' The length of the formatted number decides the person type. 000.000.000-00
                    ' has 14 characters and is a CPF, giving "F". 00.000.000/0000-00 has 18
                    ' characters and is a CNPJ, giving "J". Any other length leaves wc_pessoa and
                    ' wc_cpfcnpj unchanged.
                    Select Case Len(linha)
                        Case 14 ' CPF
                            wc_pessoa = "F"
                            wc_cpfcnpj = linha
                        Case 18 ' CNPJ
                            wc_pessoa = "J"
                            wc_cpfcnpj = linha
                        Case Else
                            ' Erro
                    End Select
                End If
            End If

            ' PARCELAMENTO FINANCEIRO
            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' Writes to Rows(0). If cab_parcelas already held a row, the values overwrite that
            ' first row rather than the row just added.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = esp_tipo_movimento
                .Item("qtdparcelas") = esp_tot_parcelas
            End With

            ' The loop bound is read back from the header row, so it equals esp_tot_parcelas.
            For i2 = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' The first installment uses the parsed first due date and the first payment
                    ' form. Bank data is attached only when that form is 1.
                    If i2 = 1 Then
                        .Item("valor") = Fper_emp
                        .Item("id_formapag") = indice_financeiro
                        .Item("vencimento") = datab
                        If indice_financeiro = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = Fper_emp_demais
                        .Item("id_formapag") = indice_financeiro_demais
                        ' Each later installment moves datab forward by one month and then
                        ' rebuilds the date with the payment day. Because datab itself is never
                        ' clamped, a short month does not shift the months that follow.
                        datab = datab.AddMonths(1)

                        ' With no valid payment day, today's day of the month is used. The month
                        ' and year are padded through strzeron to 2 and 4 characters.
                        digito = IIf(diapag = -1, Today.Day, diapag)
                        textob1 = strzeron(Month(datab), 2)
                        datab2 = strzeron(Year(datab), 4)
                        linha = digito & "/" & textob1 & "/" & datab2

                        ' When the day does not exist in the target month, the code steps down: 31
                        ' tries 30, 29, then 28; 30 tries 29, then 28; 29 tries 28. For example,
                        ' day 31 in a 28-day February fails at 30 and 29 and lands on 28. If no
                        ' candidate parses, vencimento is left unset.
                        If IsDate(linha) Then
                            .Item("vencimento") = CDate(linha)
                        Else
                            If digito = "29" Then
                                linha = "28" & "/" & textob1 & "/" & datab2
                                If IsDate(linha) Then
                                    .Item("vencimento") = CDate(linha)
                                End If
                            End If
                            If digito = "30" Then
                                linha = "29" & "/" & textob1 & "/" & datab2
                                If IsDate(linha) Then
                                    .Item("vencimento") = CDate(linha)
                                Else
                                    linha = "28" & "/" & textob1 & "/" & datab2
                                    If IsDate(linha) Then
                                        .Item("vencimento") = CDate(linha)
                                    End If
                                End If
                            End If
                            If digito = "31" Then
                                linha = "30" & "/" & textob1 & "/" & datab2
                                If IsDate(linha) Then
                                    .Item("vencimento") = CDate(linha)
                                Else
                                    linha = "29" & "/" & textob1 & "/" & datab2
                                    If IsDate(linha) Then
                                        .Item("vencimento") = CDate(linha)
                                    Else
                                        linha = "28" & "/" & textob1 & "/" & datab2
                                        If IsDate(linha) Then
                                            .Item("vencimento") = CDate(linha)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ' FINANCEIRO BOLETO
                        If indice_financeiro_demais = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            'PARCELAMENTO PREMIO E ENCARGOS
            dsImportaMemoria.premios.Rows.Add()
            ' All amounts start at 0, so any label that is not found, or a value that is not
            ' numeric, leaves 0.
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0

                If esp_tipo_movimento = 1 Then
                    ' For type 1 the net premium is the last block of the line holding the label.
                    ' Issuance cost, interest and IOF are each taken from the line after their
                    ' label.
                    i = verifica_linha_texto(TextBox1, "PRÊMIO LÍQUIDO TOTAL")
                    If i Then
                        linha = conteudo_linha(TextBox1, i)
                        linha = ultimo_bloco(linha)
                        If IsNumeric(linha) Then
                            .Item("premioliquido") = linha
                        End If
                    End If

                    ' CUSTO DE EMISSAO
                    i = verifica_linha_texto(TextBox1, "Custo de Emissão")
                    If i Then
                        linha = conteudo_linha(TextBox1, i + 1)
                        linha = ultimo_bloco(linha)
                        If IsNumeric(linha) Then
                            .Item("custoapolice") = linha
                        End If
                    End If

                    ' JUROS
                    i = verifica_linha_texto(TextBox1, "Juros")
                    If i Then
                        linha = conteudo_linha(TextBox1, i + 1)
                        linha = ultimo_bloco(linha)
                        If IsNumeric(linha) Then
                            .Item("adicional") = linha
                        End If
                    End If

                    ' IOF
                    i = verifica_linha_texto(TextBox1, "IOF")
                    If i Then
                        linha = conteudo_linha(TextBox1, i + 1)
                        linha = ultimo_bloco(linha)
                        If IsNumeric(linha) Then
                            .Item("IOF") = linha
                        End If
                    End If
                Else
                    i = verifica_linha_texto(TextBox1, "PRÊMIO LÍQUIDO TOTAL")
                    If i Then
                        linha = conteudo_linha(TextBox1, i)
                        linha = ultimo_bloco(linha)
                        If IsNumeric(linha) Then
                            Dim premio_l As Single
                            ' For type 2 the net premium is negated, so 250 becomes -250. It
                            ' replaces the zero placed in the first installment earlier.
                            premio_l = -1 * CSng(linha)
                            .Item("premioliquido") = premio_l
                            If dsImportaMemoria.parcelas.Rows.Count <> 0 Then
                                dsImportaMemoria.parcelas.Rows(0).Item("valor") = premio_l
                            End If
                        End If
                    End If
                End If

                'DESCONTOS DE COBRANCA
                .Item("descontocorretor") = 0
            End With
            ' Marks the premios rows as Unchanged. The parcelas and cab_parcelas rows keep their
            ' Added state.
            dsImportaMemoria.premios.AcceptChanges()

            ' Signals that the import produced financial data.
            stImporta.confirma = True

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' All three checks always run, so the result is True when any one marker is found. The first
    ''' marker is searched with 0 as the third argument, the other two with 2.
    ''' </summary>
    Public Function propostas_tokio_carga() As Boolean
        Dim blocarga As Boolean

        blocarga = False

        ' VERIFICAR SE EXISTE AUTOCARGA
        ' AUTOCARGA ====================================
        If verificar_texto_existe(TextBox1, "Auto Carga", 0) Then
            blocarga = True
        End If

        If verificar_texto_existe(TextBox1, "Proposta Seguro Tokio Marine Caminhão", 2) Then
            blocarga = True
        End If

        If verificar_texto_existe(TextBox1, "Proposta Seguro Tokio Marine Utilitário Carga", 2) Then
            blocarga = True
        End If

        Return blocarga

    End Function

#End Region

End Class
