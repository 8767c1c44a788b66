' Parses an insurance proposal pasted as plain text in TextBox1 into the in-memory dataset
' dsImportaMemoria. Each field is found by searching for a fixed label with verifica_linha_texto.
' The value is then read from the same line, or from a line at a fixed offset, through the shared
' text helpers. Term, policy, vehicle and deductible data go into one seguro row. Each coverage
' found appends a coberturas row tagged with an id_importacao code and its amount text. Success
' sets stImporta.confirma and returns True, while any exception returns False and keeps whatever
' rows were already added.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sections run in a fixed order: the seguro row is added and filled first, then coverage rows
    ''' are appended. Any label that is not found leaves that column at its default or unset rather
    ''' than failing.
    ''' </summary>
    Public Function carregar_proposta_05321_web() As Boolean
        Dim texto_resultado As String
        Dim bloco_resultado As String
        Dim V_ind_linha_encontrada As Integer
        Dim V_tipo_cobertura As Integer
        Try
            'add seguro
            dsImportaMemoria.seguro.Rows.Add()
            ' Row 0 is addressed directly, so the values land in the row just added only when the
            ' seguro table was empty on entry.
            With dsImportaMemoria.seguro.Rows(0)
                'vigencia
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "VIGÊNCIA")
                If V_ind_linha_encontrada <> 0 Then
                    ' A result of 0 is treated as "label not found" throughout this method. The
                    ' start and end dates are read 5 and 6 lines below the label, keeping only
                    ' digits and slashes, and each is stored only if IsDate accepts it.
                    V_ind_linha_encontrada = V_ind_linha_encontrada + 5 'avancos da linha
                    texto_resultado = conteudo_linha_caracteres_validos(TextBox1, V_ind_linha_encontrada, "0123456789/")
                    If IsDate(texto_resultado) Then .Item("dtiniciovig") = CDate(texto_resultado)
                    texto_resultado = conteudo_linha_caracteres_validos(TextBox1, V_ind_linha_encontrada + 1, "0123456789/")
                    If IsDate(texto_resultado) Then .Item("dtfinalvig") = CDate(texto_resultado)
                End If
                'tipo proposta
                .Item("tipoproposta") = 1
                ' tipoproposta keeps 1 unless the next line mentions RENOVAÇÃO (2) or Substituição
                ' (3). The checks run in that order, so a line containing both ends as 3.
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Tipo de Operação")
                If V_ind_linha_encontrada <> 0 Then
                    texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada + 1) 'proxima linha
                    'Tipo de Operação: RENOVAÇÃO/ANUAL
                    If verificar_texto_existe_string(texto_resultado, "RENOVAÇÃO") Then .Item("tipoproposta") = 2
                    If verificar_texto_existe_string(texto_resultado, "Substituição") Then .Item("tipoproposta") = 3
                End If
                'proposta e apolice
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Nº da Proposta na CIA")
                ' The proposal number is the rest of the label's own line. That text is cut before
                ' Tarifa, stripped of a leading "(Auto)" and cut before a repeated label, then
                ' limited to 25 characters.
                If V_ind_linha_encontrada <> 0 Then
                    texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada)
                    texto_resultado = my_trim(conteudo_linha_apostexto(texto_resultado, "Nº da Proposta na CIA"))
                    If my_trim(texto_resultado) <> "" Then
                        'retirar data limite de pagamento
                        If verificar_texto_existe_string(texto_resultado, "Tarifa") Then texto_resultado = conteudo_linha_antestexto(texto_resultado, "Tarifa", False)
                        '5499705-000-a
                        If Mid(texto_resultado, 1, 6) = "(Auto)" Then texto_resultado = conteudo_linha_apostexto(texto_resultado, "(Auto)")
                        ' If the label text appears again in the remainder, only the part before
                        ' it is kept.
                        If verificar_texto_existe_string(texto_resultado, "Nº da Proposta na CIA") Then texto_resultado = conteudo_linha_antestexto(texto_resultado, "Nº da Proposta na CIA", False)
                        'truncar encontrar
                        If Len(texto_resultado) > 25 Then texto_resultado = Mid(texto_resultado, 1, 25)
                        ' Example: a 30-character remainder keeps only characters 1 to 25.
                        .Item("nproposta") = texto_resultado
                    End If
                Else
                    ' This fallback label is used only when the proposal label is absent entirely.
                    ' It gets the Tarifa cut and the 25-character limit, but not the "(Auto)" or
                    ' repeated-label steps.
                    V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Nº da Proposta de Renovação")
                    If V_ind_linha_encontrada <> 0 Then
                        texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada)
                        texto_resultado = my_trim(conteudo_linha_apostexto(texto_resultado, "Nº da Proposta de Renovação"))
                        If my_trim(texto_resultado) <> "" Then
                            'retirar data limite de pagamento
                            If verificar_texto_existe_string(texto_resultado, "Tarifa") Then texto_resultado = conteudo_linha_antestexto(texto_resultado, "Tarifa", False)
                            'truncar encontrar
                            If Len(texto_resultado) > 25 Then texto_resultado = Mid(texto_resultado, 1, 25)
                            .Item("nproposta") = texto_resultado
                        End If
                    End If
                End If
                ' Policy number, endorsement number and endorsement type start empty. Only
                ' napolice can be filled later, from the electronic-issue line.
                .Item("napolice") = "" '"EMITIDO eletronicamente Vigência Final"
                .Item("nendosso") = "" '"Num. Endosso"
                .Item("tipoendosso") = "" 'nao sei como vem
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Documento EMITIDO eletronicamente")
                If V_ind_linha_encontrada <> 0 Then
                    texto_resultado = my_trim(conteudo_linha(TextBox1, V_ind_linha_encontrada))
                    ' The text after "apólice" is read with an allowed set of digits, space,
                    ' slash, hyphen and dot, then trimmed before being stored.
                    texto_resultado = conteudo_linha_apostexto(texto_resultado, "apólice")
                    texto_resultado = conteudo_linha_enquanto_cadeia(texto_resultado, "01234567890 /-.")
                    texto_resultado = my_trim(texto_resultado)
                    .Item("napolice") = texto_resultado
                End If
                'veiculo selecionado
                .Item("zerovf") = False
                ' A line containing "0Km" anywhere marks the vehicle as new; otherwise zerovf
                ' stays False.
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "0Km")
                If V_ind_linha_encontrada <> 0 Then .Item("zerovf") = True
                'end-similar em outras cias
                '******************************
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora")
                ' Vehicle data sits at fixed offsets below this label. Line +2 holds the years,
                ' seats, plate, chassis and renavam. Line +1 holds the FIPE code, fuel and doors,
                ' and line +6 holds the bonus class.
                If V_ind_linha_encontrada <> 0 Then
                    'ano fabricacao modelo
                    texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada + 2)
                    'ano modelo
                    .Item("anofab") = Val(Mid(texto_resultado, 1, 4))
                    ' Years are taken by position, from characters 1-4 and 6-9. For example,
                    ' "2019/2020 ..." gives anofab 2019 and anomod 2020. Val yields 0 when the
                    ' characters are not numeric.
                    .Item("anomod") = Val(Mid(texto_resultado, 6, 4))
                    'passageiros
                    bloco_resultado = bloco_da_linha(texto_resultado, 2)
                    If IsNumeric(bloco_resultado) Then
                        ' Only numeric seat counts below 100 are stored.
                        If Val(bloco_resultado) < 100 Then .Item("passageiros") = Val(bloco_resultado)
                    End If
                    'placa
                    bloco_resultado = bloco_da_linha(texto_resultado, 3)
                    ' A 7-character third block is taken as the plate and stored as 3 characters,
                    ' a hyphen and 4 characters, e.g. "ABC1D23" becomes "ABC-1D23". Chassis and
                    ' renavam then shift to blocks 4 and 5. Otherwise block 3 itself is tested as
                    ' a 17-character chassis and renavam comes from block 4.
                    If Len(bloco_resultado) = 7 Then
                        .Item("placa") = Mid(bloco_resultado, 1, 3) & "-" & Mid(bloco_resultado, 4, 4)
                        'chassi
                        bloco_resultado = bloco_da_linha(texto_resultado, 4)
                        If Len(bloco_resultado) = 17 Then .Item("chassi") = bloco_resultado
                        'renavam
                        bloco_resultado = bloco_da_linha(texto_resultado, 5)
                        If IsNumeric(bloco_resultado) Then .Item("renavam") = Val(bloco_resultado)
                    Else
                        'chassi
                        If Len(bloco_resultado) = 17 Then .Item("chassi") = bloco_resultado
                        'renavam
                        bloco_resultado = bloco_da_linha(texto_resultado, 4)
                        If IsNumeric(bloco_resultado) Then .Item("renavam") = Val(bloco_resultado)
                    End If
                    'fipe combustivel portas
                    texto_resultado = my_trim(conteudo_linha(TextBox1, V_ind_linha_encontrada + 1))
                    'fipe
                    bloco_resultado = bloco_da_linha(texto_resultado, 2)
                    ' The FIPE code is the second block of the line just below the label.
                    If IsNumeric(bloco_resultado) Then .Item("codigofipe") = Val(bloco_resultado)
                    'portas
                    bloco_resultado = ultimo_bloco(texto_resultado)
                    If IsNumeric(bloco_resultado) Then
                        If Val(bloco_resultado) < 10 Then .Item("portas") = Val(bloco_resultado)
                    End If
                    'retirar ultimo bloco
                    texto_resultado = tirar_ultimo_bloco(texto_resultado)
                    bloco_resultado = ultimo_bloco(texto_resultado)
                    bloco_resultado = my_trim(bloco_resultado)
                    ' Only these four exact names set combustivel, and the codes are not
                    ' sequential (the combined fuel is 8). Any other fuel text leaves the column
                    ' unset.
                    Select Case bloco_resultado
                        Case Is = "Álcool"
                            .Item("combustivel") = 1
                        Case Is = "Gasolina"
                            .Item("combustivel") = 2
                        Case Is = "Diesel"
                            .Item("combustivel") = 3
                        Case Is = "Gasolina/Álcool"
                            .Item("combustivel") = 8
                    End Select
                    'bonus
                    texto_resultado = my_trim(conteudo_linha(TextBox1, V_ind_linha_encontrada + 6))
                    ' The bonus class is the text after "Classe" on line +6. It is stored only
                    ' when it is numeric and no more than 10.
                    If verificar_texto_existe_string(texto_resultado, "Classe") Then
                        texto_resultado = my_trim(conteudo_linha_apostexto(texto_resultado, "Classe"))
                        If IsNumeric(texto_resultado) Then
                            If Val(texto_resultado) <= 10 Then .Item("bonus") = Val(texto_resultado)
                        End If
                    End If
                End If
                'descr demais dados
                .Item("descr") = UCase(stImporta.descricaoseguro)
                ' tipofranquia defaults to 1, and the first digit of the number taken from the
                ' "Franquia:" line selects the code. For example, if the number is 4000, the first
                ' digit 4 maps to code 2.
                .Item("tipofranquia") = 1
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Franquia:") 'Franq: 4000 MAIOR PERDA TOT Franquia Casco R$ 5.342,97
                If V_ind_linha_encontrada <> 0 Then
                    texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada)
                    texto_resultado = conteudo_linha_numero(texto_resultado)
                    texto_resultado = Mid(texto_resultado, 1, 1)
                    If my_trim(texto_resultado) <> "" Then
                        If IsNumeric(texto_resultado) Then
                            ' The digit-to-code mapping is not the identity: 2→8, 4→2, 5→4, 6→5,
                            ' 7→6 and 8→7. Digits 1 and 3 keep their value, and 0 or 9 leave the
                            ' default of 1.
                            Select Case texto_resultado
                                Case Is = "1"
                                    .Item("tipofranquia") = 1
                                Case Is = "2"
                                    .Item("tipofranquia") = 8
                                Case Is = "3"
                                    .Item("tipofranquia") = 3
                                Case Is = "4"
                                    .Item("tipofranquia") = 2
                                Case Is = "5"
                                    .Item("tipofranquia") = 4
                                Case Is = "6"
                                    .Item("tipofranquia") = 5
                                Case Is = "7"
                                    .Item("tipofranquia") = 6
                                Case Is = "8"
                                    .Item("tipofranquia") = 7
                            End Select
                        End If
                    End If
                End If
                'Franquia Casco R$ 5.342,97
                .Item("vlfranquia") = 0
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Franquia Casco") 'Franq: 4000 MAIOR PERDA TOT Franquia Casco R$ 5.342,97
                If V_ind_linha_encontrada <> 0 Then
                    ' The deductible amount is read from the line above "Franquia Casco", scanning
                    ' from the end over digits, dots and commas. vlfranquia stays 0 when the
                    ' result is empty or not numeric.
                    texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada - 1)
                    texto_resultado = conteudo_linha_enquanto_cadeia_inverso(texto_resultado, "0123456789.,")
                    texto_resultado = conteudo_linha_enquanto_cadeia_inverso(texto_resultado, "0123456789.,")
                    If my_trim(texto_resultado) <> "" Then
                        If IsNumeric(texto_resultado) Then .Item("vlfranquia") = texto_resultado
                    End If
                End If
                ' The three kit-gas phrases are tested in order and the first match wins. Without
                ' kit gives 1, with kit and cover gives 2, and with kit without cover gives 3. If
                ' none is found, kitgas is left unset.
                V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Veículo sem Kit gás")
                If V_ind_linha_encontrada <> 0 Then
                    .Item("kitgas") = 1
                Else
                    V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Veículo com Kit gás e com a contratação da cobertura")
                    If V_ind_linha_encontrada <> 0 Then
                        .Item("kitgas") = 2
                    Else
                        V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Veículo com Kit gás sem a contratação da cobertura")
                        If V_ind_linha_encontrada <> 0 Then .Item("kitgas") = 3
                    End If
                End If
                ' Use type, armoring and tracker are fixed values here and are not read from the
                ' text.
                .Item("tipouso") = "PARTICULAR"
                .Item("blindadovf") = False
                .Item("rastreador") = Rastreador.NaoFez
            End With
            'franquias
            '**************************************************
            V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Cobertura do veículo Franquia")
            If V_ind_linha_encontrada <> 0 Then
                If verificar_texto_existe(TextBox1, "Colisão", V_ind_linha_encontrada + 1) Then
                    If verificar_texto_existe(TextBox1, "Determinado", V_ind_linha_encontrada + 1) Then
                        V_tipo_cobertura = 2
                    Else
                        V_tipo_cobertura = 1
                    End If
                Else
                    If verificar_texto_existe(TextBox1, "Determinado", V_ind_linha_encontrada + 1) Then
                        V_tipo_cobertura = 4
                    Else
                        V_tipo_cobertura = 3
                    End If
                End If
                'trata tipo_cobertura 1 e 3
                If V_tipo_cobertura = 1 Or V_tipo_cobertura = 3 Then
                    V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Em caso de indenização integral, a mesma, será de")
                    If V_ind_linha_encontrada <> 0 Then
                        texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada)
                        texto_resultado = conteudo_linha_apostexto(texto_resultado, "Em caso de indenização integral, a mesma, será de")
                        texto_resultado = conteudo_linha_enquanto_cadeia(texto_resultado, "01234567890.,")
                        texto_resultado = my_trim(texto_resultado)
                        If texto_resultado <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            ' Rows.Count - 1 addresses the row appended on the line before.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = V_tipo_cobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_resultado
                        End If
                    End If
                Else
                    V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Determinado ( R$")
                    If V_ind_linha_encontrada <> 0 Then
                        texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada)
                        texto_resultado = conteudo_linha_apostexto(texto_resultado, "Determinado ( R$")
                        texto_resultado = conteudo_linha_enquanto_cadeia(texto_resultado, "01234567890.,")
                        texto_resultado = my_trim(texto_resultado)
                        If texto_resultado <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = V_tipo_cobertura
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_resultado
                        End If
                    End If
                End If
            End If
            'Terceiros RCF-V - Danos Materiais
            V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "RCF-V Danos Materiais")
            If V_ind_linha_encontrada <> 0 Then
                ' The material-damage amount is on the line below its label and is stored under
                ' code 5. Empty and "0,00" amounts add no row.
                texto_resultado = conteudo_linha_caracteres_validos(TextBox1, V_ind_linha_encontrada + 1, "01234567890.,")
                If texto_resultado <> "" And texto_resultado <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_resultado
                End If
            End If
            'Terceiros RCF-V - Danos Corporais
            V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "RCF-V Danos Corporais")
            If V_ind_linha_encontrada <> 0 Then
                ' Unlike material damage, the bodily-damage amount is read from the line above its
                ' label and is stored under code 6.
                texto_resultado = conteudo_linha_caracteres_validos(TextBox1, V_ind_linha_encontrada - 1, "01234567890.,")
                If texto_resultado <> "" And texto_resultado <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_resultado
                End If
            End If
            'Acidentes Pessoais Passageiros
            V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "APP-Morte/Invalidez")
            If V_ind_linha_encontrada <> 0 Then
                'anterior encontrar
                texto_resultado = my_trim(conteudo_linha(TextBox1, V_ind_linha_encontrada))
                ' Three layouts are handled. If the label line starts with a digit, its leading
                ' number is used. If it starts with "R$", its second block is used. Otherwise the
                ' leading number of the previous line is used.
                If IsNumeric(Mid(texto_resultado, 1, 1)) Then
                    '1 e igual
                    texto_resultado = conteudo_linha_enquanto_cadeia(texto_resultado, "01234567890.,")
                ElseIf Mid(texto_resultado, 1, 2) = "R$" Then
                    '2 primeiro bloco
                    texto_resultado = bloco_da_linha(texto_resultado, 2)
                Else
                    'em outros layouts a linha anterior
                    texto_resultado = my_trim(conteudo_linha(TextBox1, V_ind_linha_encontrada - 1))
                    texto_resultado = conteudo_linha_enquanto_cadeia(texto_resultado, "01234567890.,")
                End If
                If texto_resultado <> "" And texto_resultado <> "0,00" Then
                    ' The same passenger-accident amount is recorded twice, as two rows with codes
                    ' 7 and 8.
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_resultado
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_resultado
                End If
            End If
            'Terceiros RCF-V - Danos Morais
            V_ind_linha_encontrada = verifica_linha_texto(TextBox1, "Danos morais - Cobertura até R$")
            ' The moral-damages amount follows the label on the same line. It is stored under code
            ' 10 unless it is empty or "0,00".
            If V_ind_linha_encontrada <> 0 Then
                texto_resultado = conteudo_linha(TextBox1, V_ind_linha_encontrada)
                texto_resultado = conteudo_linha_apostexto(texto_resultado, "Danos morais - Cobertura até R$")
                texto_resultado = conteudo_linha_enquanto_cadeia(texto_resultado, "01234567890.,")
                texto_resultado = my_trim(texto_resultado)
                If texto_resultado <> "" And texto_resultado <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = texto_resultado
                End If
            End If
            ' This is reached only after every section has run without an exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Rows added before the failure remain in dsImportaMemoria, and stImporta.confirma is
            ' not set on this path.
            Return False
        End Try
    End Function

End Class
