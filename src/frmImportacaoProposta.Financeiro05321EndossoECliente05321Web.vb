' Reads the plain text of a proposal loaded into TextBox1 and turns it into rows of the in-memory
' import dataset VariaveisPublicas.dsImportaMemoria. One function builds the endorsement's
' financial data: the installment header, the installments and the premium. The other builds the
' client, address, phone and email rows. Both locate fields by searching for fixed labels and then
' reading a line at a fixed offset from the label, so any change to the layout of the source text
' shifts every value. Each function sets stImporta.confirma only on success, and returns False
' when an exception reaches its outer handler.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles only endorsements, where stImporta.tipoproposta is "E"; for any other type no Return
    ''' is reached, so the function yields its default of False and adds no rows. It always writes
    ''' row 0 of cab_parcelas and premios, so those tables are expected to be empty on entry.
    ''' </summary>
    Function carregar_financeiro_05321_endosso() As Boolean
        Try
            Dim linha_texto, linha_texto1, retorno As String
            Dim dia_venc As Date
            Dim formapagto1, formapagto2 As Integer

            ' The IOF rate is a percentage taken from the first row of the ramos table on
            ' frmFinanceiroProposta. It is divided by 100 further down.
            Dim aliq_iof As Single = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            Dim valorrestante As Single = 0
            Dim valorprimeira As Single = 0

            ' Both payment forms start at 3, the same value the "FICHA" case and the Else case
            ' set. It stays 3 when no "Forma de Cobrança" line exists.
            formapagto1 = 3 : formapagto2 = 3

            dia_venc = Today
            Dim com_acento As Boolean = True
            ' The SEMACENTO version of the text has no accents, so every accented label below is
            ' searched in an unaccented form as well.
            If stImporta.versao = "SEMACENTO" Then com_acento = False

            Dim premio_parcela As Single = 0

            ' The due date comes from the first block after the "Início da Vigência :" label. When
            ' the label is missing or the text is not a date, it stays as today's date.
            Dim linha As Integer = verifica_linha_texto(TextBox1, IIf(com_acento, "Início da Vigência :", "Inicio da Vigencia :"))
            If linha <> 0 Then
                linha_texto = my_trim(conteudo_linha(TextBox1, linha))
                linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, IIf(com_acento, "Início da Vigência :", "Inicio da Vigencia :")))
                linha_texto = bloco_da_linha(linha_texto, 1)
                If IsDate(linha_texto) Then
                    dia_venc = CDate(linha_texto)
                End If
            End If

            If stImporta.tipoproposta = "E" Then
                ' Endorsement without movement: the header gets tipomovimento 3 and zero
                ' installments, the premium row is all zeros, and no parcelas rows are written.
                If verifica_linha_texto(TextBox1, "Sem Movimento") <> 0 Then
                    VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
                    With VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0)
                        .Item("tipomovimento") = 3
                        .Item("qtdparcelas") = 0
                    End With
                    VariaveisPublicas.dsImportaMemoria.cab_parcelas.AcceptChanges()

                    VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
                    With VariaveisPublicas.dsImportaMemoria.premios.Rows(0)
                        .Item("premioliquido") = 0
                        .Item("custoapolice") = 0
                        .Item("adicional") = 0
                        .Item("IOF") = 0
                        .Item("descontocorretor") = 0
                    End With
                    VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()

                    stImporta.confirma = True
                    Return True
                End If

                ' Refund endorsement: tipomovimento 2 with a single installment. The amount is the
                ' last block after "devolvido:".
                linha = verifica_linha_texto(TextBox1, "Valor a ser devolvido:")
                If linha <> 0 Then
                    VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2
                    VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1

                    linha_texto = my_trim(conteudo_linha(TextBox1, linha))
                    linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, "devolvido:"))
                    linha_texto = my_trim(ultimo_bloco(linha_texto))

                    ' When the amount is not numeric, only the header row stays in place; no
                    ' installment or premium row is added, but the function still confirms and
                    ' returns True.
                    If IsNumeric(linha_texto) Then
                        VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                        ' The refund installment uses payment form 6 and is due on the vigência
                        ' date. The same amount is stored as the net premium, with IOF and the
                        ' other charges set to zero.
                        VariaveisPublicas.dsImportaMemoria.parcelas.Rows(0).Item("id_formapag") = 6
                        VariaveisPublicas.dsImportaMemoria.parcelas.Rows(0).Item("vencimento") = dia_venc
                        VariaveisPublicas.dsImportaMemoria.parcelas.Rows(0).Item("valor") = linha_texto

                        'registrar premio
                        VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.premios.Rows(0).Item("premioliquido") = linha_texto
                        VariaveisPublicas.dsImportaMemoria.premios.Rows(0).Item("custoapolice") = 0
                        VariaveisPublicas.dsImportaMemoria.premios.Rows(0).Item("adicional") = 0
                        VariaveisPublicas.dsImportaMemoria.premios.Rows(0).Item("IOF") = 0
                        VariaveisPublicas.dsImportaMemoria.premios.Rows(0).Item("descontocorretor") = 0
                        VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()
                    End If

                    stImporta.confirma = True
                    Return True
                End If

                ' A normal endorsement starts with tipomovimento 1 and one installment. The "Mês
                ' Primeira Parcela" block below can raise that count.
                VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
                VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1
                VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1

                linha = verifica_linha_texto(TextBox1, "Mês Primeira Parcela")
                If linha <> 0 Then
                    ' The installment data is on the line after the label. A leading digit of 0
                    ' pushes the first due date one month later.
                    linha_texto = my_trim(conteudo_linha(TextBox1, linha + 1))

                    If IsNumeric(Mid(linha_texto, 1, 1)) AndAlso CDbl(Mid(linha_texto, 1, 1)) = 0 Then
                        dia_venc = dia_venc.AddMonths(1)
                    End If
                    ' With no "+" the count stays 1. Otherwise the third block is the number of
                    ' extra installments, and it is used only when it is numeric and at most 12.
                    ' For example, "0 + 3 ..." gives 3 installments and "1 + 3 ..." gives 4. If
                    ' the line starts with a non-digit, the CDbl on the next branch throws and the
                    ' outer handler returns False.
                    If Not verificar_texto_existe_string(linha_texto, "+") Then
                        'estofo tendo a primeira paga
                        VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = 1
                    Else
                        linha_texto1 = bloco_da_linha(linha_texto, 3)
                        If IsNumeric(linha_texto1) AndAlso Val(linha_texto1) <= 12 Then
                            If CDbl(Mid(linha_texto, 1, 1)) = 0 Then
                                VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Val(linha_texto1)
                            Else
                                VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = Val(linha_texto1) + 1
                            End If
                        End If
                    End If
                    ' The line is read from the end backwards: the last block is the total
                    ' premium, and the preceding numeric blocks fill valorprimeira and then
                    ' valorrestante. Any "R$" token in between is skipped. For example, "0 + 3 R$
                    ' 50 R$ 40 170" gives premium 170, valorprimeira 40 and valorrestante 50.
                    premio_parcela = ultimo_bloco(linha_texto)
                    linha_texto = tirar_ultimo_bloco(linha_texto)
                    linha_texto1 = ultimo_bloco(linha_texto)
                    If linha_texto1 = "R$" Then
                        linha_texto = tirar_ultimo_bloco(linha_texto)
                        linha_texto1 = ultimo_bloco(linha_texto)
                    End If
                    If IsNumeric(linha_texto1) Then
                        valorprimeira = linha_texto1
                    End If

                    linha_texto = tirar_ultimo_bloco(linha_texto)
                    linha_texto1 = ultimo_bloco(linha_texto)
                    If linha_texto1 = "R$" Then
                        linha_texto = tirar_ultimo_bloco(linha_texto)
                        linha_texto1 = ultimo_bloco(linha_texto)
                    End If
                    If IsNumeric(linha_texto1) Then
                        valorrestante = linha_texto1
                    End If
                End If


                ' The first five characters of the line after the label pick the payment form.
                ' Comparing only five characters lets both the accented and the unaccented
                ' spellings match.
                linha = verifica_linha_texto(TextBox1, IIf(com_acento, "Forma de Cobrança", "Forma de Cobranca"))
                If linha <> 0 Then
                    linha_texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                    Select Case Mid(linha_texto, 1, 5)
                        Case "FICHA"
                            formapagto1 = 3 : formapagto2 = 3
                        Case "DÉBIT", "DEBIT"
                            formapagto1 = 1 : formapagto2 = 1
                            ' For debit, bank, agency and account are each the first block after
                            ' their label on that same line. The agency label is matched only by
                            ' its ending "ncia :", so the accented and unaccented spellings both
                            ' match.
                            retorno = my_trim(conteudo_linha_apostexto(linha_texto, "Banco :")) 'banco
                            retorno = my_trim(bloco_da_linha(retorno, 1))
                            ' The wc_ values are not locals of this method. The installment loop
                            ' below copies them into every installment whose payment form is 1.
                            wc_banco = retorno
                            retorno = my_trim(conteudo_linha_apostexto(linha_texto, "ncia :")) 'agencia
                            retorno = my_trim(bloco_da_linha(retorno, 1))
                            wc_agencia = retorno
                            retorno = my_trim(conteudo_linha_apostexto(linha_texto, "Corrente:")) 'corrente
                            retorno = my_trim(bloco_da_linha(retorno, 1))
                            wc_conta = retorno

                            ' The document holder for the debit is chosen by stImporta.pessoa. A
                            ' physical person takes the first block after "CPF :"; any other value
                            ' is treated as "J" and takes the first block after "CNPJ :". When the
                            ' label is absent, wc_cpfcnpj is not assigned here.
                            wc_pessoa = stImporta.pessoa
                            If stImporta.pessoa = "F" Then
                                wc_pessoa = "F"
                                linha = verifica_linha_texto(TextBox1, "CPF :")
                                If linha <> 0 Then
                                    linha_texto = my_trim(conteudo_linha(TextBox1, linha))
                                    retorno = my_trim(conteudo_linha_apostexto(linha_texto, "CPF :")) 'cpf
                                    retorno = bloco_da_linha(retorno, 1)
                                    wc_cpfcnpj = retorno
                                End If
                            Else
                                wc_pessoa = "J"
                                linha = verifica_linha_texto(TextBox1, "CNPJ :")
                                If linha <> 0 Then
                                    linha_texto = my_trim(conteudo_linha(TextBox1, linha))
                                    retorno = my_trim(conteudo_linha_apostexto(linha_texto, "CNPJ :")) 'cnpj
                                    retorno = bloco_da_linha(retorno, 1)
                                    wc_cpfcnpj = retorno
                                End If
                            End If
                        Case "CARTÃ", "CARTA"
                            formapagto1 = 5 : formapagto2 = 5
                        Case Else
                            formapagto1 = 3 : formapagto2 = 3
                    End Select
                End If
                'colocar as parcelas
                For ln As Integer = 1 To VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                    VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                    With VariaveisPublicas.dsImportaMemoria.parcelas.Rows(VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Count - 1)
                        If ln = 1 Then 'primeira parcela
                            .Item("valor") = valorrestante
                            .Item("id_formapag") = formapagto1
                            .Item("vencimento") = dia_venc
                            If formapagto1 = 1 Then
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            End If
                        Else
                            .Item("valor") = valorprimeira
                            .Item("id_formapag") = formapagto2
                            dia_venc = dia_venc.AddMonths(1)
                            .Item("vencimento") = dia_venc
                            If formapagto2 = 1 Then
                                .Item("codbanco") = wc_banco
                                .Item("agencia") = wc_agencia
                                .Item("conta") = wc_conta
                                .Item("pessoa") = wc_pessoa
                                .Item("cpfcnpj") = wc_cpfcnpj
                            End If
                        End If
                    End With
                Next

                'registrar premio
                VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
                With VariaveisPublicas.dsImportaMemoria.premios.Rows(0)
                    .Item("premioliquido") = 0
                    .Item("custoapolice") = 0
                    .Item("adicional") = 0
                    .Item("IOF") = 0
                    .Item("descontocorretor") = 0

                    ' The last block of the installment line holds a premium that includes IOF, so
                    ' dividing by (1 + rate/100) removes it. For example, 107.38 at a rate of 7.38
                    ' gives a net of 100, and IOF is then recomputed as 7.38. When no "Mês
                    ' Primeira Parcela" line exists, the premium stays 0.
                    premio_parcela /= (1 + (aliq_iof / 100))
                    .Item("premioliquido") = premio_parcela
                    .Item("custoapolice") = 0
                    .Item("adicional") = 0
                    .Item("IOF") = (.Item("premioliquido") + .Item("custoapolice")) * aliq_iof / 100
                End With
                VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()

                stImporta.confirma = True
                Return True
            End If
        Catch ex As Exception
            ' Rows already added before the failure stay in the dataset, and stImporta.confirma is
            ' not set.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills cliente row 0 from stImporta and the proposal text. It then adds address, phone and
    ''' email rows that depend on label positions. Address failures are absorbed by an inner
    ''' handler, so they do not stop the rest of the import.
    ''' </summary>
    Function carregar_cliente_05321_web() As Boolean
        Try
            Dim linha As Integer
            Dim linha_texto As String
            Dim te1 As String
            Dim numero, tipo_fone As String
            Dim e_moral As Boolean = False

            Dim wc_cep As String

            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)
                ' ecivil starts at -1, which is kept when no marital status can be read.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then
                    ' Marital status is read from the "Estado civil" line only when the main
                    ' driver is the insured person. A spouse driver implies married, code 2.
                    ' Matching leaves off the first letter of each word, so both upper- and
                    ' lowercase initials match.
                    linha = verifica_linha_texto(TextBox1, "Relação do Principal Condutor com o segurado:")
                    If linha <> 0 Then
                        linha_texto = conteudo_linha(TextBox1, linha)
                        If verificar_texto_existe_string(linha_texto, "próprio") Then 'ecivil
                            linha = verifica_linha_texto(TextBox1, "Estado civil")
                            If linha <> 0 Then
                                linha_texto = conteudo_linha(TextBox1, linha)
                                If verificar_texto_existe_string(linha_texto, "asado") Then
                                    .Item("ecivil") = 2
                                ElseIf verificar_texto_existe_string(linha_texto, "olteiro") Then
                                    .Item("ecivil") = 1
                                ElseIf verificar_texto_existe_string(linha_texto, "iúvo") Then
                                    .Item("ecivil") = 5
                                ElseIf verificar_texto_existe_string(linha_texto, "ivorciado") Then
                                    .Item("ecivil") = 3
                                ElseIf verificar_texto_existe_string(linha_texto, "isquitado") Then
                                    .Item("ecivil") = 4
                                End If
                            End If
                        ElseIf verificar_texto_existe_string(linha_texto, "ônjuge") Then
                            .Item("ecivil") = 2
                        End If
                    End If
                    'cpf,sexo,nasc,docs
                    linha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If linha <> 0 Then
                        linha_texto = my_trim(conteudo_linha(TextBox1, linha + 2))
                        te1 = my_trim(conteudo_linha(TextBox1, linha + 2))
                        If verificar_texto_existe_string(te1, "Fisica") Then
                            te1 = my_trim(conteudo_linha_apostexto(te1, "Fisica"))
                        Else
                            te1 = my_trim(conteudo_linha(TextBox1, linha + 3))
                            linha_texto = te1
                            te1 = my_trim(conteudo_linha_apostexto(te1, "Física"))
                            e_moral = True
                        End If
                        ' Only the leading run of digits, dots and hyphens is kept as the CPF,
                        ' which completa_cpfcnpj then receives with type "F".
                        te1 = conteudo_linha_enquanto_cadeia(te1, "1234567890.-")

                        .Item("cpf") = completa_cpfcnpj(te1, "F")
                        ' The sex defaults to "Feminino" whenever "Masculino" is absent. The birth
                        ' date is the leading run of digits and slashes after the sex word, and it
                        ' is stored only if it parses as a date.
                        If verificar_texto_existe_string(linha_texto, "Masculino") Then
                            .Item("sexo") = "Masculino"
                            'data nasc
                            te1 = my_trim(conteudo_linha_apostexto(linha_texto, "Masculino"))
                            te1 = conteudo_linha_enquanto_cadeia(te1, "0123456789/")
                            If IsDate(te1) Then .Item("nascimento") = CDate(te1)
                        Else
                            .Item("sexo") = "Feminino"
                            'data nasc
                            te1 = my_trim(conteudo_linha_apostexto(linha_texto, "Feminino"))
                            te1 = conteudo_linha_enquanto_cadeia(te1, "0123456789/")
                            If IsDate(te1) Then .Item("nascimento") = CDate(te1)
                        End If

                        If e_moral Then
                            linha_texto = my_trim(conteudo_linha(TextBox1, linha + 5))
                        Else
                            linha_texto = my_trim(conteudo_linha(TextBox1, linha + 4))
                        End If

                        ' A line starting with "Pessoa" means no identity document follows.
                        ' Otherwise its blocks are, in order: number (kept only up to 15
                        ' characters), type, issuing body (cut to 10) and issue date.
                        If Mid(linha_texto, 1, 6) <> "Pessoa" Then
                            'doc
                            te1 = bloco_da_linha(linha_texto, 1)
                            If Len(te1) <= 15 Then .Item("numerodoc") = te1

                            te1 = bloco_da_linha(linha_texto, 2)
                            ' The second block sets tipodoc: "Classe" gives 3, "R.N.E." gives 2
                            ' and anything else gives 1.
                            Select Case te1
                                Case "Classe" 'classe de representante comercial
                                    .Item("tipodoc") = 3
                                Case "R.N.E."
                                    .Item("tipodoc") = 2
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select

                            te1 = bloco_da_linha(linha_texto, 3)
                            If Len(te1) > 10 Then te1 = Mid(te1, 1, 10)
                            .Item("orgaodoc") = te1


                            te1 = bloco_da_linha(linha_texto, 4)
                            If IsDate(te1) Then .Item("emissaodoc") = te1
                        End If
                    End If
                    'cnh
                    linha = verifica_linha_texto(TextBox1, "CNH Principal Condutor")
                    If linha <> 0 Then
                        linha_texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        ' The licence number is the line after the label, cut to 20 characters. It
                        ' is skipped when that line starts with "Casco" or "Benef", which are
                        ' taken to mean no licence line is present.
                        If Not Mid(linha_texto, 1, 5) = "Casco" And Not Mid(linha_texto, 1, 5) = "Benef" Then
                            If Len(linha_texto) > 20 Then linha_texto = Mid(linha_texto, 1, 20)
                            .Item("numerocnh") = my_trim(linha_texto)
                        End If
                    End If
                Else
                    'j
                    linha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If linha <> 0 Then
                        ' For a company, the CNPJ is the run of digits, dots, hyphens and slashes
                        ' after "Juridica", two lines below "PROPONENTE".
                        te1 = my_trim(conteudo_linha_apostexto(TextBox1.Lines(linha + 2), "Juridica"))
                        te1 = conteudo_linha_enquanto_cadeia(te1, "1234567890.-/")
                        .Item("cnpj") = completa_cpfcnpj(te1, "J")
                    End If

                End If
            End With

            'endereco
            linha = verifica_linha_texto(TextBox1, "CEP: Endereço Residencial")
            If linha = 0 Then linha = verifica_linha_texto(TextBox1, "CEP: Complemento Bairro")
            linha += 2

            linha_texto = my_trim(conteudo_linha(TextBox1, linha))
            ' The CEP is the first nine characters of the address line and is looked up directly.
            ' Street type, street, district, city (cut to 40 characters) and state come from the
            ' first lookup row, not from the text. If the lookup returns nothing, no endereco row
            ' is added.
            wc_cep = Mid(linha_texto, 1, 9)
            numero = ""
            Try


                DsetCEP.cepRUA.Rows.Clear()
                popular_tabela_cep(wc_cep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)

                If DsetCEP.cepRUA.Rows.Count <> 0 Then
                    With DsetCEP.cepRUA.Rows(0)
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = wc_cep
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("NOMECIDADE"), 1, 40)
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")

                        ' The house number is everything after "Nº" on the same address line.
                        linha_texto = conteudo_linha_apostexto(linha_texto, "Nº")
                        linha_texto = my_trim(linha_texto)
                        numero = linha_texto

                        ' The complement is the text two lines further down that comes before the
                        ' district name. It is matched on at most the first 10 characters of the
                        ' accent-normalised district name, so long district names still match even
                        ' when the text truncates them.
                        linha_texto = my_trim(conteudo_linha(TextBox1, linha + 2))
                        If Len(.Item("NOMEBAIRRO")) >= 10 Then
                            linha_texto = conteudo_linha_antestexto(acentos(linha_texto), Mid(my_trim(acentos(.Item("NOMEBAIRRO"))), 1, 10), True)
                        Else
                            linha_texto = conteudo_linha_antestexto(acentos(linha_texto), my_trim(acentos(.Item("NOMEBAIRRO"))), True)
                        End If
                        linha_texto = my_trim(linha_texto)

                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numero
                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = linha_texto
                    End With
                End If
            Catch EX As Exception
            End Try
            'fones
            'Telefones: RES:(DDD)numero CEL:(DDD)numero
            tipo_fone = ""
            ' The phone line is three lines below "Profissão" for a person, or below "Atividade da
            ' Empresa" for a company.
            If stImporta.pessoa = "F" Then
                linha = verifica_linha_texto(TextBox1, "Profissão")
            Else
                linha = verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If
            If linha <> 0 Then
                linha += 3 'linha dos fones

                linha_texto = my_trim(conteudo_linha(TextBox1, linha))
                ' Each pass takes a 4-character type prefix, then the run of digits, spaces,
                ' parentheses and hyphens as the number. It maps RES to 1, CEL to 2, COM to 3 and
                ' FAX to 5, and adds no row for any other prefix. Entries are separated by "/".
                ' The loop stops once 10 or fewer characters remain, so "RES:(11) 1111-2222 /
                ' CEL:(11) 3333-4444" yields two rows.
                Do
                    tipo_fone = Mid(linha_texto, 1, 4) 'pega tipo
                    linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, tipo_fone))
                    te1 = conteudo_linha_enquanto_cadeia(linha_texto, "01234567890 ()-")
                    linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, te1))
                    Select Case tipo_fone
                        Case "RES:"
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = te1
                        Case "CEL:"
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = te1
                        Case "COM:"
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = te1
                        Case "FAX:"
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = te1
                    End Select

                    If Len(linha_texto) <= 10 Then Exit Do
                    linha_texto = my_trim(conteudo_linha_apostexto(linha_texto, "/"))
                Loop
            End If
            'email
            linha = verifica_linha_texto(TextBox1, "Email do segurado:")
            If linha <> 0 Then
                ' The email is four lines below its label. Lines of 10 characters or fewer are
                ' ignored, the first three characters are dropped, and a row is added only if more
                ' than two characters remain.
                linha += 4 'linha do email
                linha_texto = my_trim(conteudo_linha(TextBox1, linha))
                If Len(linha_texto) > 10 Then
                    linha_texto = Mid(linha_texto, 4, Len(linha_texto) - 3)
                    If Len(linha_texto) > 2 Then
                        VariaveisPublicas.dsImportaMemoria.internet.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1).Item("email") = linha_texto
                    End If
                End If
            End If

            ' Reaching this point confirms the import even when some optional fields were not
            ' found.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
