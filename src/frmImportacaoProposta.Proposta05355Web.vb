' Reads an insurance proposal already loaded as text in TextBox1 and fills the in-memory
' dsImportaMemoria dataset. It writes one seguro row with term, proposal, vehicle and deductible
' data, and adds one coberturas row for each coverage amount found. Each value is found by
' searching for a fixed label and then reading that line, a line a set distance from it, or a
' numbered block of it, so results depend on the label wording and the line layout. A field whose
' label is absent keeps the default written before its search, or stays unset if it has none.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Public Function carregar_proposta_05355_web() As Boolean

        ' Any exception inside the whole parse ends in the Catch block, so a single bad conversion
        ' makes the function return False rather than propagate.
        Try
            Dim linha As Integer
            Dim linha2 As Integer
            Dim texto As String
            Dim bloco As String
            Dim tcobertura As Integer
            ' Set when the chassi is not found at the expected block of the vehicle line; it
            ' triggers the fallback search further down.
            Dim flagverificaoutrachassi As Boolean = False

            ' A blank seguro row is added, but the With block writes to Rows(0), so the table
            ' should be empty on entry; otherwise the values land in an older row.
            dsImportaMemoria.seguro.Rows.Add()

            With dsImportaMemoria.seguro.Rows(0)

                linha = verifica_linha_texto(TextBox1, "VIGÊNCIA")

                If linha <> 0 Then
                    ' The start date is read five lines below the label and the end date on the
                    ' line after it, with only digits and "/" passed as valid characters.
                    linha += 5
                    texto = conteudo_linha_caracteres_validos(TextBox1, linha, "0123456789/")
                    ' The IsDate guard leaves the date column unset when the line is not a valid
                    ' date, instead of letting CDate throw and abort the whole import.
                    If IsDate(texto) Then
                        .Item("dtiniciovig") = CDate(texto)
                    End If
                    texto = conteudo_linha_caracteres_validos(TextBox1, linha + 1, "0123456789/")
                    If IsDate(texto) Then
                        .Item("dtfinalvig") = CDate(texto)
                    End If
                End If

                '################################################################
                .Item("tipoproposta") = 1
                ' tipoproposta stays 1 unless the line right after this label contains
                ' "RENOVAÇÃO", which sets it to 2.
                linha = verifica_linha_texto(TextBox1, "Tipo de Operação")
                If linha <> 0 Then
                    texto = conteudo_linha(TextBox1, linha + 1)
                    If verificar_texto_existe_string(texto, "RENOVAÇÃO") Then
                        .Item("tipoproposta") = 2
                    End If
                End If

                '##########################################################
                linha = verifica_linha_texto(TextBox1, "Nº da Proposta na CIA")
                ' The number is the text after the label on the same line. The renewal label is
                ' tried only when the first label is absent, not when it is present but empty.
                If linha <> 0 Then
                    texto = conteudo_linha(TextBox1, linha)
                    texto = my_trim(conteudo_linha_apostexto(texto, "Nº da Proposta na CIA"))
                    If my_trim(texto) <> "" Then
                        ' The value is cut to 25 characters, so a 30-character number keeps only
                        ' its first 25.
                        If Len(texto) > 25 Then
                            texto = Mid(texto, 1, 25)
                        End If
                        .Item("nproposta") = texto
                    End If
                Else
                    linha = verifica_linha_texto(TextBox1, "Nº da Proposta de Renovação")
                    If linha <> 0 Then
                        texto = conteudo_linha(TextBox1, linha)
                        texto = my_trim(conteudo_linha_apostexto(texto, "Nº da Proposta de Renovação"))
                        If my_trim(texto) <> "" Then
                            If Len(texto) > 25 Then
                                texto = Mid(texto, 1, 25)
                            End If
                            .Item("nproposta") = texto
                        End If
                    End If
                End If

                ''###################################################################
                .Item("napolice") = ""
                .Item("nendosso") = ""
                .Item("tipoendosso") = ""
                .Item("zerovf") = False

                ''###################################################################
                linha = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora da impressão")
                ' The vehicle data hangs off this label. The line two below holds years, seats,
                ' plate, chassi and renavam; the line directly below holds the FIPE code, fuel and
                ' doors; the line six below holds the bonus class.
                If linha <> 0 Then

                    linha2 = linha + 2
                    texto = conteudo_linha(TextBox1, linha2)

                    ''########################################################################
                    .Item("anofab") = Val(Mid(texto, 1, 4))
                    .Item("anomod") = Val(Mid(texto, 6, 4))


                    ''#######################################################################
                    bloco = bloco_da_linha(texto, 2)
                    If IsNumeric(bloco) Then
                        ' A seat count of 100 or more is ignored, so passageiros stays unset.
                        If Val(bloco) < 100 Then
                            .Item("passageiros") = Val(bloco)
                        End If
                    End If

                    ''######################################################################
                    bloco = bloco_da_linha(texto, 3)
                    ' The layout is chosen by block length. A 7-character block 3 is the plate,
                    ' followed by a 17-character chassi in block 4 and renavam in block 5. If
                    ' block 3 is already 17 characters, there is no plate and chassi and renavam
                    ' shift one block left.
                    If Len(bloco) = 7 Then
                        .Item("placa") = bloco
                        bloco = bloco_da_linha(texto, 4)
                        If Len(bloco) = 17 Then
                            .Item("chassi") = bloco
                            bloco = bloco_da_linha(texto, 5)
                            If IsNumeric(bloco) Then
                                .Item("renavam") = Val(bloco)
                            End If
                        Else
                            ' Here block 4 is not 17 long, so it is tested as a renavam number and
                            ' the chassi is searched for elsewhere.
                            flagverificaoutrachassi = True

                            If IsNumeric(bloco) Then
                                .Item("renavam") = Val(bloco)
                            End If
                        End If
                    ElseIf Len(bloco) = 17 Then
                        .Item("chassi") = bloco
                        bloco = bloco_da_linha(texto, 4)
                        If IsNumeric(bloco) Then
                            .Item("renavam") = Val(bloco)
                        End If
                    Else
                        ' Block 3 is neither a plate nor a chassi. It is still tried as renavam,
                        ' and the chassi fallback is enabled.
                        flagverificaoutrachassi = True

                        If IsNumeric(bloco) Then
                            .Item("renavam") = Val(bloco)
                        End If
                    End If

                    If flagverificaoutrachassi Then
                        Dim linha_chassi As Integer

                        ' The fallback accepts only a 17-character line directly below one of two
                        ' labels. The second label is searched only when the first one is found
                        ' but its next line is not 17 long.
                        linha_chassi = verifica_linha_texto(TextBox1, "indenização e região de contratação")
                        If linha_chassi <> 0 Then
                            bloco = my_trim(conteudo_linha(TextBox1, linha_chassi + 1))
                            If Len(bloco) = 17 Then
                                .Item("chassi") = bloco
                            Else
                                linha_chassi = verifica_linha_texto(TextBox1, "www.molicar.com.br")
                                If linha_chassi <> 0 Then
                                    bloco = my_trim(conteudo_linha(TextBox1, linha_chassi + 1))
                                    If Len(bloco) = 17 Then
                                        .Item("chassi") = bloco
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ''########################################################################
                    texto = my_trim(conteudo_linha(TextBox1, linha + 1))

                    ''######################################################################
                    bloco = bloco_da_linha(texto, 2)
                    If IsNumeric(bloco) Then
                        .Item("codigofipe") = Val(bloco)
                    End If

                    ''######################################################################
                    bloco = ultimo_bloco(texto)
                    ' The door count is the last block and is accepted only below 10.
                    If IsNumeric(bloco) Then
                        If Val(bloco) < 10 Then
                            .Item("portas") = Val(bloco)
                        End If
                    End If

                    ''########################################################################
                    texto = tirar_ultimo_bloco(texto)
                    bloco = ultimo_bloco(texto)
                    bloco = my_trim(bloco)
                    Select Case bloco
                        Case "Álcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina/Álcool"
                            .Item("combustivel") = 8
                    End Select

                    ''#######################################################################
                    texto = my_trim(conteudo_linha(TextBox1, linha + 6))
                    ' The bonus class is the text after "Classe" on the line six below the label,
                    ' kept only if numeric and at most 10.
                    If verificar_texto_existe_string(texto, "Classe") Then
                        texto = my_trim(conteudo_linha_apostexto(texto, "Classe"))
                        If IsNumeric(texto) Then
                            If Val(texto) <= 10 Then
                                .Item("bonus") = Val(texto)
                            End If
                        End If
                    End If

                End If

                ''###################################################################
                .Item("descr") = UCase(stImporta.descricaoseguro)

                ''########################################################
                .Item("tipofranquia") = 1
                linha = verifica_linha_texto(TextBox1, "Franquia:")
                If linha <> 0 Then
                    texto = conteudo_linha(TextBox1, linha)
                    texto = conteudo_linha_numero(texto)
                    ' Only the first character is kept, so a digit run such as "35" selects case
                    ' "3".
                    texto = Mid(texto, 1, 1)
                    If my_trim(texto) <> "" Then
                        If IsNumeric(texto) Then
                            Select Case texto
                                Case "1"
                                    .Item("tipofranquia") = 1
                                Case "2"
                                    .Item("tipofranquia") = 8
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

                ''#########################################################################
                .Item("vlfranquia") = 0
                ' The deductible amount is read from the line above the label through two passes
                ' of conteudo_linha_enquanto_cadeia_inverso. It is stored as text only when
                ' IsNumeric accepts it; otherwise vlfranquia stays 0.
                linha = verifica_linha_texto(TextBox1, "Franquia Casco")
                If linha <> 0 Then
                    texto = conteudo_linha(TextBox1, linha - 1)
                    texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789.,")
                    texto = conteudo_linha_enquanto_cadeia_inverso(texto, "0123456789.,")
                    If my_trim(texto) <> "" Then
                        If IsNumeric(texto) Then
                            .Item("vlfranquia") = texto
                        End If
                    End If
                End If

                '##############################################################################
                linha = verifica_linha_texto(TextBox1, "Veículo sem Kit gás")
                If linha <> 0 Then
                    .Item("kitgas") = 1
                Else
                    linha = verifica_linha_texto(TextBox1, "Veículo com Kit gás e com a contratação da cobertura")
                    If linha <> 0 Then
                        .Item("kitgas") = 2
                    Else
                        linha = verifica_linha_texto(TextBox1, "Veículo com Kit gás sem a contratação da cobertura")
                        If linha <> 0 Then
                            .Item("kitgas") = 3
                        End If
                    End If
                End If

                ' These three columns are set the same way for every document.
                .Item("tipouso") = "PARTICULAR"
                .Item("blindadovf") = False
                .Item("rastreador") = Rastreador.NaoFez
            End With

            ''#######################################################################
            ''#########################################################'###############
            ''#######################################################################
            ''#######################################################################

            linha = verifica_linha_texto(TextBox1, "Cobertura do veículo Franquia")
            ' The coverage type comes from the line after the label. "Colisão" with "Determinado"
            ' gives 2, "Colisão" alone 1, "Determinado" alone 4, and neither 3.
            If linha <> 0 Then
                If verificar_texto_existe(TextBox1, "Colisão", linha + 1) Then
                    If verificar_texto_existe(TextBox1, "Determinado", linha + 1) Then
                        tcobertura = 2
                    Else
                        tcobertura = 1
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Determinado", linha + 1) Then
                        tcobertura = 4
                    Else
                        tcobertura = 3
                    End If
                End If

                ''########
                ''########Em caso de indenização integral, a mesma, será de    R$ .900,00 Da Resp Civil - danos materiais:

                If tcobertura = 1 Or tcobertura = 3 Then
                    linha = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")
                    If linha <> 0 Then
                        texto = conteudo_linha(TextBox1, linha)
                        texto = conteudo_linha_apostexto(texto, "Em caso de indenização integral, a mesma, será de")
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)
                        If texto <> "" Then

                            dsImportaMemoria.coberturas.Rows.Add()

                            ' Rows.Count - 1 addresses the row just added by Rows.Add.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = tcobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                        End If
                    End If
                Else
                    linha = verifica_linha_texto(TextBox1, "Determinado ( R$")
                    If linha <> 0 Then
                        texto = conteudo_linha(TextBox1, linha)
                        texto = conteudo_linha_apostexto(texto, "Determinado ( R$")
                        texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                        texto = my_trim(texto)
                        If texto <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()

                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = tcobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                        End If
                    End If
                End If
            End If



            ''##################################################################
            ''#########################################################
            ''##################################################################
            ''##################################################################


            linha = verifica_linha_texto(TextBox1, "RCF-V Danos Materiais")
            ' The third-party material damage amount is read on the line after its label and
            ' stored with id_importacao 5. An empty value or "0,00" adds no row.
            If linha <> 0 Then
                texto = conteudo_linha_caracteres_validos(TextBox1, linha + 1, "01234567890.,")
                If texto <> "" And texto <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()

                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto


                End If
            End If

            linha = verifica_linha_texto(TextBox1, "RCF-V Danos Corporais")
            If linha <> 0 Then
                ' Unlike material damage, the bodily damage amount is read from the line above its
                ' label; it is stored with id_importacao 6.
                texto = conteudo_linha_caracteres_validos(TextBox1, linha - 1, "01234567890.,")

                If texto <> "" And texto <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto

                End If

            End If

            '#######################################################################################
            '#######################################################################################
            linha = verifica_linha_texto(TextBox1, "APP-Morte")
            If linha <> 0 Then

                texto = my_trim(conteudo_linha(TextBox1, linha))

                ' When the label line itself starts with a digit, the amount is read from it.
                ' Otherwise it comes from the line above. A nonzero value is stored with
                ' id_importacao 7.
                If IsNumeric(Mid(texto, 1, 1)) Then
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                Else
                    texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                End If

                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If

            End If

            '#######################################################################################
            '#######################################################################################
            linha = verifica_linha_texto(TextBox1, "APP-Invalidez Permanente")
            If linha <> 0 Then

                texto = my_trim(conteudo_linha(TextBox1, linha))

                ' Same placement rule as APP-Morte, stored with id_importacao 8.
                If IsNumeric(Mid(texto, 1, 1)) Then
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                Else
                    texto = my_trim(conteudo_linha(TextBox1, linha - 1))
                    texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                End If

                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If

            End If

            '#######################################################################################
            '#######################################################################################
            linha = verifica_linha_texto(TextBox1, "Danos morais - Cobertura até R$")
            ' The amount follows the label on the same line and is stored with id_importacao 10
            ' unless it is empty or "0,00".
            If linha <> 0 Then

                texto = conteudo_linha(TextBox1, linha)
                texto = conteudo_linha_apostexto(texto, "Danos morais - Cobertura até R$")
                texto = conteudo_linha_enquanto_cadeia(texto, "01234567890.,")
                texto = my_trim(texto)

                If texto <> "" And texto <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto
                End If

            End If

            ''#################################################################
            ''#################################################################
            stImporta.confirma = True
            Return True
        Catch ex As Exception

            ' Seguro and coberturas rows added before the failure remain in dsImportaMemoria, and
            ' stImporta.confirma is not set on this path.
            Return False

        End Try

    End Function

End Class
