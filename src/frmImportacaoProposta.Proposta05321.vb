' Reads the plain text of an insurance proposal from TextBox1 and loads it into the in-memory
' dataset dsImportaMemoria: one policy row in the seguro table, plus one row per cover found in
' the coberturas table. Each field follows the same path. verifica_linha_texto finds the line that
' holds a label. conteudo_linha takes that line, conteudo_linha_apostexto keeps the text after the
' label, and bloco_da_linha or ultimo_bloco picks a block from the rest. Labels are searched with
' or without accents, depending on stImporta.versao. Success sets stImporta.confirma and returns
' True; any exception returns False.
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports System
Imports System.Windows.Forms
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.CompilerServices

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True once every section has been scanned, even if no field matched; a label that is
    ''' missing or malformed just leaves its column at its default or unset. Values are written to
    ''' seguro.Rows(0), so the row added below is the one filled only when the seguro table starts
    ''' out empty.
    ''' </summary>
    Public Function carregar_proposta_05321() As Boolean
        Try
            Dim staux As String
            Dim dblaux As String
            Dim lngaux As Integer
            Dim intvoa As Integer
            Dim strAux As String

            ' blsemacento True selects the accented label texts; the "SEMACENTO" version switches
            ' every IIf below to the unaccented spelling of the same label.
            Dim blsemacento As Boolean
            blsemacento = True
            If stImporta.versao = "SEMACENTO" Then
                blsemacento = False
            End If

            ' The single policy row is created here. All later .Item writes in the With block go
            ' to index 0.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                ' Defaults to 1; only an emission type whose first six characters match one of the
                ' cases below changes it.
                .Item("tipoproposta") = 1

                lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Tipo de Emissão :", "Tipo de Emissao :"))
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, IIf(blsemacento, "Tipo de Emissão :", "Tipo de Emissao :")))
                    ' Only the first six characters are compared. "Renovação" gives "Renova" and
                    ' sets 2, "Aditamento" gives "Aditam" and sets 3, and anything else keeps 1.
                    If Len(staux) >= 6 Then
                        staux = Mid(staux, 1, 6)
                        Select Case staux
                            Case "Renova"
                                .Item("tipoproposta") = 2
                            Case "Aditam"
                                .Item("tipoproposta") = 3
                        End Select
                    End If
                End If

                lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Início da Vigência :", "Inicio da Vigencia :"))
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, IIf(blsemacento, "Início da Vigência :", "Inicio da Vigencia :")))
                    ' When the value carries a time prefix ending in "24h00 de", only the text
                    ' after it is kept, so the date becomes the first block.
                    If verificar_texto_existe_string(staux, "24h00 de") Then
                        staux = my_trim(conteudo_linha_apostexto(staux, "24h00 de"))
                    End If
                    ' The first block must pass IsDate before it is stored; otherwise dtiniciovig
                    ' stays unset.
                    staux = bloco_da_linha(staux, 1)
                    If IsDate(staux) Then
                        .Item("dtiniciovig") = CDate(staux)
                    End If
                End If

                lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Término da Vigência :", "Termino da Vigencia :"))
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, IIf(blsemacento, "Término da Vigência :", "Termino da Vigencia :")))
                    If verificar_texto_existe_string(staux, "24h00 de") Then
                        staux = my_trim(conteudo_linha_apostexto(staux, "24h00 de"))
                    End If
                    ' Same parsing as the start date: strip the "24h00 de" prefix, take the first
                    ' block, store it only if it is a valid date.
                    staux = bloco_da_linha(staux, 1)
                    If IsDate(staux) Then
                        .Item("dtfinalvig") = CDate(staux)
                    End If
                End If

                lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Proposta nº :", "Proposta no :"))
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, IIf(blsemacento, "Proposta nº :", "Proposta no :")))
                    ' The proposal number is stored as text, with no numeric check, so a code with
                    ' letters is kept as it is.
                    staux = bloco_da_linha(staux, 1)
                    .Item("nproposta") = staux
                End If

                ' The policy number and the fixed endorsement type are filled only for
                ' tipoproposta 3, the "Aditam" case above.
                If .Item("tipoproposta") = 3 Then
                    lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Apólice :", "Apolice :"))
                    If lngaux <> 0 Then
                        staux = my_trim(conteudo_linha(TextBox1, lngaux))
                        staux = my_trim(conteudo_linha_apostexto(staux, IIf(blsemacento, "Apólice :", "Apolice :")))
                        staux = bloco_da_linha(staux, 1)
                        .Item("napolice") = staux
                    End If
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If


                .Item("descr") = stImporta.descricaoseguro

                ' This line holds the manufacture year as its first block and the model year as
                ' its last block.
                lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Fabricação :", "Fabricacao :"))
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, IIf(blsemacento, "Fabricação :", "Fabricacao :")))
                    strAux = bloco_da_linha(staux, 1)
                    ' A year is accepted only if it is exactly four characters and numeric, so a
                    ' shorter or partial value leaves anofab or anomod unset.
                    If Len(strAux) = 4 Then
                        If IsNumeric(strAux) Then
                            .Item("anofab") = Val(strAux)
                        End If
                    End If
                    strAux = ultimo_bloco(staux)
                    If Len(strAux) = 4 Then
                        If IsNumeric(strAux) Then
                            .Item("anomod") = Val(strAux)
                        End If
                    End If
                End If

                ' The new-vehicle flag is read from the line after "Cor :", not from the "Cor :"
                ' line itself; zerovf is set only when that line starts with "Zero".
                lngaux = verifica_linha_texto(TextBox1, "Cor :")
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux + 1))
                    If Mid(staux, 1, 4) = "Zero" Then
                        .Item("zerovf") = True
                    End If
                End If

                lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Código Veículo - FIPE :", "Codigo Veiculo - FIPE :"))
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, IIf(blsemacento, "Código Veículo - FIPE :", "Codigo Veiculo - FIPE :")))
                    ' An eight-character code loses its seventh character before the numeric
                    ' check. For example, "123456-7" becomes "1234567", which is stored as
                    ' 1234567.
                    If Len(staux) = 8 Then
                        staux = Mid(staux, 1, 6) & Mid(staux, 8, 1)
                        If IsNumeric(staux) Then
                            .Item("codigofipe") = Val(staux)
                        End If
                    End If
                End If

                ' The door count comes from the insurance description, not the proposal text. "4P
                ' / 5P" is tested first, so it wins if both appear; with neither, portas stays
                ' unset.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "4P / 5P") = True Then
                    .Item("portas") = 4
                ElseIf verificar_texto_existe_string(stImporta.descricaoseguro, "2P / 3P") = True Then
                    .Item("portas") = 2
                End If

                lngaux = verifica_linha_texto(TextBox1, "Chassis :")
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, "Chassis :"))


                    ' The chassis is the first block and is kept only when it is exactly 17
                    ' characters long.
                    strAux = bloco_da_linha(staux, 1)
                    If Len(strAux) = 17 Then
                        .Item("chassi") = my_trim(strAux)
                    End If


                    ' The plate is the last block of the same line. It must be seven characters
                    ' and not one of the two placeholder values, and it is stored with a hyphen
                    ' after the third character, so "ABC1234" becomes "ABC-1234".
                    strAux = ultimo_bloco(staux)
                    If Len(strAux) = 7 Then
                        If strAux <> "AAVISAR" And strAux <> "AVI0000" Then
                            .Item("placa") = Mid(strAux, 1, 3) & "-" & Mid(strAux, 4, 4)
                        End If
                    End If
                End If


                .Item("renavam") = ""

                ' A description containing "FLEX" sets fuel code 8 without reading the fuel line.
                ' Otherwise only the three names below are mapped, and any other fuel leaves
                ' combustivel unset.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") = True Then
                    .Item("combustivel") = 8
                Else
                    lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Combustível :", "Combustivel :"))
                    If lngaux <> 0 Then
                        staux = my_trim(conteudo_linha(TextBox1, lngaux))
                        staux = my_trim(conteudo_linha_apostexto(staux, IIf(blsemacento, "Combustível :", "Combustivel :")))
                        staux = bloco_da_linha(staux, 1)
                        Select Case staux
                            Case "ÁLCOOL", "ALCOOL"
                                .Item("combustivel") = 1
                            Case "GASOLINA"
                                .Item("combustivel") = 2
                            Case "DIESEL"
                                .Item("combustivel") = 3
                        End Select
                    End If
                End If

                ' The line is found by the full bonus label, but the value is cut after "CLASSE".
                ' A numeric class above 10 is capped, so 12 is stored as 10.
                lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "Classe de Bônus :", "Classe de Bonus :"))
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, "CLASSE"))
                    If IsNumeric(staux) Then
                        If Val(staux) > 10 Then
                            .Item("bonus") = 10
                        Else
                            .Item("bonus") = Val(staux)
                        End If
                    End If
                End If

                ' These defaults stay in place whenever the deductible section or its value is not
                ' found.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                ' Tries the heading as written, then a form split by a space inside the word.
                lngaux = verifica_linha_texto(TextBox1, "FRANQUIA")
                If lngaux = 0 Then
                    lngaux = verifica_linha_texto(TextBox1, "FRA NQUIA")
                End If
                If lngaux <> 0 Then
                    ' The second "Tabela FIPE" line after the deductible heading is used. The
                    ' search restarts at the line after the first match, so with only one
                    ' occurrence lngaux becomes 0 and the deductible is skipped.
                    lngaux = verifica_linha_texto_apartirdalinha(TextBox1, "Tabela FIPE", lngaux)
                    If lngaux <> 0 Then
                        lngaux = verifica_linha_texto_apartirdalinha(TextBox1, "Tabela FIPE", lngaux + 1)
                    End If

                    If lngaux <> 0 Then

                        staux = my_trim(conteudo_linha(TextBox1, lngaux))
                        staux = my_trim(conteudo_linha_apostexto(staux, "Tabela FIPE"))
                        dblaux = bloco_da_linha(staux, 1)

                        ' When nothing follows "Tabela FIPE" on that line, the type is taken from
                        ' the next line. staux is replaced with that line as well, so the value
                        ' blocks read later come from it.
                        If my_trim(dblaux) = "" Then
                            staux = my_trim(conteudo_linha(TextBox1, lngaux + 1))
                            dblaux = bloco_da_linha(staux, 1)
                        End If


                        ' NORMAL
                        ' REDUZ.25%
                        ' REDUZ.50%
                        ' REDUZ.75%
                        ' 25%
                        ' 50%
                        ' 75%


                        intvoa = 1
                        ' Named types ("NORMAL", "REDUZ.xx%") have their value on the same line,
                        ' so intvoa is 1. Bare percentages use intvoa 2, where the value follows
                        ' an "OBRI" marker over the next lines. An unknown type keeps tipofranquia
                        ' 1 and path 1.
                        Select Case dblaux
                            Case "NORMAL"
                                .Item("tipofranquia") = 1
                                intvoa = 1
                            Case "REDUZ.25%"
                                .Item("tipofranquia") = 2
                                intvoa = 1
                            Case "REDUZ.50%"
                                .Item("tipofranquia") = 3
                                intvoa = 1
                            Case "REDUZ.75%"
                                .Item("tipofranquia") = 4
                                intvoa = 1
                            Case "25%"
                                .Item("tipofranquia") = 2
                                intvoa = 2
                            Case "50%"
                                .Item("tipofranquia") = 3
                                intvoa = 2
                            Case "75%"
                                .Item("tipofranquia") = 4
                                intvoa = 2
                        End Select


                        ' The value is block 2, or block 3 when block 2 is "R$". For example,
                        ' "NORMAL R$ 1.500,00" gives "1.500,00". The string is assigned directly
                        ' and the column converts it.
                        If intvoa = 1 Then
                            dblaux = bloco_da_linha(staux, 2)
                            If dblaux = "R$" Then
                                dblaux = bloco_da_linha(staux, 3)
                            End If
                            If my_trim(dblaux) <> "" Then
                                If IsNumeric(dblaux) Then
                                    .Item("vlfranquia") = dblaux
                                End If
                            End If
                        Else
                            ' The current line and the next three lines are joined with spaces, so
                            ' a value that wraps across lines can be found after "OBRI".
                            dblaux = my_trim(conteudo_linha(TextBox1, lngaux + 1))
                            staux = staux & " " & dblaux
                            dblaux = my_trim(conteudo_linha(TextBox1, lngaux + 2))
                            staux = staux & " " & dblaux
                            dblaux = my_trim(conteudo_linha(TextBox1, lngaux + 3))
                            staux = staux & " " & dblaux

                            ' Takes the text before "OBRI" and then the text after that prefix,
                            ' which leaves the joined string starting at "OBRI" when the marker is
                            ' present.
                            strAux = conteudo_linha_antestexto(staux, "OBRI", False)
                            strAux = my_trim(strAux)
                            staux = conteudo_linha_apostexto(staux, strAux)
                            staux = my_trim(staux)
                            ' Nothing is stored unless the trimmed text starts with "OBRI".
                            If Mid(my_trim(staux), 1, 4) = "OBRI" Then
                                ' After "OBRI", block 2 being "R$" means the amount is block 3 of
                                ' the joined text.
                                dblaux = bloco_da_linha(staux, 2)
                                If dblaux = "R$" Then
                                    dblaux = bloco_da_linha(staux, 3)
                                    If IsNumeric(dblaux) Then
                                        .Item("vlfranquia") = dblaux
                                    End If
                                Else
                                    ' Otherwise the amount is looked for on the line two below
                                    ' "Tabela FIPE": its first block, or its second block when the
                                    ' first is "R$".
                                    staux = my_trim(conteudo_linha(TextBox1, lngaux + 2))
                                    dblaux = bloco_da_linha(staux, 1)
                                    If dblaux = "R$" Then
                                        dblaux = bloco_da_linha(staux, 2)
                                    End If
                                    If IsNumeric(dblaux) Then
                                        .Item("vlfranquia") = dblaux
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Fixed values for fields this layout does not supply; rastreador is always set to
                ' Rastreador.NaoFez.
                .Item("kitgas") = 1
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = Rastreador.NaoFez


            End With

            ' The cover section is looked for in accented or unaccented form, with a spaced-out
            ' variant as a fallback. Its line number only gates the search below.
            lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "INDENIZAÇÃO INTEGRAL", "INDENIZACAO INTEGRAL"))
            If lngaux = 0 Then
                lngaux = verifica_linha_texto(TextBox1, IIf(blsemacento, "INDENIZA ÇÃ O INTEGRA L", "INDENIZA CA O INTEGRA L"))
            End If
            If lngaux <> 0 Then
                ' "ROUBO,INC):" is searched from the top of the text, not from the section line.
                ' Its value is taken from the same line, or from the next line when nothing
                ' follows the label.
                lngaux = verifica_linha_texto(TextBox1, "ROUBO,INC):")
                If lngaux <> 0 Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux))
                    staux = my_trim(conteudo_linha_apostexto(staux, "ROUBO,INC):"))
                    If staux <> "" Then
                        staux = bloco_da_linha(staux, 1)
                    Else
                        staux = my_trim(conteudo_linha(TextBox1, lngaux + 1))
                        staux = bloco_da_linha(staux, 1)
                    End If
                    ' Only a value containing "%" is used. conteudo_linha_enquanto_cadeia runs it
                    ' against digits, dot and comma, and the result must be numeric to add cover
                    ' row 1.
                    If verificar_texto_existe_string(staux, "%") Then
                        staux = conteudo_linha_enquanto_cadeia(staux, "0123456789.,")
                        staux = my_trim(staux)
                        If IsNumeric(staux) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            ' Each cover row is filled through Rows.Count - 1, the index of the
                            ' row just added.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 1
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = staux
                        End If
                    End If
                End If
            End If


            ' Material damage to third parties, tried as written and then in a spaced-out form.
            ' The amount comes after "TERCEIROS:".
            lngaux = verifica_linha_texto(TextBox1, "DANOS MATERIAIS A TERCEIROS:")
            If lngaux = 0 Then
                lngaux = verifica_linha_texto(TextBox1, "DA NOS MA TERIA IS A TERCEIROS:")
            End If
            If lngaux <> 0 Then
                staux = my_trim(conteudo_linha(TextBox1, lngaux))
                staux = my_trim(conteudo_linha_apostexto(staux, "TERCEIROS:"))
                ' When "R$" appears, the amount is taken as block 2, assuming "R$" is the first
                ' block. Otherwise block 1 is used.
                If verificar_texto_existe_string(staux, "R$") Then
                    staux = bloco_da_linha(staux, 2)
                Else
                    staux = bloco_da_linha(staux, 1)
                End If
                ' Empty or "0,00" amounts create no row, so zero-value covers are left out. A
                ' numeric amount becomes cover row 5.
                If staux <> "" And staux <> "0,00" Then
                    If IsNumeric(staux) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = staux
                    End If
                End If
            End If

            ' Bodily injury to third parties uses the same parsing as material damage, with
            ' "TERCEIROS:" as the cut point, and is stored as cover row 6.
            lngaux = verifica_linha_texto(TextBox1, "DANOS CORPORAIS A TERCEIROS:")
            If lngaux = 0 Then
                lngaux = verifica_linha_texto(TextBox1, "DA NOS CORPORA IS A TERCEIROS:")
            End If
            If lngaux <> 0 Then
                staux = my_trim(conteudo_linha(TextBox1, lngaux))
                staux = my_trim(conteudo_linha_apostexto(staux, "TERCEIROS:"))
                If verificar_texto_existe_string(staux, "R$") Then
                    staux = bloco_da_linha(staux, 2)
                Else
                    staux = bloco_da_linha(staux, 1)
                End If
                If staux <> "" And staux <> "0,00" Then
                    If IsNumeric(staux) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = staux
                    End If
                End If
            End If

            ' Moral damages use only one label form. The amount comes after "MORAIS:" and is
            ' stored as cover row 10, skipping empty and "0,00" values.
            lngaux = verifica_linha_texto(TextBox1, "DANOS MORAIS:")
            If lngaux <> 0 Then
                staux = my_trim(conteudo_linha(TextBox1, lngaux))
                staux = my_trim(conteudo_linha_apostexto(staux, "MORAIS:"))
                If verificar_texto_existe_string(staux, "R$") Then
                    staux = bloco_da_linha(staux, 2)
                Else
                    staux = bloco_da_linha(staux, 1)
                End If
                If staux <> "" And staux <> "0,00" Then
                    If IsNumeric(staux) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = staux
                    End If
                End If
            End If


            lngaux = verifica_linha_texto(TextBox1, "PASSAGEIRO:")
            If lngaux <> 0 Then
                staux = my_trim(conteudo_linha(TextBox1, lngaux))
                staux = my_trim(conteudo_linha_apostexto(staux, "PASSAGEIRO:"))
                ' When nothing follows "PASSAGEIRO:" on its line, the amount is taken from the
                ' next line.
                If staux = "" Then
                    staux = my_trim(conteudo_linha(TextBox1, lngaux + 1))
                End If
                If verificar_texto_existe_string(staux, "R$") Then
                    staux = bloco_da_linha(staux, 2)
                Else
                    staux = bloco_da_linha(staux, 1)
                End If
                If staux <> "" And staux <> "0,00" Then
                    If IsNumeric(staux) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        ' One passenger amount creates two cover rows, 7 and 8, that carry the
                        ' same value.
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = staux

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = staux

                    End If
                End If
            End If


            ' Reached only if no exception occurred anywhere above. Both the confirmation flag and
            ' the True result depend on it.
            stImporta.confirma = True
            carregar_proposta_05321 = True

        Catch ex As Exception
            ' Any exception, for example a column rejecting a stored string, returns False and
            ' leaves stImporta.confirma untouched. Rows already added to seguro or coberturas
            ' before the failure stay in the dataset.
            carregar_proposta_05321 = False
        End Try
    End Function

End Class
