' Reads a pasted proposal held as lines of TextBox1 and copies the client's data into the
' in-memory import dataset dsImportaMemoria, using stImporta for the person type and name. Each
' field is found by searching for a fixed label and then reading a line at a fixed offset from it,
' so the method depends on the exact layout of the text. Personal documents, sex and marital
' status are read for "F" clients and only the CNPJ for others. Address, phones and e-mail are
' then added to their own tables. Success sets stImporta.confirma and returns True, and any
' uncaught error returns False.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Public Function carregar_cliente_05886() As Boolean

        Dim stnumerodoc As String
        Dim stcep As String
        Dim stnumero As String
        Dim stemail As String

        Dim inLinha As Integer


        Try

            ' The new row is then addressed as Rows(0), so this relies on the cliente table
            ' holding no earlier row; otherwise row 0 would be an older row.
            dsImportaMemoria.cliente.Rows.Add()

            With dsImportaMemoria.cliente.Rows(0)

                ' -1 is the default marital status and stays unless the relation block further
                ' down matches one of its cases.
                .Item("ecivil") = -1

                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then

                    'CPF
                    inLinha = verifica_linha_texto(TextBox1, "CPF")
                    ' inLinha is an Integer used as a condition, so a zero result counts as not
                    ' found and any other value as found.
                    If inLinha Then
                        ' The line after the CPF label holds the number before its first space and
                        ' the birth date after it. The date is stored only when IsDate accepts it.
                        stnumerodoc = conteudo_linha_antestexto(TextBox1.Lines(inLinha + 1), " ", True)
                        stnumerodoc = my_trim(stnumerodoc)
                        .Item("cpf") = completa_cpfcnpj(stnumerodoc, "F")
                        stnumerodoc = conteudo_linha_apostexto(TextBox1.Lines(inLinha + 1), " ")
                        If IsDate(stnumerodoc) Then
                            .Item("nascimento") = CDate(stnumerodoc)
                        End If
                    End If

                    'identidade
                    inLinha = verifica_linha_texto(TextBox1, "Nome")
                    If inLinha Then
                        ' The identity number is taken from the line above the "Nome" label and
                        ' kept only when it has at most 15 characters; longer text leaves
                        ' numerodoc unset.
                        stnumerodoc = conteudo_linha(TextBox1, inLinha - 1)
                        stnumerodoc = my_trim(stnumerodoc)
                        If Len(stnumerodoc) <= 15 Then .Item("numerodoc") = stnumerodoc
                    End If

                    'tipodoc
                    inLinha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If inLinha Then

                        ' The line two below PROPONENTE picks the document type: "Classe" gives 3,
                        ' "R.N.E." gives 2, and anything else, including an empty line, gives 1.
                        Dim stCampo As String = conteudo_linha(TextBox1, inLinha + 2)

                        If stCampo = "Classe" Then
                            .Item("tipodoc") = 3
                        Else
                            If stCampo = "R.N.E." Then
                                .Item("tipodoc") = 2
                            Else
                                .Item("tipodoc") = 1
                            End If
                        End If

                    End If

                    'emissao e orgao
                    If inLinha Then

                        ' This block is reached only when PROPONENTE was found, because inLinha
                        ' still holds that result. From here on inLinha points at the issuing-body
                        ' label: the issue date is read from the line above it and the body from
                        ' the line below.
                        inLinha = verifica_linha_texto(TextBox1, "Órgão expedidor")
                        stnumerodoc = conteudo_linha(TextBox1, inLinha - 1)
                        If IsDate(stnumerodoc) Then .Item("emissaodoc") = stnumerodoc

                        stnumerodoc = conteudo_linha(TextBox1, inLinha + 1)
                        stnumerodoc = my_trim(stnumerodoc)
                        ' A line beginning with "CEP" is taken as the address block rather than
                        ' the issuing body, so orgaodoc is left unset. Otherwise a trailing
                        ' "Brasileira" word is dropped, for example "SSP SP Brasileira" becomes
                        ' "SSP SP", and the result is cut to 10 characters.
                        If Mid(stnumerodoc, 1, 3) <> "CEP" Then
                            If ultimo_bloco(stnumerodoc) = "Brasileira" Then
                                stnumerodoc = tirar_ultimo_bloco(stnumerodoc)
                            End If
                            If Len(stnumerodoc) > 10 Then stnumerodoc = Mid(stnumerodoc, 1, 10)
                            .Item("orgaodoc") = stnumerodoc
                        End If

                    End If

                    'numerocnh
                    inLinha = verifica_linha_texto(TextBox1, "CNH")
                    If inLinha Then
                        stnumerodoc = conteudo_linha(TextBox1, inLinha - 1)
                        ' The CNH number is the line above the CNH label. It is stored only if it
                        ' is numeric and the "Trânsito + Gentil" label also appears somewhere in
                        ' the text.
                        If IsNumeric(stnumerodoc) Then
                            inLinha = verifica_linha_texto(TextBox1, "Trânsito + Gentil")
                            If inLinha Then .Item("numerocnh") = my_trim(stnumerodoc)
                        End If
                    End If

                    'sexo
                    inLinha = verifica_linha_texto(TextBox1, "Sexo")
                    If inLinha Then
                        stnumerodoc = my_trim(conteudo_linha(TextBox1, inLinha + 1))
                        ' Only the first block of the line under "Sexo" is kept as the sex code.
                        stnumerodoc = bloco_da_linha(stnumerodoc, 1)
                        .Item("sexo") = stnumerodoc
                    End If

                    'ecivil
                    inLinha = verifica_linha_texto(TextBox1, "RELAÇÃO DO PRINCIPAL CONDUTOR COM O SEGURADO:")
                    If inLinha Then
                        ' The last word of the relation line decides the status. "Cônjuge" means
                        ' married (2). For "próprio", the text is searched for status labels in a
                        ' fixed order: single 1, married 2, separated 3, widowed 5. The first
                        ' label found wins, and if none is found the status stays -1.
                        stnumerodoc = conteudo_linha(TextBox1, inLinha)
                        If ultimo_bloco(stnumerodoc) = "Cônjuge" Then
                            .Item("ecivil") = 2
                        Else
                            If ultimo_bloco(stnumerodoc) = "próprio" Then
                                If verifica_linha_texto(TextBox1, "Solteiro(a)") Then
                                    .Item("ecivil") = 1
                                Else
                                    If verifica_linha_texto(TextBox1, "Casado(a)") Then
                                        .Item("ecivil") = 2
                                    Else
                                        If verifica_linha_texto(TextBox1, "Separado(a)") Then
                                            .Item("ecivil") = 3
                                        Else
                                            If verifica_linha_texto(TextBox1, "Viúvo(a)") Then
                                                .Item("ecivil") = 5
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                Else

                    'cnpj
                    inLinha = verifica_linha_texto_apartirdalinha(TextBox1, "CNPJ", 10)
                    ' For legal entities the CNPJ label is searched with 10 as the starting line.
                    ' Only digits and the characters "./-" are kept from the line after it, then
                    ' the number is completed as type "J".
                    If inLinha Then
                        stnumerodoc = conteudo_linha_caracteres_validos(TextBox1, inLinha + 1, "0123456789./-")
                        stnumerodoc = my_trim(stnumerodoc)
                        .Item("cnpj") = completa_cpfcnpj(stnumerodoc, "J")
                    End If

                End If

            End With

            'endereco
            inLinha = verifica_linha_texto(TextBox1, "CEP: Endereço Residencial")

            ' The address line is read without checking whether the label was found. Its first 9
            ' characters are taken as the CEP, for example "01310-100".
            inLinha = inLinha + 1
            stnumerodoc = my_trim(conteudo_linha(TextBox1, inLinha))
            stcep = Mid(stnumerodoc, 1, 9)
            stnumero = ""

            ' A failed CEP lookup is swallowed here, so the address is skipped but phones and
            ' e-mail are still read.
            Try
                DsetCEP.cepRUA.Rows.Clear()
                Rotinas.popular_tabela_cep(stcep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)

                ' An address row is created only when the CEP lookup returns at least one street.
                ' The street type, name, neighbourhood, city (cut to 40 characters) and state all
                ' come from the first match.
                If DsetCEP.cepRUA.Rows.Count <> 0 Then

                    With DsetCEP.cepRUA.Rows(0)

                        dsImportaMemoria.endereco.Rows.Add()

                        ' Each write targets the last row, Count - 1, which is the row just added.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = stcep

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("NOMECIDADE"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")

                        'NUMERO
                        stnumerodoc = conteudo_linha_apostexto(stnumerodoc, "Nº")
                        stnumerodoc = my_trim(stnumerodoc)
                        stnumero = conteudo_linha_antestexto(stnumerodoc, " ", True)

                        stnumerodoc = conteudo_linha_antestexto(Rotinas.acentos(stnumerodoc), my_trim(Rotinas.acentos(.Item("NOMEBAIRRO"))), True)
                        stnumerodoc = my_trim(stnumerodoc)
                        stnumerodoc = conteudo_linha_apostexto(stnumerodoc, stnumero)

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = stnumero
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = stnumerodoc

                    End With

                End If

            Catch ex As Exception

            End Try

            'fone
            If stImporta.pessoa = "F" Then
                ' The phones sit on the line after the profession label for persons, or after the
                ' business-activity label for companies.
                inLinha = verifica_linha_texto(TextBox1, "Profissão")
            Else
                inLinha = verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If

            If inLinha Then

                inLinha = inLinha + 1

                ' Each label (Res, Com, Cel, FAX) is searched on that same line. The text after it
                ' is kept only while its characters are digits, spaces, parentheses or dashes, and
                ' is stored with type 1, 2, 3 or 5.
                stnumerodoc = conteudo_linha_apostexto(TextBox1.Lines(inLinha), "Res:")
                If my_trim(stnumerodoc) <> "" Then
                    stnumerodoc = conteudo_linha_enquanto_cadeia(stnumerodoc, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stnumerodoc
                End If

                stnumerodoc = conteudo_linha_apostexto(TextBox1.Lines(inLinha), "Com:")
                If my_trim(stnumerodoc) <> "" Then
                    stnumerodoc = conteudo_linha_enquanto_cadeia(stnumerodoc, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stnumerodoc
                End If

                stnumerodoc = conteudo_linha_apostexto(TextBox1.Lines(inLinha), "Cel:")
                If my_trim(stnumerodoc) <> "" Then
                    stnumerodoc = conteudo_linha_enquanto_cadeia(stnumerodoc, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stnumerodoc
                End If

                stnumerodoc = conteudo_linha_apostexto(TextBox1.Lines(inLinha), "FAX:")
                If my_trim(stnumerodoc) <> "" Then
                    stnumerodoc = conteudo_linha_enquanto_cadeia(stnumerodoc, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stnumerodoc
                End If

            End If

            'email
            inLinha = verifica_linha_texto(TextBox1, "E-Mail do segurado")
            If inLinha Then

                stnumerodoc = conteudo_linha(TextBox1, inLinha)
                If verificar_texto_existe_string(stnumerodoc, "@") Then

                    stemail = conteudo_linha_apostexto(stnumerodoc, "@")
                    stnumerodoc = conteudo_linha_antestexto(stnumerodoc, "@", False)
                    If my_trim(stnumerodoc) <> "" And my_trim(stemail) <> "" Then

                        stnumerodoc = ultimo_bloco(stnumerodoc)
                        stemail = bloco_da_linha(stemail, 1)
                        stnumerodoc = stnumerodoc & "@" & stemail

                        ' Since the rebuilt text always includes "@" plus two non-blank parts,
                        ' this length check passes whenever it is reached.
                        If Len(stnumerodoc) > 2 Then
                            stnumerodoc = my_trim(stnumerodoc)
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = stnumerodoc
                        End If
                    End If
                End If
            End If

            ' confirma is set only after every step above has run without an uncaught error.
            stImporta.confirma = True

            carregar_cliente_05886 = True

        Catch ex As Exception
            ' Any error returns False. Rows already added to dsImportaMemoria are left in place,
            ' since nothing here removes them.
            carregar_cliente_05886 = False
        End Try

    End Function

End Class
