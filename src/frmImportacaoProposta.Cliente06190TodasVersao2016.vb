Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the client row and adds address, phone and e-mail rows from the proposal text in
    ''' TextBox1. Returns True only when the whole import completes.
    ''' </summary>
    Public Function carregar_cliente_06190_todas_2016() As Boolean
        Try
            Dim tp1 As String
            Dim tp3 As String
            Dim tp4 As Integer

            dsImportaMemoria.cliente.Rows.Add()
            ' Row 0 is edited rather than the row just added, so this assumes cliente was empty
            ' before the call; otherwise an earlier client's row is overwritten and the new row
            ' stays blank.
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 marks the status as unknown. It stays -1 unless one of the checks below
                ' matches.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then
                    Dim tmp_relacao_prin As String
                    tp4 = verifica_linha_texto(TextBox1, "O principal condutor é o próprio segurado?")
                    ' tp4 is an Integer used as a condition. Any nonzero value is a found line,
                    ' and 0 means the label is absent.
                    If tp4 Then
                        tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        ' Only these two spellings are tested for the yes answer.
                        If verificar_texto_existe_string(tmp_relacao_prin, "Sim") Or _
                           verificar_texto_existe_string(tmp_relacao_prin, "sim") Then
                            tp4 = verifica_linha_texto(TextBox1, "Estado civil:")
                            If tp4 = 0 Then
                                tp4 = verifica_linha_texto(TextBox1, "Estado Civil:")
                            End If
                            If tp4 Then
                                ' In NR proposals the status is on the label line itself. In the
                                ' other layout it is two lines above the label.
                                If stImporta.tipoproposta = "NR" Then
                                    tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, tp4))
                                Else
                                    tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, tp4 - 2))
                                End If

                                tmp_relacao_prin = UCase(tmp_relacao_prin)
                                ' These checks are separate Ifs, not ElseIf, so when several words
                                ' match, the last match wins. The text is uppercased above so that
                                ' case does not matter. The accented and unaccented spellings of
                                ' VIUV are tested separately.
                                If verificar_texto_existe_string(tmp_relacao_prin, "CASAD") Then
                                    .Item("ecivil") = 2
                                End If
                                If verificar_texto_existe_string(tmp_relacao_prin, "SOLTEIR") Then
                                    .Item("ecivil") = 1
                                End If
                                If verificar_texto_existe_string(tmp_relacao_prin, "DIVORCIA") Then
                                    .Item("ecivil") = 3
                                End If
                                If verificar_texto_existe_string(tmp_relacao_prin, "DESQUITA") Then
                                    .Item("ecivil") = 4
                                End If
                                If verificar_texto_existe_string(tmp_relacao_prin, "VIUV") Then
                                    .Item("ecivil") = 5
                                End If
                                If verificar_texto_existe_string(tmp_relacao_prin, "VIÚV") Then
                                    .Item("ecivil") = 5
                                End If
                            End If

                        Else
                            ' When the insured is not the principal driver, the status can only be
                            ' inferred as married (2), from the driver being the spouse. "ônjuge"
                            ' matches the word with either an upper- or lower-case first letter.
                            tp4 = verifica_linha_texto(TextBox1, "relação dele com o segurado")
                            If tp4 Then
                                tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                                If verificar_texto_existe_string(tmp_relacao_prin, "ônjuge") Then
                                    .Item("ecivil") = 2
                                End If
                            Else
                                tp4 = verifica_linha_texto(TextBox1, "relação do principal condutor com o segurado")
                                If tp4 Then
                                    tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                                    If verificar_texto_existe_string(tmp_relacao_prin, "ônjuge") Then
                                        .Item("ecivil") = 2
                                    End If
                                End If
                            End If

                        End If
                    End If


                    tp4 = verifica_linha_texto(TextBox1, "Proponente")
                    If tp4 Then
                        If stImporta.tipoproposta = "NR" Then
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 3))
                        Else
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 4))
                        End If


                        ' A formatted CPF has 11 digits plus 3 separators, which is 14 characters.
                        ' Any other length means the offset landed on the wrong line, so the value
                        ' is dropped.
                        If Len(tp1) = 14 Then
                            .Item("cpf") = tp1
                        End If
                    End If


                    tp4 = verifica_linha_texto(TextBox1, "Data Nasc")
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        ' Only the first block is tested as a date, so anything after it on the
                        ' line is ignored.
                        tp1 = bloco_da_linha(tp1, 1)
                        If IsDate(tp1) Then
                            .Item("nascimento") = CDate(tp1)
                        End If
                    End If
                    ' tipodoc defaults to 1. It is set again before the document block and may
                    ' become 3 there.
                    .Item("tipodoc") = 1


                    tp4 = verifica_linha_texto(TextBox1, "Sexo")
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        tp1 = UCase(tp1)
                        ' When neither word is present, sexo is left unset.
                        If verificar_texto_existe_string(tp1, "MASCULINO") Then
                            .Item("sexo") = "M"
                        ElseIf verificar_texto_existe_string(tp1, "FEMININO") Then
                            .Item("sexo") = "F"
                        End If
                    End If
                    .Item("numerocnh") = ""
                    .Item("tipodoc") = 1
                    tp4 = verifica_linha_texto(TextBox1, "Órgão Exp")
                    If tp4 Then
                        If stImporta.tipoproposta = "NR" Then
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                            ' When the line after the label mentions CNH, the number line above is
                            ' also kept as numerocnh. numerodoc takes that same line in every
                            ' case.
                            If verificar_texto_existe_string(tp1, "CNH") Then
                                tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 1))
                                .Item("numerocnh") = tp1
                            End If
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 1))
                            .Item("numerodoc") = tp1

                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 2))
                            ' "IDENT" in the type line means tipodoc 1. Anything else is stored as
                            ' 3.
                            If verificar_texto_existe_string(tp1, "IDENT") Then
                                .Item("tipodoc") = 1
                            Else
                                .Item("tipodoc") = 3
                            End If

                            ' In NR, the line three below the label supplies both the issue date,
                            ' if it parses, and the issuing body from its first block.
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 3))
                            If IsDate(tp1) Then
                                ' The issue date is stored as the text read, while nascimento is
                                ' converted with CDate.
                                .Item("emissaodoc") = tp1
                            End If
                            tp3 = bloco_da_linha(tp1, 1)
                            .Item("orgaodoc") = Mid(tp3, 1, 10)
                        Else
                            ' In this layout the issuing body follows the label. The number is the
                            ' last block of the line above, and the document type is read six
                            ' lines below.
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                            .Item("orgaodoc") = Mid(tp1, 1, 10)
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 1))
                            tp1 = ultimo_bloco(tp1)
                            .Item("numerodoc") = Mid(tp1, 1, 15)

                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 3))
                            If IsDate(tp1) Then
                                .Item("emissaodoc") = tp1
                            End If

                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 6))
                            If verificar_texto_existe_string(tp1, "IDENT") Then
                                .Item("tipodoc") = 1
                            Else
                                .Item("tipodoc") = 3
                            End If

                        End If

                    End If


                Else
                    ' A company's tax number sits one line above the label in NR proposals and
                    ' four lines below it in the other layout.
                    tp4 = verifica_linha_texto(TextBox1, "Proponente")
                    If tp4 Then
                        If stImporta.tipoproposta = "NR" Then
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 1))
                        Else
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 4))
                        End If

                        ' A formatted CNPJ has 14 digits plus 4 separators, which is 18
                        ' characters. Any other length is ignored.
                        If Len(tp1) = 18 Then
                            .Item("cnpj") = tp1
                        End If
                    End If
                End If
            End With


            If stImporta.tipoproposta = "NR" Then
                tp4 = verifica_linha_texto(TextBox1, "Endereço de Correspondência")
                If tp4 Then
                    dsImportaMemoria.endereco.Rows.Add()

                    tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))

                    tp3 = my_trim(bloco_da_linha(tp1, 1))

                    tp1 = conteudo_linha_apostexto(tp1, tp3)
                    tp1 = my_trim(tp1)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = tp3
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = tp1


                    ' Each label is searched from where the previous one was found, so the labels
                    ' must appear in this order. tp4 is reassigned even when a label is missing,
                    ' which changes where the next search starts.
                    tp4 = verifica_linha_texto_apartirdalinha(TextBox1, "Número", tp4)
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(tp1, 1, 10)
                    End If

                    tp4 = verifica_linha_texto_apartirdalinha(TextBox1, "Complemento", tp4)
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        ' If the next line is the "Bairro" label, the complement was blank in the
                        ' text, so an empty value is stored instead of the label.
                        If tp1 <> "Bairro" Then
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(tp1, 1, 20)
                        Else
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                        End If
                    End If

                    tp4 = verifica_linha_texto_apartirdalinha(TextBox1, "Bairro", tp4)
                    If tp4 Then

                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = Mid(tp1, 1, 40)
                    End If

                    tp4 = verifica_linha_texto_apartirdalinha(TextBox1, "Cidade", tp4)
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(tp1, 1, 40)
                    End If
                    tp4 = verifica_linha_texto_apartirdalinha(TextBox1, "Estado", tp4)
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = Mid(tp1, 1, 2)
                    End If

                    tp4 = verifica_linha_texto_apartirdalinha(TextBox1, "Telefone", tp4)
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 1))
                        ' The postal code is the line just before the "Telefone" label, cut to 9
                        ' characters, for example "01310-100".
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = Mid(tp1, 1, 9)
                    End If

                End If


            Else
                ' This layout uses fixed offsets from the "Endereço" label: postal code at -4,
                ' street at -1, district at +3, city at +5, number at +7 and state at +9. A value
                ' that fails its length check is skipped rather than truncated.
                tp4 = verifica_linha_texto(TextBox1, "Endereço")
                If tp4 Then
                    dsImportaMemoria.endereco.Rows.Add()

                    With dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)

                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 1))
                        tp3 = bloco_da_linha(tp1, 1)
                        If Len(tp3) <= 10 Then
                            .Item("tipologradouro") = tp3
                        End If

                        tp3 = my_trim(conteudo_linha_apostexto(tp1, .Item("tipologradouro")))
                        If Len(tp3) <= 60 Then
                            .Item("logradouro") = tp3
                        End If

                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 5))
                        If Len(tp1) <= 40 Then
                            .Item("cidade") = tp1
                        End If

                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 4))
                        If Len(tp1) = 9 Then
                            .Item("cep") = tp1
                        End If

                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 3))
                        If Len(tp1) <= 40 Then
                            .Item("bairro") = tp1
                        End If

                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 7))
                        If Len(tp1) <= 10 Then
                            .Item("numero") = tp1
                        End If


                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 9))
                        If Len(tp1) = 2 Then
                            .Item("estado") = tp1
                        End If

                        ' This search starts from the top of the text, not from the address label.
                        ' A following "CEP" line means the complement was blank.
                        tp4 = verifica_linha_texto(TextBox1, "Complemento")
                        If tp4 Then
                            tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                            If tp1 <> "CEP" Then
                                If Len(tp1) <= 20 Then
                                    .Item("complemento") = tp1

                                End If
                            End If
                        End If
                    End With


                End If
            End If


            Dim tmp_bloco_prim As String
            Dim tmp_bloco_sec As String
            Dim tmp_bloco_ter As String

            ' This flag is set only when the combined NR header is found. The e-mail is then taken
            ' from that same line, and the separate E-mail lookup further down is skipped.
            Dim tel_rest As Boolean = False

            If stImporta.tipoproposta = "NR" Then
                tp4 = verifica_linha_texto(TextBox1, "Telefone Celular E-mail")
                If tp4 Then
                    tel_rest = True
                    tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))

                    tmp_bloco_prim = bloco_da_linha(tp1, 1)
                    tmp_bloco_sec = bloco_da_linha(tp1, 2)
                    tmp_bloco_ter = bloco_da_linha(tp1, 3)

                    ' A block counts as a phone number when it starts with a digit or "(". With
                    ' two phone blocks, the first is stored as tipo 6 and the second as tipo 3,
                    ' and the third block may hold the e-mail.
                    If (IsNumeric(Mid(tmp_bloco_prim, 1, 1)) Or (Mid(tmp_bloco_prim, 1, 1) = "(")) And
                        (IsNumeric(Mid(tmp_bloco_sec, 1, 1)) Or (Mid(tmp_bloco_sec, 1, 1) = "(")) Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tmp_bloco_prim
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tmp_bloco_sec


                        ' A yes/no column can occupy the e-mail slot. Only a block containing "@"
                        ' is stored.
                        If (tmp_bloco_ter <> "NÃO") And (tmp_bloco_ter <> "SIM") Then
                            If verificar_texto_existe_string(tmp_bloco_ter, "@") Then
                                dsImportaMemoria.internet.Rows.Add()
                                dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = tmp_bloco_ter
                            End If
                        End If

                    ElseIf (IsNumeric(Mid(tmp_bloco_prim, 1, 1)) Or (Mid(tmp_bloco_prim, 1, 1) = "(")) Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tmp_bloco_prim

                        If (tmp_bloco_sec <> "NÃO") And (tmp_bloco_sec <> "SIM") Then
                            If verificar_texto_existe_string(tmp_bloco_sec, "@") Then
                                dsImportaMemoria.internet.Rows.Add()
                                dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = tmp_bloco_sec
                            End If
                        End If


                    Else

                        If (tmp_bloco_prim <> "NÃO") And (tmp_bloco_prim <> "SIM") Then
                            If verificar_texto_existe_string(tmp_bloco_prim, "@") Then
                                dsImportaMemoria.internet.Rows.Add()
                                dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = tmp_bloco_prim
                            End If
                        End If

                    End If
                Else
                    ' Without the combined header, the phone and mobile numbers come from their
                    ' own labels. Each line is filtered to phone characters, and an empty result
                    ' adds no row.
                    tp4 = verifica_linha_texto(TextBox1, "Telefone")
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        If IsNumeric(Mid(tp1, 1, 1)) Or (Mid(tp1, 1, 1) = "(") Then
                            tp1 = conteudo_linha_enquanto_cadeia(tp1, "01234567890 ()-")
                            If my_trim(tp1) <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tp1
                            End If
                        End If
                    End If

                    tp4 = verifica_linha_texto(TextBox1, "Celular")
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        If IsNumeric(Mid(tp1, 1, 1)) Or (Mid(tp1, 1, 1) = "(") Then
                            tp1 = conteudo_linha_enquanto_cadeia(tp1, "01234567890 ()-")
                            If my_trim(tp1) <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tp1
                            End If
                        End If
                    End If
                End If
            Else
                ' Both numbers in this layout are stored as tipo 6.
                tp4 = verifica_linha_texto(TextBox1, "Telefone 1")
                If tp4 Then
                    tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                    If my_trim(tp1) <> "" Then
                        tp1 = conteudo_linha_enquanto_cadeia(tp1, "01234567890 ()-")

                        If my_trim(tp1) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tp1
                        End If
                    End If
                End If

                tp4 = verifica_linha_texto(TextBox1, "Telefone 2")
                If tp4 Then
                    tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                    If my_trim(tp1) <> "" Then
                        tp1 = conteudo_linha_enquanto_cadeia(tp1, "01234567890 ()-")

                        If my_trim(tp1) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tp1
                        End If
                    End If
                End If
            End If

            If tel_rest = False Then

                If stImporta.tipoproposta = "NR" Then
                    tp4 = verifica_linha_texto(TextBox1, "E-mail")
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        If verificar_texto_existe_string(tp1, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = tp1
                        End If
                    End If
                Else
                    ' In this layout the e-mail may be on the line before or after the label. Both
                    ' lines are checked, so up to two rows can be added.
                    tp4 = verifica_linha_texto(TextBox1, "E-mail")
                    If tp4 Then
                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 - 1))
                        If verificar_texto_existe_string(tp1, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = tp1
                        End If

                        tp1 = my_trim(conteudo_linha(TextBox1, tp4 + 1))
                        If verificar_texto_existe_string(tp1, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = tp1
                        End If

                    End If
                End If


            End If

            ' confirma is set only when every step ran without an exception.
            stImporta.confirma = True
            carregar_cliente_06190_todas_2016 = True

        Catch EX As Exception
            ' Any exception ends the import with False. Rows already added to the tables are not
            ' removed here.
            carregar_cliente_06190_todas_2016 = False

        End Try
    End Function

End Class
