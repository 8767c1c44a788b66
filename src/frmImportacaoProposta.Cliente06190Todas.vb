' Reads an insurance proposal held as plain text in TextBox1 and fills the in-memory dataset
' dsImportaMemoria with one client row plus address, phone and e-mail rows. Every value is found
' by searching for a label line and then reading a line at a fixed offset from it. The offsets
' depend on stImporta.tipoproposta, where "NR" selects one layout and any other value selects a
' second one. stImporta.pessoa chooses between personal data ("F") and a company CNPJ. On success
' it sets stImporta.confirma and returns True; any uncaught exception returns False.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is optional. A label that is not found (verifica_linha_texto returning 0), or a
    ''' value that fails its length or date check, simply leaves that column unset rather than
    ''' aborting the import.
    ''' </summary>
    Function carregar_cliente_06190_todas() As Boolean
        Try
            dsImportaMemoria.cliente.Rows.Add()
            ' The fields are written to row 0. That is the row just added only when the cliente
            ' table was empty before this call, so the table is expected to be cleared between
            ' imports.
            With dsImportaMemoria.cliente.Rows(0)
                ' -1 is the default marital status and stays when none of the rules below
                ' recognise one.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then

                    Dim lin As Integer
                    Dim txt As String

                    ' Marital status is read only when the answer on the line after this question
                    ' contains "Sim" or "sim". Both capitalisations are tested explicitly.
                    lin = verifica_linha_texto(Me.TextBox1, "O principal condutor é o próprio segurado?")
                    If lin <> 0 Then
                        txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                        If verificar_texto_existe_string(txt, "Sim") Or verificar_texto_existe_string(txt, "sim") Then
                            lin = verifica_linha_texto(Me.TextBox1, "Estado civil:")
                            ' The label is tried in both capitalisations, and the second search
                            ' runs only if the first finds nothing.
                            If lin = 0 Then
                                lin = verifica_linha_texto(Me.TextBox1, "Estado Civil:")
                            End If
                            If lin <> 0 Then
                                ' In the "NR" layout the status sits on the label line itself. In
                                ' the other layout it sits two lines above the label.
                                If stImporta.tipoproposta = "NR" Then
                                    txt = my_trim(conteudo_linha(Me.TextBox1, lin))
                                Else
                                    txt = my_trim(conteudo_linha(Me.TextBox1, lin - 2))
                                End If
                                ' Uppercasing lets one spelling of each keyword match any case.
                                ' The checks run in order and a later match overwrites an earlier
                                ' one. "DIVORCIA" and "DESQUITA" are prefixes so they cover
                                ' several endings. VIUVO is tested with and without the accent.
                                txt = UCase(txt)
                                If verificar_texto_existe_string(txt, "CASADO") Then .Item("ecivil") = 2
                                If verificar_texto_existe_string(txt, "SOLTEIRO") Then .Item("ecivil") = 1
                                If verificar_texto_existe_string(txt, "DIVORCIA") Then .Item("ecivil") = 3
                                If verificar_texto_existe_string(txt, "DESQUITA") Then .Item("ecivil") = 4
                                If verificar_texto_existe_string(txt, "VIUVO") Then .Item("ecivil") = 5
                                If verificar_texto_existe_string(txt, "VIÚVO") Then .Item("ecivil") = 5
                            End If
                        Else
                            ' When the insured is not the main driver, the only marital clue is a
                            ' driver relationship containing "ônjuge". Omitting the first letter
                            ' matches both "Cônjuge" and "cônjuge", and that case yields code 2.
                            ' Two phrasings of the relationship label are tried in turn.
                            lin = verifica_linha_texto(Me.TextBox1, "relação dele com o segurado")
                            If lin <> 0 Then
                                txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                                If verificar_texto_existe_string(txt, "ônjuge") Then .Item("ecivil") = 2
                            Else
                                lin = verifica_linha_texto(Me.TextBox1, "relação do principal condutor com o segurado")
                                If lin <> 0 Then
                                    txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                                    If verificar_texto_existe_string(txt, "ônjuge") Then .Item("ecivil") = 2
                                End If
                            End If
                        End If
                    End If
                    ' The CPF is one line above "Proponente" in "NR" and four lines below it
                    ' otherwise. Length 14 accepts only the punctuated form 000.000.000-00.
                    lin = verifica_linha_texto(Me.TextBox1, "Proponente")
                    If lin <> 0 Then
                        If stImporta.tipoproposta = "NR" Then
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin - 1))
                        Else
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin + 4))
                        End If
                        If Len(txt) = 14 Then .Item("cpf") = txt
                    End If
                    lin = verifica_linha_texto(Me.TextBox1, "Data Nasc")
                    If lin <> 0 Then
                        txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                        ' Only the first block of the line after the label is used, and it is
                        ' stored only if IsDate accepts it.
                        txt = bloco_da_linha(txt, 1)
                        If IsDate(txt) Then .Item("nascimento") = CDate(txt)
                    End If
                    .Item("tipodoc") = 1
                    lin = verifica_linha_texto(Me.TextBox1, "Sexo")
                    If lin <> 0 Then
                        txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                        txt = UCase(txt)
                        If verificar_texto_existe_string(txt, "MASCULINO") Then
                            .Item("sexo") = "M"
                        ElseIf verificar_texto_existe_string(txt, "FEMININO") Then
                            .Item("sexo") = "F"
                        End If
                    End If

                    ' numerocnh is set to an empty string so that a person row always has a value
                    ' there, even when no CNH is found.
                    .Item("numerocnh") = ""
                    .Item("tipodoc") = 1
                    lin = verifica_linha_texto(Me.TextBox1, "Órgão Exp")
                    If lin <> 0 Then
                        ' In the "NR" layout the document type label is two lines above "Órgão
                        ' Exp" and the number is one line above. The next line carries the issuing
                        ' body as its first block and the issue date as its last block.
                        If stImporta.tipoproposta = "NR" Then
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin - 2))
                            ' When the type label mentions CNH, the same number is also stored as
                            ' numerocnh.
                            If verificar_texto_existe_string(txt, "CNH") Then
                                txt = my_trim(conteudo_linha(Me.TextBox1, lin - 1))
                                .Item("numerocnh") = txt
                            End If
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin - 1))
                            .Item("numerodoc") = txt
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin - 2))
                            ' tipodoc is 1 when the type label contains "IDENT" and 3 for anything
                            ' else, including a CNH.
                            If verificar_texto_existe_string(txt, "IDENT") Then
                                .Item("tipodoc") = 1
                            Else
                                .Item("tipodoc") = 3
                            End If
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                            Dim cpl1 As String
                            cpl1 = ultimo_bloco(txt)
                            If IsDate(cpl1) Then .Item("emissaodoc") = cpl1
                            cpl1 = bloco_da_linha(txt, 1)
                            ' The issuing body is cut to its first 10 characters.
                            .Item("orgaodoc") = Mid(cpl1, 1, 10)
                        Else
                            ' In the other layout the issuing body is on the next line and the
                            ' number is the last block of the line above, capped at 15 characters.
                            ' The issue date is three lines below and the type label six lines
                            ' below.
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                            .Item("orgaodoc") = Mid(txt, 1, 10)
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin - 1))
                            txt = ultimo_bloco(txt)
                            .Item("numerodoc") = Mid(txt, 1, 15)
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin + 3))
                            If IsDate(txt) Then .Item("emissaodoc") = txt
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin + 6))
                            If verificar_texto_existe_string(txt, "IDENT") Then
                                .Item("tipodoc") = 1
                            Else
                                .Item("tipodoc") = 3
                            End If
                        End If
                    End If

                Else
                    ' A company takes only the CNPJ, read at the same offsets as the CPF. Length
                    ' 18 accepts only the punctuated form 00.000.000/0000-00.
                    Dim lin As Integer
                    Dim txt As String
                    lin = verifica_linha_texto(Me.TextBox1, "Proponente")
                    If lin <> 0 Then
                        If stImporta.tipoproposta = "NR" Then
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin - 1))
                        Else
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin + 4))
                        End If
                        If Len(txt) = 18 Then .Item("cnpj") = txt
                    End If
                End If
            End With

            If stImporta.tipoproposta = "NR" Then
                Dim lin As Integer
                Dim txt As String
                Dim cep As String

                ' In "NR" only the CEP is taken from the text, as the first 9 characters of the
                ' line after "Estado Cep", for example 00000-000. The street type, street,
                ' district, city and state come from the CEP lookup, so no address row is added
                ' when the lookup returns nothing.
                lin = verifica_linha_texto(Me.TextBox1, "Estado Cep")
                If lin <> 0 Then
                    ' lin now points at the CEP line, so lin + 1 below reads the house number two
                    ' lines after the label.
                    lin = lin + 1
                    txt = my_trim(conteudo_linha(Me.TextBox1, lin))
                    cep = Mid(txt, 1, 9)
                    ' Any error in the lookup or while copying its fields is swallowed so the
                    ' phones and e-mails are still imported. A partly filled endereco row can
                    ' remain.
                    Try
                        ' The lookup table is cleared first so that Rows(0) can only be this CEP's
                        ' result.
                        Me.DsetCEP.cepRUA.Rows.Clear()
                        popular_tabela_cep(cep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, Me.DsetCEP.cepRUA)
                        If Me.DsetCEP.cepRUA.Rows.Count <> 0 Then
                            With Me.DsetCEP.cepRUA.Rows(0)
                                dsImportaMemoria.endereco.Rows.Add()
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("NOMECIDADE"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")
                                txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(txt, 1, 10)
                                ' The complement on the line after this label is skipped when that
                                ' line starts with "Autorizo". It is not trimmed and is cut to 20
                                ' characters.
                                lin = verifica_linha_texto(Me.TextBox1, "Número Complemento")
                                If lin <> 0 Then
                                    txt = conteudo_linha(Me.TextBox1, lin + 1)
                                    If bloco_da_linha(txt, 1) <> "Autorizo" Then
                                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(txt, 1, 20)
                                    End If
                                End If
                            End With
                        End If
                    Catch ex As Exception

                    End Try
                End If
            Else
                Dim lin As Integer
                Dim txt As String
                ' In the other layout everything is relative to "Endereço". The line before holds
                ' the street type and street, -4 holds the CEP, +3 the district, +5 the city, +7
                ' the number and +9 the state. Each value is kept only if its length fits the
                ' limit checked beside it.
                lin = verifica_linha_texto(Me.TextBox1, "Endereço")
                If lin <> 0 Then
                    dsImportaMemoria.endereco.Rows.Add()
                    With dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1)
                        txt = my_trim(conteudo_linha(Me.TextBox1, lin - 1))
                        Dim cpl1 As String
                        cpl1 = bloco_da_linha(txt, 1)
                        ' The first block becomes the street type only if it is at most 10
                        ' characters. The street name is then the rest of the line after that
                        ' type.
                        If Len(cpl1) <= 10 Then .Item("tipologradouro") = cpl1
                        cpl1 = my_trim(conteudo_linha_apostexto(txt, .Item("tipologradouro")))
                        If Len(cpl1) <= 60 Then .Item("logradouro") = cpl1


                        txt = my_trim(conteudo_linha(Me.TextBox1, lin + 5))
                        If Len(txt) <= 40 Then .Item("cidade") = txt
                        txt = my_trim(conteudo_linha(Me.TextBox1, lin - 4))
                        If Len(txt) = 9 Then .Item("cep") = txt
                        txt = my_trim(conteudo_linha(Me.TextBox1, lin + 3))
                        If Len(txt) <= 40 Then .Item("bairro") = txt
                        txt = my_trim(conteudo_linha(Me.TextBox1, lin + 7))
                        If Len(txt) <= 10 Then .Item("numero") = txt
                        txt = my_trim(conteudo_linha(Me.TextBox1, lin + 9))
                        If Len(txt) = 2 Then .Item("estado") = txt

                        lin = verifica_linha_texto(Me.TextBox1, "Complemento")
                        If lin <> 0 Then
                            txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                            ' A complement line that reads "CEP" means the field was blank and the
                            ' next label follows, so nothing is stored.
                            If txt <> "CEP" Then
                                If Len(txt) <= 20 Then .Item("complemento") = txt
                            End If
                        End If

                    End With
                End If
            End If

            ''''''''''''''''''''''''''''''''''''''''
            ' fones - dt
            ' tipo:3 cel, 6 res
            '''''''''''''''''''''''''''''''''''''''''

            If stImporta.tipoproposta = "NR" Then
                ' Phone types follow the note above: 6 residential, 3 cellular. In "NR" the
                ' residential number is on the line after "Telefone" and the cellular number is on
                ' the line before "Celular". Each is accepted only if it begins with a digit or
                ' "(".
                Dim lin As Integer
                Dim txt As String
                lin = verifica_linha_texto(Me.TextBox1, "Telefone")
                If lin <> 0 Then
                    txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                    If IsNumeric(Mid(txt, 1, 1)) Or Mid(txt, 1, 1) = "(" Then
                        ' The value is passed through conteudo_linha_enquanto_cadeia with the
                        ' allowed set of digits, space, parentheses and dash. A row is added only
                        ' if something non-blank remains.
                        txt = conteudo_linha_enquanto_cadeia(txt, "01234567890 ()-")
                        If my_trim(txt) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = txt
                        End If
                    End If
                End If

                lin = verifica_linha_texto(Me.TextBox1, "Celular")
                If lin <> 0 Then
                    txt = my_trim(conteudo_linha(Me.TextBox1, lin - 1))
                    If IsNumeric(Mid(txt, 1, 1)) Or Mid(txt, 1, 1) = "(" Then
                        txt = conteudo_linha_enquanto_cadeia(txt, "01234567890 ()-")
                        If my_trim(txt) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = txt
                        End If
                    End If
                End If
            Else
                ' In the other layout "Telefone 1" and "Telefone 2" are both stored as type 6.
                ' There is no first-character check, only the non-blank tests before and after the
                ' character filtering.
                Dim lin As Integer
                Dim txt As String
                lin = verifica_linha_texto(Me.TextBox1, "Telefone 1")
                If lin <> 0 Then
                    txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                    If my_trim(txt) <> "" Then
                        txt = conteudo_linha_enquanto_cadeia(txt, "01234567890 ()-")
                        If my_trim(txt) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = txt
                        End If
                    End If
                End If
                lin = verifica_linha_texto(Me.TextBox1, "Telefone 2")
                If lin <> 0 Then
                    txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                    If my_trim(txt) <> "" Then
                        txt = conteudo_linha_enquanto_cadeia(txt, "01234567890 ()-")
                        If my_trim(txt) <> "" Then
                            dsImportaMemoria.fones.Rows.Add()
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                            dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = txt
                        End If
                    End If
                End If
            End If
            ''''''''''''''''''''''''''''''''''''''''
            ' internet - dt
            '''''''''''''''''''''''''''''''''''''''''

            If stImporta.tipoproposta = "NR" Then
                Dim lin As Integer
                Dim txt As String
                ' In "NR" the e-mail is the line after "Celular", the same label whose preceding
                ' line gave the cell number. It is stored only when it contains "@".
                lin = verifica_linha_texto(Me.TextBox1, "Celular")
                If lin <> 0 Then
                    txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                    If verificar_texto_existe_string(txt, "@") Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = txt
                    End If
                End If
            Else
                Dim lin As Integer
                Dim txt As String
                ' In the other layout the lines both before and after "E-mail" are checked. Each
                ' one that contains "@" becomes its own row, so up to two addresses can be added.
                lin = verifica_linha_texto(Me.TextBox1, "E-mail")
                If lin <> 0 Then
                    txt = my_trim(conteudo_linha(Me.TextBox1, lin - 1))
                    If verificar_texto_existe_string(txt, "@") Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = txt
                    End If
                    txt = my_trim(conteudo_linha(Me.TextBox1, lin + 1))
                    If verificar_texto_existe_string(txt, "@") Then
                        dsImportaMemoria.internet.Rows.Add()
                        dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = txt
                    End If
                End If
            End If

            ' confirma is set only when the whole import ran without an uncaught exception.
            stImporta.confirma = True
            carregar_cliente_06190_todas = True
        Catch ex As Exception
            ' Rows added before the failure are not removed, so the caller sees partial data
            ' alongside the False result.
            carregar_cliente_06190_todas = False
        End Try

    End Function

End Class
