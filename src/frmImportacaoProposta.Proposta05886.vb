' Reads one vehicle insurance proposal from the lines of TextBox1 and loads it into the in-memory
' dataset. A single row of dsImportaMemoria.seguro receives the policy and vehicle fields, and
' dsImportaMemoria.coberturas receives one row per coverage amount found. Each field is found by
' searching for a fixed label and then reading a line a fixed distance above or below it, so the
' layout of the pasted text decides what is read. A missing label leaves its field at the default
' set here, or leaves it untouched. The coverage section picks one of two offset schemes through a
' layout test, and a completed run sets stImporta.confirma and returns True.
Partial Public Class frmImportacaoProposta
    Inherits Form

    ''' <summary>
    ''' Returns True once every section has been written, or False when any step throws. On failure,
    ''' rows already added to dsImportaMemoria stay where they are, because the Catch only sets the
    ''' return value, and stImporta.confirma is not set by this method.
    ''' </summary>
    Function carregar_proposta_05886() As Boolean

        Try

            Dim texto As String
            Dim codigofipe As String
            Dim numero_apolice As String
            Dim Linha_renovacao As Integer
            Dim Linha_apolice As Integer
            Dim Linha_franquia As Integer
            Dim Linha_base As Integer


            ' A row is added, but every later write goes to Rows(0), so the seguro table is
            ' expected to be empty when this runs; if it already held a row, that first row would
            ' be filled and the new one would keep its defaults.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)

                ' 1 is the default proposal type; it changes to 2 or 3 only inside the start-date
                ' block below, so a text without the "DO DIA" label keeps type 1.
                .Item("tipoproposta") = 1

                Dim yy As Integer = 0

                ' Here and below, a line index of zero is treated as not found, since each If
                ' tests the returned integer directly and any nonzero value counts as True.
                Dim Linha_iniciovig = verifica_linha_texto(TextBox1, "DO DIA")
                If Linha_iniciovig <> 0 Then

                    ' yy keeps the original label line so the renewal and endorsement searches
                    ' below can start one line before it, even after Linha_iniciovig has been
                    ' moved past repeated labels.
                    yy = Linha_iniciovig

                    ' First attempt: keep only digits and slashes from the label line itself, so a
                    ' line carrying both the label and the date yields just the date; if that
                    ' parses, the end date is taken the same way from the next line.
                    texto = conteudo_linha_caracteres_validos(TextBox1, Linha_iniciovig, "0123456789/")

                    If IsDate(texto) Then

                        .Item("dtiniciovig") = CDate(texto)

                        texto = conteudo_linha_caracteres_validos(TextBox1, Linha_iniciovig + 1, "0123456789/")

                        If IsDate(texto) Then
                            .Item("dtfinalvig") = CDate(texto)
                        End If

                    Else

                        ' Second attempt, for layouts where the label stands alone: up to two
                        ' lines reading exactly "DO DIA" are skipped, then the next line is taken
                        ' as the start date and the one after it as the end date, each stored only
                        ' if IsDate accepts it.
                        texto = my_trim(conteudo_linha(TextBox1, Linha_iniciovig))

                        If texto = "DO DIA" Then
                            Linha_iniciovig = Linha_iniciovig + 1
                            texto = my_trim(conteudo_linha(TextBox1, Linha_iniciovig))

                            If texto = "DO DIA" Then
                                Linha_iniciovig = Linha_iniciovig + 1
                                texto = my_trim(conteudo_linha(TextBox1, Linha_iniciovig))
                            End If
                        End If

                        If IsDate(texto) Then
                            .Item("dtiniciovig") = CDate(texto)

                            Linha_iniciovig = Linha_iniciovig + 1
                            texto = my_trim(conteudo_linha(TextBox1, Linha_iniciovig))
                            If IsDate(texto) Then
                                .Item("dtfinalvig") = CDate(texto)
                            End If
                        End If

                    End If

                    ' "Renova" found from the line before the label gives type 2; failing that,
                    ' "Endossa" gives 3. Only when neither is found does the operation-type label
                    ' decide: it looks two lines above for an endorsement phrase, then at the
                    ' label line for SUBSTITUIÇÃO (3) or RENOVA (2). If nothing matches, the type
                    ' stays 1.
                    Linha_renovacao = verificar_texto_existe(TextBox1, "Renova", yy - 1)
                    If Linha_renovacao Then
                        .Item("tipoproposta") = 2
                    Else
                        Linha_renovacao = verificar_texto_existe(TextBox1, "Endossa", yy - 1)
                        If Linha_renovacao Then
                            .Item("tipoproposta") = 3
                        Else

                            Linha_renovacao = verifica_linha_texto(TextBox1, "Tipo de Operação")
                            If Linha_renovacao Then
                                texto = my_trim(conteudo_linha(TextBox1, Linha_renovacao - 2))
                                If verificar_texto_existe_string(texto, "Endossa Apólice") Then
                                    .Item("tipoproposta") = 3
                                Else
                                    texto = my_trim(conteudo_linha(TextBox1, Linha_renovacao))
                                    If verificar_texto_existe_string(texto, "SUBSTITUIÇÃO") Then
                                        .Item("tipoproposta") = 3
                                    ElseIf verificar_texto_existe_string(texto, "RENOVA") Then
                                        .Item("tipoproposta") = 2
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' The proposal number is on its label's line: the text after the label passes
                ' through the filter for digits, spaces, slashes, dashes and dots. The renewal
                ' label is tried only when the first label is absent.
                Dim Linha_proposta As Integer = verifica_linha_texto(TextBox1, "Nº da Proposta na CIA")
                If Linha_proposta Then
                    texto = my_trim(conteudo_linha(TextBox1, Linha_proposta))
                    texto = my_trim(conteudo_linha_apostexto(texto, "na CIA"))
                    texto = my_trim(conteudo_linha_enquanto_cadeia(texto, "0123456789 /-."))
                    ' A value longer than 25 characters is dropped rather than cut, so nproposta
                    ' stays unset.
                    If Len(texto) <= 25 Then
                        .Item("nproposta") = texto
                    End If
                Else
                    Linha_proposta = verifica_linha_texto(TextBox1, "Nº da Proposta de Renovação")
                    If Linha_proposta Then
                        texto = my_trim(conteudo_linha(TextBox1, Linha_proposta))
                        texto = my_trim(conteudo_linha_apostexto(texto, "Renovação"))
                        texto = my_trim(conteudo_linha_enquanto_cadeia(texto, "0123456789 /-."))
                        If Len(texto) <= 25 Then
                            .Item("nproposta") = texto
                        End If
                    End If
                End If

                ' Both fields are cleared first, so they hold an empty string even when no policy
                ' label is found.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                ' Types other than 3 read the policy number whole from the text after the plain
                ' label; type 3 uses the label that also mentions the endorsement, and splits its
                ' value in two.
                If .Item("tipoproposta") <> 3 Then

                    Linha_apolice = verifica_linha_texto(TextBox1, "Sob a sucursal/apólice nº")
                    If Linha_apolice Then

                        texto = conteudo_linha_apostexto(TextBox1.Lines(Linha_apolice), "Sob a sucursal/apólice nº")
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 /-.")
                        texto = my_trim(texto)
                        .Item("napolice") = texto
                    End If


                Else

                    Linha_apolice = verifica_linha_texto(TextBox1, "Sob a sucursal/apólice/endosso nº")
                    If Linha_apolice Then

                        texto = conteudo_linha_apostexto(TextBox1.Lines(Linha_apolice), "Sob a sucursal/apólice/endosso nº")
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890 /-.")
                        texto = my_trim(texto)

                        ' The value is split on dots. The first digit run, a dot and the next
                        ' digit run form napolice, and whatever follows that and one more dot
                        ' becomes nendosso; for a value shaped like 123.4567.89 this gives
                        ' napolice 123.4567 and nendosso 89.
                        numero_apolice = conteudo_linha_enquanto_cadeia(texto, "0123456789")
                        numero_apolice = numero_apolice + "."

                        Dim segundo_grupo As String = conteudo_linha_apostexto(texto, numero_apolice)
                        segundo_grupo = conteudo_linha_enquanto_cadeia(segundo_grupo, "0123456789")
                        numero_apolice = numero_apolice + segundo_grupo

                        Dim numero_endosso As String = conteudo_linha_apostexto(texto, numero_apolice + ".")
                        .Item("napolice") = numero_apolice
                        .Item("nendosso") = numero_endosso

                    End If

                End If

                ' Only the first 23 characters of the line after the operation-type label are
                ' compared, exactly the length of "SUBSTITUIÇÃO DE VEÍCULO", so trailing text on
                ' that line does not block the match.
                Linha_renovacao = verifica_linha_texto(TextBox1, "Tipo de Operação")
                If Linha_renovacao Then

                    texto = conteudo_linha(TextBox1, Linha_renovacao + 1)
                    If Mid(texto, 1, 23) = "SUBSTITUIÇÃO DE VEÍCULO" Then
                        .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                    End If

                End If

                ' yy is reused here as a layout shift: 0 when the line right after the FIPE label
                ' is numeric, 1 otherwise. With yy = 0 the code line is two below the label and
                ' the years line three below; with yy = 1 both move up by one.
                Dim Linha_codigo = verifica_linha_texto(TextBox1, "Código FIPE Veículo")
                If IsNumeric(conteudo_linha(TextBox1, Linha_codigo + 1)) Then
                    yy = 0
                Else
                    yy = 1
                End If
                If Linha_codigo Then
                    texto = conteudo_linha(TextBox1, Linha_codigo + 3 - yy)
                    texto = my_trim(texto)
                    Dim bloco1 As String = ""
                    Dim bloco2 As String = ""
                    Dim bloco3 As String = ""
                    Dim anos As String = ""
                    Dim pags As String = ""
                    Dim zero As String = ""

                    ' Blocks are sorted by length, and a later block overrides an earlier one of
                    ' the same kind. Longer than 3 is the years block, up to 2 is the passenger
                    ' count, and "0KM" (3 characters, so neither of those) marks a new vehicle. A
                    ' line of 15 or more characters is split into three blocks, a shorter one into
                    ' two, so "0KM" is only looked for in the longer form.
                    If Len(texto) >= 15 Then
                        bloco1 = my_trim(bloco_da_linha(texto, 1))
                        bloco2 = my_trim(bloco_da_linha(texto, 2))
                        bloco3 = my_trim(bloco_da_linha(texto, 3))

                        If Len(bloco1) > 3 Then
                            anos = bloco1
                        End If
                        If Len(bloco2) > 3 Then
                            anos = bloco2
                        End If
                        If Len(bloco3) > 3 Then
                            anos = bloco3
                        End If

                        If Len(bloco1) <= 2 Then
                            pags = bloco1
                        End If
                        If Len(bloco2) <= 2 Then
                            pags = bloco2
                        End If
                        If Len(bloco3) <= 2 Then
                            pags = bloco3
                        End If

                        If my_trim(bloco1) = "0KM" Then
                            zero = bloco1
                        End If
                        If my_trim(bloco2) = "0KM" Then
                            zero = bloco2
                        End If
                        If my_trim(bloco3) = "0KM" Then
                            zero = bloco3
                        End If
                    Else

                        bloco1 = my_trim(bloco_da_linha(texto, 1))
                        bloco2 = my_trim(bloco_da_linha(texto, 2))

                        If Len(bloco1) > 3 Then
                            anos = bloco1
                        End If
                        If Len(bloco2) > 3 Then
                            anos = bloco2
                        End If

                        If Len(bloco1) <= 2 Then
                            pags = bloco1
                        End If
                        If Len(bloco2) <= 2 Then
                            pags = bloco2
                        End If


                    End If

                    ' The years block is read as two four-character groups at positions 1 and 6,
                    ' skipping the separator at 5, so for a block NNNN/MMMM anofab gets NNNN and
                    ' anomod MMMM; an empty block gives 0 for both through Val.
                    .Item("anofab") = Val(Mid(anos, 1, 4))
                    .Item("anomod") = Val(Mid(anos, 6, 4))
                    ' An empty or non-numeric passenger block leaves the field unwritten, and
                    ' zerovf is only ever set to True here, never to False.
                    If IsNumeric(pags) Then
                        .Item("passageiros") = Val(pags)
                    End If
                    If my_trim(zero) <> "" Then
                        .Item("zerovf") = True
                    End If

                    ' The code line is one above the years line. The code is the first token after
                    ' the first space, stored as a number through Val.
                    texto = conteudo_linha(TextBox1, Linha_codigo + 2 - yy)
                    codigofipe = conteudo_linha_apostexto(texto, " ")
                    codigofipe = my_trim(codigofipe)
                    codigofipe = conteudo_linha_antestexto(codigofipe, " ", True)
                    .Item("codigofipe") = Val(codigofipe)

                    ' A code of "0" is searched with a space on each side, since a bare "0" would
                    ' match the first zero anywhere in the line. Any other code is searched as it
                    ' stands, and the description is the text after it.
                    If my_trim(codigofipe) = "0" Then
                        .Item("descr") = conteudo_linha_apostexto(texto, " " + codigofipe + " ")
                    Else
                        .Item("descr") = conteudo_linha_apostexto(texto, codigofipe)
                    End If

                End If

                Linha_base = verifica_linha_texto(TextBox1, "Portas")
                If Linha_base Then
                    texto = conteudo_linha(TextBox1, Linha_base + 1)

                    If IsNumeric(texto) Then
                        .Item("portas") = Val(texto)
                    Else

                        texto = conteudo_linha(TextBox1, Linha_base + 20)
                        texto = ultimo_bloco(texto)
                        If IsNumeric(texto) Then
                            .Item("portas") = Val(texto)
                        End If

                    End If

                End If

                Linha_base = verifica_linha_texto(TextBox1, "Licença")
                If Linha_base Then

                    texto = conteudo_linha(TextBox1, Linha_base + 1)
                    texto = my_trim(texto)
                    ' A line starting with "*" is skipped. Otherwise its first block is the plate
                    ' when it has exactly 7 characters and its last four are numeric, and it is
                    ' stored with a dash after the third character, so ABC1234 becomes ABC-1234.
                    If Mid(texto, 1, 1) <> "*" Then
                        texto = bloco_da_linha(texto, 1)
                        If Len(texto) = 7 AndAlso IsNumeric(Mid(texto, 4, 4)) Then
                            .Item("placa") = Mid(texto, 1, 3) + "-" + Mid(texto, 4, 4)
                        End If
                    End If

                End If

                ' The whole trimmed line after the label is stored with no format check.
                Linha_base = verifica_linha_texto(TextBox1, "Chassi")
                If Linha_base Then
                    texto = conteudo_linha(TextBox1, Linha_base + 1)
                    .Item("chassi") = my_trim(texto)
                End If

                ' The line after "Licença" is read again, this time for renavam. When it holds a
                ' second block, the last block is kept only if it is 8 to 20 characters long. With
                ' a single block, the candidate moves to the lines after "Franquia:".
                Linha_base = verifica_linha_texto(TextBox1, "Licença")
                If Linha_base Then

                    texto = conteudo_linha(TextBox1, Linha_base + 1)
                    texto = my_trim(texto)
                    If bloco_da_linha(texto, 2) <> "" Then
                        texto = ultimo_bloco(texto)
                        If Len(texto) >= 8 And Len(texto) <= 20 Then
                            .Item("renavam") = Val(texto)
                        End If
                    Else
                        Linha_base = verifica_linha_texto(TextBox1, "Franquia:")
                        If Linha_base Then

                            texto = my_trim(conteudo_linha(TextBox1, Linha_base + 1))
                            Dim linha_seguinte As String = my_trim(conteudo_linha(TextBox1, Linha_base + 2))
                            ' Both following lines must be numeric, and the first must be 8 to 20
                            ' characters with no dot or comma, so an amount written with
                            ' separators is not taken as the number.
                            If IsNumeric(texto) And IsNumeric(linha_seguinte) Then
                                If Len(texto) >= 8 And Len(texto) <= 20 Then
                                    If Not (verificar_texto_existe_string(texto, ".") Or verificar_texto_existe_string(texto, ",")) Then
                                        .Item("renavam") = Val(texto)
                                    End If
                                End If
                            Else
                                ' Here texto has passed neither the numeric nor the length test. Val
                                ' keeps only its leading number, which is 0 when there is none.
                                Linha_base = verifica_linha_texto(TextBox1, "Trânsito + Gentil")
                                If Linha_base = 0 Then
                                    .Item("renavam") = Val(texto)
                                End If
                            End If
                        End If
                    End If
                End If

                ' The line after "Renavam" is matched exactly and mapped to codes 1, 2, 3 and 8.
                ' For any other text the whole input is searched instead, with the combined label
                ' tried first so it takes precedence over the single fuels; if no fuel is found
                ' the field is left untouched.
                Linha_base = verifica_linha_texto(TextBox1, "Renavam")
                If Linha_base Then
                    texto = conteudo_linha(TextBox1, Linha_base + 1)
                    texto = my_trim(texto)
                    Select Case texto
                        Case "Álcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina/Álcool"
                            .Item("combustivel") = 8
                        Case Else
                            If verifica_linha_texto(TextBox1, "Gasolina/Álcool") Then
                                .Item("combustivel") = 8
                            ElseIf verifica_linha_texto(TextBox1, "Gasolina") Then
                                .Item("combustivel") = 2
                            ElseIf verifica_linha_texto(TextBox1, "Álcool") Then
                                .Item("combustivel") = 1
                            ElseIf verifica_linha_texto(TextBox1, "Diesel") Then
                                .Item("combustivel") = 3
                            End If

                    End Select
                End If

                ' The bonus class is the number after "Classe" two lines above "Bônus Único"; Val
                ' keeps its leading digits and yields 0 when none follow.
                Linha_base = verifica_linha_texto(TextBox1, "Bônus Único")
                If Linha_base Then
                    texto = conteudo_linha(TextBox1, Linha_base - 2)
                    texto = conteudo_linha_apostexto(texto, "Classe")
                    .Item("bonus") = Val(texto)
                End If

                ' Deductible type defaults to 1, and only the first digit found on the "Franquia:"
                ' line changes it. 1 and 3 keep their value, 2 maps to 8, 4 maps to 2, and 5 to 8
                ' each drop by one. A 0, a 9 or no digit at all leaves 1.
                .Item("tipofranquia") = 1

                Linha_franquia = verifica_linha_texto(TextBox1, "Franquia:")
                If Linha_franquia Then
                    texto = conteudo_linha(TextBox1, Linha_franquia)
                    texto = conteudo_linha_numero(texto)
                    texto = Mid(texto, 1, 1)
                    If my_trim(texto) <> "" Then
                        If IsNumeric(texto) Then
                            Select Case texto
                                Case "1" : .Item("tipofranquia") = 1
                                Case "2" : .Item("tipofranquia") = 8
                                Case "3" : .Item("tipofranquia") = 3
                                Case "4" : .Item("tipofranquia") = 2
                                Case "5" : .Item("tipofranquia") = 4
                                Case "6" : .Item("tipofranquia") = 5
                                Case "7" : .Item("tipofranquia") = 6
                                Case "8" : .Item("tipofranquia") = 7
                            End Select
                        End If
                    End If
                End If

                ' vlfranquia starts at 0 and is replaced only by a value that passes IsNumeric.
                .Item("vlfranquia") = 0

                ' Cobertura do Veículo Franquia

                Linha_base = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")
                If Linha_base Then

                    ' The amount line is 5 lines above the coverage label for type 3 and 3 lines
                    ' above for other types. It is used when it has at least two blocks and its
                    ' last block is numeric; the reverse filter for digits, dots and commas is
                    ' then applied twice.
                    If .Item("tipoproposta") = 3 Then
                        texto = conteudo_linha(TextBox1, Linha_base - 5)
                    Else
                        texto = conteudo_linha(TextBox1, Linha_base - 3)
                    End If
                    If (bloco_da_linha(texto, 2) <> "") And IsNumeric(ultimo_bloco(texto)) Then
                        texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789.,")
                        texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789.,")
                        If my_trim(texto) <> "" Then
                            If IsNumeric(texto) Then
                                .Item("vlfranquia") = texto
                            End If
                        End If
                    Else
                        Linha_base = verifica_linha_texto(TextBox1, "Kit Gás")
                        If Linha_base Then
                            texto = conteudo_linha(TextBox1, Linha_base - 3)
                            If bloco_da_linha(texto, 3) <> "" Then
                                texto = ultimo_bloco(texto)
                            Else
                                texto = conteudo_linha(TextBox1, Linha_base - 4)
                                If bloco_da_linha(texto, 3) <> "" Then
                                    texto = ultimo_bloco(texto)
                                Else
                                    texto = conteudo_linha(TextBox1, Linha_base - 5)
                                    If bloco_da_linha(texto, 3) <> "" Then
                                        texto = ultimo_bloco(texto)
                                    Else
                                        texto = conteudo_linha(TextBox1, Linha_base - 6)
                                        If bloco_da_linha(texto, 3) <> "" Then
                                            texto = ultimo_bloco(texto)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        If my_trim(texto) <> "" Then
                            If IsNumeric(texto) Then
                                .Item("vlfranquia") = texto
                            End If
                        End If
                    End If
                End If

                ' The three kit phrases are tested in order and the first one found sets 1, 2 or
                ' 3; when none is present kitgas is not written.
                Linha_base = verifica_linha_texto(TextBox1, "Veículo sem Kit gás")
                If Linha_base Then
                    .Item("kitgas") = 1
                Else
                    Linha_base = verifica_linha_texto(TextBox1, "Veículo com Kit gás e com a contratação da cobertura")
                    If Linha_base Then
                        .Item("kitgas") = 2
                    Else
                        Linha_base = verifica_linha_texto(TextBox1, "Veículo com Kit gás sem a contratação da cobertura")
                        If Linha_base Then .Item("kitgas") = 3
                    End If
                End If

                ' Usage is the line just above "CLÁUSULAS", upper-cased. Any line starting with
                ' PARTICULAR is cut to that word so trailing text is dropped; any other value is
                ' stored whole.
                .Item("tipouso") = ""

                Linha_base = verifica_linha_texto(TextBox1, "CLÁUSULAS")
                If Linha_base Then
                    texto = conteudo_linha(TextBox1, Linha_base - 1)
                    texto = UCase(texto)

                    If Mid(texto, 1, 10) = "PARTICULAR" Then
                        texto = "PARTICULAR"
                    End If

                    .Item("tipouso") = texto

                End If

                ' The armour flag stays False unless "Blindado" appears anywhere in the text, and
                ' rastreador is always set to the same constant here.
                .Item("blindadovf") = False

                Linha_base = verifica_linha_texto(TextBox1, "Blindado")
                If Linha_base Then .Item("blindadovf") = True

                .Item("rastreador") = Rastreador.NaoFez


            End With

            Dim id_importacao As Integer

            ' The coverage kind comes from two searches starting on the line after the coverage
            ' label: Colisão with Determinado gives 2, Colisão alone gives 1, Determinado alone
            ' gives 4, and neither gives 3. Without the label, id_importacao stays 0 and no row is
            ' added.
            Linha_base = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")

            If Linha_base Then

                'Em caso de indenização integral, a mesma, será de

                If (verificar_texto_existe(TextBox1, "Colisão", Linha_base + 1)) Then
                    '--------------------  Colisão

                    If verificar_texto_existe(TextBox1, "Determinado", Linha_base + 1) Then
                        '------------- Determinado
                        id_importacao = 2
                    Else
                        '----------------- Integral

                        id_importacao = 1

                    End If

                Else

                    If verificar_texto_existe(TextBox1, "Determinado", Linha_base + 1) Then
                        id_importacao = 4
                    Else
                        id_importacao = 3
                    End If

                End If

                ' Kinds 1 and 3 take the amount after the full-indemnity sentence; kinds 2 and 4
                ' take it after "Determinado ( R$". Either way a row is added only when the
                ' filtered amount is not empty, and the value is stored as text.
                If id_importacao = 1 Or id_importacao = 3 Then
                    'Integral
                    Linha_base = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")

                    If Linha_base Then
                        texto = conteudo_linha(TextBox1, Linha_base)
                        texto = conteudo_linha_apostexto(texto, "Em caso de indenização integral, a mesma, será de")
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" Then
                            ' Each coverage row is written through Rows.Count - 1, which is the
                            ' row just added, so nothing may add a row between the Add and the two
                            ' assignments.
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = id_importacao
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If

                    End If

                Else
                    'Determinado
                    Dim linha As Integer = verifica_linha_texto(TextBox1, "Determinado ( R$")

                    If linha Then
                        texto = conteudo_linha(TextBox1, linha)
                        texto = conteudo_linha_apostexto(texto, "Determinado ( R$")
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = id_importacao
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If
                    End If
                End If

            End If

            ' Coverages 5 to 8 use one of two offset schemes. When the layout test returns False,
            ' amounts are read at fixed distances above the coverage label; otherwise they are
            ' measured from an anchor found near "Kit Gás". In both schemes an empty amount or
            ' "0,00" adds no row.
            If Not verifica_proposta_nova_portoseguro_windows() Then

                '---------------  coberturas Porto Seguro  -----------------

                Linha_base = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")

                If Linha_base Then

                    ' For proposals other than type 3, the amounts for ids 5, 6, 7 and 8 are taken
                    ' from 7, 3, 6 and 4 lines above the label, in that order.
                    If dsImportaMemoria.seguro.Rows(0)("tipoproposta") <> 3 Then

                        texto = conteudo_linha(TextBox1, Linha_base - 7)
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" And texto <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If

                        texto = conteudo_linha(TextBox1, Linha_base - 3)
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" And texto <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If

                        texto = conteudo_linha(TextBox1, Linha_base - 6)
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" And texto <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If

                        texto = conteudo_linha(TextBox1, Linha_base - 4)
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" And texto <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If

                    Else
                        ' Exceção Renovação

                        texto = conteudo_linha(TextBox1, Linha_base - 9)
                        texto = my_trim(texto)
                        ' For type 3 the offsets are 9, 5, 8 and 6. A line starting with the
                        ' 10-character word "Inalterada" adds a row with valor -1 instead of an
                        ' amount, so that coverage is still recorded without a figure.
                        If Mid(texto, 1, 10) = "Inalterada" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                        Else
                            texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                            texto = my_trim(texto)
                            If texto <> "" And texto <> "0,00" Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                            End If
                        End If

                        texto = conteudo_linha(TextBox1, Linha_base - 5)
                        texto = my_trim(texto)
                        If Mid(texto, 1, 10) = "Inalterada" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                        Else
                            texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                            texto = my_trim(texto)

                            If texto <> "" And texto <> "0,00" Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                            End If
                        End If

                        texto = conteudo_linha(TextBox1, Linha_base - 8)
                        texto = my_trim(texto)
                        If Mid(texto, 1, 10) = "Inalterada" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                        Else
                            texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                            texto = my_trim(texto)
                            If texto <> "" And texto <> "0,00" Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                            End If
                        End If

                        texto = conteudo_linha(TextBox1, Linha_base - 6)
                        texto = my_trim(texto)
                        If Mid(texto, 1, 10) = "Inalterada" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                        Else
                            texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                            texto = my_trim(texto)
                            If texto <> "" And texto <> "0,00" Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                            End If
                        End If

                    End If

                End If

            Else

                '  PORTO SEGURO WINDOWS

                Linha_base = verifica_linha_texto(TextBox1, "Kit Gás")

                If Linha_base Then

                    texto = conteudo_linha(TextBox1, Linha_base - 3)

                    If bloco_da_linha(texto, 3) <> "" Then
                        Linha_base = Linha_base - 3
                    Else
                        texto = conteudo_linha(TextBox1, Linha_base - 4)

                        If bloco_da_linha(texto, 3) <> "" Then
                            Linha_base = Linha_base - 4
                        Else
                            texto = conteudo_linha(TextBox1, Linha_base - 5)

                            If bloco_da_linha(texto, 3) <> "" Then
                                Linha_base = Linha_base - 5
                            Else
                                texto = conteudo_linha(TextBox1, Linha_base - 6)

                                If bloco_da_linha(texto, 3) <> "" Then
                                    Linha_base = Linha_base - 6
                                End If
                            End If
                        End If
                    End If

                    ' As in the other scheme, a leading "Inalterada" stores -1, and otherwise the
                    ' filtered amount is stored unless it is empty or "0,00".
                    texto = conteudo_linha(TextBox1, Linha_base - 4)
                    texto = my_trim(texto)

                    If Mid(texto, 1, 10) = "Inalterada" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                    Else
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" And texto <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If
                    End If

                    texto = conteudo_linha(TextBox1, Linha_base)
                    texto = my_trim(texto)

                    If Mid(texto, 1, 10) = "Inalterada" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                    Else
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" And texto <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If
                    End If

                    texto = conteudo_linha(TextBox1, Linha_base - 3)
                    texto = my_trim(texto)

                    If Mid(texto, 1, 10) = "Inalterada" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                    Else
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" And texto <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If
                    End If

                    texto = conteudo_linha(TextBox1, Linha_base - 1)
                    texto = my_trim(texto)

                    If Mid(texto, 1, 10) = "Inalterada" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                    Else
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)

                        If texto <> "" And texto <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                        End If
                    End If

                End If
            End If


            '  DANOS MORAIS ````````````

            Linha_base = verifica_linha_texto(TextBox1, "DANOS MORAIS - COBERTURA ATÉ R$")

            ' The moral-damages amount follows its label on the same line and is stored as id 10
            ' under the same empty and "0,00" rule; this step runs in both layout schemes.
            If Linha_base Then
                texto = conteudo_linha(TextBox1, Linha_base)
                texto = conteudo_linha_apostexto(texto, "DANOS MORAIS - COBERTURA ATÉ R$")

                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                texto = my_trim(texto)

                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = texto
                End If

            End If

            ' confirma is set only here, after every section has finished without an exception.
            stImporta.confirma = True

            carregar_proposta_05886 = True

        Catch ex As Exception
            ' The exception itself is discarded, so the caller only sees False, with no detail
            ' about which step failed.
            carregar_proposta_05886 = False
        End Try

    End Function

End Class
