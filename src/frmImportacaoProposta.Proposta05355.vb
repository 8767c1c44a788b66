' Reads a proposal pasted as plain text into TextBox1 and fills the in-memory dataset
' dsImportaMemoria with one seguro row and zero or more coberturas rows. Each field is found by
' searching for a fixed label and then reading a line at a fixed offset above or below it, so the
' layout of the pasted text decides what gets read. The seguro fields are filled first in one With
' block. Coverage rows are then appended for the vehicle coverage, the complementary coverages and
' moral damages. On success it sets stImporta.confirma and returns True; any exception returns
' False and leaves whatever was already written in the dataset.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Public Function carregar_proposta_05355() As Boolean
        Dim linha_copia As String
        Dim data_copia As String
        Dim iLinha As Integer
        Dim iFor As Integer
        Dim bloco1 As String
        Dim bloco2 As String
        Dim bloco3 As String
        Dim anofab As String
        Dim passageiros As String
        Dim zerovf As String
        Try

            ' The new row is then addressed as Rows(0), so the seguro table is expected to be
            ' empty on entry; otherwise the first existing row receives the values and the added
            ' row stays blank.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                ' Starts as 1 and becomes 2 only when the line after "Tipo de Operação" begins
                ' with "RENOVA", as in "RENOVAÇÃO".
                .Item("tipoproposta") = 1 ' Nova

                ' Throughout this method a label lookup that returns 0 is treated as "label not
                ' found", and the field keeps its default or stays unset.
                iLinha = verifica_linha_texto(TextBox1, "Tipo de Operação")
                If iLinha <> 0 Then
                    linha_copia = my_trim(conteudo_linha(TextBox1, iLinha + 1)) ' DE SEGURO

                    If Mid(linha_copia, 1, 6) = "RENOVA" Then
                        .Item("tipoproposta") = 2
                    End If
                End If

                iLinha = verifica_linha_texto(TextBox1, "DO DIA")
                If iLinha <> 0 Then
                    ' Start and end of validity are read two and three lines below "DO DIA". Only
                    ' digits and slashes are kept, so surrounding words are stripped before IsDate
                    ' checks the rest. A value that does not parse leaves the column unset.
                    linha_copia = conteudo_linha_caracteres_validos(TextBox1, iLinha + 2, "0123456789/")
                    If IsDate(linha_copia) Then
                        .Item("dtiniciovig") = CDate(linha_copia)
                    End If
                    linha_copia = conteudo_linha_caracteres_validos(TextBox1, iLinha + 3, "0123456789/")
                    If IsDate(linha_copia) Then
                        .Item("dtfinalvig") = CDate(linha_copia)
                    End If
                End If

                iLinha = verifica_linha_texto(TextBox1, "Nº Proposta:")
                If iLinha <> 0 Then
                    linha_copia = my_trim(conteudo_linha(TextBox1, iLinha))
                    ' Keeps the text after the label and drops anything from "(" onward; a number
                    ' longer than 25 characters is not stored at all.
                    linha_copia = my_trim(conteudo_linha_apostexto(linha_copia, "Nº Proposta:"))

                    linha_copia = my_trim(conteudo_linha_antestexto(linha_copia, "(", True))
                    If Len(linha_copia) <= 25 Then
                        .Item("nproposta") = linha_copia
                    End If
                End If


                ' Policy and endorsement numbers are never read from this layout, so they are
                ' always blank.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                iLinha = verifica_linha_texto(TextBox1, "Código FIPE Veículo")
                ' If the line right after the FIPE label is numeric, iFor is 0; otherwise it is 1.
                ' That value shifts the vehicle lines up by one: the year line is read at +3 or
                ' +2, and the FIPE and description line at +2 or +1.
                If IsNumeric(conteudo_linha(TextBox1, iLinha + 1)) Then
                    iFor = 0
                Else
                    iFor = 1
                End If

                If iLinha <> 0 Then
                    linha_copia = conteudo_linha(TextBox1, iLinha + 3 - iFor)
                    linha_copia = my_trim(linha_copia)
                    bloco1 = ""
                    bloco2 = ""
                    bloco3 = ""
                    anofab = ""
                    passageiros = ""
                    zerovf = ""

                    ' Lines of 15 characters or more are split into three blocks, shorter ones
                    ' into two. Each block is classified by length: more than 3 characters is the
                    ' year pair, 2 or fewer is the passenger count, and "0KM" marks a new vehicle.
                    ' When several blocks match, the last one wins. Example: "2015/2016 5 0KM"
                    ' gives anofab "2015/2016", passageiros "5" and zerovf "0KM".
                    If Len(linha_copia) >= 15 Then
                        bloco1 = my_trim(bloco_da_linha(linha_copia, 1))
                        bloco2 = my_trim(bloco_da_linha(linha_copia, 2))
                        bloco3 = my_trim(bloco_da_linha(linha_copia, 3))

                        If Len(bloco1) > 3 Then anofab = bloco1
                        If Len(bloco2) > 3 Then anofab = bloco2
                        If Len(bloco3) > 3 Then anofab = bloco3

                        If Len(bloco1) <= 2 Then passageiros = bloco1
                        If Len(bloco2) <= 2 Then passageiros = bloco2
                        If Len(bloco3) <= 2 Then passageiros = bloco3

                        If my_trim(bloco1) = "0KM" Then zerovf = bloco1
                        If my_trim(bloco2) = "0KM" Then zerovf = bloco2
                        If my_trim(bloco3) = "0KM" Then zerovf = bloco3
                    Else
                        bloco1 = my_trim(bloco_da_linha(linha_copia, 1))
                        bloco2 = my_trim(bloco_da_linha(linha_copia, 2))

                        If Len(bloco1) > 3 Then anofab = bloco1
                        If Len(bloco2) > 3 Then anofab = bloco2

                        If Len(bloco1) <= 2 Then passageiros = bloco1
                        If Len(bloco2) <= 2 Then passageiros = bloco2
                    End If
                    ' Expects "YYYY/YYYY": from "2015/2016", characters 1-4 give 2015 and
                    ' characters 6-9 give 2016. When no block qualified, both become 0, because
                    ' Val of an empty string is 0.
                    .Item("anofab") = Val(Mid(anofab, 1, 4))
                    .Item("anomod") = Val(Mid(anofab, 6, 4))
                    ' Passengers are stored only when numeric, and zerovf is only ever set to True
                    ' here, never to False.
                    If IsNumeric(passageiros) Then .Item("passageiros") = Val(passageiros)

                    If my_trim(zerovf) <> "" Then .Item("zerovf") = True

                    ' The FIPE code is the first token after the first space on the line, and the
                    ' description is the text that follows that code. When the code is "0", the
                    ' search uses " 0 " with spaces, so a zero inside the leading text is not
                    ' matched instead.
                    linha_copia = conteudo_linha(TextBox1, iLinha + 2 - iFor)
                    data_copia = conteudo_linha_apostexto(linha_copia, " ")

                    data_copia = my_trim(data_copia)

                    data_copia = conteudo_linha_antestexto(data_copia, " ", True)

                    .Item("codigofipe") = Val(data_copia)
                    If my_trim(data_copia) = "0" Then
                        .Item("descr") = conteudo_linha_apostexto(linha_copia, " " & data_copia & " ")
                    Else
                        .Item("descr") = conteudo_linha_apostexto(linha_copia, data_copia)
                    End If

                End If


                iLinha = verifica_linha_texto(TextBox1, "Portas")
                If iLinha <> 0 Then
                    ' Val reads the leading digits of the line under "Portas" and gives 0 when
                    ' there are none.
                    linha_copia = conteudo_linha(TextBox1, iLinha + 1)

                    .Item("portas") = Val(linha_copia)

                End If

                .Item("placa") = ""
                iLinha = verifica_linha_texto(TextBox1, "Licença")
                If iLinha <> 0 Then
                    ' The plate is first taken from the text after "Licença" on the same line,
                    ' accepting exactly 7 characters whose last four are numeric; for example,
                    ' "ABC1234" becomes "ABC-1234".
                    linha_copia = my_trim(conteudo_linha(TextBox1, iLinha))
                    linha_copia = my_trim(conteudo_linha_apostexto(linha_copia, "Licença"))

                    If linha_copia <> "" AndAlso Len(linha_copia) = 7 Then
                        If IsNumeric(Mid(linha_copia, 4, 4)) Then
                            .Item("placa") = Mid(linha_copia, 1, 3) & "-" & Mid(linha_copia, 4, 4)
                        End If
                    End If
                    ' If the same-line attempt gave nothing, the next line is used instead: it is
                    ' cut to its first 7 characters and must have a numeric tail.
                    If .Item("placa") = "" Then
                        linha_copia = my_trim(conteudo_linha(TextBox1, iLinha + 1))

                        If Len(linha_copia) >= 7 AndAlso IsNumeric(Mid(linha_copia, 4, 4)) Then
                            linha_copia = Mid(linha_copia, 1, 7)
                            .Item("placa") = Mid(linha_copia, 1, 3) & "-" & Mid(linha_copia, 4, 4)
                        End If
                    End If
                End If

                iLinha = verifica_linha_texto(TextBox1, "Chassi Nº")
                If iLinha <> 0 Then
                    linha_copia = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                    ' When the third character is a space, a two-character prefix precedes the
                    ' chassis, and only the text after the first space is kept.
                    If Mid(linha_copia, 3, 1) = " " Then
                        linha_copia = my_trim(conteudo_linha_apostexto(linha_copia, " "))
                    End If
                    .Item("chassi") = my_trim(linha_copia)

                End If

                iLinha = verifica_linha_texto(TextBox1, "PRÊMIOS ANUAIS")
                If iLinha <> 0 Then
                    ' renavam is taken from the line below "PRÊMIOS ANUAIS", and only when that
                    ' whole trimmed line is numeric.
                    linha_copia = my_trim(conteudo_linha(TextBox1, iLinha + 1))
                    If IsNumeric(linha_copia) Then .Item("renavam") = Val(linha_copia)
                End If


                iLinha = verifica_linha_texto(TextBox1, "Renavam")
                If iLinha <> 0 Then
                    ' Fuel is read from the line below "Renavam". Only these four exact texts map
                    ' to codes 1, 2, 3 and 8; any other text leaves the column unset.
                    linha_copia = conteudo_linha(TextBox1, iLinha + 1)
                    linha_copia = my_trim(linha_copia)
                    Select Case linha_copia
                        Case "Álcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina/Álcool"
                            .Item("combustivel") = 8
                    End Select
                End If


                iLinha = verifica_linha_texto(TextBox1, "Bônus Único")
                If iLinha <> 0 Then
                    ' The bonus class is read two lines above "Bônus Único", from the text after
                    ' "Classe"; Val yields 0 when no number leads that text.
                    linha_copia = conteudo_linha(TextBox1, iLinha - 2)
                    linha_copia = conteudo_linha_apostexto(linha_copia, "Classe")

                    .Item("bonus") = Val(linha_copia)
                End If

                ' Franquia selo
                .Item("tipofranquia") = 1

                ' Only the first character after "Franquia:" is used. Digits 1-8 are translated to
                ' the table's codes; for example, "2" becomes 8 and "4" becomes 2, while "1" and
                ' "3" keep their value. Any other character keeps the default of 1.
                iLinha = verifica_linha_texto_apartirdalinha(TextBox1, "Franquia:", 100)
                If iLinha <> 0 Then
                    linha_copia = my_trim(conteudo_linha(TextBox1, iLinha))
                    linha_copia = my_trim(conteudo_linha_apostexto(linha_copia, "Franquia:"))
                    linha_copia = Mid(linha_copia, 1, 1)
                    If my_trim(linha_copia) <> "" Then
                        If IsNumeric(linha_copia) Then
                            Select Case linha_copia
                                Case "1"
                                    .Item("tipofranquia") = 1
                                Case "2"
                                    .Item("tipofranquia") = 8 ' FT Média 0,875
                                Case "3"
                                    .Item("tipofranquia") = 3
                                Case "4"
                                    .Item("tipofranquia") = 2
                                Case "5"
                                    .Item("tipofranquia") = 4
                                Case "6"
                                    .Item("tipofranquia") = 5
                                Case "7"
                                    .Item("tipofranquia") = 6
                                Case "8"
                                    .Item("tipofranquia") = 7
                            End Select
                        End If
                    End If

                End If

                ' Valor da franquia
                .Item("vlfranquia") = 0

                iLinha = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")
                If iLinha <> 0 Then
                    ' The deductible amount sits two lines above the coverage label. It is kept
                    ' only if the filtered text is numeric; otherwise vlfranquia stays 0.
                    linha_copia = conteudo_linha(TextBox1, iLinha - 2)
                    linha_copia = conteudo_linha_enquanto_cadeia_inverso(linha_copia, "0123456789.,")
                    linha_copia = conteudo_linha_enquanto_cadeia_inverso(linha_copia, "0123456789.,")
                    If my_trim(linha_copia) <> "" AndAlso IsNumeric(linha_copia) Then
                        .Item("vlfranquia") = linha_copia
                    End If
                End If

                ' KIT Gás
                .Item("kitgas") = 1

                .Item("tipouso") = ""
                iLinha = verifica_linha_texto(TextBox1, "PRÊMIOS ANUAIS")
                If iLinha <> 0 Then
                    ' Usage is read from the line above "PRÊMIOS ANUAIS" and uppercased. Any text
                    ' starting with "PARTICULAR", such as "Particular - passeio", collapses to
                    ' exactly "PARTICULAR"; other text is stored uppercased as found.
                    linha_copia = my_trim(conteudo_linha(TextBox1, iLinha - 1))
                    linha_copia = UCase(linha_copia)
                    If Mid(linha_copia, 1, 10) = "PARTICULAR" Then linha_copia = "PARTICULAR"
                    .Item("tipouso") = linha_copia
                End If

                ' blindadovf and rastreador, like kitgas above, are fixed defaults and are not
                ' read from the text.
                .Item("blindadovf") = False

                ' Tipo do rastreador
                .Item("rastreador") = Rastreador.NaoFez

            End With

            ' iFor is reused here as the coverage id. The presence of "Colisão" after the label
            ' chooses 1/2 over 3/4, and "Determinado" chooses the determined variant, 2 or 4.
            iLinha = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")
            If iLinha <> 0 Then
                If verificar_texto_existe(TextBox1, "Colisão", iLinha + 1) Then
                    If verificar_texto_existe(TextBox1, "Determinado", iLinha + 1) Then
                        iFor = 2 ' Colisão determinado
                    Else
                        iFor = 1 ' Colisão
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Determinado", iLinha + 1) Then
                        iFor = 4 ' Incendio determinado
                    Else
                        iFor = 3 ' Incendio
                    End If
                End If

                ' Ids 1 and 3 take their amount after the integral-indemnity sentence; ids 2 and 4
                ' take it after "Determinado ( R$". In both cases only the leading run of digits,
                ' dots and commas is kept, and no row is added when that run is empty.
                If iFor = 1 Or iFor = 3 Then ' Colisão ou incendio
                    iLinha = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")

                    If iLinha <> 0 Then
                        linha_copia = conteudo_linha(TextBox1, iLinha)
                        linha_copia = conteudo_linha_apostexto(linha_copia, "Em caso de indenização integral, a mesma, será de")

                        linha_copia = conteudo_linha_enquanto_cadeia(linha_copia, "01234567890.,")

                        linha_copia = my_trim(linha_copia)

                        If linha_copia <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            ' Rows.Count - 1 addresses the row just added by Rows.Add.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = iFor
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_copia
                        End If
                    End If
                Else
                    iLinha = verifica_linha_texto(TextBox1, "Determinado ( R$")

                    If iLinha <> 0 Then
                        linha_copia = conteudo_linha(TextBox1, iLinha)
                        linha_copia = conteudo_linha_apostexto(linha_copia, "Determinado ( R$")

                        linha_copia = conteudo_linha_enquanto_cadeia(linha_copia, "01234567890.,")

                        linha_copia = my_trim(linha_copia)

                        If linha_copia <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = iFor
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_copia
                        End If
                    End If
                End If
            End If


            ' Coberturas complementares
            iLinha = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")
            If iLinha <> 0 Then
                ' Complementary amounts sit at fixed offsets above the coverage label: -8 gives id
                ' 5, -4 gives id 6, -7 gives id 7 and -5 gives id 8, added in that order. Each one
                ' is skipped when empty or equal to "0,00".
                linha_copia = conteudo_linha(TextBox1, iLinha - 8)
                linha_copia = conteudo_linha_enquanto_cadeia(linha_copia, "01234567890.,")

                linha_copia = my_trim(linha_copia)
                If linha_copia <> "" And linha_copia <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_copia
                End If

                linha_copia = conteudo_linha(TextBox1, iLinha - 4)
                linha_copia = conteudo_linha_enquanto_cadeia(linha_copia, "01234567890.,")

                linha_copia = my_trim(linha_copia)
                If linha_copia <> "" And linha_copia <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_copia
                End If

                linha_copia = conteudo_linha(TextBox1, iLinha - 7)
                linha_copia = conteudo_linha_enquanto_cadeia(linha_copia, "01234567890.,")

                linha_copia = my_trim(linha_copia)
                If linha_copia <> "" And linha_copia <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_copia
                End If

                linha_copia = conteudo_linha(TextBox1, iLinha - 5)
                linha_copia = conteudo_linha_enquanto_cadeia(linha_copia, "01234567890.,")

                linha_copia = my_trim(linha_copia)
                If linha_copia <> "" And linha_copia <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_copia
                End If
            End If

            ' Coberturas danos morais
            iLinha = verifica_linha_texto(TextBox1, "Danos Morais - Cobertura até R$")
            If iLinha <> 0 Then
                ' Moral damages become coverage id 10, using the amount after the label; the row
                ' is skipped when the amount is empty or "0,00".
                linha_copia = my_trim(conteudo_linha(TextBox1, iLinha))
                linha_copia = my_trim(conteudo_linha_apostexto(linha_copia, "Danos Morais - Cobertura até R$"))

                linha_copia = conteudo_linha_enquanto_cadeia(linha_copia, "01234567890.,")
                linha_copia = my_trim(linha_copia)

                If linha_copia <> "" And linha_copia <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = linha_copia
                End If
            End If

            ' confirma is set only after every step has run without an exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception

            ' The failure path returns False without removing rows already added to seguro or
            ' coberturas.
            Return False
        End Try
    End Function


End Class
