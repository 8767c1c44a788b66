' Parses the plain text of an auto insurance proposal held in TextBox1. It fills row 0 of
' dsImportaMemoria.seguro with the policy and vehicle fields, and appends one
' dsImportaMemoria.coberturas row for each coverage amount it finds. Each lookup gives a line
' position, and 0 is treated as "label not found", so a missing section leaves its fields at their
' defaults or unset. Fixed offsets from a label (+1, +2, +5, +6, -1) follow the layout of the
' pasted document. On success it sets stImporta.confirma and returns True; any exception returns
' False and keeps the rows already added.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region "PORTO SEGURO"


    ''' <summary>
    ''' Reads TextBox1 and stImporta.descricaoseguro, so both must be filled before the call. The
    ''' result is True only when every step below ran without throwing.
    ''' </summary>
    Public Function carregar_proposta_05886_web() As Boolean
        Try
            Dim linha, linha2 As String
            Dim controle As Integer

            '************ VARIAVEIS PROPOSTA *************

            'ARMAZENADOR DE REFERENCIA NO MEMORY, PROPOSTA, ENDOSSO... ASSIM SUCESSIVAMENTE
            dsImportaMemoria.seguro.Rows.Add()

            ' Every field below is written to row 0. The values land on the row just added only
            ' when the seguro table was empty before this call.
            With dsImportaMemoria.seguro.Rows(0)


                'VIGENCIA INICIO
                controle = verifica_linha_texto(TextBox1, "VIGÊNCIA")

                If controle <> 0 Then

                    ' The start date is read five lines below the VIGÊNCIA label and the end date
                    ' six lines below. Each line is first reduced to digits and slashes, and its
                    ' date is stored only if IsDate accepts it, such as a dd/mm/yyyy string.
                    controle = controle + 5
                    linha = conteudo_linha_caracteres_validos(TextBox1, controle, "0123456789/")

                    If IsDate(linha) = True Then
                        .Item("dtiniciovig") = CDate(linha)
                    End If
                    linha = conteudo_linha_caracteres_validos(TextBox1, controle + 1, "0123456789/")
                    If IsDate(linha) = True Then
                        .Item("dtfinalvig") = CDate(linha)
                    End If
                End If


                ' Defaults to 1 and checks the line after "Tipo de Operação": "RENOVAÇÃO" gives 2
                ' and "Substituição" gives 3. Substituição is tested second, so it wins if both
                ' words appear.
                .Item("tipoproposta") = 1
                controle = verifica_linha_texto(TextBox1, "Tipo de Operação")
                If controle <> 0 Then
                    linha = conteudo_linha(TextBox1, controle + 1)
                    If verificar_texto_existe_string(linha, "RENOVAÇÃO") = True Then
                        .Item("tipoproposta") = 2
                    End If
                    If verificar_texto_existe_string(linha, "Substituição") = True Then
                        .Item("tipoproposta") = 3
                    End If
                End If

                'NUMERO PROPOSTA  
                controle = verifica_linha_texto(TextBox1, "Nº da Proposta na CIA")
                If controle <> 0 Then
                    ' The proposal number sits on the label's own line, after the label text. The
                    ' following steps cut off any trailing "Tarifa" text, a leading "(Auto)" and a
                    ' repeated label, then limit the result to 25 characters.
                    linha = conteudo_linha(TextBox1, controle)
                    linha = my_trim(conteudo_linha_apostexto(linha, "Nº da Proposta na CIA"))
                    If my_trim(linha) <> "" Then

                        If verificar_texto_existe_string(linha, "Tarifa") = True Then
                            linha = conteudo_linha_antestexto(linha, "Tarifa", False)
                        End If

                        If Mid(linha, 1, 6) = "(Auto)" Then
                            linha = conteudo_linha_apostexto(linha, "(Auto)")
                        End If

                        If verificar_texto_existe_string(linha, "Nº da Proposta na CIA") = True Then
                            linha = conteudo_linha_antestexto(linha, "Nº da Proposta na CIA", False)
                        End If
                        ' Caps the stored number at 25 characters; a 30-character remnant keeps
                        ' its first 25.
                        If Len(linha) > 25 Then
                            linha = Mid(linha, 1, 25)
                        End If
                        .Item("nproposta") = linha
                    End If

                Else
                    ' Used only when the CIA label is absent. It does the same cleanup, except
                    ' that the "(Auto)" and repeated-label steps are skipped.
                    controle = verifica_linha_texto(TextBox1, "Nº da Proposta de Renovação")
                    If controle <> 0 Then
                        linha = conteudo_linha(TextBox1, controle)
                        linha = my_trim(conteudo_linha_apostexto(linha, "Nº da Proposta de Renovação"))
                        If my_trim(linha) <> "" Then
                            If verificar_texto_existe_string(linha, "Tarifa") = True Then
                                linha = conteudo_linha_antestexto(linha, "Tarifa", False)
                            End If


                            If Len(linha) > 25 Then
                                linha = Mid(linha, 1, 25)
                            End If
                            .Item("nproposta") = linha
                        End If
                    End If

                End If


                ' Resets these fields to empty text so the row never keeps earlier values when no
                ' policy number is found. The endorsement fields are never filled by this method.
                .Item("napolice") = ""
                .Item("nendosso") = ""
                .Item("tipoendosso") = ""


                'NUMERO DA APÓLICE
                controle = verifica_linha_texto(TextBox1, "Documento EMITIDO eletronicamente")

                If controle <> 0 Then
                    ' The policy number is the text after "apólice" on the label's line, kept only
                    ' while the characters are digits, spaces, slashes, dashes or dots.
                    linha = my_trim(conteudo_linha(TextBox1, controle))
                    linha = conteudo_linha_apostexto(linha, "apólice")
                    linha = conteudo_linha_enquanto_cadeia(linha, "01234567890 /-.")
                    linha = my_trim(linha)
                    .Item("napolice") = linha
                End If
                'A PARTE DE ENDOSSO NÃO SE APLICA AO VERICS

                'RISCO ZERO VERICS
                .Item("zerovf") = False
                ' Any occurrence of "0Km" anywhere in the text marks the vehicle as zero-km.
                If verifica_linha_texto(TextBox1, "0Km") <> 0 Then
                    .Item("zerovf") = True
                End If

                'VEICULO
                controle = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora")
                If controle <> 0 Then
                    ' The vehicle data line is two lines below the label. Characters 1–4 give the
                    ' manufacture year and 6–9 the model year, so a line starting "2019/2020"
                    ' gives 2019 and 2020. Val yields 0 when those characters are not numeric.
                    linha = conteudo_linha(TextBox1, controle + 2)

                    .Item("anofab") = Val(Mid(linha, 1, 4))
                    .Item("anomod") = Val(Mid(linha, 6, 4))

                    linha2 = bloco_da_linha(linha, 2)

                    ' Block 2 is stored as the passenger count only when it is numeric and below
                    ' 100.
                    If IsNumeric(linha2) Then
                        If Val(linha2) < 100 Then
                            .Item("passageiros") = Val(linha2)
                        End If
                    End If

                    linha2 = bloco_da_linha(linha, 3)

                    ' A 7-character third block is taken as the plate and gets a dash, so
                    ' "ABC1234" becomes "ABC-1234". The chassis and RENAVAM then move to blocks 4
                    ' and 5.
                    If Len(linha2) = 7 Then
                        .Item("placa") = Mid(linha2, 1, 3) + "-" + Mid(linha2, 4, 4)
                        linha2 = bloco_da_linha(linha, 4)

                        If Len(linha2) = 17 Then
                            .Item("chassi") = linha2
                        End If
                        linha2 = bloco_da_linha(linha, 5)

                        If IsNumeric(linha2) Then
                            .Item("renavam") = Val(linha2)
                        End If

                    Else
                        ' With no plate, block 3 is the chassis, kept only at exactly 17
                        ' characters, and block 4 is the RENAVAM.
                        If Len(linha2) = 17 Then
                            .Item("chassi") = linha2
                        End If
                        linha2 = bloco_da_linha(linha, 4)

                        If IsNumeric(linha2) Then
                            .Item("renavam") = Val(linha2)
                        End If
                    End If


                    ' The line just below the label holds the FIPE code in block 2. At its end it
                    ' holds the door count, preceded by the fuel name.
                    linha = my_trim(conteudo_linha(TextBox1, controle + 1))

                    linha2 = bloco_da_linha(linha, 2)
                    If IsNumeric(linha2) Then
                        .Item("codigofipe") = Val(linha2)
                    End If


                    ' The last block counts as doors only when it is numeric and below 10.
                    linha2 = ultimo_bloco(linha)
                    If IsNumeric(linha2) Then
                        If Val(linha2) < 10 Then
                            .Item("portas") = Val(linha2)
                        End If
                    End If


                    ' Dropping the door block makes the fuel name the last block.
                    linha = tirar_ultimo_bloco(linha)
                    linha2 = ultimo_bloco(linha)
                    linha2 = my_trim(linha2)

                    ' Only these four exact names set combustivel; any other spelling leaves it
                    ' unset. "Gasolina/Álcool" maps to 8, not 4.
                    Select Case linha2
                        Case "Álcool"
                            .Item("combustivel") = 1
                        Case "Gasolina"
                            .Item("combustivel") = 2
                        Case "Diesel"
                            .Item("combustivel") = 3
                        Case "Gasolina/Álcool"
                            .Item("combustivel") = 8

                    End Select

                    ' The bonus class is six lines below the vehicle label, after the word
                    ' "Classe". It is kept only when numeric and at most 10.
                    linha = my_trim(conteudo_linha(TextBox1, controle + 6))
                    If verificar_texto_existe_string(linha, "Classe") = True Then
                        linha = my_trim(conteudo_linha_apostexto(linha, "Classe"))
                        If IsNumeric(linha) Then
                            If Val(linha) <= 10 Then
                                .Item("bonus") = Val(linha)
                            End If
                        End If
                    End If


                End If


                'MODELO DO VEICULO 
                .Item("descr") = UCase(stImporta.descricaoseguro)

                'TIPO FRANQUIA
                .Item("tipofranquia") = 1
                ' The first digit of the number on the "Franquia:" line chooses the deductible
                ' type. The mapping is not one-to-one: "2"→8, "3"→3, "4"→2, and "5"–"8"→4–7. Any
                ' other digit, such as "9" or "0", keeps the default of 1.
                controle = verifica_linha_texto(TextBox1, "Franquia:")

                If controle <> 0 Then
                    linha = conteudo_linha(TextBox1, controle)
                    linha = conteudo_linha_numero(linha)
                    linha = Mid(linha, 1, 1)

                    If my_trim(linha) <> "" Then
                        If IsNumeric(linha) Then
                            Select Case linha
                                'INTEGRAL
                                Case "1"
                                    .Item("tipofranquia") = 1

                                    'REDUZIDA
                                Case "2"
                                    .Item("tipofranquia") = 8

                                    'MAIOR 5mil
                                Case "3"
                                    .Item("tipofranquia") = 3

                                    'MENOR 5mil
                                Case "4"
                                    .Item("tipofranquia") = 2

                                    'ROUBO COM FRANQ E SEM RECUPERAÇÃO
                                Case "5"
                                    .Item("tipofranquia") = 4

                                    'ROUBO COM FRANQ E 100 PORCENTk
                                Case "6"
                                    .Item("tipofranquia") = 5

                                    'ROUBO SEM FRANQ E SEM RECUPERAÇÃO
                                Case "7"
                                    .Item("tipofranquia") = 6
                                    'ROUBO SEM FRANQ E 100 PORCENT RECUPERA  
                                Case "8"
                                    .Item("tipofranquia") = 7

                            End Select

                        End If
                    End If
                End If


                'VALOR FRANQUIA DANOS MATERIAIS E CORPORAIS
                .Item("vlfranquia") = 0
                controle = verifica_linha_texto(TextBox1, "Franquia Casco")
                If controle <> 0 Then
                    ' The deductible amount is read from the line above "Franquia Casco" and
                    ' reduced to digits, dots and commas by the same helper applied twice. It is
                    ' stored as that text when IsNumeric accepts it; otherwise it stays 0.
                    linha = conteudo_linha(TextBox1, controle - 1)
                    linha = conteudo_linha_enquanto_cadeia_inverso(linha, "0123456789.,")
                    linha = conteudo_linha_enquanto_cadeia_inverso(linha, "0123456789.,")
                    If my_trim(linha) <> "" Then
                        If IsNumeric(linha) Then
                            .Item("vlfranquia") = linha

                        End If
                    End If
                End If

                'KIT GAS
                controle = verifica_linha_texto(TextBox1, "Veículo sem Kit gás")
                ' The three phrases are tested in this order, and the first one found sets kitgas
                ' to 1, 2 or 3. If none is found, kitgas stays unset.
                If controle <> 0 Then
                    .Item("kitgas") = 1
                Else
                    controle = verifica_linha_texto(TextBox1, "Veículo com Kit gás e com a contratação da cobertura")
                    If controle <> 0 Then
                        .Item("kitgas") = 2
                    Else
                        controle = verifica_linha_texto(TextBox1, "Veículo com Kit gás sem a contratação da cobertura")
                        If controle <> 0 Then
                            .Item("kitgas") = 3
                        End If
                    End If
                End If

                'USO VEICULO
                .Item("tipouso") = "PARTICULAR"

                'BLINDADO
                .Item("blindadovf") = False

                'RASTREADOR
                .Item("rastreador") = Rastreador.NaoFez

            End With

            'COBERTURAS
            '---------------------------------------------------------------------
            Dim tipocobertura As Integer
            ' The coverage type comes from words found from the line after the header onward.
            ' "Colisão" with "Determinado" gives 2, "Colisão" alone gives 1, "Determinado" alone
            ' gives 4, and neither gives 3.
            controle = verifica_linha_texto(TextBox1, "Cobertura do veículo Franquia")

            If controle <> 0 Then

                If verificar_texto_existe(TextBox1, "Colisão", controle + 1) = True Then
                    If verificar_texto_existe(TextBox1, "Determinado", controle + 1) = True Then
                        tipocobertura = 2
                    Else
                        tipocobertura = 1
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Determinado", controle + 1) = True Then
                        tipocobertura = 4
                    Else
                        tipocobertura = 3
                    End If
                End If



                'DEPENDENDO DO TIPO DE COBERTURA COMPRADA IRA HAVER UMA LINHA ABAIXO DESTE DADO.  DETERMINADO POR FINAL AUMENTA 1 BLOCO A PARTE QUE INFORMA VALOR OU TABELA FIPE
                If tipocobertura = 1 Or tipocobertura = 3 Then
                    ' Types 1 and 3 take the amount that follows the full-indemnity sentence on
                    ' its own line. The amount is stored as text, for example "45.000,00".
                    controle = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")
                    If controle <> 0 Then
                        linha = conteudo_linha(TextBox1, controle)
                        linha = conteudo_linha_apostexto(linha, "Em caso de indenização integral, a mesma, será de")
                        linha = conteudo_linha_enquanto_cadeia(linha, "01234567890.,")
                        linha = my_trim(linha)
                        If linha <> "" Then

                            ' The row is appended and then filled through the index Count - 1,
                            ' which is the row just added.
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = tipocobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = linha

                        End If
                    End If
                Else
                    ' Types 2 and 4 instead take the amount after "Determinado ( R$", and it is
                    ' stored under the same coverage type id.
                    controle = verifica_linha_texto(TextBox1, "Determinado ( R$")
                    If controle <> 0 Then
                        linha = conteudo_linha(TextBox1, controle)
                        linha = conteudo_linha_apostexto(linha, "Determinado ( R$")
                        linha = conteudo_linha_enquanto_cadeia(linha, "01234567890.,")
                        linha = my_trim(linha)
                        If linha <> "" Then

                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = tipocobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = linha

                        End If
                    End If

                End If
            End If


            'DANOS MATERIAIS
            '-------------------------------------
            controle = verifica_linha_texto(TextBox1, "30-BICICLETAS")
            ' Property and bodily third-party damage (ids 5 and 6) are read only when
            ' "30-BICICLETAS" is absent from the text.
            If controle = 0 Then

                ' When the "RCF-V Danos Materiais" label is found, the value is on the next line.
                ' Otherwise the line containing "Materiais" itself is used.
                controle = verifica_linha_texto(TextBox1, "RCF-V Danos Materiais")
                If controle = 0 Then
                    controle = verifica_linha_texto(TextBox1, "Materiais")
                Else
                    controle += 1
                End If
                If controle <> 0 Then
                    linha = conteudo_linha(TextBox1, controle)

                    linha = Trim(linha)
                    ' A line containing "usulas" has a trailing block that is removed first, so
                    ' its digits do not merge into the amount when only digits, dots and commas
                    ' are kept.
                    If verificar_texto_existe_string(linha, "usulas") = True Then
                        linha = tirar_ultimo_bloco(linha)
                    End If
                    linha = conteudo_string_caracteres_validos(linha, "01234567890.,")

                    ' An empty result or "0,00" adds no coverage row.
                    If linha <> "" And linha <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = linha
                    End If


                End If


                'DANOS CORPORAIS
                '-------------------------------------
                controle = verifica_linha_texto(TextBox1, "RCF-V Danos Corporais")
                If controle = 0 Then
                    controle = verifica_linha_texto(TextBox1, "Corporais")
                Else
                    ' With the "RCF-V Danos Corporais" label, the value sits on the line before
                    ' it, the opposite direction from the property-damage case.
                    controle -= 1
                End If
                If controle <> 0 Then
                    linha = conteudo_linha(TextBox1, controle)

                    linha = Trim(linha)
                    If verificar_texto_existe_string(linha, "usulas") = True Then
                        linha = tirar_ultimo_bloco(linha)
                    End If
                    linha = conteudo_string_caracteres_validos(linha, "01234567890.,")

                    If linha <> "" And linha <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = linha
                    End If


                End If
            End If

            'APP MORTE
            '-------------------------------------
            controle = verifica_linha_texto(TextBox1, "APP-Morte")
            If controle <> 0 Then

                linha = my_trim(conteudo_linha(TextBox1, controle))
                ' The death benefit is read from the label's own line when that line starts with a
                ' digit, and from the line above otherwise. Only the leading run of digits, dots
                ' and commas is kept.
                If IsNumeric(Mid(linha, 1, 1)) Then
                    linha = conteudo_linha_enquanto_cadeia(linha, "01234567890.,")
                Else
                    linha = my_trim(conteudo_linha(TextBox1, controle - 1))
                    linha = conteudo_linha_enquanto_cadeia(linha, "01234567890.,")
                End If
                If linha <> "" And linha <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = linha
                End If

            End If

            'APP invalidez AUTO
            '-------------------------------------
            controle = verifica_linha_texto(TextBox1, "APP-Invalidez Permanente")
            If controle <> 0 Then

                linha = my_trim(conteudo_linha(TextBox1, controle))
                ' Uses the same same-line-or-line-above rule as the death benefit, but stores the
                ' result under id 8.
                If IsNumeric(Mid(linha, 1, 1)) Then
                    linha = conteudo_linha_enquanto_cadeia(linha, "01234567890.,")
                Else
                    linha = my_trim(conteudo_linha(TextBox1, controle - 1))
                    linha = conteudo_linha_enquanto_cadeia(linha, "01234567890.,")
                End If
                If linha <> "" And linha <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = linha
                End If

            End If

            'DANOS MORAIS
            '--------------------------------------------------------------------
            controle = verifica_linha_texto(TextBox1, "Danos morais - Cobertura até R$")
            If controle <> 0 Then
                linha = conteudo_linha(TextBox1, controle)
                ' The moral-damages amount follows the label text on the same line and is stored
                ' under id 10 unless it is empty or "0,00".
                linha = conteudo_linha_apostexto(linha, "Danos morais - Cobertura até R$")
                linha = conteudo_linha_enquanto_cadeia(linha, "01234567890.,")
                linha = my_trim(linha)
                If linha <> "" And linha <> "0,00" Then

                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = linha

                End If
            End If

            ' Reached only when every section was parsed without an exception.
            stImporta.confirma = True
            Return True


        Catch ex As Exception
            ' Any failure is reported only as False. Rows and fields written before the error stay
            ' in dsImportaMemoria, and stImporta.confirma is not set here.
            Return False

        End Try

    End Function


#End Region


End Class
