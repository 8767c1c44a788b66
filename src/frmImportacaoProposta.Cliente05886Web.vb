' Parses one client's proposal text from TextBox1 and loads it into the in-memory tables of
' dsImportaMemoria: cliente, endereco, fones and internet. Each field is found by locating a label
' line and reading a fixed number of lines below it. The text after a marker word is then cut to
' the characters wanted. The client row comes first, with personal data when stImporta.pessoa is
' "F" and a CNPJ otherwise. The address is then looked up by CEP through DsetCEP.cepRUA, and
' phones and email follow. stImporta.confirma is set only when every step has run.
Imports System.Data.SqlClient

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region "rotinas bradesco rodo"

    ''' <summary>
    ''' Returns True once all sections have been processed. Any exception outside the CEP block
    ''' stops parsing and returns False, and rows already added to dsImportaMemoria stay in place.
    ''' </summary>
    Public Function carregar_cliente_05886_web() As Boolean
        Try
            Dim confere As Boolean
            Dim texto As String
            Dim linha As Integer
            Dim stemail As String
            Dim stnumero As String
            Dim stcep As String
            Dim stddd As String
            Dim stfone As String
            Dim linha_cep As String
            Dim linha_fone1 As String
            Dim ex As Exception
            Dim linha_generica As String
            Dim campo As String

            carregar_cliente_05886_web = False
            confere = False
            ' The new row is then addressed as Rows(0), so this expects the cliente table to be
            ' empty on entry; otherwise an older row at index 0 receives the data.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 marks an unknown marital status and stays when no rule below matches.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    ' Marital status is read from its own label only when the principal driver is
                    ' the insured ("próprio"). When the driver is the spouse ("ônjuge"), the
                    ' insured is taken as married (2). The words drop their first letter so
                    ' "Casado" and "casado" both match. Codes: 1 single, 2 married, 3 divorced, 4
                    ' desquitado, 5 widowed.
                    linha = verifica_linha_texto(TextBox1, "Relação do Principal Condutor com o segurado:")
                    If linha <> 0 Then
                        texto = conteudo_linha(TextBox1, linha)
                        If verificar_texto_existe_string(texto, "próprio") Then
                            linha = verifica_linha_texto(TextBox1, "Estado civil")
                            If linha <> 0 Then
                                texto = conteudo_linha(TextBox1, linha)
                                If verificar_texto_existe_string(texto, "asado") = True Then
                                    .Item("ecivil") = 2
                                ElseIf verificar_texto_existe_string(texto, "olteiro") = True Then
                                    .Item("ecivil") = 1
                                ElseIf verificar_texto_existe_string(texto, "iúvo") = True Then
                                    .Item("ecivil") = 5
                                ElseIf verificar_texto_existe_string(texto, "ivorciado") = True Then
                                    .Item("ecivil") = 3
                                ElseIf verificar_texto_existe_string(texto, "isquitado") = True Then
                                    .Item("ecivil") = 4
                                End If
                            End If
                        ElseIf verificar_texto_existe_string(texto, "ônjuge") = True Then
                            .Item("ecivil") = 2
                        End If
                    End If
                    '--------------------------------------------------------------------------------------
                    linha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    ' The CPF line normally sits two lines below PROPONENTE and contains "Fisica".
                    ' When it doesn't, the block is read one line lower, after the accented
                    ' "Física", and confere records this shift for the document line read further
                    ' down.
                    If linha <> 0 Then
                        linha_generica = my_trim(conteudo_linha(TextBox1, linha + 2))
                        campo = my_trim(conteudo_linha(TextBox1, linha + 2))
                        If verificar_texto_existe_string(campo, "Fisica") Then
                            campo = my_trim(conteudo_linha_apostexto(campo, "Fisica"))
                        Else
                            campo = my_trim(conteudo_linha(TextBox1, linha + 3))
                            linha_generica = campo
                            campo = my_trim(conteudo_linha_apostexto(campo, "Física"))      'PESSOA FISICA
                            confere = True
                        End If
                        ' The character set keeps the CPF to digits, dots and hyphens before
                        ' completa_cpfcnpj formats it as a person ("F").
                        campo = conteudo_linha_enquanto_cadeia(campo, "1234567890.-")
                        .Item("cpf") = completa_cpfcnpj(campo, "F")
                        ' Any line without "Masculino" is recorded as Feminino, even if neither
                        ' word appears. The birth date is the digits and slashes after the sex
                        ' word; for example, "Masculino 12/05/1980" gives 12/05/1980, stored only
                        ' when IsDate accepts it.
                        If verificar_texto_existe_string(linha_generica, "Masculino") Then
                            .Item("sexo") = "Masculino"
                            campo = my_trim(conteudo_linha_apostexto(linha_generica, "Masculino"))
                            campo = conteudo_linha_enquanto_cadeia(campo, "0123456789/")
                            If IsDate(campo) Then
                                .Item("nascimento") = CDate(campo)
                            End If
                        Else
                            .Item("sexo") = "Feminino"
                            campo = my_trim(conteudo_linha_apostexto(linha_generica, "Feminino"))
                            campo = conteudo_linha_enquanto_cadeia(campo, "0123456789/")
                            If IsDate(campo) Then
                                .Item("nascimento") = CDate(campo)
                            End If
                        End If
                        '------------------------------------------------------------------
                        If confere = True Then
                            ' The identity document line is two lines after the CPF line, at
                            ' offset 5 when the layout was shifted and 4 otherwise.
                            linha_generica = my_trim(conteudo_linha(TextBox1, linha + 5))
                        Else
                            linha_generica = my_trim(conteudo_linha(TextBox1, linha + 4))
                        End If
                        ' A line beginning with "Pessoa" is treated as having no document data, so
                        ' all four document fields are left unset.
                        If Mid(linha_generica, 1, 6) <> "Pessoa" Then
                            '---------------------------------
                            ' nro doc
                            '---------------------------------
                            campo = bloco_da_linha(linha_generica, 1)
                            ' A number longer than 15 characters is dropped rather than truncated.
                            If Len(campo) <= 15 Then
                                .Item("numerodoc") = campo
                            End If
                            '---------------------------------
                            ' tipo doc
                            '---------------------------------
                            campo = bloco_da_linha(linha_generica, 2)
                            ' Document type codes: "Classe" gives 3, "R.N.E." gives 2, and any
                            ' other text, including an empty block, gives 1.
                            Select Case campo
                                Case "Classe"
                                    .Item("tipodoc") = 3
                                Case "R.N.E."
                                    .Item("tipodoc") = 2
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select
                            '---------------------------------
                            ' orgao doc
                            '---------------------------------
                            campo = bloco_da_linha(linha_generica, 3)
                            ' The issuing body is cut to its first 10 characters.
                            If Len(campo) > 10 Then
                                campo = Mid(campo, 1, 10)
                            End If
                            .Item("orgaodoc") = campo
                            '---------------------------------
                            ' data emissao doc
                            '---------------------------------
                            campo = bloco_da_linha(linha_generica, 4)
                            If IsDate(campo) Then
                                .Item("emissaodoc") = campo
                            End If
                        End If
                    End If
                    '--------------------------------------------------------------------------------------
                    linha = verifica_linha_texto(TextBox1, "CNH Principal Condutor")
                    ' The CNH number is the line right after the label. A line starting with
                    ' "Casco" or "Benef" is treated as not being a CNH number. The value is kept
                    ' to 20 characters.
                    If linha <> 0 Then
                        linha_generica = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If Mid(linha_generica, 1, 5) <> "Casco" And Mid(linha_generica, 1, 5) <> "Benef" Then
                            If Len(linha_generica) > 20 Then
                                linha_generica = Mid(linha_generica, 1, 20)
                            End If
                            .Item("numerocnh") = my_trim(linha_generica)
                        End If
                    End If
                Else

                    linha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If linha <> 0 Then
                        ' This branch indexes TextBox1.Lines directly, so a PROPONENTE label on
                        ' one of the last two lines raises an exception and the function returns
                        ' False. The slash is kept because CNPJ values contain one.
                        campo = my_trim(conteudo_linha_apostexto(TextBox1.Lines(linha + 2), "Juridica"))
                        campo = conteudo_linha_enquanto_cadeia(campo, "1234567890.-/")
                        .Item("cnpj") = completa_cpfcnpj(campo, "J")
                    End If
                End If
            End With
            '----------------------------CEP---------------------------
            linha = verifica_linha_texto(TextBox1, "CEP: Endereço Residencial")
            ' Two label variants are tried. The address line is two lines below the label, and its
            ' first 9 characters are taken as the CEP.
            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "CEP: Complemento Bairro")
            End If
            ' When neither label is found, linha stays 0 and the lookup below is skipped, leaving
            ' cepRUA empty, so no address row is added.
            If linha <> 0 Then linha = linha + 2
            linha_cep = my_trim(conteudo_linha(TextBox1, linha))
            stcep = Mid(linha_cep, 1, 9)
            '--------------------
            stnumero = ""
            ' Errors in the lookup or address filling are ignored so phones and email are still
            ' parsed. An address row added before the error stays partly filled.
            Try
                DsetCEP.cepRUA.Rows.Clear()
                If linha <> 0 Then popular_tabela_cep(stcep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)
                If DsetCEP.cepRUA.Rows.Count = 0 Then
                Else
                    With DsetCEP.cepRUA.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()    '' carrega endereço no banco de dados
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = stcep        '' carrega cep correto
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                        ' The city name is limited to 40 characters.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("NOMECIDADE"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")
                        '---------------------------------------------------------------------------------------------------------
                        linha_cep = conteudo_linha_apostexto(linha_cep, "Nº")
                        linha_cep = my_trim(linha_cep)
                        stnumero = linha_cep
                        '---------------------------------------------------------------------------------------------------------
                        linha_cep = my_trim(conteudo_linha(TextBox1, linha + 2))
                        If Len(.Item("NOMEBAIRRO")) >= 10 Then
                            linha_cep = conteudo_linha_antestexto(acentos(linha_cep), Mid(my_trim(acentos(.Item("NOMEBAIRRO"))), 1, 10), True)
                        Else
                            linha_cep = conteudo_linha_antestexto(acentos(linha_cep), my_trim(acentos(.Item("NOMEBAIRRO"))), True)
                        End If
                        linha_cep = my_trim(linha_cep)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = stnumero  '' carrega numero do endereço
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = linha_cep    '' carrega complemento do endereço
                    End With
                End If
            Catch ex
            End Try
            '----------------------------profissao---------------------------
            stfone = ""      '' zera os telefones para nova carga
            ' Phones are three lines below "Profissão" for persons or "Atividade da Empresa" for
            ' companies, all on a single line.
            If stImporta.pessoa = "F" Then
                linha = verifica_linha_texto(TextBox1, "Profissão")
            Else
                linha = verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If
            If linha <> 0 Then
                linha = linha + 3
                linha_fone1 = my_trim(conteudo_linha(TextBox1, linha))
                ' Each pass takes a 4-character tag and then the run of digits, spaces,
                ' parentheses and hyphens after it. For example, "RES: (11) 1234-5678 / CEL: (11)
                ' 98765-4321" yields type 1 "(11) 1234-5678". The cut after "/" then leaves "CEL:
                ' ..." for type 2, and the empty remainder ends the loop.
                Do
                    stddd = Mid(linha_fone1, 1, 4)
                    linha_fone1 = my_trim(conteudo_linha_apostexto(linha_fone1, stddd))
                    stfone = conteudo_linha_enquanto_cadeia(linha_fone1, "01234567890 ()-")
                    linha_fone1 = my_trim(conteudo_linha_apostexto(linha_fone1, stfone))
                    ' Type codes are RES 1, CEL 2, COM 3 and FAX 5. Any other tag adds no row, but
                    ' the loop still moves on.
                    Select Case stddd
                        Case "RES:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stfone
                        Case "CEL:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stfone
                        Case "COM:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stfone
                        Case "FAX:"
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stfone
                    End Select
                    ' A remainder of 10 characters or fewer is taken as too short to hold another
                    ' phone.
                    If Len(linha_fone1) <= 10 Then
                        Exit Do
                    Else
                        linha_fone1 = my_trim(conteudo_linha_apostexto(linha_fone1, "/"))
                    End If
                Loop
            End If
            '--------------------------EMAIL-------------------------
            linha = verifica_linha_texto(TextBox1, "Email do segurado:")
            If linha <> 0 Then
                ' The email is four lines below its label. Lines of 10 characters or fewer are
                ' ignored.
                linha = linha + 4
                stemail = my_trim(conteudo_linha(TextBox1, linha))
                If Len(stemail) > 10 Then
                    ' The first three characters are dropped; for example, a 15-character line
                    ' keeps its last 12. The rest is stored only if longer than 2 characters.
                    stemail = Mid(stemail, 4, Len(stemail) - 3)
                    If Len(stemail) > 2 Then
                        dsImportaMemoria.internet.Rows.Add() '' carrega email no banco de dados
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = stemail  '' carrega email do endereço
                    End If
                End If
            End If
            ' Set only after every section has run without an exception escaping to the outer
            ' handler.
            stImporta.confirma = True
            carregar_cliente_05886_web = True
        Catch ex As Exception
            carregar_cliente_05886_web = False
        End Try
    End Function

#End Region


End Class
