' Reads a proposal document held as plain text in TextBox1 and turns it into in-memory financial
' records: one header row in cab_parcelas, one row per installment in parcelas, and one row of
' premium totals in premios. Anchor lines are found by searching for fixed labels, and values are
' then read at fixed line offsets and column positions from those anchors, so the document layout
' is what the code depends on. A payment code read from the installment table decides how each
' installment's payment method, due date, bank account or card data are filled. The IOF rate comes
' from the first ramos row of frmFinanceiroProposta and is applied as a percentage. For some
' codes, bank details are read from the form-level wc_ fields after extrair_dados_conta_05886
' returns True.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    '05886
  
    Public Function carregar_financeiro_05321_web() As Boolean
        ' Any exception during the parse returns False instead of propagating. Rows added to the
        ' dataset tables before the failure stay there, and stImporta.confirma is set only on the
        ' success path.
        Try
            Dim tmpString, conteudolinha, codigoformapag As String
            Dim inival, iniparc, iniapolice As Integer
            Dim datacalculo As Date
            Dim linhaatual, j, part_ini, i As Integer
            ' Money values are held as Single and filled by implicit conversion from the extracted
            ' text. parcela1 is the first installment's value and premioliquidoparcela1 is the
            ' value given to every later installment.
            Dim parcela1, iof, iof_parcela1, premioliquidototal As Single
            Dim premioliquidoparcela1 As Single
            Dim inivalorparcela, inicor As Integer
            Dim proposta_certa As Boolean
            ' The rate is a percentage and is divided by 100 wherever it is applied, so 7.38 means
            ' 7.38%.
            iof = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            iof_parcela1 = 0
            premioliquidototal = 0
            premioliquidoparcela1 = 0
            parcela1 = 0
            proposta_certa = False
            ' part_ini first records which installment header was found (1 for the first label, 2
            ' for the fallback) and is later reused as a line offset for premium values.
            part_ini = 1
            ' The document counts as the simplified residential kind only when the line with
            ' "RESIDENCIAL SIMPLIFICADO" does not also contain "Auto + Residencial Simplificado".
            ' In that case the labels searched below are read at their second occurrence. A search
            ' result of 0 means the label was not found.
            linhaatual = verifica_linha_texto(TextBox1, "RESIDENCIAL SIMPLIFICADO")
            If linhaatual <> 0 Then
                conteudolinha = conteudo_linha(TextBox1, linhaatual)
                If Not verificar_texto_existe_string(conteudolinha, "Auto + Residencial Simplificado") Then
                    proposta_certa = True
                End If
            End If
            ' cab_parcelas must be empty on entry, because Rows(0) has to be the row just added.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                ' These defaults stay in place when no installment table is found: one installment
                ' and payment code "11".
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
                codigoformapag = "11"
                ' The installment table header is searched first as "VALOR DAS PARCELAS" and then
                ' as "VALORES EM REAIS PARCELAS". If neither exists, inivalorparcela stays 0 and
                ' the defaults are kept.
                inivalorparcela = verifica_linha_texto(TextBox1, "VALOR DAS PARCELAS")
                If inivalorparcela = 0 Then
                    inivalorparcela = verifica_linha_texto(TextBox1, "VALORES EM REAIS PARCELAS")
                    part_ini = 2
                End If
                If inivalorparcela <> 0 Then
                    If proposta_certa Then
                        If part_ini = 1 Then
                            ' The search resumes one line after the first hit so that the second
                            ' table is used. If there is no second hit, the first one stays.
                            linhaatual = verifica_linha_texto_apartirdalinha(TextBox1, "VALOR DAS PARCELAS", inivalorparcela + 1)
                        Else
                            linhaatual = verifica_linha_texto_apartirdalinha(TextBox1, "VALORES EM REAIS PARCELAS", inivalorparcela + 1)
                        End If
                        If linhaatual <> 0 Then
                            inivalorparcela = linhaatual
                        End If
                    End If
                    ' The data row sits two lines below the header. Its first block is either a
                    ' numeric payment code followed by the installment count, or a non-numeric
                    ' block whose digits give the count, in which case the payment code becomes
                    ' "81".
                    conteudolinha = conteudo_linha(TextBox1, inivalorparcela + 2)
                    '145,50   11   3  R$      0,31   0,00   0,00   0,00  13,81
                    tmpString = bloco_da_linha(conteudolinha, 1)
                    'pega qtd parcelas e codigoformapag
                    If IsNumeric(tmpString) Then
                        codigoformapag = tmpString
                        tmpString = bloco_da_linha(conteudolinha, 2)
                        ' The second block is reduced with the digit set before the numeric check,
                        ' and the count is stored only if what remains is numeric.
                        tmpString = conteudo_linha_enquanto_cadeia(tmpString, "0123456789")
                        If IsNumeric(tmpString) Then
                            .Item("qtdparcelas") = tmpString
                        End If
                    Else
                        tmpString = conteudo_linha_enquanto_cadeia(tmpString, "0123456789")
                        If IsNumeric(tmpString) Then
                            .Item("qtdparcelas") = tmpString
                        End If
                        ' The integer 81 is converted to the string "81", which the Select Case
                        ' below matches.
                        codigoformapag = 81
                    End If
                End If
            End With
            'PEGAR A DATA DA PRIMEIRA VIA (2º PARCELA)
            inival = verifica_linha_texto(TextBox1, "Parcela Tipo")
            ' Without a "Parcela Tipo" line, due-date lines are read relative to the data row two
            ' lines below the installment header.
            If inival = 0 Then
                inival = inivalorparcela + 2
            End If
            ' The row two lines below the anchor must end in a number. If it does not, the anchor
            ' moves down one line and is checked again, and it may move one more line without a
            ' further check, so it shifts by at most 2. inival is not moved with it.
            conteudolinha = conteudo_linha(TextBox1, inivalorparcela + 2)
            tmpString = CStr(ultimo_bloco(conteudolinha))
            If Not IsNumeric(tmpString) Then
                inivalorparcela = inivalorparcela + 1
                conteudolinha = conteudo_linha(TextBox1, inivalorparcela + 2)
                tmpString = CStr(ultimo_bloco(conteudolinha))
                If Not IsNumeric(tmpString) Then
                    inivalorparcela = inivalorparcela + 1
                End If
            End If
            'PEGAR A VALOR DO IOF DO SEGURO
            For j = 0 To 20
                ' The IOF label must be on a line of its own, matched after trimming, and its
                ' value is the last block of the following line. Only the 21 lines from the anchor
                ' onward are scanned and the first numeric hit wins. Without one, iof_parcela1
                ' stays 0.
                conteudolinha = conteudo_linha(TextBox1, inivalorparcela + j)
                conteudolinha = my_trim(conteudolinha)
                If conteudolinha = "I.O.F." Then
                    conteudolinha = conteudo_linha(TextBox1, inivalorparcela + j + 1)
                    conteudolinha = my_trim(conteudolinha)
                    conteudolinha = CStr(ultimo_bloco(conteudolinha))
                    If IsNumeric(conteudolinha) Then
                        iof_parcela1 = conteudolinha
                        Exit For
                    End If
                End If
            Next
            'calcula a parcela 1 através do prêmio total + custo - primeira parcela
            'o iof já estará incluso
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1 Then
                If premioliquidototal < 0 Then
                    premioliquidototal = premioliquidototal * (-1)
                End If
                ' With a single installment, the whole amount is the one read under the IOF label,
                ' so it already includes IOF, and no value is kept for later installments.
                parcela1 = iof_parcela1
                premioliquidoparcela1 = 0
            Else
                'pega o valor da primeira parcela do seguro
                conteudolinha = conteudo_linha(TextBox1, inivalorparcela + 2)
                ' With several installments, the last block of the data row gives one installment
                ' value, and every installment, the first included, receives that same value.
                conteudolinha = my_trim(conteudolinha)
                conteudolinha = CStr(ultimo_bloco(conteudolinha))
                If IsNumeric(conteudolinha) Then
                    parcela1 = conteudolinha
                    premioliquidoparcela1 = conteudolinha
                End If
            End If
            'PEGANDO AS PARCELAS
            For i = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If i = 1 Then
                        .Item("valor") = parcela1
                    Else
                        .Item("valor") = premioliquidoparcela1
                    End If
                    ' codigoformapag is the same for every installment, so every row takes the
                    ' same branch. Only the first row sometimes differs in id_formapag or in where
                    ' its due date comes from.
                    Select Case codigoformapag
                        Case "97"
                            ' Code "97" gets fixed payment and card-brand ids, with an empty card
                            ' number and expiry.
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5
                            .Item("ncartao") = ""
                            .Item("validadecartao") = ""
                        Case "11"
                            .Item("id_formapag") = 3
                            If inivalorparcela <> 0 Then
                                conteudolinha = conteudo_linha(TextBox1, inival)
                                '12/12/2017  Parcela 02 a 10        1.349,87   R$    134,99    CMV  18
                                conteudolinha = my_trim(conteudolinha)
                                ' Due dates are read only when the line at inival begins with
                                ' "Parcela". Installment i is then on the line inival + i.
                                If Mid(conteudolinha, 1, 7) = "Parcela" Then
                                    conteudolinha = conteudo_linha(TextBox1, inival + i)
                                    conteudolinha = my_trim(conteudolinha)
                                    ' A space as the second character means the line starts with a
                                    ' one-character number. The 10-character date window then
                                    ' starts at column 10 instead of 11, and the value is stored
                                    ' only if IsDate accepts it.
                                    If Mid(conteudolinha, 2, 1) = " " Then
                                        iniparc = 10
                                    Else
                                        iniparc = 11
                                    End If
                                    conteudolinha = Mid(conteudolinha, iniparc, 10)
                                    If IsDate(conteudolinha) Then
                                        .Item("vencimento") = conteudolinha
                                    End If
                                End If
                            End If
                        Case "51"
                            ' For code "51", the first installment gets id 1 and the rest id 3.
                            ' Only the first installment reads a due date and bank account, taken
                            ' from the line after inival.
                            If i = 1 Then
                                .Item("id_formapag") = 1
                            Else
                                .Item("id_formapag") = 3
                            End If
                            If i = 1 Then
                                If inivalorparcela <> 0 Then
                                    conteudolinha = conteudo_linha(TextBox1, inival + i)
                                    'cpf/cnpj
                                    conteudolinha = my_trim(conteudolinha)
                                    ' The same one-column shift rule applies here, for a date
                                    ' starting at column 7 or 8.
                                    If Mid(conteudolinha, 2, 1) = " " Then
                                        iniapolice = 7
                                    Else
                                        iniapolice = 8
                                    End If
                                    tmpString = Mid(conteudolinha, iniapolice, 10)
                                    If IsDate(tmpString) Then
                                        .Item("vencimento") = tmpString
                                    End If
                                    ' On success, bank, branch, account, person type and CPF/CNPJ
                                    ' come from the form-level wc_ fields. On failure these
                                    ' columns are left unset.
                                    If extrair_dados_conta_05886(conteudolinha) Then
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
                            '24/06/2014
                            inival = verifica_linha_texto(TextBox1, "Tipo Banco Agência Conta")
                            If inival <> 0 Then
                                conteudolinha = conteudo_linha(TextBox1, inival + 1)
                                conteudolinha = my_trim(conteudolinha)
                                'cpf/cnpj
                                tmpString = bloco_da_linha(conteudolinha, 2)
                                If IsNumeric(tmpString) Then
                                    .Item("codbanco") = tmpString
                                End If
                                tmpString = bloco_da_linha(conteudolinha, 3)
                                .Item("agencia") = tmpString
                                ' Everything after the branch text remains, and its last block is
                                ' the CPF/CNPJ. A 14-character value matches the formatted CPF
                                ' length (000.000.000-00), so the holder is marked F, and any
                                ' other length is marked J.
                                conteudolinha = conteudo_linha_apostexto(conteudolinha, tmpString)
                                tmpString = ultimo_bloco(conteudolinha)
                                tmpString = Trim(tmpString)
                                If Len(tmpString) = 14 Then
                                    .Item("pessoa") = "F"
                                    .Item("cpfcnpj") = tmpString
                                Else
                                    .Item("pessoa") = "J"
                                    .Item("cpfcnpj") = tmpString
                                End If
                                ' With the document number removed, the first and last remaining
                                ' blocks are the account and its digit. For example, "12345 6"
                                ' gives "12345-6", while a single block "123456" is stored
                                ' unchanged because first and last coincide.
                                conteudolinha = tirar_ultimo_bloco(conteudolinha)
                                conteudolinha = Trim(conteudolinha)
                                tmpString = bloco_da_linha(conteudolinha, 1)
                                conteudolinha = ultimo_bloco(conteudolinha)
                                tmpString = Trim(tmpString)
                                conteudolinha = Trim(conteudolinha)
                                If conteudolinha <> tmpString Then
                                    .Item("conta") = tmpString + "-" + conteudolinha
                                Else
                                    .Item("conta") = conteudolinha
                                End If
                                ' Due dates are today plus i-1 months, so installment 3 falls two
                                ' months from today.
                                .Item("vencimento") = Today.AddMonths(i - 1)
                            End If
                        Case "53"
                            ' For code "53", the first installment gets id 2 and its due date from
                            ' the validity section. Later installments get id 1, with date and
                            ' bank data read from their own lines.
                            If i = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 1
                            End If
                            If i = 1 Then
                                .Item("vencimento") = Today
                                inicor = verifica_linha_texto(TextBox1, "VIGÊNCIA")
                                If inicor <> 0 Then
                                    ' The start date is taken five lines below the "VIGÊNCIA"
                                    ' label, keeping only digits and slashes. If it does not
                                    ' parse, today stays as the due date.
                                    inicor = inicor + 5
                                    conteudolinha = conteudo_linha_caracteres_validos(TextBox1, inicor, "0123456789/")
                                    If IsDate(conteudolinha) Then
                                        .Item("vencimento") = CDate(conteudolinha)
                                    End If
                                End If
                            Else
                                ' Installment i (from 2 on) reads the line inival + i - 1, so
                                ' installment 2 uses the line right after inival.
                                conteudolinha = conteudo_linha(TextBox1, inival + i - 1)
                                conteudolinha = my_trim(conteudolinha)
                                If Mid(conteudolinha, 2, 1) = " " Then
                                    iniapolice = 7
                                Else
                                    iniapolice = 8
                                End If
                                tmpString = Mid(conteudolinha, iniapolice, 10)
                                If IsDate(tmpString) Then
                                    .Item("vencimento") = tmpString
                                End If
                                If extrair_dados_conta_05886(conteudolinha) Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If
                        Case "62"
                            .Item("id_formapag") = 5
                            ' The card number is taken from the text after the fixed marker
                            ' "485005500" on the line where that marker appears.
                            inival = verifica_linha_texto(TextBox1, "485005500")
                            If inival <> 0 Then
                                conteudolinha = conteudo_linha(TextBox1, inival)
                                conteudolinha = my_trim(conteudolinha)
                                conteudolinha = conteudo_linha_apostexto(conteudolinha, "485005500")
                                ' The first digit picks the brand code and the grouping: 3 keeps
                                ' 15 digits as 4.6.5, while 4 and 5 keep 16 digits as 4.4.4.4. For
                                ' example, "4000123412341234" becomes "4000.1234.1234.1234". Any
                                ' other first digit leaves the brand unset and stores the text
                                ' unformatted.
                                tmpString = Mid(conteudolinha, 1, 1)
                                If tmpString = "3" Then
                                    .Item("codbandeira") = 3
                                    conteudolinha = Mid(conteudolinha, 1, 15)
                                    conteudolinha = Mid(conteudolinha, 1, 4) + "." + Mid(conteudolinha, 5, 6) + "." + Mid(conteudolinha, 11, 5)
                                Else
                                    If tmpString = "4" Then
                                        .Item("codbandeira") = 1
                                        conteudolinha = Mid(conteudolinha, 1, 16)
                                        conteudolinha = Mid(conteudolinha, 1, 4) + "." + Mid(conteudolinha, 5, 4) + "." + Mid(conteudolinha, 9, 4) + "." + Mid(conteudolinha, 13, 4)
                                    Else
                                        If tmpString = "5" Then
                                            .Item("codbandeira") = 2
                                            conteudolinha = Mid(conteudolinha, 1, 16)
                                            conteudolinha = Mid(conteudolinha, 1, 4) + "." + Mid(conteudolinha, 5, 4) + "." + Mid(conteudolinha, 9, 4) + "." + Mid(conteudolinha, 13, 4)
                                        End If
                                    End If
                                End If
                                .Item("ncartao") = conteudolinha
                                .Item("validadecartao") = ""
                            End If
                        Case "81"
                            ' Codes "81" and "25" mark the first installment with id 2 and the
                            ' rest with id 3.
                            If i = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 3
                            End If
                        Case "25" 'debito conta previsto em contrato
                            If i = 1 Then
                                .Item("id_formapag") = 2
                            Else
                                .Item("id_formapag") = 3
                            End If
                            ' A date is read six lines below the anchor, filtered twice through
                            ' conteudo_linha_enquanto_cadeia_inverso with digits and slash. Each
                            ' installment then adds i-1 months to it, so "21/04/14" gives the
                            ' third installment 21/06/14.
                            conteudolinha = conteudo_linha(TextBox1, inivalorparcela + 6)
                            'pega a data da ultima
                            '21/04/14
                            conteudolinha = my_trim(conteudolinha)
                            conteudolinha = conteudo_linha_enquanto_cadeia_inverso(conteudolinha, "0123456789/")
                            conteudolinha = conteudo_linha_enquanto_cadeia_inverso(conteudolinha, "0123456789/")
                            If IsDate(conteudolinha) Then
                                datacalculo = conteudolinha
                                .Item("vencimento") = datacalculo.AddMonths(i - 1)
                            End If
                        Case "21"
                            ' Code "21" sets the header's tipomovimento from each row's value: 3
                            ' when it is zero, otherwise 2. The last installment's value decides
                            ' the final setting.
                            .Item("id_formapag") = 6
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
            ' premios is also edited through Rows(0), so it must be empty on entry as well.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = 0
                ' The installment anchor is saved in inicor because inivalorparcela is reused
                ' below as a search result.
                inicor = inivalorparcela
                linhaatual = verifica_linha_texto(TextBox1, "Juros")
                'pegando o valor da juros parcelado
                If linhaatual <> 0 Then
                    ' Interest is read first from the second-to-last block of the line below
                    ' "Juros". Any number right after "Juros" on the label line then overrides it.
                    ' Both reads ignore "0,00" and non-numeric text.
                    conteudolinha = conteudo_linha(TextBox1, linhaatual + 1)
                    conteudolinha = my_trim(conteudolinha)
                    conteudolinha = tirar_ultimo_bloco(conteudolinha)
                    tmpString = CStr(ultimo_bloco(conteudolinha))
                    If tmpString <> "0,00" Then
                        If IsNumeric(tmpString) Then
                            .Item("adicional") = my_trim(tmpString)
                        End If
                    End If
                    conteudolinha = conteudo_linha(TextBox1, linhaatual)
                    tmpString = my_trim(conteudo_linha_apostexto(conteudolinha, "Juros"))
                    If tmpString <> "0,00" Then
                        If IsNumeric(tmpString) Then
                            .Item("adicional") = my_trim(tmpString)
                        End If
                    End If
                Else
                    ' Without a "Juros" label, code "97" reads the same second-to-last block two
                    ' lines below the saved anchor.
                    If codigoformapag = "97" Then 'se for DDA pegar o valor da VIA +2
                        conteudolinha = conteudo_linha(TextBox1, inicor + 2)
                        conteudolinha = my_trim(conteudolinha)
                        conteudolinha = tirar_ultimo_bloco(conteudolinha)
                        tmpString = CStr(ultimo_bloco(conteudolinha))
                        If tmpString <> "0,00" Then
                            If IsNumeric(tmpString) Then
                                .Item("adicional") = my_trim(tmpString)
                            End If
                        End If
                    End If
                End If
                'pegando o custo de apólice da juros parcelado
                part_ini = 8
                ' part_ini now becomes the line offset from the "Custo de Apólice" label to its
                ' value. It defaults to 8 when the label is missing, and the same offset is reused
                ' for "Prêmio Líquido Total".
                .Item("custoapolice") = 0
                linhaatual = verifica_linha_texto(TextBox1, "Custo de Apólice")
                If linhaatual <> 0 Then
                    If proposta_certa Then
                        inivalorparcela = verifica_linha_texto_apartirdalinha(TextBox1, "Custo de Apólice", linhaatual + 1)
                        If inivalorparcela <> 0 Then
                            linhaatual = inivalorparcela
                        End If
                    End If
                    ' The tenth line below the label shows which layout is in use. If it starts
                    ' with R$ or is a number, values sit 9 lines below the label, otherwise 7.
                    tmpString = my_trim(conteudo_linha(TextBox1, linhaatual + 10))
                    If Mid(tmpString, 1, 2) = "R$" Then
                        part_ini = 9
                    Else
                        If IsNumeric(tmpString) Then
                            part_ini = 9
                        Else
                            part_ini = 7
                        End If
                    End If
                    conteudolinha = my_trim(conteudo_linha(TextBox1, linhaatual + part_ini))
                    ' The R$ sign is removed before the zero and numeric checks.
                    conteudolinha = tirar_cifrao(conteudolinha)
                    If conteudolinha <> "0,00" Then
                        If IsNumeric(conteudolinha) Then
                            .Item("custoapolice") = my_trim(conteudolinha)
                        End If
                    End If
                End If
                .Item("premioliquido") = 0
                ' The net premium is read at the same offset below its label as the policy cost.
                ' For the simplified residential kind, the second label is used.
                linhaatual = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If linhaatual <> 0 Then
                    If proposta_certa Then
                        inivalorparcela = verifica_linha_texto_apartirdalinha(TextBox1, "Prêmio Líquido Total", linhaatual + 1)
                        If inivalorparcela <> 0 Then
                            linhaatual = inivalorparcela
                        End If
                    End If
                    '31/05/2017       CGL                       AAJ    001    Suporte Avançado   105,30    R$    -  
                    conteudolinha = my_trim(conteudo_linha(TextBox1, linhaatual + part_ini))
                    conteudolinha = tirar_cifrao(conteudolinha)
                    If conteudolinha <> "0,00" Then
                        If IsNumeric(conteudolinha) Then 'pegando o valor normal prêmio total
                            .Item("premioliquido") = my_trim(conteudolinha)
                        End If
                    End If
                End If
                If codigoformapag = "97" Then
                    'a partir do valor líquido do boleto
                    premioliquidototal = iof_parcela1
                    ' For code "97", the net premium read above is replaced by one derived from
                    ' the IOF-inclusive amount: subtract the policy cost and the interest together
                    ' with their IOF, then divide out the rate. For example, with amount 107.38,
                    ' cost 10, no interest and rate 7.38: 107.38 - 10.738 = 96.642, and 96.642 /
                    ' 1.0738 = 90.00.
                    premioliquidototal = premioliquidototal - (.Item("custoapolice") + ((.Item("custoapolice") * iof) / 100))
                    If .Item("adicional") <> 0 Then
                        premioliquidototal = premioliquidototal - (.Item("adicional") + ((.Item("adicional") * iof) / 100))
                    End If
                    premioliquidototal = premioliquidototal / (1 + (iof / 100))
                    .Item("premioliquido") = Math.Round(premioliquidototal, 2)
                End If
                'calculando o ioft
                .Item("iof") = 0
                ' IOF is the rate applied to net premium plus policy cost plus interest. With
                ' 90.00 + 10.00 + 0 at 7.38, this gives 7.38.
                If codigoformapag = "97" Then
                    .Item("iof") = (.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * iof / 100
                Else
                    .Item("iof") = (.Item("premioliquido") + .Item("custoapolice") + .Item("adicional")) * iof / 100
                End If
                'descontocorretor 
                .Item("descontocorretor") = 0
                ' The discount follows its label on the same line. Only digits, dots and commas
                ' are kept, so the minus sign is dropped and "-2.168,02" is stored as "2.168,02".
                linhaatual = verifica_linha_texto(TextBox1, "Desconto Emissão Especial")
                If linhaatual <> 0 Then
                    '08/09/2014                 Desconto Emissão Especial R$               -2.168,02        
                    conteudolinha = conteudo_linha(TextBox1, linhaatual)
                    '08/09/2014                           -2.168,02        
                    tmpString = conteudo_linha_apostexto(conteudolinha, "Desconto Emissão Especial")
                    tmpString = my_trim(tmpString)
                    conteudolinha = conteudo_string_caracteres_validos(tmpString, "0123456789.,")
                    If IsNumeric(conteudolinha) Then
                        .Item("descontocorretor") = my_trim(conteudolinha)
                    End If
                End If
            End With
            ' AcceptChanges marks the premios rows as unchanged, while cab_parcelas and parcelas
            ' keep their added state.
            dsImportaMemoria.premios.AcceptChanges()
            ' stImporta.confirma is set only here, after all three tables are filled.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
