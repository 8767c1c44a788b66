' Parses a plain-text proposal shown in TextBox1 by finding labelled lines and cutting values out
' of them, then fills the in-memory dataset dsImportaMemoria. It adds one cliente row whose fields
' depend on stImporta.pessoa: CPF, document and civil-status data for "F", and only the CNPJ for
' anything else. It then adds optional address, phone and e-mail rows. Label text comes from
' stImporta.versao, which selects accented or unaccented labels. The function returns True and
' sets stImporta.confirma only when every step finishes, and returns False on any exception.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Function carregar_cliente_05321() As Boolean
        Dim dr As DataRow
        Dim varlinha As Integer
        Dim varlinha_texto, varcampo, varcampo2 As String
        Dim varsemacento As Boolean
        Try

            ' Accented labels are the default; only the "SEMACENTO" version switches every
            ' accent-sensitive label below to its plain-ASCII spelling.
            varsemacento = True
            If stImporta.versao = "SEMACENTO" Then
                varsemacento = False
            End If

            'dados do cliente
            dsImportaMemoria.cliente.Rows.Add()
            ' Rows(0) is the first row of the table, so the new row is the one filled only when
            ' cliente starts out empty.
            dr = dsImportaMemoria.cliente.Rows(0)
            ' -1 is the civil-status value that stays when the Estado Civil line is missing or its
            ' word matches no case below.
            dr.Item("ecivil") = -1

            dr.Item("pessoa") = stImporta.pessoa  'F ou J 
            dr.Item("nome") = stImporta.nomecliente

            '-------------------------
            If stImporta.pessoa = "F" Then

                varlinha = verifica_linha_texto(TextBox1, "Dados do Cliente")
                ' If the "Dados do Cliente" header is present, the CPF search starts from that
                ' header. Otherwise the first "CPF :" anywhere in the text is used.
                If varlinha <> 0 Then varlinha = verifica_linha_texto_apartirdalinha(TextBox1, "CPF :", varlinha) _
                Else varlinha = verifica_linha_texto(TextBox1, "CPF :")
                If varlinha <> 0 Then
                    varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))

                    varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, "CPF :"))
                    varcampo = bloco_da_linha(varcampo, 1)
                    dr.Item("cpf") = acerto_cpf(varcampo)

                    ' The birth date sits on the CPF line between "Nascimento :" and "CPF :". It
                    ' is stored only when IsDate accepts it.
                    varcampo = my_trim(conteudo_linha_entretexto(varlinha_texto, "Nascimento :", "CPF :"))
                    If IsDate(varcampo) = True Then dr.Item("nascimento") = CDate(varcampo)
                End If

                ' 1 is the default document type. A later match on "ESTRANGEIRO" gives 2, or
                ' "PROFISSIONAL" gives 3, with "ESTRANGEIRO" checked first.
                dr.Item("tipodoc") = 1
                varlinha = verifica_linha_texto(TextBox1, "Tipo de Documento :")
                If varlinha <> 0 Then
                    varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))
                    If verificar_texto_existe_string(varlinha_texto, "ESTRANGEIRO") = True Then
                        dr.Item("tipodoc") = 2
                    ElseIf verificar_texto_existe_string(varlinha_texto, "PROFISSIONAL") = True Then
                        dr.Item("tipodoc") = 3
                    End If
                End If

                varlinha = verifica_linha_texto(TextBox1, IIf(varsemacento = True, "Nº do Documento :", "No do Documento :"))
                If varlinha <> 0 Then

                    varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))

                    varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, _
                                    IIf(varsemacento = True, "Nº do Documento :", "No do Documento :")))
                    varcampo = bloco_da_linha(varcampo, 1)
                    ' A document number longer than 15 characters is dropped, leaving the column
                    ' unset instead of storing a truncated value.
                    If Len(varcampo) <= 15 Then dr.Item("numerodoc") = varcampo

                    varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, IIf(varsemacento = True, "Expedição :", "Expedicao :")))
                    varcampo = bloco_da_linha(varcampo, 1)
                    ' The issue date comes from the same line as the document number and is stored
                    ' as the string text only when it parses as a date.
                    If IsDate(varcampo) = True Then dr.Item("emissaodoc") = varcampo
                End If

                varlinha = verifica_linha_texto(TextBox1, IIf(varsemacento = True, "Órgão Expedidor :", "Orgao Expedidor :"))
                If varlinha <> 0 Then
                    varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))

                    ' The issuing body is the first word after "Expedidor :", and the state is the
                    ' first word after "U.F. :" on the same line.
                    varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, "Expedidor :"))
                    varcampo = bloco_da_linha(varcampo, 1)

                    varlinha_texto = my_trim(conteudo_linha_apostexto(varlinha_texto, "U.F. :"))
                    varlinha_texto = bloco_da_linha(varlinha_texto, 1)

                    varlinha_texto = varcampo & " " & varlinha_texto
                    ' The combined value is cut to 10 characters. For example, "DETRAN-RJ" with
                    ' "RJ" gives "DETRAN-RJ RJ" (12 characters), which is stored as "DETRAN-RJ "
                    ' with a trailing space.
                    If Len(varlinha_texto) > 10 Then varlinha_texto = Mid(varlinha_texto, 1, 10)
                    dr.Item("orgaodoc") = varlinha_texto
                End If

                varlinha = verifica_linha_texto(TextBox1, "Estado Civil :")
                If varlinha <> 0 Then
                    varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))

                    varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, "Civil :"))
                    varcampo = bloco_da_linha(varcampo, 1)
                    Select Case varcampo
                        Case "Solteiro"
                            dr.Item("ecivil") = 1 'solteiro
                        Case "Casado"
                            dr.Item("ecivil") = 2 'casado
                        ' Besides the plain word, this case also accepts "Divorciado" with an
                        ' extra leading Chr(29) character.
                        Case "Divorciado", "" & Chr(29) & "Divorciado"
                            dr.Item("ecivil") = 3 'divor
                        Case "Disquitado"
                            dr.Item("ecivil") = 4 'desq
                        Case "Viúvo", "Viuvo"
                            dr.Item("ecivil") = 5 'vi
                        Case "Outro"
                            dr.Item("ecivil") = 6 'outro
                        Case "União", "Uniao"
                            dr.Item("ecivil") = 7 'uniao
                    End Select

                    varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, "Sexo :"))
                    varcampo = bloco_da_linha(varcampo, 1)
                    ' Sex is taken from the same line as civil status, as the first word after
                    ' "Sexo :", and is stored unmapped.
                    dr.Item("sexo") = varcampo
                End If

            Else

                ' Every pessoa value other than "F" takes this branch, so only the CNPJ is read
                ' for it.
                varlinha = verifica_linha_texto(TextBox1, "CNPJ :")
                If varlinha <> 0 Then
                    varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))

                    varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, "CNPJ :"))
                    varcampo = bloco_da_linha(varcampo, 1)
                    dr.Item("cnpj") = acerto_cnpj(varcampo)

                End If

            End If

            dr = Nothing
            'ENDERECO-------------------------------------------------------------------
            varlinha = verifica_linha_texto(TextBox1, "Logradouro :")
            If varlinha <> 0 Then
                dsImportaMemoria.endereco.Rows.Add()
                varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))
                varlinha_texto = my_trim(conteudo_linha_apostexto(varlinha_texto, "Logradouro :"))

                ' The address follows a fixed four-line layout starting at the Logradouro line.
                ' The first word is the street type and the rest is the street name, so "Rua das
                ' Flores" gives "Rua" and "das Flores".
                varcampo = bloco_da_linha(varlinha_texto, 1)
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = varcampo
                varlinha_texto = my_trim(conteudo_linha_apostexto(varlinha_texto, varcampo))

                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = varlinha_texto

                varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha + 1))
                ' Matching on "mero :" finds both "Número :" and "Numero :", so this label needs
                ' no accent switch.
                varcampo = my_trim(conteudo_linha_entretexto(varlinha_texto, "mero :", "Complemento :"))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = varcampo

                varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, "Complemento :"))
                ' Complemento is cut to its first 20 characters.
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = Mid(varcampo, 1, 20)

                varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha + 2))
                varcampo = my_trim(conteudo_linha_entretexto(varlinha_texto, "Bairro :", "CEP :"))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = varcampo

                varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, "CEP :"))
                ' The CEP is kept only when it has exactly 8 characters, and is then formatted as
                ' 5+3. For example, "12345678" becomes "12345-678".
                If Len(varcampo) = 8 Then dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = Mid(varcampo, 1, 5) & "-" & Mid(varcampo, 6, 3)

                varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha + 3))
                ' Line three below the Logradouro line holds the city between "Cidade :" and
                ' "Estado :", with the state after "Estado :".
                varcampo = my_trim(conteudo_linha_entretexto(varlinha_texto, "Cidade :", "Estado :"))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = varcampo

                varcampo = my_trim(conteudo_linha_apostexto(varlinha_texto, "Estado :"))
                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = varcampo

            End If
            'endereco-end---------------------------------------------------------------

            'fone--------------------------------------------------------
            varlinha = verifica_linha_texto(TextBox1, "Linha de Comunica")
            If varlinha <> 0 Then
                ' Each line following the "Linha de Comunica" header that starts with "Tipo :"
                ' adds one phone row. The first line without that prefix ends the loop.
                Do While True
                    varlinha = varlinha + 1
                    varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))
                    If Mid(varlinha_texto, 1, 6) <> "Tipo :" Then Exit Do
                    dsImportaMemoria.fones.Rows.Add()
                    varlinha_texto = my_trim(conteudo_linha_apostexto(varlinha_texto, "Tipo :"))
                    varcampo = bloco_da_linha(varlinha_texto, 1)
                    Select Case varcampo
                        Case "Residencial"
                            ' The type codes are 1 residential, 2 commercial or "Tel", 3 mobile, 5
                            ' fax in three spellings, and 6 for any other word.
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 1
                        Case "Comercial", "Tel"
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 2
                        Case "Celular"
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 3
                        Case "FAX", "Fax", "fax"
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 5
                        Case Else
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = 6
                    End Select

                    ' The area code sits between "DDD :" and "Telefone :". The number is
                    ' everything after "Telefone :", which may still include a Ramal part.
                    varcampo = my_trim(conteudo_linha_entretexto(varlinha_texto, "DDD :", "Telefone :")) 'DD
                    varlinha_texto = my_trim(conteudo_linha_apostexto(varlinha_texto, "Telefone :"))
                    If verificar_texto_existe_string(varlinha_texto, "Ramal :") = True Then 'ramal
                        varcampo2 = my_trim(conteudo_linha_apostexto(varlinha_texto, "Ramal :"))
                        ' When an extension is present, the text before "Ramal :" is kept as the
                        ' number and the extension is appended after " R:".
                        varlinha_texto = my_trim(conteudo_linha_antestexto(varlinha_texto, "Ramal :", False))
                        varlinha_texto = varlinha_texto & " R:" & varcampo2
                    End If

                    ' For example, DDD "11" and "3333-4444 Ramal : 12" become "(11) 3333-4444
                    ' R:12". The result is then cut to 20 characters.
                    varlinha_texto = "(" & varcampo & ") " & varlinha_texto
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = Mid(varlinha_texto, 1, 20)

                Loop
            End If
            '-----------------------------------------------------------------------------

            'email-----------------------------------------------------------------------
            varlinha = verifica_linha_texto(TextBox1, "E-mail :")
            If varlinha <> 0 Then
                varlinha_texto = my_trim(conteudo_linha(TextBox1, varlinha))
                varlinha_texto = my_trim(conteudo_linha_apostexto(varlinha_texto, "E-mail :"))
                ' Only one e-mail row is added, and only when the value after the label is longer
                ' than 2 characters.
                If Len(varlinha_texto) > 2 Then
                    dsImportaMemoria.internet.Rows.Add()
                    dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = varlinha_texto
                End If
            End If
            '-------------------------------------------------------------------------------

            stImporta.confirma = True
            ' stImporta.confirma is set only here, after all sections have been parsed.
            Return True

        Catch EX As Exception
            ' Rows added before the exception stay in the dataset tables, and confirma keeps
            ' whatever value it had before the call.
            Return False
        End Try
    End Function

End Class
