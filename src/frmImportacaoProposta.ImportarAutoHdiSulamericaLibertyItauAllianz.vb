' Each function fills the shared stImporta record with an automobile proposal's fixed identifying
' fields, the person type, the client name and a vehicle description, all read from text pasted
' into TextBox1. Every function works the same way: it finds a label line, then reads text on that
' line or at a fixed offset below it, and cuts the value out between known markers. Several
' functions branch on stImporta.tipoproposta or stImporta.versao, so the caller must set those
' fields before calling. A field whose label is not found keeps whatever value stImporta already
' held. An exception is passed to erro_comum, and the function then returns True, like a
' successful run.
Imports CydeVel.Rotinas

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the insured label in one of three spellings and keeps the matched spelling in coluna,
    ''' because it is the left marker for the later cut. The label either stands alone, with the
    ''' name on the lines below it, or shares its line with the name and the document number.
    ''' </summary>
    Function importar_auto_hdi()
        Try
            Dim c1_segurado1 As String
            Dim c1_segurado2 As String
            Dim c1_segurado3 As String
            Dim coluna As String = "Segurado :"

            ' The fixed fields are assigned before any parsing, so they stay filled even when a
            ' later lookup throws into the Catch.
            stImporta.ramo = "AUTOMÓVEL" : stImporta.susepseguradora = "06572" : stImporta.seguradora = "HDI"

            Dim v As Integer

            ' The code treats a result of 0 as not found. The bare word is tried last because it
            ' is contained in both other spellings.
            v = verifica_linha_texto(TextBox1, "Segurado :")
            If v = 0 Then
                v = verifica_linha_texto(TextBox1, "Segurado:")
                If v = 0 Then
                    v = verifica_linha_texto(TextBox1, "Segurado") : If v <> 0 Then coluna = "Segurado"
                Else
                    coluna = "Segurado:"
                End If
            End If

            If v <> 0 Then
                If coluna = "Segurado" Then

                    ' A leading colon, left when the label and its colon are split across lines,
                    ' is removed from the first name line.
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v + 1))
                    If Mid(c1_segurado1, 1, 1) = ":" Then c1_segurado1 = Mid(c1_segurado1, 2, Len(c1_segurado1) - 1)
                    ' The second line is either more of the name or the document-type word. CPF
                    ' gives F and CNPJ gives J, and the word is blanked so it is not joined to the
                    ' name. Example: "JOSE DA" followed by "CPF" gives nomecliente "JOSE DA" and
                    ' pessoa F.
                    c1_segurado2 = my_trim(conteudo_linha(TextBox1, v + 2))
                    If c1_segurado2 = "CPF" Then stImporta.pessoa = "F" : c1_segurado2 = ""
                    If c1_segurado2 = "CNPJ" Then stImporta.pessoa = "J" : c1_segurado2 = ""
                    stImporta.nomecliente = my_trim(UCase(my_trim(c1_segurado1) & " " & my_trim(c1_segurado2)))
                    ' When the name took two lines, the document-type word can only appear on the
                    ' third line, which therefore sets only pessoa.
                    c1_segurado3 = my_trim(conteudo_linha(TextBox1, v + 3))
                    If c1_segurado3 = "CPF" Then stImporta.pessoa = "F"
                    If c1_segurado3 = "CNPJ" Then stImporta.pessoa = "J"


                Else
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                    ' The first character of the line above the label, upper-cased, becomes
                    ' tipoproposta.
                    c1_segurado2 = UCase(my_trim(conteudo_linha(TextBox1, v - 1)))
                    stImporta.tipoproposta = Mid(c1_segurado2, 1, 1)

                    ' The presence of "CPF :" decides both where the name ends and the person
                    ' type. Any other line is cut at "CNPJ :" and marked J. Example: "Segurado :
                    ' MARIA SOUZA CPF : ..." gives MARIA SOUZA with pessoa F.
                    If verificar_texto_existe_string(c1_segurado1, "CPF :") Then
                        stImporta.nomecliente = UCase(my_trim(conteudo_linha_entretexto(c1_segurado1, coluna, "CPF :")))
                        stImporta.pessoa = "F"

                    Else
                        stImporta.nomecliente = UCase(my_trim(conteudo_linha_entretexto(c1_segurado1, coluna, "CNPJ :")))
                        stImporta.pessoa = "J"


                    End If

                End If
            End If

            ' The vehicle text keeps what follows "Modelo :" and then what follows the first "-".
            ' For example, "Modelo : 001 - XYZ 1.0" becomes "XYZ 1.0".
            v = verifica_linha_texto(TextBox1, "Modelo :")
            If v <> 0 Then
                c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                c1_segurado1 = my_trim(conteudo_linha_apostexto(c1_segurado1, "Modelo :"))
                c1_segurado1 = my_trim(conteudo_linha_apostexto(c1_segurado1, "-"))
                stImporta.descricaoseguro = UCase(c1_segurado1)
            End If


        Catch ex As Exception
            ' Fields assigned before the failure are kept, and the function still reaches Return
            ' True.
            erro_comum()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Only proposal types NR and E are parsed. For any other type, only the fixed fields and
    ''' versao are written.
    ''' </summary>
    Function importar_auto_sulamerica_2017()
        Try
            Dim c1_segurado1 As String = ""
            Dim c1_segurado2 As String = ""

            stImporta.ramo = "AUTOMÓVEL" : stImporta.susepseguradora = "05118" : stImporta.seguradora = "SUL AMÉRICA" : stImporta.versao = "2017"

            If stImporta.tipoproposta = "NR" Or stImporta.tipoproposta = "E" Then

                Dim v As Integer
                ' Any "Tipo pessoa:" line without "Física" is counted as J. pessoa must be set
                ' here first because the name cut below picks its marker from it.
                v = verifica_linha_texto(TextBox1, "Tipo pessoa:")
                If v <> 0 Then
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                    If verificar_texto_existe_string(c1_segurado1, "Física") Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                End If

                v = verifica_linha_texto(TextBox1, "PROPONENTE")
                If v <> 0 Then
                    ' "Nome:" is searched from the PROPONENTE line onward, so a "Nome:" from an
                    ' earlier block is not picked up.
                    v = verifica_linha_texto_apartirdalinha(TextBox1, "Nome:", v)

                    If v <> 0 Then
                        ' The next line is always joined because the name may wrap. Example:
                        ' "Nome: ANA" followed by "LIMA CPF: 1" joins to "Nome: ANA LIMA CPF: 1",
                        ' and the cut between "Nome:" and "CPF:" gives ANA LIMA.
                        c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                        c1_segurado2 = my_trim(conteudo_linha(TextBox1, v + 1))
                        c1_segurado1 = c1_segurado1 & " " & c1_segurado2
                        If verificar_texto_existe_string(c1_segurado1, "CPF:") Or verificar_texto_existe_string(c1_segurado1, "CNPJ:") Then
                            If stImporta.pessoa = "F" Then
                                c1_segurado1 = my_trim(conteudo_linha_entretexto(c1_segurado1, "Nome:", "CPF:"))
                            Else
                                c1_segurado1 = my_trim(conteudo_linha_entretexto(c1_segurado1, "Nome:", "CNPJ:"))
                            End If
                            stImporta.nomecliente = my_trim(UCase(c1_segurado1))
                        Else
                            stImporta.nomecliente = my_trim(UCase(c1_segurado1))
                        End If
                    End If
                End If

                ' The brand comes after "Marca:" on its own line. The model is read after
                ' "Modelo:" on the very next line, so the two must be adjacent.
                v = verifica_linha_texto(TextBox1, "Marca:")
                If v <> 0 Then
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                    c1_segurado1 = my_trim(conteudo_linha_apostexto(c1_segurado1, "Marca:"))
                    c1_segurado2 = my_trim(conteudo_linha(TextBox1, v + 1))
                    c1_segurado2 = my_trim(conteudo_linha_apostexto(c1_segurado2, "Modelo:"))

                    stImporta.descricaoseguro = my_trim(UCase(c1_segurado1 & " " & c1_segurado2))
                End If
            End If

        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' A type NR proposal is read from data rows at fixed offsets below table-header lines. Any
    ''' other type uses a layout where each value sits on the line right after its label.
    ''' </summary>
    Function importar_auto_sulamerica()
        Try
            Dim c1_segurado1 As String = ""
            Dim c1_segurado2 As String = ""

            stImporta.ramo = "AUTOMÓVEL" : stImporta.susepseguradora = "05118" : stImporta.seguradora = "SUL AMÉRICA" : stImporta.versao = "VELHA"

            If stImporta.tipoproposta = "NR" Then
                Dim vlinha As Integer
                ' The data row is two lines below this header. The person-type word on that row
                ' ends the name, so "JOAO SILVA Física ..." gives JOAO SILVA with pessoa F.
                vlinha = verifica_linha_texto(TextBox1, "logradouro de correspondência")
                If vlinha <> 0 Then
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, vlinha + 2))
                    If verificar_texto_existe_string(c1_segurado1, "Física") Then
                        stImporta.pessoa = "F"
                        c1_segurado1 = my_trim(conteudo_linha_antestexto(c1_segurado1, "Física", False))
                        stImporta.nomecliente = UCase(c1_segurado1)
                    Else
                        stImporta.pessoa = "J"
                        c1_segurado1 = my_trim(conteudo_linha_antestexto(c1_segurado1, "Jurídica", False))
                        stImporta.nomecliente = UCase(c1_segurado1)
                    End If
                End If

                ' The vehicle row is two lines below its header. The model text follows the origin
                ' word, and "mportado" matches both "Importado" and "importado".
                vlinha = verifica_linha_texto(TextBox1, "tipo de carroceria capacidade")


                If vlinha <> 0 Then
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, vlinha + 2))
                    If verificar_texto_existe_string(c1_segurado1, "nacional") Then
                        c1_segurado1 = my_trim(conteudo_linha_apostexto(c1_segurado1, "nacional"))
                    Else
                        c1_segurado1 = my_trim(conteudo_linha_apostexto(c1_segurado1, "mportado"))
                    End If


                    ' The following row holds a numbered marker. Select Case True takes the first
                    ' case that tests True, so lower digits win: a row with both "2 -" and "1 -"
                    ' uses "1 -". The text before the chosen marker is kept.
                    c1_segurado2 = my_trim(conteudo_linha(TextBox1, vlinha + 3))
                    Dim base As String = ""

                    Select Case True


                        Case verificar_texto_existe_string(c1_segurado2, "1 -")
                            base = "1 -"


                        Case verificar_texto_existe_string(c1_segurado2, "2 -")
                            base = "2 -"

                        Case verificar_texto_existe_string(c1_segurado2, "3 -")
                            base = "3 -"

                        Case verificar_texto_existe_string(c1_segurado2, "4 -")
                            base = "4 -"

                        Case verificar_texto_existe_string(c1_segurado2, "5 -")
                            base = "5 -"

                        Case verificar_texto_existe_string(c1_segurado2, "6 -")
                            base = "6 -"

                        Case verificar_texto_existe_string(c1_segurado2, "7 -")
                            base = "7 -"

                        Case verificar_texto_existe_string(c1_segurado2, "8 -")
                            base = "8 -"

                        Case verificar_texto_existe_string(c1_segurado2, "9 -")
                            base = "9 -"

                    End Select

                    c1_segurado2 = my_trim(conteudo_linha_antestexto(c1_segurado2, base, False))

                    stImporta.descricaoseguro = UCase(c1_segurado1 & " " & c1_segurado2)

                End If

            Else
                Dim v As Integer
                v = verifica_linha_texto(TextBox1, "Pessoa")
                If v <> 0 Then
                    ' pessoa takes the first character of the line after the label, so "Física"
                    ' gives F and "Jurídica" gives J. A blank line leaves the previous value.
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v + 1))
                    If c1_segurado1 <> "" Then
                        stImporta.pessoa = Mid(c1_segurado1, 1, 1)
                    End If
                End If

                v = verifica_linha_texto(TextBox1, "Nome do Segurado")
                If v <> 0 Then
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v + 1))
                    stImporta.nomecliente = UCase(c1_segurado1)
                End If

                ' Each part defaults to "", so a missing label drops only its part. The
                ' description is still written afterwards.
                v = verifica_linha_texto(TextBox1, "Sigla do Fabricante")
                If v <> 0 Then
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v + 1))
                End If

                v = verifica_linha_texto(TextBox1, "Marca / Tipo")
                If v <> 0 Then
                    c1_segurado2 = my_trim(conteudo_linha(TextBox1, v + 1))


                End If

                stImporta.descricaoseguro = UCase(c1_segurado1 & " " & c1_segurado2)

            End If

        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Like the 2017 layout, parsing is limited to proposal types NR and E. This layout differs in
    ''' how a wrapped name is joined and in how brand and model are bounded by neighbouring labels.
    ''' </summary>
    Function importar_auto_sulamerica_novo()
        Try
            Dim c1_segurado1 As String = ""
            Dim c1_segurado2 As String = ""

            stImporta.ramo = "AUTOMÓVEL" : stImporta.susepseguradora = "05118" : stImporta.seguradora = "SUL AMÉRICA" : stImporta.versao = "NOVA"

            If stImporta.tipoproposta = "NR" Or stImporta.tipoproposta = "E" Then

                Dim v As Integer
                v = verifica_linha_texto(TextBox1, "Tipo pessoa:")
                If v <> 0 Then
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                    If verificar_texto_existe_string(c1_segurado1, "Física") Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                End If

                v = verifica_linha_texto(TextBox1, "PROPONENTE")
                If v <> 0 Then
                    v = verifica_linha_texto_apartirdalinha(TextBox1, "Nome:", v)

                    If v <> 0 Then
                        c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                        ' When the document marker shares the name's line, the name is cut between
                        ' "Nome:" and the marker that matches pessoa.
                        If verificar_texto_existe_string(c1_segurado1, "CPF:") Or verificar_texto_existe_string(c1_segurado1, "CNPJ:") Then
                            If stImporta.pessoa = "F" Then
                                c1_segurado1 = my_trim(conteudo_linha_entretexto(c1_segurado1, "Nome:", "CPF:"))
                            Else
                                c1_segurado1 = my_trim(conteudo_linha_entretexto(c1_segurado1, "Nome:", "CNPJ:"))
                            End If
                            stImporta.nomecliente = my_trim(UCase(c1_segurado1))
                        Else
                            ' Otherwise the text after "Nome:" is joined with the next line,
                            ' unless that line starts with the document type matching pessoa.
                            ' Example: "Nome: PEDRO" / "ALVES" gives PEDRO ALVES, while "Nome:
                            ' PEDRO" / "CPF: ..." with pessoa F gives PEDRO.
                            c1_segurado1 = my_trim(conteudo_linha_apostexto(c1_segurado1, "Nome:"))

                            c1_segurado2 = my_trim(conteudo_linha(TextBox1, v + 1))
                            If stImporta.pessoa = "F" Then
                                If Mid(c1_segurado2, 1, 3) = "CPF" Then c1_segurado2 = ""
                            Else
                                If Mid(c1_segurado2, 1, 4) = "CNPJ" Then c1_segurado2 = ""

                            End If

                            stImporta.nomecliente = my_trim(UCase(c1_segurado1 & " " & c1_segurado2))
                        End If
                    End If
                End If

                v = verifica_linha_texto(TextBox1, "Marca:")
                If v <> 0 Then
                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                    ' The brand is bounded by "Marca:" and "Combustível:" on the same line.
                    c1_segurado1 = my_trim(conteudo_linha_entretexto(c1_segurado1, "Marca:", "Combustível:"))

                    ' The model line is searched from the brand line onward and cut between
                    ' "Modelo:" and "Uso:". When it is absent, only the brand is kept.
                    v = verifica_linha_texto_apartirdalinha(TextBox1, "Uso:", v)
                    If v <> 0 Then
                        c1_segurado2 = my_trim(conteudo_linha(TextBox1, v))
                        c1_segurado2 = my_trim(conteudo_linha_entretexto(c1_segurado2, "Modelo:", "Uso:"))

                    Else
                        c1_segurado2 = ""
                    End If

                    stImporta.descricaoseguro = my_trim(UCase(c1_segurado1 & " " & c1_segurado2))
                End If
            End If

        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Function importar_auto_liberty()
        Try

            Dim coluna1_segurado1 As String = ""
            Dim coluna1_segurado2 As String = ""

            stImporta.ramo = "AUTOMÓVEL" : stImporta.susepseguradora = "05185" : stImporta.seguradora = "LIBERTY"

            Dim v As Integer

            ' The header is accepted with the document labels in either order, and name and
            ' document share the line below it.
            v = verifica_linha_texto(TextBox1, "Nome do(a) Proponente/Segurado(a) CNPJ/CPF")
            If v = 0 Then v = verifica_linha_texto(TextBox1, "Nome do(a) Proponente/Segurado(a) CPF/CNPJ")

            If v <> 0 Then
                coluna1_segurado1 = my_trim(conteudo_linha(TextBox1, v + 1))
                ' A last block shorter than 10 characters is dropped, and the block before it is
                ' taken as the document. Example: "CARLOS LIMA 123.456.789-09 X" drops "X", and
                ' the document block is removed next, leaving CARLOS LIMA.
                coluna1_segurado2 = ultimo_bloco(coluna1_segurado1)
                If Len(coluna1_segurado2) < 10 Then
                    coluna1_segurado1 = my_trim(tirar_ultimo_bloco(coluna1_segurado1))

                    coluna1_segurado2 = ultimo_bloco(coluna1_segurado1)
                End If

                coluna1_segurado1 = my_trim(tirar_ultimo_bloco(coluna1_segurado1))
                ' Only a 14-character document block gives F. For example, "123.456.789-09" gives
                ' F, while "12.345.678/0001-90", with 18 characters, gives J.
                If Len(coluna1_segurado2) = 14 Then
                    stImporta.pessoa = "F"
                Else
                    stImporta.pessoa = "J"
                End If
                stImporta.nomecliente = UCase(coluna1_segurado1)
            End If

            v = verifica_linha_texto(TextBox1, "Código FIPE Marca/Tipo")
            If v = 0 Then
            Else
                ' The decrement makes v + 2 the line directly after the header, while a not-found
                ' 0 stays 0 and is skipped.
                v = v - 1
            End If

            If v = 0 Then
            Else
                coluna1_segurado1 = my_trim(conteudo_linha(TextBox1, v + 2))

                ' Trailing blocks are peeled off in order: an optional "0Km", an optional "-",
                ' then one block unconditionally, an optional "*", and finally a block left ending
                ' in "/".
                coluna1_segurado1 = conteudo_linha_alfa(coluna1_segurado1)
                coluna1_segurado2 = ultimo_bloco(coluna1_segurado1)

                If coluna1_segurado2 = "0Km" Then coluna1_segurado1 = my_trim(tirar_ultimo_bloco(coluna1_segurado1))

                coluna1_segurado2 = ultimo_bloco(coluna1_segurado1)
                If coluna1_segurado2 = "-" Then coluna1_segurado1 = my_trim(tirar_ultimo_bloco(coluna1_segurado1))
                coluna1_segurado1 = my_trim(tirar_ultimo_bloco(coluna1_segurado1))

                coluna1_segurado2 = ultimo_bloco(coluna1_segurado1)
                If coluna1_segurado2 = "*" Then coluna1_segurado1 = my_trim(tirar_ultimo_bloco(coluna1_segurado1))

                coluna1_segurado2 = ultimo_bloco(coluna1_segurado1)

                If Mid(coluna1_segurado1, Len(coluna1_segurado1), 1) = "/" Then coluna1_segurado1 = my_trim(tirar_ultimo_bloco(coluna1_segurado1))
                ' When the first block ends in "/", the brand is split from the model. Example:
                ' "ABC/ XYZ 1.0" becomes "ABC XYZ 1.0".
                coluna1_segurado2 = bloco_da_linha(coluna1_segurado1, 1)

                If Mid(coluna1_segurado2, Len(coluna1_segurado2), 1) = "/" Then
                    coluna1_segurado2 = Mid(coluna1_segurado2, 1, Len(coluna1_segurado2) - 1)
                    coluna1_segurado1 = my_trim(conteudo_linha_apostexto(coluna1_segurado1, coluna1_segurado2 + "/"))

                    coluna1_segurado1 = coluna1_segurado2 & " " & coluna1_segurado1

                End If

                stImporta.descricaoseguro = UCase(coluna1_segurado1)
            End If

        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Function importar_auto_itau_web()
        Try
            Dim coluna1_segurado1 As String
            
            stImporta.ramo = "AUTOMÓVEL" : stImporta.susepseguradora = "05321" : stImporta.versao = "WEB" : stImporta.seguradora = "ITAÚ"

            Dim v As Integer
            v = verifica_linha_texto(TextBox1, "PROPONENTE")

            ' The person-type word is looked for two and then three lines below PROPONENTE. On the
            ' second line, the name is the text before the word. When the word is on the third
            ' line, the whole second line is the name. With no word found, the person is taken as
            ' F.
            If verificar_texto_existe(TextBox1, "Física", v + 2) Then

                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(v + 2), "Física", True))

            ElseIf verificar_texto_existe(TextBox1, "Jurídica", v + 2) Then
                

                stImporta.pessoa = "J"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(v + 2), "Jurídica", True))


            ElseIf verificar_texto_existe(TextBox1, "Física", v + 3) Then

                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha(TextBox1, v + 2))

            ElseIf verificar_texto_existe(TextBox1, "Jurídica", v + 3) Then
                stImporta.pessoa = "J"
                stImporta.nomecliente = UCase(conteudo_linha(TextBox1, v + 2))


            Else
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha(TextBox1, v + 2))

                

            End If

            ' The description comes from the line after this header, with its last two blocks
            ' removed.
            v = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora")

            If v <> 0 Then
                coluna1_segurado1 = conteudo_linha_alfa(TextBox1.Lines(v + 1))
                coluna1_segurado1 = tirar_ultimo_bloco(coluna1_segurado1)
                coluna1_segurado1 = tirar_ultimo_bloco(coluna1_segurado1)
                stImporta.descricaoseguro = UCase(coluna1_segurado1)
            End If

        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The caller must set versao to "SEMACENTO" beforehand to switch every label to its unaccented
    ''' spelling. This function does not overwrite versao.
    ''' </summary>
    Function importar_auto_itau()
        Try
            Dim c1_segurado1 As String = ""
            Dim c1_segurado2 As String = ""

            Dim veiculo As String

            Dim comacento As Boolean = True

            If stImporta.versao = "SEMACENTO" Then comacento = False

            stImporta.ramo = "AUTOMÓVEL" : stImporta.susepseguradora = "05321" : stImporta.seguradora = "ITAÚ"

            Dim v As Integer

            v = verifica_linha_texto(TextBox1, "Dados do Cliente")
            ' "Nome :" is searched from the client section when one exists, and anywhere
            ' otherwise. When both a company section and a corporate-name label exist, v is reset
            ' to 0 to force the company path.
            If v <> 0 Then v = verifica_linha_texto_apartirdalinha(TextBox1, "Nome :", v) Else v = verifica_linha_texto(TextBox1, "Nome :")
            If verifica_linha_texto(TextBox1, "Dados da Empresa") <> 0 And verifica_linha_texto(TextBox1, IIf(comacento, "Razão Social :", "Razao Social :")) <> 0 Then v = 0

            If v <> 0 Then
                c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                ' The last block on the name line decides the person type, with both spellings of
                ' Física accepted. Any other block gives J.
                c1_segurado2 = ultimo_bloco(c1_segurado1)
                If c1_segurado2 = "Física" Or c1_segurado2 = "Fisica" Then
                    stImporta.pessoa = "F"
                Else
                    stImporta.pessoa = "J"
                End If

                c1_segurado2 = my_trim(conteudo_linha_entretexto(c1_segurado1, "Nome :", "Tipo Pessoa :"))

                stImporta.nomecliente = UCase(c1_segurado2)
            Else
                v = verifica_linha_texto(TextBox1, IIf(comacento, "Razão Social :", "Razao Social :"))

                If v <> 0 Then
                    stImporta.pessoa = "J"

                    c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                    ' The cut starts at "Social :", so one marker serves both spellings of the
                    ' label.
                    c1_segurado2 = my_trim(conteudo_linha_entretexto(c1_segurado1, "Social :", "Tipo Pessoa :"))

                    stImporta.nomecliente = UCase(c1_segurado2)
                End If
            End If

            veiculo = ""
            ' Two header spellings are tried, and veiculo keeps whichever one matched because it
            ' is the left marker of the later cut.
            If comacento Then veiculo = "Veículo - Itaú" Else veiculo = "Veiculo - Itau"
            v = verifica_linha_texto(TextBox1, veiculo)
            If v = 0 Then
                If comacento Then veiculo = "Veículo Itaú" Else veiculo = "Veiculo Itau"
                v = verifica_linha_texto(TextBox1, veiculo)
            End If


            If v <> 0 Then
                ' Up to three following lines are appended until "Código" appears, so a
                ' description wrapped over as many as four lines is joined. Example: header
                ' "Veículo - Itaú: XYZ" with next line "1.0 Código: 12" is joined, cut to ": XYZ
                ' 1.0", and then cleaned to XYZ 1.0.
                c1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                If Not verificar_texto_existe_string(c1_segurado1, IIf(comacento, "Código", "Codigo")) Then
                    c1_segurado2 = my_trim(conteudo_linha(TextBox1, v + 1))
                    c1_segurado1 = my_trim(c1_segurado1) & " " & c1_segurado2
                End If

                If Not verificar_texto_existe_string(c1_segurado1, IIf(comacento, "Código", "Codigo")) Then
                    c1_segurado2 = my_trim(conteudo_linha(TextBox1, v + 2))
                    c1_segurado1 = my_trim(c1_segurado1) & " " & c1_segurado2
                End If

                If Not verificar_texto_existe_string(c1_segurado1, IIf(comacento, "Código", "Codigo")) Then
                    c1_segurado2 = my_trim(conteudo_linha(TextBox1, v + 3))
                    c1_segurado1 = my_trim(c1_segurado1) & " " & c1_segurado2
                End If


                c1_segurado1 = my_trim(conteudo_linha_entretexto(c1_segurado1, veiculo, IIf(comacento, "Código", "Codigo")))

                c1_segurado1 = my_trim(c1_segurado1)
                ' The cut can leave the colon that followed the header, so it is removed here.
                If Mid(c1_segurado1, 1, 1) = ":" Then
                    c1_segurado1 = Mid(c1_segurado1, 2, Len(c1_segurado1) - 1)
                    c1_segurado1 = my_trim(c1_segurado1)
                End If

                stImporta.descricaoseguro = UCase(c1_segurado1)

            End If

        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Function importar_auto_allianz_nova()
        Try
            Dim coluna1_segurado1 As String = ""
            Dim coluna1_segurado2 As String = ""
            Dim coluna1_segurado3 As String = ""

            stImporta.ramo = "AUTOMÓVEL" : stImporta.susepseguradora = "05177" : stImporta.seguradora = "ALLIANZ"
            Dim v As Integer

            v = verifica_linha_texto(TextBox1, "Dados do Proponente")
            If v <> 0 Then
                ' The name follows "Proponente:" one line below the header, and the document
                ' follows "CPF/CNPJ:" two lines below. A document of at most 14 characters gives
                ' F, so "123.456.789-09" gives F and "12.345.678/0001-90" gives J.
                coluna1_segurado1 = my_trim(conteudo_linha(TextBox1, v + 1))
                coluna1_segurado1 = my_trim(conteudo_linha_apostexto(coluna1_segurado1, "Proponente:"))
                stImporta.nomecliente = UCase(coluna1_segurado1)
                coluna1_segurado1 = my_trim(conteudo_linha(TextBox1, v + 2))
                coluna1_segurado1 = my_trim(conteudo_linha_apostexto(coluna1_segurado1, "CPF/CNPJ:"))
                If Len(coluna1_segurado1) <= 14 Then
                    stImporta.pessoa = "F"
                Else
                    stImporta.pessoa = "J"
                End If
            End If

            v = verifica_linha_texto(TextBox1, "Marca:")
            If v <> 0 Then
                coluna1_segurado1 = my_trim(conteudo_linha(TextBox1, v))
                coluna1_segurado1 = my_trim(conteudo_linha_apostexto(coluna1_segurado1, "Marca:"))
            End If

            v = verifica_linha_texto(TextBox1, "Modelo:")
            If v <> 0 Then
                coluna1_segurado2 = my_trim(conteudo_linha(TextBox1, v))
                coluna1_segurado2 = my_trim(conteudo_linha_apostexto(coluna1_segurado2, "Modelo:"))
                ' The first block after "Modelo:" is removed from the model, so "Modelo: 12345 XYZ
                ' 1.0" gives "XYZ 1.0".
                coluna1_segurado3 = my_trim(bloco_da_linha(coluna1_segurado2, 1))
                coluna1_segurado2 = my_trim(conteudo_linha_apostexto(coluna1_segurado2, coluna1_segurado3))
            End If

            ' The joined brand and model are limited to their first 100 characters. Shorter text
            ' passes through unchanged.
            stImporta.descricaoseguro = Mid(my_trim(UCase(coluna1_segurado1 & " " & coluna1_segurado2)), 1, 100)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True

    End Function


End Class
