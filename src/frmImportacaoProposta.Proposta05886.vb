Partial Public Class frmImportacaoProposta
    Inherits Form

    Function carregar_proposta_05886() As Boolean

        Try

            Dim b As String
            Dim b2 As String
            Dim MesAno As String
            Dim Linha_renovacao As Integer
            Dim Linha_apolice As Integer
            Dim Linha_franquia As Integer
            Dim Linha_base As Integer


            ' Every field below is written to Rows(0), so the table must be empty before this
            ' call. Otherwise the new row stays blank and an older row is overwritten.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)

                ' This default of 1 holds unless a renewal (2) or endorsement (3) marker is found.
                .Item("tipoproposta") = 1

                Dim yy As Integer = 0

                Dim Linha_iniciovig = verifica_linha_texto(TextBox1, "DO DIA")
                If Linha_iniciovig <> 0 Then

                    ' yy keeps the label's own line, because Linha_iniciovig can advance by up to
                    ' three lines below.
                    yy = Linha_iniciovig

                    ' In the first layout, the date is on the label line itself once only digits
                    ' and "/" are kept, and the end date is on the next line.
                    b = conteudo_linha_caracteres_validos(TextBox1, Linha_iniciovig, "0123456789/")

                    If IsDate(b) Then

                        .Item("dtiniciovig") = CDate(b)

                        b = conteudo_linha_caracteres_validos(TextBox1, Linha_iniciovig + 1, "0123456789/")

                        If IsDate(b) Then
                            .Item("dtfinalvig") = CDate(b)
                        End If

                    Else

                        ' In the second layout, the label sits alone on its line and may repeat up
                        ' to twice more. Those label lines are skipped before the two dates are
                        ' read.
                        b = my_trim(conteudo_linha(TextBox1, Linha_iniciovig))

                        If b = "DO DIA" Then
                            Linha_iniciovig = Linha_iniciovig + 1
                            b = my_trim(conteudo_linha(TextBox1, Linha_iniciovig))

                            If b = "DO DIA" Then
                                Linha_iniciovig = Linha_iniciovig + 1
                                b = my_trim(conteudo_linha(TextBox1, Linha_iniciovig))
                            End If
                        End If

                        If IsDate(b) Then
                            .Item("dtiniciovig") = CDate(b)

                            Linha_iniciovig = Linha_iniciovig + 1
                            b = my_trim(conteudo_linha(TextBox1, Linha_iniciovig))
                            If IsDate(b) Then
                                .Item("dtfinalvig") = CDate(b)
                            End If
                        End If

                    End If

                    ' The result is used as a condition, so 0 means not found here and in every
                    ' similar test in this method. "Renova" is checked before "Endossa", which
                    ' makes renewal win when both appear after the line before the date label.
                    Linha_renovacao = verificar_texto_existe(TextBox1, "Renova", yy - 1)
                    If Linha_renovacao Then
                        .Item("tipoproposta") = 2
                    Else
                        Linha_renovacao = verificar_texto_existe(TextBox1, "Endossa", yy - 1)
                        If Linha_renovacao Then
                            .Item("tipoproposta") = 3
                        Else

                            ' This fallback applies only when neither word was found. An "Endossa
                            ' Apólice" two lines above "Tipo de Operação" sets endorsement (3).
                            ' Otherwise the label line itself decides: SUBSTITUIÇÃO gives 3 and
                            ' RENOVA gives 2. If none of these is present, the default of 1 stays.
                            Linha_renovacao = verifica_linha_texto(TextBox1, "Tipo de Operação")
                            If Linha_renovacao Then
                                b = my_trim(conteudo_linha(TextBox1, Linha_renovacao - 2))
                                If verificar_texto_existe_string(b, "Endossa Apólice") Then
                                    .Item("tipoproposta") = 3
                                Else
                                    b = my_trim(conteudo_linha(TextBox1, Linha_renovacao))
                                    If verificar_texto_existe_string(b, "SUBSTITUIÇÃO") Then
                                        .Item("tipoproposta") = 3
                                    ElseIf verificar_texto_existe_string(b, "RENOVA") Then
                                        .Item("tipoproposta") = 2
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                Dim Linha_proposta As Integer = verifica_linha_texto(TextBox1, "Nº da Proposta na CIA")
                If Linha_proposta Then
                    b = my_trim(conteudo_linha(TextBox1, Linha_proposta))
                    b = my_trim(conteudo_linha_apostexto(b, "na CIA"))
                    b = my_trim(conteudo_linha_enquanto_cadeia(b, "0123456789 /-."))
                    ' A proposal number longer than 25 characters is discarded, and nproposta is
                    ' left unset.
                    If Len(b) <= 25 Then
                        .Item("nproposta") = b
                    End If
                Else
                    Linha_proposta = verifica_linha_texto(TextBox1, "Nº da Proposta de Renovação")
                    If Linha_proposta Then
                        b = my_trim(conteudo_linha(TextBox1, Linha_proposta))
                        b = my_trim(conteudo_linha_apostexto(b, "Renovação"))
                        b = my_trim(conteudo_linha_enquanto_cadeia(b, "0123456789 /-."))
                        If Len(b) <= 25 Then
                            .Item("nproposta") = b
                        End If
                    End If
                End If

                ' Both numbers start as "" so they never stay unset. The endorsement branch
                ' overwrites both only when its label is found.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                ' Endorsements use a different label, "apólice/endosso", and carry the endorsement
                ' number after the policy number.
                If .Item("tipoproposta") <> 3 Then

                    Linha_apolice = verifica_linha_texto(TextBox1, "Sob a sucursal/apólice nº")
                    If Linha_apolice Then

                        b = conteudo_linha_apostexto(TextBox1.Lines(Linha_apolice), "Sob a sucursal/apólice nº")
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890 /-.")
                        b = my_trim(b)
                        .Item("napolice") = b
                    End If


                Else

                    Linha_apolice = verifica_linha_texto(TextBox1, "Sob a sucursal/apólice/endosso nº")
                    If Linha_apolice Then

                        b = conteudo_linha_apostexto(TextBox1.Lines(Linha_apolice), "Sob a sucursal/apólice/endosso nº")
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890 /-.")
                        b = my_trim(b)

                        ' The endorsement reference splits after its second numeric group. The
                        ' first two groups, joined by ".", become napolice, and whatever follows
                        ' the next "." becomes nendosso. For 31.12345.7 this gives napolice
                        ' "31.12345" and nendosso "7".
                        MesAno = conteudo_linha_enquanto_cadeia(b, "0123456789")
                        MesAno = MesAno + "."

                        Dim nmm As String = conteudo_linha_apostexto(b, MesAno)
                        nmm = conteudo_linha_enquanto_cadeia(nmm, "0123456789")
                        MesAno = MesAno + nmm

                        Dim nmm2 As String = conteudo_linha_apostexto(b, MesAno + ".")
                        .Item("napolice") = MesAno
                        .Item("nendosso") = nmm2

                    End If

                End If

                Linha_renovacao = verifica_linha_texto(TextBox1, "Tipo de Operação")
                If Linha_renovacao Then

                    b = conteudo_linha(TextBox1, Linha_renovacao + 1)
                    ' Only the first 23 characters are compared, so text after "SUBSTITUIÇÃO DE
                    ' VEÍCULO" on the same line still matches.
                    If Mid(b, 1, 23) = "SUBSTITUIÇÃO DE VEÍCULO" Then
                        .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                    End If

                End If

                ' The IsNumeric check picks the layout. With yy = 0 the description is 2 lines
                ' below the label and the years are 3 below. With yy = 1 both move up one line. yy
                ' is reused here; its earlier role only fed the renewal search.
                Dim Linha_codigo = verifica_linha_texto(TextBox1, "Código FIPE Veículo")
                If IsNumeric(conteudo_linha(TextBox1, Linha_codigo + 1)) Then
                    yy = 0
                Else
                    yy = 1
                End If
                If Linha_codigo Then
                    b = conteudo_linha(TextBox1, Linha_codigo + 3 - yy)
                    b = my_trim(b)
                    Dim pp1 As String = ""
                    Dim pp2 As String = ""
                    Dim pp3 As String = ""
                    Dim anos As String = ""
                    Dim pags As String = ""
                    Dim zero As String = ""

                    ' A line of at least 15 characters is read as three blocks, and a shorter one
                    ' as two. A block longer than 3 characters is the year pair, a block of at
                    ' most 2 is the passenger count, and "0KM" is 3 characters so it matches
                    ' neither. When several blocks qualify, the later one wins.
                    If Len(b) >= 15 Then
                        pp1 = my_trim(bloco_da_linha(b, 1))
                        pp2 = my_trim(bloco_da_linha(b, 2))
                        pp3 = my_trim(bloco_da_linha(b, 3))

                        If Len(pp1) > 3 Then
                            anos = pp1
                        End If
                        If Len(pp2) > 3 Then
                            anos = pp2
                        End If
                        If Len(pp3) > 3 Then
                            anos = pp3
                        End If

                        If Len(pp1) <= 2 Then
                            pags = pp1
                        End If
                        If Len(pp2) <= 2 Then
                            pags = pp2
                        End If
                        If Len(pp3) <= 2 Then
                            pags = pp3
                        End If

                        If my_trim(pp1) = "0KM" Then
                            zero = pp1
                        End If
                        If my_trim(pp2) = "0KM" Then
                            zero = pp2
                        End If
                        If my_trim(pp3) = "0KM" Then
                            zero = pp3
                        End If
                    Else

                        pp1 = my_trim(bloco_da_linha(b, 1))
                        pp2 = my_trim(bloco_da_linha(b, 2))

                        If Len(pp1) > 3 Then
                            anos = pp1
                        End If
                        If Len(pp2) > 3 Then
                            anos = pp2
                        End If

                        If Len(pp1) <= 2 Then
                            pags = pp1
                        End If
                        If Len(pp2) <= 2 Then
                            pags = pp2
                        End If


                    End If

                    ' This assumes the year pair is shaped as "2019/2020", giving anofab 2019 from
                    ' characters 1 to 4 and anomod 2020 from characters 6 to 9. If no year block
                    ' was found, anos is empty and both fields become 0.
                    .Item("anofab") = Val(Mid(anos, 1, 4))
                    .Item("anomod") = Val(Mid(anos, 6, 4))
                    If IsNumeric(pags) Then
                        .Item("passageiros") = Val(pags)
                    End If
                    If my_trim(zero) <> "" Then
                        .Item("zerovf") = True
                    End If

                    ' The word after the first space is the FIPE code, and the description is
                    ' whatever follows the code.
                    b = conteudo_linha(TextBox1, Linha_codigo + 2 - yy)
                    b2 = conteudo_linha_apostexto(b, " ")
                    b2 = my_trim(b2)
                    b2 = conteudo_linha_antestexto(b2, " ", True)
                    .Item("codigofipe") = Val(b2)

                    ' A bare "0" could match a digit earlier in the line, so it is searched with a
                    ' space on each side.
                    If my_trim(b2) = "0" Then
                        .Item("descr") = conteudo_linha_apostexto(b, " " + b2 + " ")
                    Else
                        .Item("descr") = conteudo_linha_apostexto(b, b2)
                    End If

                End If

                ' The door count is normally on the next line. In the other layout it is the last
                ' block 20 lines below the label.
                Linha_base = verifica_linha_texto(TextBox1, "Portas")
                If Linha_base Then
                    b = conteudo_linha(TextBox1, Linha_base + 1)

                    If IsNumeric(b) Then
                        .Item("portas") = Val(b)
                    Else

                        b = conteudo_linha(TextBox1, Linha_base + 20)
                        b = ultimo_bloco(b)
                        If IsNumeric(b) Then
                            .Item("portas") = Val(b)
                        End If

                    End If

                End If

                Linha_base = verifica_linha_texto(TextBox1, "Licença")
                If Linha_base Then

                    b = conteudo_linha(TextBox1, Linha_base + 1)
                    b = my_trim(b)
                    ' A leading "*" means there is no plate to read. Only 7-character plates whose
                    ' last four characters are digits are stored, so ABC1234 becomes ABC-1234 and
                    ' a plate with a letter among its last four is left unset.
                    If Mid(b, 1, 1) <> "*" Then
                        b = bloco_da_linha(b, 1)
                        If Len(b) = 7 AndAlso IsNumeric(Mid(b, 4, 4)) Then
                            .Item("placa") = Mid(b, 1, 3) + "-" + Mid(b, 4, 4)
                        End If
                    End If

                End If

                Linha_base = verifica_linha_texto(TextBox1, "Chassi")
                If Linha_base Then
                    b = conteudo_linha(TextBox1, Linha_base + 1)
                    .Item("chassi") = my_trim(b)
                End If

                ' The "Licença" line is read again. When it has a second block, the Renavam is its
                ' last block, kept only at 8 to 20 characters.
                Linha_base = verifica_linha_texto(TextBox1, "Licença")
                If Linha_base Then

                    b = conteudo_linha(TextBox1, Linha_base + 1)
                    b = my_trim(b)
                    If bloco_da_linha(b, 2) <> "" Then
                        b = ultimo_bloco(b)
                        If Len(b) >= 8 And Len(b) <= 20 Then
                            .Item("renavam") = Val(b)
                        End If
                    Else
                        ' The next two lines after "Franquia:" must both be numeric. The first
                        ' must also be 8 to 20 characters long with no "." or ",", so that money
                        ' amounts are not taken as a Renavam.
                        Linha_base = verifica_linha_texto(TextBox1, "Franquia:")
                        If Linha_base Then

                            b = my_trim(conteudo_linha(TextBox1, Linha_base + 1))
                            Dim bb2 As String = my_trim(conteudo_linha(TextBox1, Linha_base + 2))
                            If IsNumeric(b) And IsNumeric(bb2) Then
                                If Len(b) >= 8 And Len(b) <= 20 Then
                                    If Not (verificar_texto_existe_string(b, ".") Or verificar_texto_existe_string(b, ",")) Then
                                        .Item("renavam") = Val(b)
                                    End If
                                End If
                            Else
                                ' Here b has passed neither the numeric nor the length test. Val
                                ' keeps only its leading number, which is 0 when there is none.
                                Linha_base = verifica_linha_texto(TextBox1, "Trânsito + Gentil")
                                If Linha_base = 0 Then
                                    .Item("renavam") = Val(b)
                                End If
                            End If
                        End If
                    End If
                End If

                ' Fuel codes are 1 for Álcool, 2 for Gasolina, 3 for Diesel and 8 for
                ' Gasolina/Álcool. When the line after "Renavam" is none of these, the whole text
                ' is searched, with the combined label tested first so that it wins over either
                ' fuel alone.
                Linha_base = verifica_linha_texto(TextBox1, "Renavam")
                If Linha_base Then
                    b = conteudo_linha(TextBox1, Linha_base + 1)
                    b = my_trim(b)
                    Select Case b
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

                ' The bonus class is the number after "Classe", two lines above "Bônus Único".
                Linha_base = verifica_linha_texto(TextBox1, "Bônus Único")
                If Linha_base Then
                    b = conteudo_linha(TextBox1, Linha_base - 2)
                    b = conteudo_linha_apostexto(b, "Classe")
                    .Item("bonus") = Val(b)
                End If

                .Item("tipofranquia") = 1

                ' The first digit of the number on the "Franquia:" line is mapped to the internal
                ' deductible codes. 1 becomes 1, 2 becomes 8, 3 stays 3, 4 becomes 2, 5 becomes 4,
                ' 6 becomes 5, 7 becomes 6 and 8 becomes 7. A 0, a 9 or no digit keeps the default
                ' of 1.
                Linha_franquia = verifica_linha_texto(TextBox1, "Franquia:")
                If Linha_franquia Then
                    b = conteudo_linha(TextBox1, Linha_franquia)
                    b = conteudo_linha_numero(b)
                    b = Mid(b, 1, 1)
                    If my_trim(b) <> "" Then
                        If IsNumeric(b) Then
                            Select Case b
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

                .Item("vlfranquia") = 0

                ' Cobertura do Veículo Franquia

                Linha_base = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")
                If Linha_base Then

                    ' The deductible amount sits 5 lines above the label on endorsements and 3
                    ' lines above otherwise. It is used only when that line has a second block and
                    ' ends in a number.
                    If .Item("tipoproposta") = 3 Then
                        b = conteudo_linha(TextBox1, Linha_base - 5)
                    Else
                        b = conteudo_linha(TextBox1, Linha_base - 3)
                    End If
                    If (bloco_da_linha(b, 2) <> "") And IsNumeric(ultimo_bloco(b)) Then
                        b = conteudo_linha_enquanto_cadeia_inverso(b, "0123456789.,")
                        b = conteudo_linha_enquanto_cadeia_inverso(b, "0123456789.,")
                        If my_trim(b) <> "" Then
                            If IsNumeric(b) Then
                                .Item("vlfranquia") = b
                            End If
                        End If
                    Else
                        Linha_base = verifica_linha_texto(TextBox1, "Kit Gás")
                        If Linha_base Then
                            b = conteudo_linha(TextBox1, Linha_base - 3)
                            If bloco_da_linha(b, 3) <> "" Then
                                b = ultimo_bloco(b)
                            Else
                                b = conteudo_linha(TextBox1, Linha_base - 4)
                                If bloco_da_linha(b, 3) <> "" Then
                                    b = ultimo_bloco(b)
                                Else
                                    b = conteudo_linha(TextBox1, Linha_base - 5)
                                    If bloco_da_linha(b, 3) <> "" Then
                                        b = ultimo_bloco(b)
                                    Else
                                        b = conteudo_linha(TextBox1, Linha_base - 6)
                                        If bloco_da_linha(b, 3) <> "" Then
                                            b = ultimo_bloco(b)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        If my_trim(b) <> "" Then
                            If IsNumeric(b) Then
                                .Item("vlfranquia") = b
                            End If
                        End If
                    End If
                End If

                ' kitgas is 1 for no kit, 2 for a kit with the coverage and 3 for a kit without
                ' it. With none of these lines, kitgas is left unset.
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

                .Item("tipouso") = ""

                ' Usage is the upper-cased line above "CLÁUSULAS". Any line starting with
                ' PARTICULAR is reduced to "PARTICULAR", and other values keep the whole line.
                Linha_base = verifica_linha_texto(TextBox1, "CLÁUSULAS")
                If Linha_base Then
                    b = conteudo_linha(TextBox1, Linha_base - 1)
                    b = UCase(b)

                    If Mid(b, 1, 10) = "PARTICULAR" Then
                        b = "PARTICULAR"
                    End If

                    .Item("tipouso") = b

                End If

                .Item("blindadovf") = False

                Linha_base = verifica_linha_texto(TextBox1, "Blindado")
                If Linha_base Then .Item("blindadovf") = True

                ' rastreador is always 1 on this import.
                .Item("rastreador") = Rastreador.NaoFez


            End With

            Dim nvf As Integer

            Linha_base = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")

            ' The id is chosen by what follows the label. With "Colisão" it is 1 for integral or 2
            ' for "Determinado"; without it, it is 3 or 4. Both searches start one line after the
            ' label.
            If Linha_base Then

                'Em caso de indenização integral, a mesma, será de

                If (verificar_texto_existe(TextBox1, "Colisão", Linha_base + 1)) Then
                    '--------------------  Colisão

                    If verificar_texto_existe(TextBox1, "Determinado", Linha_base + 1) Then
                        '------------- Determinado
                        nvf = 2
                    Else
                        '----------------- Integral

                        nvf = 1

                    End If

                Else

                    If verificar_texto_existe(TextBox1, "Determinado", Linha_base + 1) Then
                        nvf = 4
                    Else
                        nvf = 3
                    End If

                End If

                ' Ids 1 and 3 read the amount from the integral-indemnity sentence, while ids 2
                ' and 4 read it from "Determinado ( R$". An empty amount adds no row.
                If nvf = 1 Or nvf = 3 Then
                    'Integral
                    Linha_base = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")

                    If Linha_base Then
                        b = conteudo_linha(TextBox1, Linha_base)
                        b = conteudo_linha_apostexto(b, "Em caso de indenização integral, a mesma, será de")
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = nvf
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If

                    End If

                Else
                    'Determinado
                    Dim linha As Integer = verifica_linha_texto(TextBox1, "Determinado ( R$")

                    If linha Then
                        b = conteudo_linha(TextBox1, linha)
                        b = conteudo_linha_apostexto(b, "Determinado ( R$")
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = nvf
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If
                    End If
                End If

            End If

            ' Two layouts are handled. Both add the coverage ids 5 to 8, and each amount is read
            ' from a fixed line offset, so moving any line in the source text shifts every id. An
            ' empty amount is skipped, and so is exactly "0,00". "Inalterada" is stored as valor
            ' -1, which marks the coverage as unchanged rather than giving an amount.
            If Not verifica_proposta_nova_portoseguro_windows() Then

                '---------------  coberturas Porto Seguro  -----------------

                Linha_base = verifica_linha_texto(TextBox1, "Cobertura do Veículo Franquia")

                If Linha_base Then

                    If dsImportaMemoria.seguro.Rows(0)("tipoproposta") <> 3 Then

                        b = conteudo_linha(TextBox1, Linha_base - 7)
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" And b <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If

                        b = conteudo_linha(TextBox1, Linha_base - 3)
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" And b <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If

                        b = conteudo_linha(TextBox1, Linha_base - 6)
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" And b <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If

                        b = conteudo_linha(TextBox1, Linha_base - 4)
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" And b <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If

                    Else
                        ' Exceção Renovação

                        b = conteudo_linha(TextBox1, Linha_base - 9)
                        b = my_trim(b)
                        If Mid(b, 1, 10) = "Inalterada" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                        Else
                            b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                            b = my_trim(b)
                            If b <> "" And b <> "0,00" Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                            End If
                        End If

                        b = conteudo_linha(TextBox1, Linha_base - 5)
                        b = my_trim(b)
                        If Mid(b, 1, 10) = "Inalterada" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                        Else
                            b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                            b = my_trim(b)

                            If b <> "" And b <> "0,00" Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                            End If
                        End If

                        b = conteudo_linha(TextBox1, Linha_base - 8)
                        b = my_trim(b)
                        If Mid(b, 1, 10) = "Inalterada" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                        Else
                            b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                            b = my_trim(b)
                            If b <> "" And b <> "0,00" Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                            End If
                        End If

                        b = conteudo_linha(TextBox1, Linha_base - 6)
                        b = my_trim(b)
                        If Mid(b, 1, 10) = "Inalterada" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                        Else
                            b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                            b = my_trim(b)
                            If b <> "" And b <> "0,00" Then
                                dsImportaMemoria.coberturas.Rows.Add()
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                            End If
                        End If

                    End If

                End If

            Else

                '  PORTO SEGURO WINDOWS

                Linha_base = verifica_linha_texto(TextBox1, "Kit Gás")

                If Linha_base Then

                    b = conteudo_linha(TextBox1, Linha_base - 3)

                    If bloco_da_linha(b, 3) <> "" Then
                        Linha_base = Linha_base - 3
                    Else
                        b = conteudo_linha(TextBox1, Linha_base - 4)

                        If bloco_da_linha(b, 3) <> "" Then
                            Linha_base = Linha_base - 4
                        Else
                            b = conteudo_linha(TextBox1, Linha_base - 5)

                            If bloco_da_linha(b, 3) <> "" Then
                                Linha_base = Linha_base - 5
                            Else
                                b = conteudo_linha(TextBox1, Linha_base - 6)

                                If bloco_da_linha(b, 3) <> "" Then
                                    Linha_base = Linha_base - 6
                                End If
                            End If
                        End If
                    End If

                    b = conteudo_linha(TextBox1, Linha_base - 4)
                    b = my_trim(b)

                    If Mid(b, 1, 10) = "Inalterada" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                    Else
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" And b <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If
                    End If

                    b = conteudo_linha(TextBox1, Linha_base)
                    b = my_trim(b)

                    If Mid(b, 1, 10) = "Inalterada" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                    Else
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" And b <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If
                    End If

                    b = conteudo_linha(TextBox1, Linha_base - 3)
                    b = my_trim(b)

                    If Mid(b, 1, 10) = "Inalterada" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                    Else
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" And b <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If
                    End If

                    b = conteudo_linha(TextBox1, Linha_base - 1)
                    b = my_trim(b)

                    If Mid(b, 1, 10) = "Inalterada" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = -1
                    Else
                        b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                        b = my_trim(b)

                        If b <> "" And b <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                        End If
                    End If

                End If
            End If


            '  DANOS MORAIS ````````````

            Linha_base = verifica_linha_texto(TextBox1, "DANOS MORAIS - COBERTURA ATÉ R$")

            ' Moral damages are stored as coverage id 10, skipped when the amount is empty or
            ' "0,00".
            If Linha_base Then
                b = conteudo_linha(TextBox1, Linha_base)
                b = conteudo_linha_apostexto(b, "DANOS MORAIS - COBERTURA ATÉ R$")

                b = conteudo_linha_enquanto_cadeia(b, "01234567890.,")
                b = my_trim(b)

                If b <> "" And b <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = b
                End If

            End If

            ' confirma is set only when every step above finished without an exception.
            stImporta.confirma = True

            carregar_proposta_05886 = True

        Catch ex As Exception
            ' Any exception ends the import with False. Rows already added to seguro and
            ' coberturas are not removed.
            carregar_proposta_05886 = False
        End Try

    End Function

End Class
