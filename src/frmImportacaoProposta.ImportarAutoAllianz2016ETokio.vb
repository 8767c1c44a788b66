' Reads proposal text pasted into TextBox1 and fills fields of the shared stImporta record for
' Allianz and Tokio Marine motor proposals: the insurer, SUSEP code, line of business, client
' name, person type (F or J) and an insurance description capped at 100 characters. Each function
' finds anchor labels with verifica_linha_texto, treats a nonzero result as a line position, and
' reads neighbouring lines at fixed offsets, so a change in the source layout shifts which line is
' picked up. The Tokio functions branch on stImporta.tipoproposta, which must already be set: "NR"
' selects the proposal layout, and any other value selects the layout read through "Vigência do
' Endosso". Every function returns True, even after an exception, which goes to erro_comum; fields
' written before the failure stay set.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The fixed insurer values are written first, so they are set even when no anchor is found.
    ''' The name and person type come from the line after "Dados do Proponente", and the description
    ''' comes from the "Marca:" line.
    ''' </summary>
    Public Function importar_auto_allianz_2016()
        Try

            Dim LinhaAux As String
            Dim LinhaAux2 As String
            Dim Retorno As Integer


            LinhaAux = ""
            LinhaAux2 = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05177"
            stImporta.seguradora = "ALLIANZ"

            Retorno = verifica_linha_texto(TextBox1, "Dados do Proponente")
            If Retorno Then
                'NOME DO PROPONENTE
                LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
                LinhaAux = my_trim(conteudo_linha_apostexto(LinhaAux, "Proponente:"))
                ' The name is cut before the document label. CPF marks an individual (F) and CNPJ
                ' a company (J); with neither label, the whole text is kept as the name and F is
                ' assumed.
                If verificar_texto_existe_string(LinhaAux, "CPF") Then
                    LinhaAux = conteudo_linha_antestexto(LinhaAux, "CPF", False)
                    stImporta.pessoa = "F"
                ElseIf verificar_texto_existe_string(LinhaAux, "CNPJ") Then
                    LinhaAux = conteudo_linha_antestexto(LinhaAux, "CNPJ", False)
                    stImporta.pessoa = "J"
                Else
                    stImporta.pessoa = "F"
                End If
                stImporta.nomecliente = UCase(LinhaAux)
            End If

            LinhaAux = ""
            Retorno = verifica_linha_texto(TextBox1, "Marca:")
            If Retorno Then
                'DESCRICAO DO SEGURO
                LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno))
                LinhaAux = my_trim(conteudo_linha_apostexto(LinhaAux, "Marca:"))
            End If

            ' This runs even when "Marca:" was not found; LinhaAux is then empty, the block is
            ' skipped and LinhaAux2 stays empty.
            If verificar_texto_existe_string(LinhaAux, "Modelo:") Then
                LinhaAux2 = my_trim(conteudo_linha_apostexto(LinhaAux, "Modelo:"))
                ' This keeps the text from the 12th character on and drops the first 11 characters
                ' after "Modelo:". With 15 characters left, it keeps characters 12 to 15. With
                ' 11 or fewer, nothing is kept.
                LinhaAux2 = Mid(LinhaAux2, 12)
                ' The text left of "Modelo:" becomes the brand part that heads the description.
                LinhaAux = my_trim(conteudo_linha_antestexto(LinhaAux, "Modelo:", False))
            End If

            ' Brand and model remainder are joined with a space, uppercased and cut to 100
            ' characters; a 130-character result keeps characters 1 to 100.
            stImporta.descricaoseguro = Mid(my_trim(UCase(LinhaAux & " " & LinhaAux2)), 1, 100)

        Catch ex As Exception

            ' An error in any helper ends the import here; fields already written remain, and the
            ' function still returns True.
            erro_comum()

        End Try

        Return True

    End Function

    ''' <summary>
    ''' This reads the older Tokio Marine layout. The person type is guessed from text length: more
    ''' than 14 characters counts as a company, so a formatted CPF such as 000.000.000-00 (14
    ''' characters) gives F and a formatted CNPJ (18 characters) gives J.
    ''' </summary>
    Public Function importar_auto_tokio_velho()
        Try

            Dim LinhaAux As String
            Dim LinhaAux2 As String
            Dim Retorno As Integer

            LinhaAux = ""
            LinhaAux2 = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06190"
            stImporta.seguradora = "TOKIO MARINE"

            Retorno = verifica_linha_texto(TextBox1, "Proponente")
            If Retorno Then
                If stImporta.tipoproposta = "NR" Then
                    'NOME DO PROPONENTE
                    LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
                    ' For cargo proposals, the whole line after "Proponente" is measured, and the
                    ' name is read from the third line of the text rather than from a line
                    ' relative to the anchor.
                    If propostas_tokio_carga() Then

                        LinhaAux2 = LinhaAux
                        If Len(LinhaAux2) > 14 Then
                            stImporta.pessoa = "J"
                        Else
                            stImporta.pessoa = "F"
                        End If

                        LinhaAux = conteudo_linha(TextBox1, 3)
                        stImporta.nomecliente = UCase(LinhaAux)


                    Else

                        ' Otherwise, the last block of the line is taken as the document and then
                        ' removed, which leaves the name.
                        LinhaAux2 = my_trim(ultimo_bloco(LinhaAux))

                        If Len(LinhaAux2) > 14 Then
                            stImporta.pessoa = "J"
                        Else
                            stImporta.pessoa = "F"
                        End If

                        LinhaAux = tirar_ultimo_bloco(LinhaAux)

                        stImporta.nomecliente = UCase(LinhaAux)
                    End If
                Else

                    ' Outside NR, the name sits on the line above "Proponente" and the document
                    ' three lines below it; a document starting with "CNP" means J.
                    LinhaAux = conteudo_linha(TextBox1, Retorno - 1)
                    stImporta.nomecliente = UCase(LinhaAux)
                    LinhaAux = conteudo_linha(TextBox1, Retorno + 3)
                    If Mid(my_trim(LinhaAux), 1, 3) = "CNP" Then
                        stImporta.pessoa = "J"
                    Else
                        stImporta.pessoa = "F"
                    End If

                End If

            End If

            LinhaAux = ""
            LinhaAux2 = ""

            If stImporta.tipoproposta = "NR" Then

                ' Of the lines after "Data Saída", a date on the first is skipped, and "-" or
                ' "Data" placeholder lines are passed over up to five lines down. If all of them
                ' are placeholders, the value is empty. Example: "-" at +1, "Data" at +2 and "ABC"
                ' at +3 give "ABC".
                Retorno = verifica_linha_texto(TextBox1, "Data Saída")
                If Retorno Then

                    'VIGENCIA
                    LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno + 1))
                    If IsDate(LinhaAux2) Then
                        LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno + 2))
                    End If
                    If LinhaAux2 = "-" Or LinhaAux2 = "Data" Then
                        LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno + 2))
                        If LinhaAux2 = "-" Or LinhaAux2 = "Data" Then
                            LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno + 3))
                            If LinhaAux2 = "-" Or LinhaAux2 = "Data" Then
                                LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno + 4))
                                If LinhaAux2 = "-" Or LinhaAux2 = "Data" Then
                                    LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno + 5))
                                    If LinhaAux2 = "-" Or LinhaAux2 = "Data" Then
                                        LinhaAux2 = ""
                                    End If
                                End If
                            End If
                        End If
                    End If

                End If

                Retorno = verifica_linha_texto(TextBox1, "Cobertura")
                If Retorno Then
                    LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 2))
                End If

                ' When that value starts with "APP", only the line two below "Cobertura" is used.
                ' Otherwise the two are joined with a space, so "ABC" and "XYZ" give "ABC XYZ".
                If Mid(LinhaAux2, 1, 3) = "APP" Then
                    LinhaAux = my_trim(LinhaAux)
                Else
                    LinhaAux = my_trim(my_trim(LinhaAux2) & " " & my_trim(LinhaAux))
                End If
                ' This forces the write below when any text was found. If the text is empty,
                ' Retorno keeps the "Cobertura" lookup result, so a found but blank line still
                ' writes an empty description.
                If LinhaAux <> "" Then
                    Retorno = 1
                End If

            Else

                ' The next line is read before any check; if the lookup yields zero, the write
                ' below is skipped.
                Retorno = verifica_linha_texto(TextBox1, "Vigência do Endosso")
                LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
            End If
            'DESCRICAO DO SEGURO

            If Retorno Then
                ' The description is uppercased and limited to its first 100 characters.
                stImporta.descricaoseguro = Mid(my_trim(UCase(LinhaAux)), 1, 100)
            End If

        Catch ex As Exception

            erro_comum()

        End Try

        Return True

    End Function

    ''' <summary>
    ''' This reads the current Tokio Marine layout. versao starts as AUTO and becomes CARGA for
    ''' cargo proposals; it is set before any lookup, so it holds even if no name is found.
    ''' </summary>
    Public Function importar_auto_tokio()
        Try

            Dim LinhaAux As String
            Dim LinhaAux2 As String
            Dim Retorno As Integer
            Dim novaproposta As Boolean
            novaproposta = False

            LinhaAux = ""
            LinhaAux2 = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06190"
            stImporta.seguradora = "TOKIO MARINE"
            stImporta.versao = "AUTO"

            Retorno = verifica_linha_texto(TextBox1, "Proponente")
            If Retorno Then
                If stImporta.tipoproposta = "NR" Then
                    'NOME DO PROPONENTE
                    LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
                    If propostas_tokio_carga() Then

                        stImporta.versao = "CARGA"

                        'AJUSTE PF OU PJ
                        If Len(LinhaAux) > 14 Then
                            stImporta.pessoa = "J"
                        Else
                            stImporta.pessoa = "F"
                        End If

                        'NOME DO SEGURADO
                        Retorno = verifica_linha_texto(TextBox1, "Vigência (*)")
                        If Retorno Then
                            LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno - 1))

                            stImporta.nomecliente = UCase(LinhaAux)
                        End If

                    Else
                        LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno - 1))

                        ' A line above "Proponente" that contains "Sinistro" marks a layout where
                        ' the name and the document share the next line, with the document as its
                        ' last block.
                        If verificar_texto_existe_string(LinhaAux2, "Sinistro") Then

                            LinhaAux2 = my_trim(ultimo_bloco(LinhaAux))

                            If Len(LinhaAux2) > 14 Then
                                stImporta.pessoa = "J"
                            Else
                                stImporta.pessoa = "F"
                            End If

                            LinhaAux = tirar_ultimo_bloco(LinhaAux)

                            stImporta.nomecliente = UCase(LinhaAux)

                        Else
                            LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno + 1))

                            ' Another layout has "Endereço" directly after "Proponente": the name
                            ' is two lines below the anchor and the document is on the line above
                            ' it. If neither pattern matches, the name and person type keep
                            ' whatever values they held before the call.
                            If bloco_da_linha(LinhaAux2, 1) = "Endereço" Then

                                LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno + 2))
                                stImporta.nomecliente = UCase(LinhaAux2)

                                LinhaAux2 = my_trim(conteudo_linha(TextBox1, Retorno - 1))

                                If Len(LinhaAux2) > 14 Then
                                    stImporta.pessoa = "J"
                                Else
                                    stImporta.pessoa = "F"
                                End If

                            End If

                        End If

                    End If

                Else
                    ' The non-NR layout matches the older function: the name is above the anchor,
                    ' the document is three lines below it, and a "CNP" prefix means J.
                    LinhaAux = conteudo_linha(TextBox1, Retorno - 1)
                    stImporta.nomecliente = UCase(LinhaAux)
                    LinhaAux = conteudo_linha(TextBox1, Retorno + 3)

                    If Mid(my_trim(LinhaAux), 1, 3) = "CNP" Then
                        stImporta.pessoa = "J"
                    Else
                        stImporta.pessoa = "F"
                    End If

                End If

            End If

            LinhaAux = ""
            LinhaAux2 = ""

            If stImporta.tipoproposta = "NR" Then
                If novaproposta Then
                    'NOVA PROPOSTA COM NOVO FORMATO DE ENDOSSO
                    wl_tokionovocomformatoendosso = True
                    Retorno = verifica_linha_texto(TextBox1, "Vigência")

                    'PEGAR VIGENCIA
                    LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
                Else

                    'PEGAR DESCRICAO DO SEGURO
                    Retorno = verifica_linha_texto(TextBox1, "Veículo com kit Gás? Veículo Blindado?")
                    If Retorno Then
                        LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 3))
                        ' When the line three down holds the "Cobertura" heading, the description
                        ' is taken from two lines further down.
                        If LinhaAux = "Cobertura" Then
                            LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 5))
                        End If
                    Else
                        'PEGAR DESCRICAO DO SEGURO VERSAO NOVA
                        Retorno = verifica_linha_texto(TextBox1, "Veículo com Kit Gás?")
                        If Retorno Then
                            LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno - 1))
                        Else
                            Retorno = verifica_linha_texto(TextBox1, "Código Fipe Lotação")
                            If Retorno Then
                                LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
                            Else
                                Retorno = verifica_linha_texto(TextBox1, "Vigência")
                                If Retorno Then
                                    LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
                                End If
                            End If
                        End If
                    End If

                End If
            Else

                Retorno = verifica_linha_texto(TextBox1, "Vigência do Endosso")
                LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
            End If

            ' This check also covers the non-NR path, where a zero lookup for "Vigência do
            ' Endosso" leaves the description unchanged.
            If Retorno Then
                stImporta.descricaoseguro = Mid(my_trim(UCase(LinhaAux)), 1, 100)

            End If

        Catch ex As Exception

            erro_comum()

        End Try

        Return True

    End Function


    ''' <summary>
    ''' This reads the July 2016 Tokio Marine layout; only the name, person type and description are
    ''' read.
    ''' </summary>
    Public Function importar_auto_tokio_Julho2016()
        Try

            Dim LinhaAux As String
            Dim Documento As String
            Dim Retorno As Integer

            LinhaAux = ""
            Documento = ""

            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "06190"
            stImporta.seguradora = "TOKIO MARINE"
            stImporta.versao = "AUTO"

            Retorno = verifica_linha_texto(TextBox1, "Proponente")
            If Retorno Then

                LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 1))
                LinhaAux = Trim(LinhaAux)

                Documento = ultimo_bloco(LinhaAux)

                ' If the last block starts with two digits, it is treated as a document and
                ' removed from the name. Exactly 14 characters gives F, and any other length gives
                ' J.
                If IsNumeric(Mid(Documento, 1, 2)) Then

                    If Len(Documento) = 14 Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"

                    End If

                    LinhaAux = tirar_ultimo_bloco(LinhaAux)

                    stImporta.nomecliente = UCase(LinhaAux)

                Else
                    ' Otherwise, the whole line is the name, and the document is read three lines
                    ' below; more than 14 characters there means J.
                    stImporta.nomecliente = UCase(LinhaAux)
                    LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno + 3))
                    If Len(LinhaAux) > 14 Then
                        stImporta.pessoa = "J"
                    Else
                        stImporta.pessoa = "F"
                    End If
                End If

            End If


            'DESCRICAO DO SEGURO
            Retorno = verifica_linha_texto(TextBox1, "Código Fipe")
            If Retorno Then
                LinhaAux = my_trim(conteudo_linha(TextBox1, Retorno - 1))
                stImporta.descricaoseguro = Mid(my_trim(UCase(LinhaAux)), 1, 100)
            End If

        Catch ex As Exception

            erro_comum()

        End Try

        Return True

    End Function


End Class
