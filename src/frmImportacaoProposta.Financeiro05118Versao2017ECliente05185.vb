' Fills the in-memory dataset dsImportaMemoria from the proposal text in TextBox1 by finding label
' lines and cutting values out of them or out of the lines just above or below.
' carregar_financeiro_05118_2017 reads dates, payment kinds, bank or card data and the installment
' split, then writes one cab_parcelas row, one parcelas row per installment and one premios row.
' carregar_cliente_05185 writes one cliente row from stImporta.pessoa, stImporta.nomecliente and
' the text, then optional endereco, fones and internet rows. Both use state kept outside these
' methods: stImporta, wc_banco, wc_agencia, wc_conta, wc_pessoa, wc_cpfcnpj, DsetCEP and
' frmFinanceiroProposta's ramos table. Each sets stImporta.confirma and returns True only after
' running to the end; any exception returns False, and rows added before it stay in the tables.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The order of steps matters here. Both payment kinds are read before the bank and card
    ''' sections, because those sections run only for certain kinds. The installment count is stored
    ''' in cab_parcelas before the installment loop, because the loop reads it back from that row.
    ''' </summary>
    Public Function carregar_financeiro_05118_2017() As Boolean
        Try
            'posso testar cada parte e desviar pro próximo caso não tenha encontrado

            Dim wn_iof As Single
            ' The IOF percent comes from the first row of ramos and is used only to build the
            ' multiplier wn_valor_ii. If ramos has no rows, Rows(0) throws and the function
            ' returns False.
            wn_iof = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")

            ' This fixed emission cost enters only the adicional formula.
            Dim wn_custo_emissao As Single = 60
            Dim wn_premioliquido_primeira As Single = 0
            Dim wn_premioliquido_demais As Single = 0
            ' Both payment kinds start at 3 and keep that value when a label is missing or its
            ' text does not start with CAR, DEB or DÉB.
            Dim wn_tipomovimento_primeira As Integer = 3
            Dim wn_tipomovimento_demais As Integer = 3
            ' Both due dates start at Today and are replaced only when a parseable date is found.
            Dim wd_pagamento_primeira As Date = Today
            Dim wd_pagamento_demais As Date = Today

            Dim wn_linha As Integer
            Dim wc_aux As String, wc_aux2 As String, wc_aux3 As String, wc_aux4 As String
            Dim wn_numero_parcelas As Integer = 1

            'nº do cartão de credito
            Dim wc_credito_numero As String = ""

            ' The second block of the "Vigência:" line sets the base date for both the first
            ' installment and the later ones. "Data de Pagamento" can later override the first
            ' installment only.
            wn_linha = verifica_linha_texto(Me.TextBox1, "Vigência:")
            ' For an Integer, Nothing is 0, so this test passes only when the returned line number
            ' is not 0. The same holds for every "<> Nothing" and "= Nothing" test on wn_linha
            ' below.
            If wn_linha <> Nothing Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                wc_aux2 = bloco_da_linha(wc_aux, 2)
                If IsDate(wc_aux2) Then
                    wd_pagamento_primeira = CDate(wc_aux2)
                    wd_pagamento_demais = CDate(wc_aux2)
                End If
            End If

            ' The kind is chosen from the first three letters of the uppercased text after the
            ' label. For example, "Cartão de Crédito" gives "CAR", so the kind is 5. "Débito"
            ' gives "DÉB", so the kind is 1. "Boleto" gives 3.
            wn_linha = verifica_linha_texto(Me.TextBox1, "Pagamento Entrada:")
            If wn_linha <> Nothing Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                wc_aux = my_trim(conteudo_linha_apostexto(wc_aux, "Pagamento Entrada:"))
                wc_aux = UCase(wc_aux)
                Select Case Mid(wc_aux, 1, 3)
                    Case "CAR"
                        wn_tipomovimento_primeira = 5
                    Case "DEB", "DÉB"
                        wn_tipomovimento_primeira = 1
                    Case Else
                        wn_tipomovimento_primeira = 3
                End Select
            End If

            ' The same classification is applied to the later installments, using the text after
            ' "Parcelas:" on the same line.
            wn_linha = verifica_linha_texto(Me.TextBox1, "Dados de Cobrança Demais Parcelas:")
            If wn_linha <> Nothing Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                wc_aux = my_trim(conteudo_linha_apostexto(wc_aux, "Parcelas:"))
                wc_aux = UCase(wc_aux)
                Select Case Mid(wc_aux, 1, 3)
                    Case "CAR"
                        wn_tipomovimento_demais = 5
                    Case "DEB", "DÉB"
                        wn_tipomovimento_demais = 1
                    Case Else
                        wn_tipomovimento_demais = 3
                End Select
            End If

            ' The date is read from the line below the label, and only the first installment's due
            ' date takes it.
            wn_linha = verifica_linha_texto(Me.TextBox1, "Data de Pagamento:")
            If wn_linha <> Nothing Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                If IsDate(wc_aux) Then
                    wd_pagamento_primeira = CDate(wc_aux)
                End If
            End If

            ' Bank data is gathered only when at least one kind is 1. wc_agencia, wc_conta,
            ' wc_banco, wc_pessoa and wc_cpfcnpj are not declared in this method, so a value from
            ' an earlier run stays whenever a label is missing or a length check rejects the new
            ' value.
            If wn_tipomovimento_primeira = 1 Or wn_tipomovimento_demais = 1 Then

                wn_linha = verifica_linha_texto(Me.TextBox1, "Conta Corrente:")
                If wn_linha <> Nothing Then
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    ' The agency is the text between "Agência:" and "Conta" on this line, accepted
                    ' up to 10 characters.
                    wc_aux2 = my_trim(conteudo_linha_entretexto(wc_aux, "Agência:", "Conta"))
                    If wc_aux2 <> "" Then
                        If Len(wc_aux2) <= 10 Then
                            wc_agencia = wc_aux2
                        End If
                    End If
                    ' The account is the line's last block, accepted up to 15 characters.
                    wc_aux2 = ultimo_bloco(wc_aux)
                    If wc_aux2 <> "" Then
                        If Len(wc_aux2) <= 15 Then
                            wc_conta = wc_aux2
                        End If
                    End If
                End If

                ' The bank code is read from the line two above the "Conta Corrente:" line. The
                ' text after "Banco:" is cut by conteudo_linha_enquanto_cadeia using a digit set,
                ' then stored through Val only when IsNumeric accepts it.
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha - 2))
                wc_aux = conteudo_linha_apostexto(wc_aux, "Banco:")
                wc_aux = conteudo_linha_enquanto_cadeia(wc_aux, "0123456789")
                If IsNumeric(wc_aux) Then
                    wc_banco = Val(wc_aux)
                End If

                ' The person kind is chosen from the length of the last block. Fourteen characters
                ' fits a formatted CPF such as 123.456.789-09, giving "F". Eighteen characters
                ' fits a formatted CNPJ such as 12.345.678/0001-95, giving "J". Any other length
                ' clears the document and falls back to "F".
                wn_linha = verifica_linha_texto(Me.TextBox1, "CPF/CNPJ do Correntista:")
                If wn_linha <> Nothing Then
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_aux = ultimo_bloco(wc_aux)
                    If Len(wc_aux) = 14 Then
                        wc_pessoa = "F"
                        wc_cpfcnpj = wc_aux
                    ElseIf Len(wc_aux) = 18 Then
                        wc_pessoa = "J"
                        wc_cpfcnpj = wc_aux
                    Else
                        wc_pessoa = "F"
                        wc_cpfcnpj = ""
                    End If
                End If

            End If


            ' The split is read from the line below "Fracionamento", uppercased. When it contains
            ' VISTA, there is one installment, and its value is the first block after VISTA.
            wn_linha = verifica_linha_texto(Me.TextBox1, "Fracionamento")
            If wn_linha <> Nothing Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                wc_aux = UCase(wc_aux)
                If verificar_texto_existe_string(wc_aux, "VISTA") Then
                    wn_numero_parcelas = 1
                    wc_aux3 = my_trim(conteudo_linha_apostexto(wc_aux, "VISTA"))
                    wc_aux3 = bloco_da_linha(wc_aux3, 1)
                    If IsNumeric(wc_aux3) Then
                        wn_premioliquido_primeira = CSng(wc_aux3)
                    End If
                    wn_premioliquido_demais = 0
                Else
                    ' Otherwise blocks 1 and 3 are counts that are added together. For example,
                    ' block 1 = "1" and block 3 = "9" gives 10 installments. The sum is used only
                    ' when both counts are below 13; otherwise the count stays 1.
                    wc_aux2 = bloco_da_linha(wc_aux, 1)
                    wc_aux3 = bloco_da_linha(wc_aux, 3)
                    If IsNumeric(wc_aux2) And IsNumeric(wc_aux3) Then
                        If Val(wc_aux2) < 13 And Val(wc_aux3) < 13 Then
                            wn_numero_parcelas = CInt(wc_aux2) + CInt(wc_aux3)
                        End If
                    End If
                    ' The last block is always dropped. Without a sixth block, the second-to-last
                    ' block sets both values. With six or more blocks, the third-to-last block is
                    ' the first installment's value and the second-to-last block is the later
                    ' installments' value. CSng throws on non-numeric text, which ends the
                    ' function with False.
                    If bloco_da_linha(wc_aux, 6) = "" Then
                        'se só tiver 5 blocos . então identifica o total pq é vista. pega o primeiro bloco como qtdade da 1a.pq a demais está em branco
                        wc_aux2 = tirar_ultimo_bloco(wc_aux)
                        wc_aux3 = ultimo_bloco(wc_aux2)
                        wn_premioliquido_primeira = CSng(wc_aux3)
                        wn_premioliquido_demais = CSng(wc_aux3)
                    Else
                        wc_aux2 = tirar_ultimo_bloco(wc_aux)
                        wc_aux3 = ultimo_bloco(wc_aux2)
                        wc_aux2 = tirar_ultimo_bloco(wc_aux2)
                        wc_aux4 = ultimo_bloco(wc_aux2)

                        wn_premioliquido_primeira = CSng(wc_aux4)
                        wn_premioliquido_demais = CSng(wc_aux3)
                    End If

                End If
            End If

            ' The header row's tipomovimento is always 1, whatever kinds were read above. The
            ' qtdparcelas stored here is the upper bound of the installment loop below.
            If wn_numero_parcelas <> Nothing Then

                dsImportaMemoria.cab_parcelas.Rows.Add()
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    .Item("tipomovimento") = 1
                    .Item("qtdparcelas") = wn_numero_parcelas
                End With
            End If

            ' The card number is read only when a kind is 5. It is the text after "Crédito:", cut
            ' to 20 characters.
            If wn_tipomovimento_primeira = 5 Or wn_tipomovimento_demais = 5 Then
                wn_linha = verifica_linha_texto(Me.TextBox1, "Número do Cartão de Crédito:")
                If wn_linha <> Nothing Then
                    wc_aux = conteudo_linha(Me.TextBox1, wn_linha)
                    wc_aux = my_trim(conteudo_linha_apostexto(wc_aux, "Crédito:"))
                    wc_credito_numero = Mid(wc_aux, 1, 20)
                End If
            End If


            ' Each pass adds one parcelas row and fills it as the table's last row. The first
            ' installment uses the "primeira" values. Later ones use the "demais" values, with the
            ' due date moved p1 - 1 months. For example, with a base of 15/03, installment 2 is
            ' due 15/04 and installment 10 is due 15/12. AddMonths clamps to the month's last day,
            ' so 31/01 plus one month gives the end of February.
            For p1 As Integer = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If p1 = 1 Then
                        .Item("valor") = wn_premioliquido_primeira
                        .Item("id_formapag") = wn_tipomovimento_primeira
                        .Item("vencimento") = wd_pagamento_primeira
                        ' Bank fields are copied only for kind 1, and the card number and
                        ' codbandeira 6 only for kind 5. Kind 3 rows get neither.
                        Select Case wn_tipomovimento_primeira
                            Case 1
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5
                                .Item("ncartao") = wc_credito_numero
                                .Item("codbandeira") = 6
                        End Select
                    Else

                        ' Later installments all share one value and one payment kind. Their dates
                        ' count from the Vigência date even when the first installment's date came
                        ' from "Data de Pagamento".
                        .Item("valor") = wn_premioliquido_demais
                        .Item("id_formapag") = wn_tipomovimento_demais
                        .Item("vencimento") = wd_pagamento_demais.AddMonths(p1 - 1)
                        Select Case wn_tipomovimento_demais
                            Case 1
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            Case 5
                                .Item("ncartao") = wc_credito_numero
                                .Item("codbandeira") = 6
                        End Select
                    End If

                End With
            Next

            'aqui comeca os premios e comissões
            Dim wn_valor_liquido As Single = 0
            Dim wn_adicional As Single = 0
            Dim wn_valort_vista As Single = 0
            ' The multiplier is built from the IOF percent. For example, iof 0.38 gives 1.0038.
            Dim wn_valor_ii As Single = 1 + (wn_iof / 100)


            ' Only row 0 of premios is filled. Four amounts are zeroed first so that a missing
            ' label leaves 0 in them; the IOF column is set only when its label parses.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("descontocorretor") = 0

                ' Every amount follows the same pattern: find the label line, take the text after
                ' "label R$", take its first block, and store it only when IsNumeric accepts it.
                ' The net premium is also kept in wn_valor_liquido for the adicional formula.
                wn_linha = verifica_linha_texto(Me.TextBox1, "Valor Líquido:")
                If wn_linha <> Nothing Then
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_aux = my_trim(conteudo_linha_apostexto(wc_aux, "Valor Líquido: R$"))
                    wc_aux = bloco_da_linha(wc_aux, 1)
                    If IsNumeric(wc_aux) Then .Item("premioliquido") = wc_aux : wn_valor_liquido = wc_aux
                End If

                wn_linha = verifica_linha_texto(Me.TextBox1, "Custo de Apólice:")
                If wn_linha <> Nothing Then
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_aux = my_trim(conteudo_linha_apostexto(wc_aux, "Custo de Apólice: R$"))
                    wc_aux = bloco_da_linha(wc_aux, 1)
                    If IsNumeric(wc_aux) Then .Item("custoapolice") = wc_aux 'ok
                End If

                wn_linha = verifica_linha_texto(Me.TextBox1, "IOF:")
                If wn_linha <> Nothing Then
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_aux = my_trim(conteudo_linha_apostexto(wc_aux, "IOF: R$"))
                    wc_aux = bloco_da_linha(wc_aux, 1)
                    If IsNumeric(wc_aux) Then .Item("IOF") = wc_aux 'ok
                End If

                ' The cash total is not stored in any column; it feeds only the adicional
                ' computation.
                wn_linha = verifica_linha_texto(Me.TextBox1, "Valor Total à vista:")
                If wn_linha <> Nothing Then
                    wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_aux = my_trim(conteudo_linha_apostexto(wc_aux, "Valor Total à vista: R$"))
                    wc_aux = bloco_da_linha(wc_aux, 1)
                    If IsNumeric(wc_aux) Then wn_valort_vista = CSng(wc_aux) 'ok
                End If

                ' This simplifies to vista / ii - líquido - 60. With IOF 7.38 (ii = 1.0738), a
                ' total of 1181.18 and a net premium of 1000, that gives 1100 - 1000 - 60 = 40.
                ' The fixed 60 in wn_custo_emissao is used here, not the "Custo de Apólice" value
                ' read above.
                wn_adicional = (wn_valort_vista - (wn_valor_liquido * wn_valor_ii) - (wn_custo_emissao * wn_valor_ii)) / wn_valor_ii
                ' Results of 10 or less, including negative ones, are stored as 0. For example,
                ' 8.50 becomes 0, while 40 is kept.
                If wn_adicional <= 10 Then wn_adicional = 0

                .Item("adicional") = wn_adicional

            End With

            ' AcceptChanges marks the premios rows as Unchanged. cab_parcelas and parcelas keep
            ' their rows in the Added state.
            dsImportaMemoria.premios.AcceptChanges()

            ' confirma is set only on this success path; the Catch returns False without touching
            ' it.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function



    ''' <summary>
    ''' Adds cliente row 0 with ecivil preset to -1 and pessoa and nome taken from stImporta. It
    ''' then branches on pessoa: "F" reads personal data, CPF and RG, and anything else reads only
    ''' the CNPJ. After that it looks up the address by CEP and reads phones and an email from the
    ''' line after "Cidade UF Telefone Fax E-mail".
    ''' </summary>
    Public Function carregar_cliente_05185() As Boolean
        Try

            Dim wc_aux, wc_ddd, wc_fone As String
            Dim wc_aux2, wc_aux3 As String
            Dim wn_linha As Integer

            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)

                ' The -1 stays when no marital status word is found in either branch.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then
                    ' The values sit on the line below the "Sexo Estado Civil Profissão" header.
                    ' Marital status is tested in title case and in uppercase, in the order
                    ' Casado, Divorciado, Solteiro, and the first match wins. The birth date is
                    ' taken from the last block of the line above the header.
                    wn_linha = verifica_linha_texto(Me.TextBox1, "Sexo Estado Civil Profissão")
                    If wn_linha <> Nothing Then
                        wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                        If verificar_texto_existe_string(wc_aux, "Casado") Or verificar_texto_existe_string(wc_aux, "CASADO") Then
                            .Item("ecivil") = 2
                        ElseIf verificar_texto_existe_string(wc_aux, "Divorciado") Or verificar_texto_existe_string(wc_aux, "DIVORCIADO") Then
                            .Item("ecivil") = 3
                        ElseIf verificar_texto_existe_string(wc_aux, "Solteiro") Or verificar_texto_existe_string(wc_aux, "SOLTEIRO") Then
                            .Item("ecivil") = 1
                        End If

                        If verificar_texto_existe_string(wc_aux, "Masculino") Then
                            .Item("sexo") = "M"
                        ElseIf verificar_texto_existe_string(wc_aux, "Feminino") Then
                            .Item("sexo") = "F"
                        Else
                            .Item("sexo") = ""
                        End If

                        wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha - 1))
                        wc_aux = my_trim(ultimo_bloco(wc_aux))
                        If IsDate(wc_aux) Then
                            .Item("nascimento") = CDate(wc_aux)
                        End If
                    Else
                        '28/08/2013 para afinity que nao tem pessoa fisica
                        wn_linha = verifica_linha_texto_apartirdalinha(Me.TextBox1, my_trim(stImporta.nomecliente), 50)
                        If wn_linha <> Nothing Then
                            wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                            'aqui na real está a linha com o nome do cliente, então o estado civil deve estar aqui

                            If verificar_texto_existe_string(wc_aux, "Casado") Or verificar_texto_existe_string(wc_aux, "CASADO") Then
                                .Item("ecivil") = 2
                            ElseIf verificar_texto_existe_string(wc_aux, "Divorciado") Or verificar_texto_existe_string(wc_aux, "DIVORCIADO") Then
                                .Item("ecivil") = 3
                            ElseIf verificar_texto_existe_string(wc_aux, "Solteiro") Or verificar_texto_existe_string(wc_aux, "SOLTEIRO") Then
                                .Item("ecivil") = 1
                            End If

                            ' After conteudo_linha_numero, only digits and "/" are kept, so a run
                            ' such as 05/11/1980 can pass IsDate.
                            wc_aux2 = my_trim(conteudo_linha_numero(wc_aux))
                            wc_aux2 = my_trim(conteudo_linha_enquanto_cadeia(wc_aux2, "0123456789/"))
                            If IsDate(wc_aux2) Then
                                .Item("nascimento") = CDate(wc_aux2)
                            End If

                            ' For "Affinity", sex is taken from the last block when it is the full
                            ' word MASCULINO or FEMININO, otherwise from the block before it when
                            ' that is the single letter F or M. In the Affinity case, sexo stays
                            ' unset when neither matches, whereas the other versions set "".
                            If stImporta.versao = "Affinity" Then
                                wc_aux2 = my_trim(ultimo_bloco(wc_aux))
                                If UCase(wc_aux2) = "MASCULINO" Or UCase(wc_aux2) = "FEMININO" Then
                                    If UCase(wc_aux2) = "MASCULINO" Then .Item("sexo") = "M"
                                    If UCase(wc_aux2) = "FEMININO" Then .Item("sexo") = "F"
                                Else
                                    wc_aux2 = my_trim(tirar_ultimo_bloco(wc_aux))
                                    wc_aux2 = my_trim(ultimo_bloco(wc_aux2))
                                    If wc_aux2 = "F" Then
                                        .Item("sexo") = "F"
                                    ElseIf wc_aux2 = "M" Then
                                        .Item("sexo") = "M"
                                    End If
                                End If
                            Else

                                If verificar_texto_existe_string(wc_aux, "Masculino") Then
                                    .Item("sexo") = "M"
                                ElseIf verificar_texto_existe_string(wc_aux, "Feminino") Then
                                    .Item("sexo") = "F"
                                Else
                                    .Item("sexo") = ""
                                End If
                            End If
                        End If

                    End If


                    ' Both header orders are tried. The CPF is read from the next line. If the
                    ' last block is shorter than 10 characters, it is dropped and the block before
                    ' it is used. The value is stored only at 14 characters.
                    wn_linha = verifica_linha_texto(Me.TextBox1, "Nome do(a) Proponente/Segurado(a) CNPJ/CPF")
                    If wn_linha = Nothing Then wn_linha = verifica_linha_texto(Me.TextBox1, "Nome do(a) Proponente/Segurado(a) CPF/CNPJ")

                    If wn_linha <> Nothing Then
                        wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                        wc_aux2 = my_trim(ultimo_bloco(wc_aux))
                        If Len(wc_aux2) < 10 Then 'pode ser que o ultimo bloco não seja cpf porque o nome do correntista pode ter mais de 4 partes
                            wc_aux = tirar_ultimo_bloco(wc_aux)
                            wc_aux2 = my_trim(ultimo_bloco(wc_aux))
                        End If
                        If Len(wc_aux2) = 14 Then
                            .Item("cpf") = wc_aux2
                        End If
                    End If

                    ' tipodoc is set to 1 for every person of kind "F", whether or not an RG is
                    ' found.
                    .Item("tipodoc") = 1


                    ' When the RG header also mentions Nascimento, the values line ends with the
                    ' birth date. That date replaces any date read earlier and is removed before
                    ' the RG fields are parsed.
                    wn_linha = verifica_linha_texto(Me.TextBox1, "RG Órgão Emissor Data de Emissão")
                    If wn_linha <> Nothing Then
                        wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                        If verificar_texto_existe_string(wc_aux, "Nascimento") Then
                            wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                            wc_aux2 = my_trim(ultimo_bloco(wc_aux))
                            If IsDate(wc_aux2) Then
                                .Item("nascimento") = CDate(wc_aux2)
                            End If
                            wc_aux = my_trim(tirar_ultimo_bloco(wc_aux))
                        Else
                            wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                        End If

                        ' The document number is built from the characters digits, space, "-" and
                        ' "X" that conteudo_linha_enquanto_cadeia keeps, and it is stored only up
                        ' to 15 characters. The issue date is the last block when IsDate accepts
                        ' it.
                        wc_aux2 = my_trim(conteudo_linha_enquanto_cadeia(wc_aux, "0123456789 -X"))
                        If Len(wc_aux2) <= 15 Then
                            .Item("numerodoc") = wc_aux2
                        End If

                        wc_aux2 = ultimo_bloco(wc_aux)
                        If IsDate(wc_aux2) Then
                            .Item("emissaodoc") = wc_aux2
                        End If

                        ' The issuing body is the text between the stored number and the stored
                        ' date, cut to 10 characters. The inner Try swallows any error here, for
                        ' instance from a column left unset, so orgaodoc may stay unset while the
                        ' import goes on.
                        Try
                            wc_aux2 = my_trim(conteudo_linha_entretexto(wc_aux, .Item("numerodoc"), .Item("emissaodoc")))
                            If Len(wc_aux2) > 10 Then wc_aux2 = Mid(wc_aux2, 1, 10)
                            .Item("orgaodoc") = wc_aux2
                        Catch ex As Exception
                        End Try
                    End If

                    .Item("numerocnh") = ""

                Else
                    ' For a company, the same header lookup and last-block fallback are used, and
                    ' only an 18-character value is stored as cnpj. tipodoc is not set in this
                    ' branch.
                    wn_linha = verifica_linha_texto(Me.TextBox1, "Nome do(a) Proponente/Segurado(a) CNPJ/CPF")
                    If wn_linha = Nothing Then wn_linha = verifica_linha_texto(Me.TextBox1, "Nome do(a) Proponente/Segurado(a) CPF/CNPJ")
                    If wn_linha <> Nothing Then
                        wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                        wc_aux2 = my_trim(ultimo_bloco(wc_aux))
                        If Len(wc_aux2) < 10 Then 'pode ser que o ultimo bloco não seja cpf porque o nome do correntista pode ter mais de 4 partes
                            wc_aux = tirar_ultimo_bloco(wc_aux)
                            wc_aux2 = my_trim(ultimo_bloco(wc_aux))
                        End If
                        If Len(wc_aux2) = 18 Then
                            .Item("cnpj") = wc_aux2

                        End If
                    End If

                End If
            End With


            ' The CEP is the last block of the line above the header. An 8-character value whose
            ' first five characters are numeric is reformatted; for example, 12345678 becomes
            ' 12345-678. Only a 9-character value is then looked up.
            wn_linha = verifica_linha_texto(Me.TextBox1, "Cidade UF Telefone Fax E-mail")
            If wn_linha <> Nothing Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha - 1))
                wc_aux2 = my_trim(ultimo_bloco(wc_aux))

                If Len(wc_aux2) = 8 Or Len(wc_aux2) = 9 Then
                    If IsNumeric(Mid(wc_aux2, 1, 5)) Then
                        If Len(wc_aux2) = 8 Then wc_aux2 = Mid(wc_aux2, 1, 5) & "-" & Mid(wc_aux2, 6, 3)
                    End If
                End If

                If Len(wc_aux2) = 9 Then
                    Dim pCep As String

                    pCep = wc_aux2

                    Try
                        ' cepRUA is cleared first so that the row count reflects only this lookup.
                        ' When nothing is found, no endereco row is added.
                        DsetCEP.cepRUA.Rows.Clear()
                        popular_tabela_cep(pCep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)

                        If DsetCEP.cepRUA.Rows.Count <> 0 Then 'já procurando no cep completo, senao nao achou nada
                            With DsetCEP.cepRUA.Rows(0)
                                dsImportaMemoria.endereco.Rows.Add()
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = pCep
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                                ' The city is cut to 40 characters before it is stored.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("NOMECIDADE"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")


                                ' Street and line are both passed through acentos so that the
                                ' street name matches regardless of accents. The first block after
                                ' the street is the number. The complement is the text between
                                ' that number and the neighborhood name. An error here leaves the
                                ' endereco row already added, without numero or complemento.
                                wc_aux = my_trim(conteudo_linha_apostexto(acentos(wc_aux), my_trim(acentos(.Item("nomerua")))))

                                wc_aux = my_trim(conteudo_linha_numero(wc_aux))
                                wc_aux2 = bloco_da_linha(wc_aux, 1)
                                wc_aux3 = my_trim(conteudo_linha_entretexto(acentos(wc_aux), acentos(wc_aux2), acentos(.Item("NOMEBAIRRO"))))

                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = wc_aux2
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = wc_aux3
                            End With
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If

            ' The line after the header is parsed for up to two phones. For each phone, the DDD is
            ' "(" plus the next three characters, or "()" when ")" follows at once, and the number
            ' is the first block after ")". For example, "(11) 5555-1234" gives "(11) 5555-1234".
            ' The text after the number carries over to the next step.
            wn_linha = verifica_linha_texto(Me.TextBox1, "Cidade UF Telefone Fax E-mail")
            If wn_linha <> Nothing Then
                wc_aux = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                wc_aux2 = wc_aux
                If verificar_texto_existe_string(wc_aux2, "(") Then
                    wc_aux2 = my_trim(conteudo_linha_apostexto(wc_aux, "("))
                    If wc_aux2 <> "" Then

                        If Mid(wc_aux2, 1, 1) = ")" Then
                            wc_ddd = "()"
                        Else
                            wc_ddd = "(" & Mid(wc_aux2, 1, 3)
                        End If

                        wc_fone = my_trim(conteudo_linha_apostexto(wc_aux2, ")"))
                        wc_fone = bloco_da_linha(wc_fone, 1)

                        dsImportaMemoria.fones.Rows.Add()
                        ' Both phones are stored with tipo 6.
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(wc_ddd) & " " & my_trim(wc_fone)

                        wc_aux2 = my_trim(conteudo_linha_apostexto(wc_aux2, wc_fone))
                    End If
                End If
                ' The second phone is parsed from what remained after the first. When the line has
                ' no "(", wc_aux2 still holds the whole line.
                If verificar_texto_existe_string(wc_aux2, "(") Then
                    wc_aux2 = my_trim(conteudo_linha_apostexto(wc_aux2, "("))
                    If wc_aux2 <> "" Then
                        If Mid(wc_aux2, 1, 1) = ")" Then

                            wc_ddd = "()"
                        Else
                            wc_ddd = "(" & Mid(wc_aux2, 1, 3)
                        End If

                        wc_fone = my_trim(conteudo_linha_apostexto(wc_aux2, ")"))
                        wc_fone = bloco_da_linha(wc_fone, 1)

                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(wc_ddd) & " " & my_trim(wc_fone)

                        wc_aux2 = my_trim(conteudo_linha_apostexto(wc_aux2, wc_fone))

                    End If
                End If

                ' Whatever text is left is stored whole as the email when it is longer than 2
                ' characters and contains "@".
                If wc_aux2 <> "" Then

                    If Len(wc_aux2) > 2 Then
                        If verificar_texto_existe_string(wc_aux2, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = wc_aux2
                        End If
                    End If
                End If

            End If

            ' As in the financial loader, confirma is set only when every step above has run
            ' without an uncaught exception.
            stImporta.confirma = True
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function


End Class
