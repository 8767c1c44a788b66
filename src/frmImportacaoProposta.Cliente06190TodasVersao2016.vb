' Reads a proposal that has been pasted into TextBox1 as plain text and fills the in-memory
' dataset dsImportaMemoria with one client row, plus address, phone and e-mail rows. Each field is
' found the same way: verifica_linha_texto locates a label line, conteudo_linha reads a line at a
' fixed offset from that label, and my_trim, bloco_da_linha and Mid clean or cut the value before
' it is stored. stImporta supplies the person type, the client name and the proposal type. The
' value "NR" in tipoproposta switches most offsets to a different arrangement. The function sets
' stImporta.confirma and returns True only when no exception is thrown.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True after filling the tables and False when any exception is thrown. A missing
    ''' label is not an error; it only leaves that field unset.
    ''' </summary>
    Public Function carregar_cliente_06190_todas_2016() As Boolean
        Try
            Dim texto As String
            Dim bloco As String
            Dim linha As Integer

            ' The row is added and then addressed as Rows(0), so the cliente table must be empty
            ' on entry. Otherwise the values go into the first existing row and the new row stays
            ' blank.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 remains the value when none of the rules below finds a marital status.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                ' Only pessoa "F" gets marital status, CPF, birth date, sex and identity document.
                ' Any other value takes the Else branch, which reads only a CNPJ.
                If stImporta.pessoa = "F" Then
                    Dim tmp_relacao_prin As String
                    ' Marital status is read from the insured's own data only when the principal
                    ' driver is the insured. Otherwise it can only be inferred as married (2) from
                    ' the driver's stated relation.
                    linha = verifica_linha_texto(TextBox1, "O principal condutor é o próprio segurado?")
                    ' linha is an Integer used as a condition. Any nonzero value is a found line,
                    ' and 0 means the label is absent.
                    If linha Then
                        ' The answer to the question is expected on the line right after it.
                        tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If verificar_texto_existe_string(tmp_relacao_prin, "Sim") Or _
                           verificar_texto_existe_string(tmp_relacao_prin, "sim") Then
                            ' Two capitalisations of the label are tried, and the second only when
                            ' the first is not found.
                            linha = verifica_linha_texto(TextBox1, "Estado civil:")
                            If linha = 0 Then
                                linha = verifica_linha_texto(TextBox1, "Estado Civil:")
                            End If
                            If linha Then
                                If stImporta.tipoproposta = "NR" Then
                                    tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, linha))
                                Else
                                    tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, linha - 2))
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
                            ' When the driver is not the insured, a relation containing "ônjuge"
                            ' means the insured is married, so ecivil becomes 2. The search text
                            ' leaves out the first letter, so the case of that letter does not
                            ' matter.
                            linha = verifica_linha_texto(TextBox1, "relação dele com o segurado")
                            If linha Then
                                tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, linha + 1))
                                If verificar_texto_existe_string(tmp_relacao_prin, "ônjuge") Then
                                    .Item("ecivil") = 2
                                End If
                            Else
                                ' The longer wording is tried only when the shorter label is
                                ' absent. If neither label is present, ecivil stays -1.
                                linha = verifica_linha_texto(TextBox1, "relação do principal condutor com o segurado")
                                If linha Then
                                    tmp_relacao_prin = my_trim(conteudo_linha(TextBox1, linha + 1))
                                    If verificar_texto_existe_string(tmp_relacao_prin, "ônjuge") Then
                                        .Item("ecivil") = 2
                                    End If
                                End If
                            End If

                        End If
                    End If


                    ' The CPF sits three lines below the Proponente label in NR and four lines
                    ' below it otherwise.
                    linha = verifica_linha_texto(TextBox1, "Proponente")
                    If linha Then
                        If stImporta.tipoproposta = "NR" Then
                            texto = my_trim(conteudo_linha(TextBox1, linha + 3))
                        Else
                            texto = my_trim(conteudo_linha(TextBox1, linha + 4))
                        End If


                        ' Only a value of exactly 14 characters is stored, so anything shorter or
                        ' longer, including text from the wrong line, leaves cpf unset.
                        If Len(texto) = 14 Then
                            .Item("cpf") = texto
                        End If
                    End If


                    linha = verifica_linha_texto(TextBox1, "Data Nasc")
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        ' Only the first block of the line is kept, so any text after the date on
                        ' the same line is dropped before the IsDate test.
                        texto = bloco_da_linha(texto, 1)
                        If IsDate(texto) Then
                            ' IsDate and CDate both use the current culture, so the date is
                            ' converted with the same day and month order that was just tested.
                            .Item("nascimento") = CDate(texto)
                        End If
                    End If
                    ' tipodoc starts at 1 here; the document section below overrides it with 1 or
                    ' 3 when the Órgão Exp label is found.
                    .Item("tipodoc") = 1


                    ' sexo is set only when one of the two words appears in the uppercased line;
                    ' otherwise it stays unset.
                    linha = verifica_linha_texto(TextBox1, "Sexo")
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        texto = UCase(texto)
                        If verificar_texto_existe_string(texto, "MASCULINO") Then
                            .Item("sexo") = "M"
                        ElseIf verificar_texto_existe_string(texto, "FEMININO") Then
                            .Item("sexo") = "F"
                        End If
                    End If
                    ' numerocnh starts empty and is filled only in NR, when the line after the
                    ' label mentions CNH.
                    .Item("numerocnh") = ""
                    .Item("tipodoc") = 1
                    linha = verifica_linha_texto(TextBox1, "Órgão Exp")
                    If linha Then
                        If stImporta.tipoproposta = "NR" Then
                            texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                            ' In NR the document number is the line above the label. When the line
                            ' below says CNH, that same number is also kept as numerocnh.
                            If verificar_texto_existe_string(texto, "CNH") Then
                                texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                                .Item("numerocnh") = texto
                            End If
                            texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                            .Item("numerodoc") = texto

                            ' The line two above the label holds the document type. Text
                            ' containing IDENT gives tipodoc 1, and anything else gives 3.
                            texto = my_trim(conteudo_linha(TextBox1, linha - 2))
                            If verificar_texto_existe_string(texto, "IDENT") Then
                                .Item("tipodoc") = 1
                            Else
                                .Item("tipodoc") = 3
                            End If

                            ' In NR, the line three below the label supplies the issue date, if it
                            ' parses, or else the issuing body from its first block.
                            texto = my_trim(conteudo_linha(TextBox1, linha + 3))
                            If IsDate(texto) Then
                                .Item("emissaodoc") = texto
                                ' Clearing texto keeps a parsed date from also being written into
                                ' orgaodoc below.
                                texto = ""
                            End If
                            bloco = bloco_da_linha(texto, 1)
                            ' Mid(bloco, 1, 10) keeps at most the first 10 characters, and a
                            ' shorter value passes unchanged. For example, a 13-character body is
                            ' cut to its first 10.
                            .Item("orgaodoc") = Mid(bloco, 1, 10)
                        Else
                            ' Outside NR the issuing body is on the next line, the number is the
                            ' last block of the line above, the date is three lines below and the
                            ' type is six lines below the label.
                            texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                            .Item("orgaodoc") = Mid(texto, 1, 10)
                            texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                            ' Taking the last block drops any leading words on that line, keeping
                            ' only the final block, cut to 15 characters.
                            texto = ultimo_bloco(texto)
                            .Item("numerodoc") = Mid(texto, 1, 15)

                            texto = my_trim(conteudo_linha(TextBox1, linha + 3))
                            ' emissaodoc is stored as the text itself, not converted with CDate
                            ' the way nascimento is.
                            If IsDate(texto) Then
                                .Item("emissaodoc") = texto
                            End If

                            texto = my_trim(conteudo_linha(TextBox1, linha + 6))
                            If verificar_texto_existe_string(texto, "IDENT") Then
                                .Item("tipodoc") = 1
                            Else
                                .Item("tipodoc") = 3
                            End If

                        End If

                    End If


                Else
                    ' For a company, the CNPJ is one line above the label in NR and four lines
                    ' below it otherwise. Only a value of exactly 18 characters is stored.
                    linha = verifica_linha_texto(TextBox1, "Proponente")
                    If linha Then
                        If stImporta.tipoproposta = "NR" Then
                            texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                        Else
                            texto = my_trim(conteudo_linha(TextBox1, linha + 4))
                        End If

                        If Len(texto) = 18 Then
                            .Item("cnpj") = texto
                        End If
                    End If
                End If
            End With


            ' Each layout adds at most one endereco row, and only when its address label is found.
            ' Every write targets the last row, which is the one just added.
            If stImporta.tipoproposta = "NR" Then
                linha = verifica_linha_texto(TextBox1, "Endereço de Correspondência")
                If linha Then
                    dsImportaMemoria.endereco.Rows.Add()

                    texto = my_trim(conteudo_linha(TextBox1, linha + 1))

                    ' The first block of the address line becomes the street type, and the rest of
                    ' the line after that block becomes the street name.
                    bloco = my_trim(bloco_da_linha(texto, 1))

                    texto = conteudo_linha_apostexto(texto, bloco)
                    texto = my_trim(texto)
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = bloco
                    dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = texto


                    ' Each label is searched from where the previous one was found, so the labels
                    ' must appear in this order. linha is reassigned even when a label is missing,
                    ' which changes where the next search starts.
                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Número", linha)
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(texto, 1, 10)
                    End If

                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Complemento", linha)
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        ' When the complement is blank, the next line is already the Bairro label,
                        ' so that label text is not stored as the complement.
                        If texto <> "Bairro" Then
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(texto, 1, 20)
                        Else
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                        End If
                    End If

                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Bairro", linha)
                    If linha Then

                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = Mid(texto, 1, 40)
                    End If

                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Cidade", linha)
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(texto, 1, 40)
                    End If
                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Estado", linha)
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = Mid(texto, 1, 2)
                    End If

                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Telefone", linha)
                    If linha Then
                        ' The CEP is taken from the line just above the Telefone label, which is
                        ' the last value of the address block, and is cut to 9 characters.
                        texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = Mid(texto, 1, 9)
                    End If

                End If


            Else
                ' Outside NR, every address field is read at a fixed offset from the Endereço
                ' label, from four lines above it (CEP) to nine lines below it (estado).
                linha = verifica_linha_texto(TextBox1, "Endereço")
                If linha Then
                    dsImportaMemoria.endereco.Rows.Add()

                    With dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)

                        texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                        bloco = bloco_da_linha(texto, 1)
                        ' Unlike the NR branch, values that are too long are skipped rather than
                        ' cut. For example, a 45-character bairro is left unset.
                        If Len(bloco) <= 10 Then
                            .Item("tipologradouro") = bloco
                        End If

                        ' The street name is whatever follows the stored tipologradouro, so it
                        ' depends on the first block having passed the 10-character check above.
                        bloco = my_trim(conteudo_linha_apostexto(texto, .Item("tipologradouro")))
                        If Len(bloco) <= 60 Then
                            .Item("logradouro") = bloco
                        End If

                        texto = my_trim(conteudo_linha(TextBox1, linha + 5))
                        If Len(texto) <= 40 Then
                            .Item("cidade") = texto
                        End If

                        texto = my_trim(conteudo_linha(TextBox1, linha - 4))
                        ' CEP and estado need an exact length (9 and 2), which rejects lines that
                        ' hold other content at those offsets.
                        If Len(texto) = 9 Then
                            .Item("cep") = texto
                        End If

                        texto = my_trim(conteudo_linha(TextBox1, linha + 3))
                        If Len(texto) <= 40 Then
                            .Item("bairro") = texto
                        End If

                        texto = my_trim(conteudo_linha(TextBox1, linha + 7))
                        If Len(texto) <= 10 Then
                            .Item("numero") = texto
                        End If


                        texto = my_trim(conteudo_linha(TextBox1, linha + 9))
                        If Len(texto) = 2 Then
                            .Item("estado") = texto
                        End If

                        ' Complemento is searched from the top of the text, not from the Endereço
                        ' line. A next line equal to CEP means the complement was blank.
                        linha = verifica_linha_texto(TextBox1, "Complemento")
                        If linha Then
                            texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                            If texto <> "CEP" Then
                                If Len(texto) <= 20 Then
                                    .Item("complemento") = texto

                                End If
                            End If
                        End If
                    End With


                End If
            End If


            Dim tmp_bloco_prim As String
            Dim tmp_bloco_sec As String
            Dim tmp_bloco_ter As String

            ' tel_rest records that the combined Telefone Celular E-mail header was found. In that
            ' case the e-mail was already handled, and the separate E-mail search at the end is
            ' skipped.
            Dim tel_rest As Boolean = False

            If stImporta.tipoproposta = "NR" Then
                ' In this layout the three values share the one line after the header and are told
                ' apart by their first character.
                linha = verifica_linha_texto(TextBox1, "Telefone Celular E-mail")
                If linha Then
                    tel_rest = True
                    texto = my_trim(conteudo_linha(TextBox1, linha + 1))

                    tmp_bloco_prim = bloco_da_linha(texto, 1)
                    tmp_bloco_sec = bloco_da_linha(texto, 2)
                    tmp_bloco_ter = bloco_da_linha(texto, 3)

                    ' A block that starts with a digit or an opening parenthesis counts as a phone
                    ' number. With two such blocks, the first is stored as tipo 6 and the second
                    ' as tipo 3, matching the Telefone and Celular labels used in the fallback
                    ' below. The third block is then checked for an e-mail.
                    If (IsNumeric(Mid(tmp_bloco_prim, 1, 1)) Or (Mid(tmp_bloco_prim, 1, 1) = "(")) And
                        (IsNumeric(Mid(tmp_bloco_sec, 1, 1)) Or (Mid(tmp_bloco_sec, 1, 1) = "(")) Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tmp_bloco_prim
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = tmp_bloco_sec


                        ' A block is stored as an e-mail only if it is not exactly NÃO or SIM and
                        ' it contains @.
                        If (tmp_bloco_ter <> "NÃO") And (tmp_bloco_ter <> "SIM") Then
                            If verificar_texto_existe_string(tmp_bloco_ter, "@") Then
                                dsImportaMemoria.internet.Rows.Add()
                                dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = tmp_bloco_ter
                            End If
                        End If

                    ElseIf (IsNumeric(Mid(tmp_bloco_prim, 1, 1)) Or (Mid(tmp_bloco_prim, 1, 1) = "(")) Then
                        ' Only the first block is a phone, so it is stored as tipo 6 and the
                        ' second block becomes the e-mail candidate.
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

                        ' With no phone-like block, the first block is the only e-mail candidate.
                        ' For example, a first block like name@host adds one internet row and no
                        ' phone.
                        If (tmp_bloco_prim <> "NÃO") And (tmp_bloco_prim <> "SIM") Then
                            If verificar_texto_existe_string(tmp_bloco_prim, "@") Then
                                dsImportaMemoria.internet.Rows.Add()
                                dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = tmp_bloco_prim
                            End If
                        End If

                    End If
                Else
                    ' Without the combined header, Telefone and Celular are separate labels, and
                    ' each value is read from the line after its label.
                    linha = verifica_linha_texto(TextBox1, "Telefone")
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If IsNumeric(Mid(texto, 1, 1)) Or (Mid(texto, 1, 1) = "(") Then
                            ' conteudo_linha_enquanto_cadeia is given digits, a space, parentheses
                            ' and a hyphen. A phone row is added only when its result is not
                            ' blank.
                            texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")
                            If my_trim(texto) <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = texto
                            End If
                        End If
                    End If

                    linha = verifica_linha_texto(TextBox1, "Celular")
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If IsNumeric(Mid(texto, 1, 1)) Or (Mid(texto, 1, 1) = "(") Then
                            texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")
                            If my_trim(texto) <> "" Then
                                dsImportaMemoria.fones.Rows.Add()
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                                dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = texto
                            End If
                        End If
                    End If
                End If
            Else
                ' Outside NR, Telefone 1 and Telefone 2 are both stored as tipo 6. Each passes the
                ' same blank checks before and after filtering.
                linha = verifica_linha_texto(TextBox1, "Telefone 1")
                If linha Then
                    texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                    If my_trim(texto) <> "" Then
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")

                        If my_trim(texto) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = texto
                        End If
                    End If
                End If

                linha = verifica_linha_texto(TextBox1, "Telefone 2")
                If linha Then
                    texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                    If my_trim(texto) <> "" Then
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 ()-")

                        If my_trim(texto) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = texto
                        End If
                    End If
                End If
            End If

            ' tel_rest is only set in the NR branch, so outside NR this block always runs.
            If tel_rest = False Then

                If stImporta.tipoproposta = "NR" Then
                    ' In NR the address is read from the line after E-mail. Outside NR, both the
                    ' line before and the line after are checked, so up to two internet rows can
                    ' be added.
                    linha = verifica_linha_texto(TextBox1, "E-mail")
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If verificar_texto_existe_string(texto, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = texto
                        End If
                    End If
                Else
                    linha = verifica_linha_texto(TextBox1, "E-mail")
                    If linha Then
                        texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                        If verificar_texto_existe_string(texto, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = texto
                        End If

                        texto = my_trim(conteudo_linha(TextBox1, linha + 1))
                        If verificar_texto_existe_string(texto, "@") Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = texto
                        End If

                    End If
                End If


            End If

            ' confirma and the True result are reached only when no step above has thrown.
            stImporta.confirma = True
            carregar_cliente_06190_todas_2016 = True

        Catch EX As Exception
            ' Any exception returns False without setting confirma. Rows already added to
            ' dsImportaMemoria before the exception are not removed here.
            carregar_cliente_06190_todas_2016 = False

        End Try
    End Function

End Class
