' Reads a proposal's text from TextBox1 and fills the in-memory import dataset with the client's
' data: one client row, and at most one address row, one phone row and one email row. Each field
' is found by searching for a label line, cutting the text after the label and usually keeping its
' first block. When a label is missing, that field is simply left unset. Person type "F" reads
' CPF, birth date, identity, sex and marital status; any other type reads the CNPJ under the
' "PROPONENTE" heading. The address comes from a CEP lookup into DsetCEP and is completed with the
' number and complement from the text.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True and sets stImporta.confirma once every step has run. Any exception returns
    ''' False, but rows already added to dsImportaMemoria stay in place; only the address block
    ''' removes its own row on failure.
    ''' </summary>
    Public Function carregar_cliente_05118_2017() As Boolean
        Try
            Dim s As String
            Dim txt As String
            Dim id_linha As Integer

            ' A row is added, but the fields below are written into Rows(0), so the data lands in
            ' the new row only when the cliente table starts empty.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                If stImporta.pessoa = "F" Then
                    'CPF
                    id_linha = verifica_linha_texto(TextBox1, "CPF:")
                    ' Throughout this method, a line index of 0 from the search helpers is treated
                    ' as "label not found", and the field is skipped.
                    If id_linha <> 0 Then
                        txt = my_trim(conteudo_linha(TextBox1, id_linha))
                        txt = my_trim(conteudo_linha_apostexto(txt, "CPF:"))
                        txt = bloco_da_linha(txt, 1)
                        If txt <> "" Then
                            .Item("cpf") = txt
                        Else
                            txt = my_trim(conteudo_linha(TextBox1, id_linha + 1))
                            txt = bloco_da_linha(txt, 1)
                            If Len(txt) = 14 Then
                                .Item("cpf") = txt
                            End If
                        End If
                    End If

                    id_linha = verifica_linha_texto(TextBox1, "Data Nasc.:")
                    If id_linha <> 0 Then
                        txt = my_trim(conteudo_linha(TextBox1, id_linha))
                        txt = my_trim(conteudo_linha_apostexto(txt, "Data Nasc.:"))
                        txt = bloco_da_linha(txt, 1)
                        ' The birth date is stored only when the text parses as a date; otherwise
                        ' "nascimento" stays unset.
                        If IsDate(txt) Then
                            .Item("nascimento") = CDate(txt)
                        End If
                    End If

                    ' The document type is set to 1 even when no "Identidade:" label exists, so
                    ' numerodoc may stay empty with tipodoc filled.
                    .Item("tipodoc") = 1 'identidade
                    id_linha = verifica_linha_texto(TextBox1, "Identidade:")
                    If id_linha <> 0 Then
                        txt = my_trim(conteudo_linha(TextBox1, id_linha))
                        s = my_trim(conteudo_linha_apostexto(txt, "Identidade:"))
                        s = bloco_da_linha(s, 1)
                        .Item("numerodoc") = s
                        ' The issuing body is the text between "Órgão:" and "Data" on the identity
                        ' line. The issue date is expected alone on the following line and is
                        ' stored as text, not converted.
                        s = my_trim(conteudo_linha_entretexto(txt, "Órgão:", "Data"))
                        .Item("orgaodoc") = s
                        s = my_trim(conteudo_linha(TextBox1, id_linha + 1))
                        If IsDate(s) Then
                            .Item("emissaodoc") = s
                        End If
                    End If

                    id_linha = verifica_linha_texto(TextBox1, "Sexo:")
                    If id_linha <> 0 Then
                        txt = my_trim(conteudo_linha(TextBox1, id_linha))
                        txt = my_trim(conteudo_linha_apostexto(txt, "Sexo:"))
                        ' Only a leading "M" gives Masculino. Any other text after "Sexo:",
                        ' including an empty one, is stored as Feminino.
                        If Mid(txt, 1, 1) = "M" Then
                            .Item("sexo") = "Masculino"
                        Else
                            .Item("sexo") = "Feminino"
                        End If
                    End If
                    id_linha = verifica_linha_texto(TextBox1, "Nome do Principal Condutor:")
                    If id_linha <> 0 Then
                        txt = my_trim(conteudo_linha(TextBox1, id_linha))
                        txt = my_trim(conteudo_linha_apostexto(txt, "Nome do Principal Condutor:"))
                        ' Marital status is read only when the main driver is the client. Only the
                        ' extracted name is upper-cased, so the match depends on
                        ' stImporta.nomecliente already being upper case.
                        If UCase(txt) = stImporta.nomecliente Then
                            id_linha = verifica_linha_texto(TextBox1, "Estado civil do principal condutor:")
                            txt = my_trim(conteudo_linha(TextBox1, id_linha))
                            txt = my_trim(conteudo_linha_apostexto_2(txt, "Condutor:", "condutor:"))
                            txt = bloco_da_linha(txt, 1)
                            ' The status is matched on its first six characters. For example,
                            ' "Solteiro" gives 1, "Casado" gives 2, and "Divorciado" or an empty
                            ' value gives -1.
                            Select Case Mid(txt, 1, 6)
                                Case "Soltei"
                                    .Item("ecivil") = 1
                                Case "Casado"
                                    .Item("ecivil") = 2
                                Case Else
                                    .Item("ecivil") = -1
                            End Select
                        End If
                    End If

                    .Item("numerocnh") = ""
                Else
                    id_linha = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If id_linha <> 0 Then
                        ' The CNPJ search starts at the "PROPONENTE" heading, so a "CNPJ:" label
                        ' appearing earlier in the text is not used.
                        id_linha = verifica_linha_texto_apartirdalinha(TextBox1, "CNPJ:", id_linha)
                        If id_linha <> 0 Then
                            txt = my_trim(conteudo_linha(TextBox1, id_linha))
                            txt = my_trim(conteudo_linha_apostexto(txt, "CNPJ:"))
                            txt = bloco_da_linha(txt, 1)
                            If txt <> "" Then
                                .Item("cnpj") = txt
                            Else
                                txt = my_trim(conteudo_linha(TextBox1, id_linha + 1))
                                txt = bloco_da_linha(txt, 1)
                                ' As with the CPF, a value taken from the next line is kept only
                                ' if it has 18 characters, the length of a formatted CNPJ such as
                                ' 00.000.000/0000-00.
                                If Len(txt) = 18 Then
                                    .Item("cnpj") = txt
                                End If
                            End If
                        End If
                    End If
                End If
            End With

            id_linha = verifica_linha_texto(TextBox1, "Matrícula funcional:")
            If id_linha <> 0 Then
                ' The CEP is read two lines below "Matrícula funcional:". It must be exactly 9
                ' characters, as in 00000-000, before any lookup is made.
                txt = my_trim(conteudo_linha(TextBox1, id_linha + 2))
                txt = conteudo_linha_apostexto(txt, "Cep:")
                If Len(txt) = 9 Then
                    Dim cep As String = txt
                    ' The row count is saved before the lookup, so the handler below removes only
                    ' a row this block added.
                    Dim qtd_endereco As Integer = dsImportaMemoria.endereco.Rows.Count

                    Try
                        ' The table is cleared first, so Rows(0) is the result of this lookup
                        ' alone. When the CEP finds nothing, no address row is created.
                        DsetCEP.cepRUA.Rows.Clear()
                        popular_tabela_cep(cep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)
                        If DsetCEP.cepRUA.Rows.Count() <> 0 Then
                            With DsetCEP.cepRUA.Rows(0)
                                'guardo cep para a tabela endereco
                                dsImportaMemoria.endereco.Rows.Add()
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cep") = cep
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("tipologradouro") = .Item("tipologradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("logradouro") = .Item("logradouro")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("bairro") = .Item("bairro")
                                ' The city name is cut to its first 40 characters.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("cidade") = Mid(.Item("cidade"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("estado") = .Item("estado")

                                ' Number and complement default to empty strings, so they are
                                ' filled even when their labels are absent.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = ""
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = ""

                                id_linha = verifica_linha_texto(TextBox1, "Logradouro de domicílio:")
                                If id_linha <> 0 Then
                                    txt = my_trim(conteudo_linha(TextBox1, id_linha))
                                    ' The house number is taken as the last block of the domicile
                                    ' line. A block longer than 10 characters is taken not to be a
                                    ' number, and numero stays empty.
                                    txt = ultimo_bloco(txt)

                                    If Len(txt) <= 10 Then 'numero
                                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = txt
                                    End If

                                    id_linha = verifica_linha_texto(TextBox1, "Complemento:")
                                    If id_linha <> 0 Then
                                        txt = my_trim(conteudo_linha(TextBox1, id_linha))
                                        txt = conteudo_linha_apostexto(txt, "Complemento:")

                                        ' A complement longer than 20 characters is dropped,
                                        ' leaving the empty default.
                                        If Len(txt) <= 20 Then
                                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = txt
                                        End If

                                    End If

                                Else 'não achou domicílio
                                    ' The correspondence address is used only when no domicile
                                    ' label exists. The complement still comes from the first
                                    ' "Complemento:" line in the whole text.
                                    id_linha = verifica_linha_texto(TextBox1, "Logradouro de Correspondência:")
                                    If id_linha <> 0 Then
                                        txt = my_trim(conteudo_linha(TextBox1, id_linha))
                                        txt = ultimo_bloco(txt)

                                        If Len(txt) <= 10 Then 'numero
                                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("numero") = txt
                                        End If

                                        id_linha = verifica_linha_texto(TextBox1, "Complemento:")
                                        If id_linha <> 0 Then
                                            txt = my_trim(conteudo_linha(TextBox1, id_linha))
                                            txt = conteudo_linha_apostexto(txt, "Complemento:")

                                            If Len(txt) <= 20 Then
                                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)("complemento") = txt
                                            End If

                                        End If
                                    End If
                                End If

                            End With
                        End If

                    Catch erro As Exception
                        ' On any failure during the lookup or the filling, the partly filled
                        ' address row is removed, and the method carries on with phone and email.
                        If dsImportaMemoria.endereco.Rows.Count > qtd_endereco Then
                            dsImportaMemoria.endereco.Rows.RemoveAt(dsImportaMemoria.endereco.Rows.Count - 1)
                        End If
                    End Try


                End If
            End If

            id_linha = verifica_linha_texto(TextBox1, "Telefone:")
            If id_linha <> 0 Then
                ' The first "Telefone:" line is skipped, and the search resumes on the line after
                ' it. If the label appears only once, no phone is stored.
                id_linha = verifica_linha_texto_apartirdalinha(TextBox1, "Telefone:", id_linha + 1)
                If id_linha <> 0 Then
                    txt = my_trim(conteudo_linha(TextBox1, id_linha))
                    txt = my_trim(conteudo_linha_apostexto(txt, "Telefone:"))
                    ' The text after the label is reduced using the character set of digits,
                    ' space, parentheses and hyphen before the empty check.
                    txt = my_trim(conteudo_linha_enquanto_cadeia(txt, "0123456789 ()-"))
                    If my_trim(txt) <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        ' Phone type 1 is used for person type "F" and 2 for any other type.
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1)("numero") = my_trim(txt)
                    End If
                End If
            End If

            id_linha = verifica_linha_texto(TextBox1, "Email do proponente:")
            If id_linha <> 0 Then
                txt = my_trim(conteudo_linha(TextBox1, id_linha))
                txt = my_trim(conteudo_linha_apostexto(txt, "Email do proponente:"))
                If my_trim(txt) <> "" Then
                    ' Email values of two characters or fewer are discarded without adding a row.
                    If Len(txt) > 2 Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1)("email") = txt
                    End If
                End If
            End If
            ' The confirmation flag is set only on this path, after all reads have run without an
            ' exception.
            stImporta.confirma = True
            Return True
        Catch erro As Exception
            ' Any unhandled exception ends the import with False and leaves stImporta.confirma as
            ' it was.
            Return False
        End Try
    End Function
End Class
