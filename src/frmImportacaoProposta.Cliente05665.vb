' Reads a proposal laid out as text in TextBox1 and fills the in-memory import dataset in
' VariaveisPublicas.dsImportaMemoria with one client row, at most one address row, phone rows and
' at most one email row. Each field follows the same path: verifica_linha_texto finds the line
' holding a label, conteudo_linha takes that line, conteudo_linha_apostexto keeps the text after
' the label, and my_trim cleans it. The person type and name are not parsed here; they come from
' VariaveisPublicas.stImporta, which must be filled before the call. The address is taken from a
' CEP lookup into DsetCEP, and only the number and complement come from the text. When the whole
' run completes, stImporta.confirma is set and True is returned.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every step ran without an exception escaping the outer Try, and False
    ''' otherwise. Rows added to the dataset before a failure are not removed, so a caller that
    ''' retries must clear the tables first.
    ''' </summary>
    Public Function carregar_cliente_05665() As Boolean
        Try
            Dim pos_linha As Integer
            Dim conteudo As String

            ' A row is added, but every following write targets Rows(0). The client table is
            ' therefore expected to be empty on entry. If an older row is still present, the new
            ' values overwrite that first row and the row just added stays blank.
            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)
                ' -1 is the "not found" value. It is kept when the person is not "F", when the
                ' label is missing, or when the text starts with none of the three recognised
                ' words.
                .Item("ecivil") = -1
                .Item("pessoa") = VariaveisPublicas.stImporta.pessoa
                .Item("nome") = VariaveisPublicas.stImporta.nomecliente

                ' Only a "F" person gets marital status, CPF, birth date, identity document, CNH
                ' and sex. Any other value of stImporta.pessoa reaches the Else branch, which
                ' reads only the CPF/CNPJ field.
                If VariaveisPublicas.stImporta.pessoa = "F" Then

                    ' Every label lookup in this method treats a returned position of 0 as "label
                    ' absent" and skips the field, leaving its column unset.
                    pos_linha = verifica_linha_texto(TextBox1, "Est. Civil:")
                    If pos_linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Est. Civil:"))
                        ' The checks compare fixed-length prefixes and are case sensitive. For
                        ' example, "Casado(a)" has "Casado" as its first six characters and gives
                        ' 2. The three tests are independent Ifs, so if more than one matched, the
                        ' last one would win.
                        If Mid(conteudo, 1, 8) = "Solteiro" Then
                            .Item("ecivil") = 1
                        End If
                        If Mid(conteudo, 1, 6) = "Casado" Then
                            .Item("ecivil") = 2
                        End If
                        If Mid(conteudo, 1, 10) = "Divorciado" Then
                            .Item("ecivil") = 3
                        End If
                    End If

                    ' "CPF/CGC:" is tried first. "CPF/CNPJ:" is read only when the first label is
                    ' missing, so a text that carries both keeps the CPF/CGC value.
                    pos_linha = verifica_linha_texto(TextBox1, "CPF/CGC:")
                    If pos_linha <> 0 Then

                        conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "CPF/CGC:"))
                        ' The value is passed through conteudo_string_caracteres_validos with
                        ' digits, '.' and '-' as the allowed set. The CPF/CNPJ branch below stores
                        ' its text without this step.
                        conteudo = conteudo_string_caracteres_validos(conteudo, "0123456789.-")
                        .Item("cpf") = conteudo
                    Else
                        pos_linha = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If pos_linha <> 0 Then

                            conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                            conteudo = my_trim(conteudo_linha_apostexto(conteudo, "CPF/CNPJ:"))
                            .Item("cpf") = conteudo
                        End If
                    End If
                    pos_linha = verifica_linha_texto(TextBox1, "Data Nasc.:")
                    If pos_linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Data Nasc.:"))
                        ' The text after the label is passed to conteudo_linha_enquanto_cadeia
                        ' with digits and '/' as the set. This cuts the date away from whatever
                        ' follows it on the line. IsDate then guards CDate, so an unparsable value
                        ' leaves nascimento unset instead of throwing.
                        conteudo = conteudo_linha_enquanto_cadeia(conteudo, "0123456789/")
                        If IsDate(conteudo) = True Then
                            .Item("nascimento") = CDate(conteudo)
                        End If
                    End If
                    ' The RG number, the issuing body and the issue date are all read from the
                    ' single line that carries "Data Expedição:". If that label is missing, none
                    ' of the three is set and tipodoc stays unset.
                    pos_linha = verifica_linha_texto(TextBox1, "Data Expedição:")
                    If pos_linha <> 0 Then

                        conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                        Dim conteudorg As String
                        ' The number is the text after "RG". An optional colon right after the
                        ' label is stripped. bloco_da_linha(…, 1) then keeps the first block, so
                        ' trailing labels on the same line are dropped.
                        conteudorg = my_trim(conteudo_linha_apostexto(conteudo, "RG"))
                        If Mid(conteudorg, 1, 1) = ":" Then
                            conteudorg = my_trim(conteudo_linha_apostexto(conteudorg, ":"))
                        End If
                        conteudorg = bloco_da_linha(conteudorg, 1)
                        ' tipodoc is set to 1 whenever this line exists, even when the number is
                        ' rejected below for being too long.
                        .Item("tipodoc") = 1
                        ' A value longer than 15 characters is not stored, and numerodoc stays
                        ' unset.
                        If Len(conteudorg) <= 15 Then
                            .Item("numerodoc") = conteudorg
                        End If


                        ' The issuing body is whatever lies between "Orgão Expedidor.:" and "Data
                        ' Expedição:" on the same line.
                        conteudorg = my_trim(conteudo_linha_entretexto(conteudo, "Orgão Expedidor.:", "Data Expedição:"))
                        .Item("orgaodoc") = conteudorg


                        conteudorg = my_trim(conteudo_linha_apostexto(conteudo, "Data Expedição:"))
                        conteudorg = conteudo_linha_enquanto_cadeia(conteudorg, "0123456789/")
                        If IsDate(conteudorg) = True Then

                            ' The issue date is stored as the validated string. The birth date
                            ' above is converted with CDate first.
                            .Item("emissaodoc") = conteudorg
                        End If

                    End If

                    ' The CNH is read from the line two below the "Dados do Principal Condutor"
                    ' heading. This happens only when the name on the line right below the heading
                    ' matches the client's name in its first 12 characters, ignoring case. For
                    ' example, "Maria da Silva" and "MARIA DA SILVA SOUZA" both give "MARIA DA
                    ' SIL" and match.
                    pos_linha = verifica_linha_texto(TextBox1, "Dados do Principal Condutor")
                    If pos_linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, pos_linha + 1))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Nome:"))
                        ' A driver name shorter than 12 characters never passes this check, so no
                        ' CNH is read for it.
                        If Len(conteudo) >= 12 Then
                            If UCase(Mid(conteudo, 1, 12)) = UCase(Mid(VariaveisPublicas.stImporta.nomecliente, 1, 12)) Then
                                conteudo = my_trim(conteudo_linha(TextBox1, pos_linha + 2))
                                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "C.N.H:"))
                                ' Only digits are passed as the set. An empty result means no
                                ' number followed "C.N.H:", and numerocnh is then left unset.
                                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "0123456789")
                                If conteudo <> "" Then
                                    .Item("numerocnh") = my_trim(conteudo)
                                End If
                            End If
                        End If
                    End If

                    pos_linha = verifica_linha_texto(TextBox1, "Sexo:")
                    If pos_linha <> 0 Then
                        conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Sexo:"))
                        ' Only the first character after "Sexo:" is stored. An empty value stores
                        ' an empty string.
                        .Item("sexo") = Mid(conteudo, 1, 1)
                    End If

                Else

                    ' A non-"F" person uses the same two CPF/CGC then CPF/CNPJ labels. Neither
                    ' value is filtered for allowed characters.
                    pos_linha = verifica_linha_texto(TextBox1, "CPF/CGC:")
                    If pos_linha <> 0 Then

                        conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "CPF/CGC:"))
                        .Item("cpf") = conteudo

                    Else
                        pos_linha = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If pos_linha <> 0 Then

                            conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                            conteudo = my_trim(conteudo_linha_apostexto(conteudo, "CPF/CNPJ:"))
                            .Item("cpf") = conteudo

                        End If
                    End If
                End If

            End With

            Dim pos_cep As Integer
            ' The CEP lookup runs for every person type. Its errors are contained by the inner
            ' Try, so a failed lookup does not stop the phone and email parsing.
            pos_cep = verifica_linha_texto(TextBox1, "CEP:")
            If pos_cep <> 0 Then
                conteudo = my_trim(conteudo_linha(TextBox1, pos_cep))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "CEP:"))
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "0123456789")
                ' Only a run of exactly 8 digits is accepted, and it is formatted as 5+3 digits.
                ' For example, "01310100" becomes "01310-100", the format passed to
                ' popular_tabela_cep.
                If Len(conteudo) = 8 Then
                    Dim cepfull As String
                    cepfull = Mid(conteudo, 1, 5) & "-" & Mid(conteudo, 6, 3)

                    ' Any exception in the address block is swallowed here. An endereco row that
                    ' is already added but only partly filled stays in the table, and the method
                    ' can still return True.
                    Try


                        ' The table is cleared before the lookup so that Rows(0) below can only be
                        ' a result of this CEP.
                        DsetCEP.cepRUA.Rows.Clear()
                        Rotinas.popular_tabela_cep(cepfull, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)

                        ' With no match, no address row is added, and the number and complement in
                        ' the text are not read at all.
                        If DsetCEP.cepRUA.Rows.Count <> 0 Then

                            With DsetCEP.cepRUA.Rows(0)

                                ' Every write below uses Rows.Count - 1 to address the row just
                                ' added. Any endereco rows already present are left untouched.
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()

                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cepfull
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                                ' The city name is cut to its first 40 characters. The other
                                ' looked-up fields are copied as returned.
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(CType(.Item("NOMECIDADE"), String), 1, 40)
                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")


                                ' The street number is the text between "Nº:" and whichever of
                                ' "Bairro:" or "Compl:" is found on the same line. "Bairro:" is
                                ' tried first. If neither label shares the "Nº:" line, numero is
                                ' left unset.
                                pos_linha = verifica_linha_texto(TextBox1, "Nº:")
                                Dim pos_linha2 As Integer
                                pos_linha2 = verifica_linha_texto(TextBox1, "Bairro:")
                                Dim conteudonum00 As String

                                If pos_linha <> 0 Then
                                    If pos_linha = pos_linha2 Then
                                        conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))

                                        conteudonum00 = my_trim(conteudo_linha_entretexto(conteudo, "Nº:", "Bairro:"))
                                        VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = conteudonum00
                                    Else
                                        ' pos_linha2 is reused here for the "Compl:" line, because
                                        ' the "Bairro:" position is no longer needed.
                                        pos_linha2 = verifica_linha_texto(TextBox1, "Compl:")
                                        If pos_linha2 <> 0 Then
                                            If pos_linha = pos_linha2 Then
                                                conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))

                                                conteudonum00 = my_trim(conteudo_linha_entretexto(conteudo, "Nº:", "Compl:"))
                                                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = conteudonum00
                                            End If
                                        End If
                                    End If
                                End If

                                ' The complement is everything after "Compl:" on its line. This
                                ' holds even when that line also carried the number.
                                pos_linha = verifica_linha_texto(TextBox1, "Compl:")
                                If pos_linha <> 0 Then
                                    conteudo = my_trim(conteudo_linha(TextBox1, pos_linha))
                                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Compl:"))
                                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = conteudo
                                End If

                            End With
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If

            Dim pos_condutor As Integer

            ' Two phone layouts are handled. The first is a "Telefones do Segurado" heading whose
            ' next line holds all labels. The second, in the Else branch, has separate "Tel. …"
            ' lines. The tipo codes are the same in both: 1 residential, 2 residential/commercial,
            ' 3 mobile and 6 others.
            pos_condutor = verifica_linha_texto(TextBox1, "Telefones do Segurado")
            If pos_condutor <> 0 Then
                ' The labels are searched on the single line right below the heading, not on the
                ' heading line itself.
                pos_condutor += 1
                conteudo = my_trim(conteudo_linha(TextBox1, pos_condutor))
                ' Each phone type first tries the label with a colon, and tries it without a colon
                ' only if that fails, so at most one row is added per type. The four types are
                ' independent Ifs, so one line can give up to four rows.
                If verificar_texto_existe(TextBox1, "Residencial:", pos_condutor) = True Then
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Residencial:")
                    If my_trim(conteudo_num) <> "" Then
                        ' The digits, space, parentheses and hyphen are kept as the number. The
                        ' trimmed result is checked again, so a label followed only by other text
                        ' adds no row.
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num
                        End If
                    End If
                ElseIf verificar_texto_existe(TextBox1, "Residencial", pos_condutor) = True Then
                    ' This branch is reached when the label appears without a colon. The text
                    ' after the bare word is filtered the same way as in the colon case.
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Residencial")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num
                        End If
                    End If
                End If
                ' This check is independent of the residential one above, so a line holding both
                ' labels adds a tipo 1 row and a tipo 2 row.
                If verificar_texto_existe(TextBox1, "Residencial/Comercial:", pos_condutor) = True Then
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Residencial/Comercial:")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num

                        End If
                    End If
                ElseIf verificar_texto_existe(TextBox1, "Residencial/Comercial", pos_condutor) = True Then
                    ' Same fallback as the colon-less residential case, for the
                    ' residential/commercial label.
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Residencial/Comercial")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num

                        End If
                    End If
                End If
                ' Mobile numbers are stored with tipo 3, whichever of the two label forms is
                ' found.
                If verificar_texto_existe(TextBox1, "Celular:", pos_condutor) = True Then
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Celular:")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num

                        End If
                    End If
                ElseIf verificar_texto_existe(TextBox1, "Celular", pos_condutor) = True Then
                    ' Same fallback for the mobile label when it appears without a colon.
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Celular")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num

                        End If
                    End If
                End If

                ' "Outros" numbers are stored with tipo 6, the same code used by "Tel. Outros:" in
                ' the other layout.
                If verificar_texto_existe(TextBox1, "Outros:", pos_condutor) = True Then
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Outros:")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num

                        End If
                    End If
                ElseIf verificar_texto_existe(TextBox1, "Outros", pos_condutor) = True Then
                    ' Same fallback for the "Outros" label when it appears without a colon.
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Outros")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num
                        End If
                    End If
                End If

            Else
                ' Second layout: each label is searched anywhere in the text and read from its own
                ' line. In this layout, "Tel. Res./Com.:" is stored as tipo 1, not tipo 2.
                pos_condutor = verifica_linha_texto(TextBox1, "Tel. Res./Com.:")
                If pos_condutor <> 0 Then
                    conteudo = my_trim(conteudo_linha(TextBox1, pos_condutor))
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Tel. Res./Com.:")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num

                        End If
                    End If
                End If

                ' A mobile number in this layout is stored with tipo 3.
                pos_condutor = verifica_linha_texto(TextBox1, "Tel. Celular:")
                If pos_condutor <> 0 Then
                    conteudo = my_trim(conteudo_linha(TextBox1, pos_condutor))
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Tel. Celular:")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num

                        End If
                    End If
                End If

                ' Other numbers in this layout are stored with tipo 6.
                pos_condutor = verifica_linha_texto(TextBox1, "Tel. Outros:")
                If pos_condutor <> 0 Then
                    conteudo = my_trim(conteudo_linha(TextBox1, pos_condutor))
                    Dim conteudo_num As String
                    conteudo_num = conteudo_linha_apostexto(conteudo, "Tel. Outros:")
                    If my_trim(conteudo_num) <> "" Then
                        conteudo_num = conteudo_linha_enquanto_cadeia(conteudo_num, "01234567890 ()-")
                        If my_trim(conteudo_num) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = conteudo_num

                        End If
                    End If
                End If


            End If

            ' The email label is read the same way whether or not a phone block was found.
            Dim pos_email As Integer
            pos_email = verifica_linha_texto(TextBox1, "E-mail:")
            Dim pos_linha0 As Integer
            pos_linha0 = verifica_linha_texto(TextBox1, "Renda Mensal:")
            ' If "Renda Mensal:" shares the email line, the address is the text between the two
            ' labels. Otherwise, including when "Renda Mensal:" is absent (position 0 never equals
            ' a found email line), the address is the first block after "E-mail:".
            If pos_email <> 0 Then
                If pos_email = pos_linha0 Then
                    conteudo = my_trim(conteudo_linha(TextBox1, pos_email))
                    Dim conteudo_num As String
                    conteudo_num = my_trim(conteudo_linha_entretexto(conteudo, "E-mail:", "Renda Mensal:"))
                    If my_trim(conteudo_num) <> "" Then
                        VariaveisPublicas.dsImportaMemoria.internet.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1).Item("email") = conteudo_num

                    End If
                Else
                    conteudo = my_trim(conteudo_linha(TextBox1, pos_email))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "E-mail:"))
                    If conteudo <> "" Then
                        ' Keeping only the first block drops any label or text that follows the
                        ' address on the same line.
                        conteudo = bloco_da_linha(conteudo, 1)
                        If my_trim(conteudo) <> "" Then
                            VariaveisPublicas.dsImportaMemoria.internet.Rows.Add()
                            VariaveisPublicas.dsImportaMemoria.internet.Rows(VariaveisPublicas.dsImportaMemoria.internet.Rows.Count - 1).Item("email") = conteudo
                        End If
                    End If
                End If
            End If
            ' This line is reached even when the address lookup failed inside its own Try, so
            ' confirma only means that client, phone and email parsing ran without error.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' An exception anywhere outside the address block lands here. confirma is then not
            ' set, and the rows already added are kept.
            Return False
        End Try

    End Function
End Class
