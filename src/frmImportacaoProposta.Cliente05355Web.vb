' Reads a proposal whose text sits in TextBox1 and fills the in-memory dataset dsImportaMemoria
' with the client, the address, the phones and the email. It finds each section by a heading line
' and then reads lines at fixed offsets below it, so the layout of the source text decides every
' value. The street, district, city and state come from a CEP lookup into DsetCEP.cepRUA rather
' than from the text. stImporta.pessoa and stImporta.nomecliente are read and must be set before
' the call, and stImporta.confirma is set to True only when the whole parse finishes.
Imports VB = Microsoft.VisualBasic

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True after a full parse; any exception escaping the steps returns False, and rows
    ''' already added to dsImportaMemoria stay there.
    ''' </summary>
    Public Function carregar_cliente_05355_web() As Boolean
        Try
            Dim traco As Boolean = False
            Dim linha As Integer
            Dim ststring, stgravastring, blinha As String
            Dim stcep, stnumero As String
            ' The fields below are written to the first row, which is the newly added row only
            ' when the cliente table starts out empty.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    'cpf
                    linha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    ' A result of 0 is treated as "heading not found", and the whole block is
                    ' skipped.
                    If linha <> 0 Then
                        'pega o cpf da pessoa
                        blinha = my_trim(conteudo_linha(TextBox1, linha + 2))
                        ' The CPF line is expected two lines under the heading; when it lacks
                        ' either spelling of "Fisica", the next line is used and traco records the
                        ' shift so the document line is read one line lower too.
                        If verificar_texto_existe_string(blinha, "Fisica") = False And verificar_texto_existe_string(blinha, "Física") = False Then
                            blinha = my_trim(conteudo_linha(TextBox1, linha + 3))
                            traco = True
                        End If
                        ststring = blinha
                        If verificar_texto_existe_string(ststring, "Fisica") = True Then
                            ststring = my_trim(conteudo_linha_apostexto(ststring, "Fisica"))

                        ElseIf verificar_texto_existe_string(ststring, "Física") = True Then
                            ststring = my_trim(conteudo_linha_apostexto(ststring, "Física"))
                        End If
                        ' The text after "Fisica" is cut down with the character set of digits,
                        ' dot and dash before the CPF is completed.
                        ststring = conteudo_linha_enquanto_cadeia(ststring, "1234567890.-")
                        .Item("cpf") = completa_cpfcnpj(ststring, "F")
                        'sexo
                        If verificar_texto_existe_string(blinha, "Masculino") = True Then
                            .Item("sexo") = "Masculino"
                            ststring = my_trim(conteudo_linha_apostexto(blinha, "Masculino"))
                            ststring = conteudo_linha_enquanto_cadeia(ststring, "0123456789/")
                            ' The birth date is stored only when the text, filtered to digits and
                            ' slashes, parses as a date; otherwise the column is left untouched.
                            If IsDate(ststring) = True Then
                                .Item("nascimento") = CDate(ststring)
                            End If
                        Else
                            .Item("sexo") = "Feminino"
                            ststring = my_trim(conteudo_linha_apostexto(blinha, "Feminino"))
                            ststring = conteudo_linha_enquanto_cadeia(ststring, "0123456789/")
                            If IsDate(ststring) = True Then
                                .Item("nascimento") = CDate(ststring)
                            End If
                        End If
                        'documento e orgao
                        If traco = True Then
                            ' The document line sits two lines under the CPF line, so it is at
                            ' offset 5 when the CPF line was shifted and at offset 4 when it was
                            ' not.
                            blinha = my_trim(conteudo_linha(TextBox1, linha + 5))
                        Else
                            blinha = my_trim(conteudo_linha(TextBox1, linha + 4))
                        End If
                        ' A line starting with "Pessoa" means no document line is present, and all
                        ' document fields are left empty.
                        If VB.Mid(blinha, 1, 6) <> "Pessoa" Then
                            'doc
                            ststring = bloco_da_linha(blinha, 1)
                            ' A number longer than 15 characters is dropped entirely, not
                            ' truncated.
                            If Len(ststring) <= 15 Then
                                .Item("numerodoc") = ststring
                            End If
                            'tipodoc
                            ststring = bloco_da_linha(blinha, 2)
                            ' The second block chooses the document type: "Classe" gives 3,
                            ' "R.N.E." gives 2, and any other text, including an empty block,
                            ' gives 1.
                            Select Case ststring
                                Case "Classe"
                                    .Item("tipodoc") = 3
                                Case "R.N.E."
                                    .Item("tipodoc") = 2
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select
                            'orgão
                            ststring = bloco_da_linha(blinha, 3)
                            ' The issuing body is cut to its first 10 characters; for example
                            ' "SSP/SP-DETRAN" is stored as "SSP/SP-DET".
                            If Len(ststring) > 10 Then
                                ststring = VB.Mid(ststring, 1, 10)
                            End If
                            .Item("orgaodoc") = ststring
                            'emissao
                            ststring = CStr(ultimo_bloco(blinha))
                            If IsDate(ststring) = True Then
                                .Item("emissaodoc") = ststring
                            End If
                        End If

                    End If
                    'pegar o detran
                    linha = verifica_linha_texto(TextBox1, "CNH Principal Condutor")
                    If linha <> 0 Then
                        'pega o numero da cnh
                        blinha = my_trim(conteudo_linha(TextBox1, linha + 1))
                        ' A line starting with "Casco" is taken as the next section, so no licence
                        ' number is stored; otherwise the line is cut to 20 characters.
                        If VB.Mid(blinha, 1, 5) <> "Casco" Then
                            If Len(blinha) > 20 Then
                                blinha = VB.Mid(blinha, 1, 20)
                            End If
                            .Item("numerocnh") = my_trim(blinha)
                        End If
                    End If
                Else
                    'cnpj
                    linha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If linha <> 0 Then
                        'pegar o cnpj
                        ststring = my_trim(conteudo_linha_apostexto(TextBox1.Lines(linha + 2), "Juridica"))
                        ststring = conteudo_linha_enquanto_cadeia(ststring, "1234567890.-/")
                        .Item("cnpj") = completa_cpfcnpj(ststring, "J")
                    End If
                End If
            End With
            'cep

            linha = verifica_linha_texto(TextBox1, "CEP: Complemento Bairro")
            ' The CEP heading appears in two wordings. If neither is found, linha stays 0 and
            ' the line at offset 2 is still read.
            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "CEP: Endereço Residencial Complemento Bairro")
            End If
            linha = linha + 2
            blinha = my_trim(conteudo_linha(TextBox1, linha))
            ' The CEP is the first 9 characters, enough for the dashed form such as "01310-100".
            stcep = VB.Mid(blinha, 1, 9)
            stnumero = ""
            'pegar o restante do logradouro
            Try
                ' The table is cleared so that Rows(0) below can only come from this CEP's lookup.
                DsetCEP.cepRUA.Rows.Clear()
                popular_tabela_cep(stcep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)
                ' An address row is added only when the lookup returns at least one row; an
                ' unknown CEP leaves no address at all.
                If DsetCEP.cepRUA.Rows.Count <> 0 Then
                    With DsetCEP.cepRUA.Rows(0)
                        'inserir string
                        dsImportaMemoria.endereco.Rows.Add()
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = stcep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = VB.Mid(CStr(.Item("NOMECIDADE")), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")
                        'pegar o nro
                        blinha = conteudo_linha_apostexto(blinha, "Nº")
                        blinha = my_trim(blinha)
                        stnumero = blinha
                        'pegar o complemento
                        blinha = my_trim(conteudo_linha(TextBox1, linha + 2))
                        blinha = conteudo_linha_antestexto(acentos(blinha), my_trim(acentos(CStr(.Item("NOMEBAIRRO")))), True)
                        blinha = my_trim(blinha)

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = stnumero
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = blinha

                    End With
                End If
            Catch ex As Exception

            End Try
            'pegar os telefones
            ststring = ""
            If stImporta.pessoa = "F" Then
                linha = verifica_linha_texto(TextBox1, "Profissão")
            Else
                linha = verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If
            If linha <> 0 Then
                ' The phone line is three lines below the profession or activity heading.
                linha = linha + 3
                blinha = my_trim(conteudo_linha(TextBox1, linha))
                Do While 1
                    ' Each pass takes a four-character tag, strips it, then takes the number run
                    ' and strips that. For example "RES: (11) 3333-4444 / CEL: (11) 99999-8888"
                    ' gives type 1 first, then skips past "/" and gives type 2 on the next pass.
                    ststring = VB.Mid(blinha, 1, 4)
                    blinha = my_trim(conteudo_linha_apostexto(blinha, ststring))
                    stgravastring = conteudo_linha_enquanto_cadeia(blinha, "01234567890 ()-")
                    blinha = my_trim(conteudo_linha_apostexto(blinha, stgravastring))
                    ' Tags map to types 1, 2, 3, 5 and 6; an unknown tag adds no row but the loop
                    ' still moves on.
                    Select Case ststring
                        Case "RES:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stgravastring
                        Case "CEL:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stgravastring
                        Case "COM:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stgravastring
                        Case "FAX:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stgravastring
                        Case "REC:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stgravastring
                    End Select
                    ' A remainder of 10 characters or fewer is taken as too short to hold another
                    ' tagged number, and the loop ends.
                    If Len(blinha) <= 10 Then
                        Exit Do
                    Else
                        blinha = my_trim(conteudo_linha_apostexto(blinha, "/"))
                    End If
                Loop
            End If
            'pegar o email
            linha = verifica_linha_texto(TextBox1, "Email do segurado:")
            If linha <> 0 Then
                ' The email value sits four lines under its heading.
                linha = linha + 4
                blinha = my_trim(conteudo_linha(TextBox1, linha))
                If Len(blinha) > 10 Then
                    ' The first three characters are dropped; a 15-character line keeps its last
                    ' 12, and the email is stored only if more than 2 remain.
                    blinha = VB.Mid(blinha, 4, Len(blinha) - 3)
                    If Len(blinha) > 2 Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = blinha
                    End If
                End If

            End If
            ' Reached only after every step ran without an uncaught exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
