' Reads a proposal laid out as labelled lines in TextBox1 and fills the in-memory dataset
' dsImportaMemoria with one seguro row of policy and vehicle data, plus one coberturas row per
' coverage amount found. Each field follows the same path: find the line by its label, read and
' trim that line, cut away the text up to the label, pick one block, validate it, and store it
' only when it passes. A failed check leaves the column unset or at its default rather than
' stopping the import. The shared state stImporta selects the branches: "NR" is read as a new
' proposal and any other value as an endorsement. The same state is also changed here, since
' descricaoseguro is normalized and confirma is set on success.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True once every field has been tried, and False if anything throws. Rows already
    ''' added before an exception stay in dsImportaMemoria, because nothing removes them.
    ''' </summary>
    Public Function carregar_proposta_05118_2017() As Boolean
        Try
            ' The code then writes to Rows(0), so it expects the seguro table to be empty on
            ' entry. If a row were already there, the fields would go into that old row and the
            ' new one would stay blank.
            dsImportaMemoria.seguro.Rows.Add()

            With dsImportaMemoria.seguro.Rows(0)

                'TIPO
                .Item("tipoproposta") = 1

                ' For "NR" the type stays 1 unless a "Tipo:" line exists and lacks "Seguro Novo",
                ' which gives 2. A missing "Tipo:" line therefore also leaves 1. Any other
                ' tipoproposta is stored as type 3 with a fixed endorsement text.
                If stImporta.tipoproposta = "NR" Then
                    Dim linha_tipo As Integer, str As String

                    linha_tipo = verifica_linha_texto(TextBox1, "Tipo:")
                    ' The Integer line index is used as a Boolean here, so any nonzero index
                    ' counts as found.
                    If linha_tipo Then
                        str = my_trim(conteudo_linha(TextBox1, linha_tipo))

                        If Not (verificar_texto_existe_string(str, "Seguro Novo")) Then
                            .Item("tipoproposta") = 2
                        End If
                    End If
                Else
                    .Item("tipoproposta") = 3
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If

                'Vigencia
                Dim linha_vig As Integer = verifica_linha_texto(TextBox1, "Vigência:")
                If linha_vig <> 0 Then
                    Dim linha_vig_str As String = my_trim(conteudo_linha(TextBox1, linha_vig))

                    ' The start date is block 2 of the line. The end date is normally block 4, and
                    ' block 5 is tried when one more token sits before it. Each date is stored
                    ' only if IsDate accepts it, otherwise the column stays unset.
                    Dim dt_inicio As String = bloco_da_linha(linha_vig_str, 2)

                    If IsDate(dt_inicio) Then
                        .Item("dtiniciovig") = CDate(dt_inicio)
                    End If

                    Dim dt_final As String = bloco_da_linha(linha_vig_str, 4)

                    If IsDate(dt_final) Then
                        .Item("dtfinalvig") = CDate(dt_final)
                    Else
                        dt_final = bloco_da_linha(linha_vig_str, 5)

                        If IsDate(dt_final) Then
                            .Item("dtfinalvig") = CDate(dt_final)
                        End If
                    End If

                End If

                Dim linha_nproposta As Integer
                Dim strNproposta As String
                If stImporta.tipoproposta = "NR" Then
                    ' Both the accented and the unaccented label are accepted, since either
                    ' spelling may appear in the text.
                    linha_nproposta = verifica_linha_texto_2(TextBox1, "Número da Proposta:", "Numero da Proposta:")
                    If linha_nproposta <> 0 Then
                        strNproposta = my_trim(conteudo_linha(TextBox1, linha_nproposta))
                        strNproposta = my_trim(conteudo_linha_apostexto_2(strNproposta, "Número da Proposta:", "Numero da Proposta:"))

                        ' The number is stored only if the whole text after the label is numeric.
                        ' Any trailing text makes it fail.
                        If IsNumeric(strNproposta) Then
                            .Item("nproposta") = strNproposta
                        End If
                    End If

                    ' New proposals carry no policy number, so it is blanked explicitly.
                    .Item("napolice") = ""
                Else
                    ' For endorsements the endorsement request number fills nproposta. Only its
                    ' first block is kept, so text after it on the same line is ignored.
                    linha_nproposta = verifica_linha_texto_2(TextBox1, "Nº Pedido Endosso:", "No Pedido Endosso:")
                    If linha_nproposta <> 0 Then
                        strNproposta = my_trim(conteudo_linha(TextBox1, linha_nproposta))
                        strNproposta = my_trim(conteudo_linha_apostexto_2(strNproposta, "Nº Pedido Endosso:", "No Pedido Endosso:"))
                        strNproposta = bloco_da_linha(strNproposta, 1)

                        If IsNumeric(strNproposta) Then
                            .Item("nproposta") = strNproposta
                        End If
                    End If

                    'PEGAR APOLICE
                    Dim linha_apolice As Integer
                    linha_apolice = verifica_linha_texto(TextBox1, "Apólice:")
                    Dim str_apolice As String
                    str_apolice = my_trim(conteudo_linha(TextBox1, linha_apolice))
                    str_apolice = my_trim(conteudo_linha_apostexto(str_apolice, "Apólice:"))
                    str_apolice = bloco_da_linha(str_apolice, 1)

                    ' A policy number longer than 20 characters is replaced by an empty string
                    ' instead of being stored.
                    If Len(str_apolice) <= 20 Then
                        .Item("napolice") = str_apolice
                    Else
                        .Item("napolice") = ""
                    End If
                End If

                ' The endorsement number is always left empty, in both branches.
                .Item("nendosso") = ""

                'MARCA/MODELO/ANO MODELO/ANO FABRICACAO
                Dim linha_anomod As Integer
                linha_anomod = verifica_linha_texto(TextBox1, "Ano/Modelo:")
                If linha_anomod <> 0 Then
                    Dim str_anomod As String
                    str_anomod = my_trim(conteudo_linha(TextBox1, linha_anomod))
                    str_anomod = my_trim(conteudo_linha_apostexto(str_anomod, "Ano/Modelo:"))
                    str_anomod = bloco_da_linha(str_anomod, 1)

                    ' Only a 4-character numeric first block is accepted. The same year is written
                    ' to both anomod and anofab, because the text gives a single value.
                    If Len(str_anomod) = 4 Then
                        If IsNumeric(str_anomod) Then
                            .Item("anomod") = str_anomod
                            .Item("anofab") = str_anomod
                        End If
                    End If
                End If

                'PLACA
                Dim linha_placa As Integer
                linha_placa = verifica_linha_texto(TextBox1, "Placa:")
                If linha_placa <> 0 Then
                    Dim str_placa As String
                    str_placa = my_trim(conteudo_linha(TextBox1, linha_placa))
                    str_placa = my_trim(conteudo_linha_apostexto(str_placa, "Placa:"))
                    str_placa = bloco_da_linha(str_placa, 1)

                    ' An exactly 8-character plate is stored as is, except "AVI-0000", which is
                    ' stored as empty. A longer block is cut to 8 and kept only if characters 5
                    ' to 8 are numeric, e.g. "ABC-1234X" becomes "ABC-1234".
                    If Len(str_placa) = 8 Then
                        If str_placa = "AVI-0000" Then
                            .Item("placa") = ""
                        Else
                            .Item("placa") = str_placa
                        End If
                    ElseIf Len(str_placa) > 8 Then
                        str_placa = Mid(str_placa, 1, 8)

                        ' This checks positions 5 to 8 of the cut plate, the digits after a
                        ' three-letter prefix and hyphen. If they are not numeric, no plate is
                        ' stored.
                        If IsNumeric(Mid(str_placa, 5, 4)) Then
                            If str_placa = "AVI-0000" Then
                                .Item("placa") = ""
                            Else
                                .Item("placa") = str_placa
                            End If
                        End If
                    End If
                End If

                'ZERO KM'
                Dim linha_zeroKM As Integer
                linha_zeroKM = verifica_linha_texto(TextBox1, "Zero KM:")
                If linha_zeroKM <> 0 Then
                    Dim str_zeroKM As String
                    str_zeroKM = my_trim(conteudo_linha(TextBox1, linha_zeroKM))
                    str_zeroKM = my_trim(conteudo_linha_apostexto(str_zeroKM, "Zero KM:"))

                    ' Only a leading "S" sets zerovf to True. Any other answer leaves the column
                    ' untouched rather than False.
                    If Mid(str_zeroKM, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    End If
                End If

                'CHASSI'
                Dim linha_chassi As Integer
                linha_chassi = verifica_linha_texto(TextBox1, "Chassi:")
                If linha_chassi <> 0 Then
                    Dim str_chassi As String
                    str_chassi = my_trim(conteudo_linha(TextBox1, linha_chassi))
                    str_chassi = my_trim(conteudo_linha_apostexto(str_chassi, "Chassi:"))

                    ' The chassis is stored only when it is exactly 17 characters long. Any other
                    ' length leaves the column unset.
                    If Len(str_chassi) = 17 Then
                        .Item("chassi") = str_chassi
                    End If
                End If

                'Codigo Fipe
                Dim linha_Fipe As Integer
                linha_Fipe = verifica_linha_texto(TextBox1, "Código FIPE:")
                If linha_Fipe <> 0 Then
                    Dim str_codigofipe As String
                    str_codigofipe = my_trim(conteudo_linha(TextBox1, linha_Fipe))
                    str_codigofipe = my_trim(conteudo_linha_apostexto(str_codigofipe, "Código FIPE:"))
                    ' The 7th character is dropped and the 8th is appended to the first six. For
                    ' example, "123456-7" becomes "1234567", which then passes IsNumeric and is
                    ' stored through Val.
                    str_codigofipe = Mid(str_codigofipe, 1, 6) & Mid(str_codigofipe, 8, 1)

                    If IsNumeric(str_codigofipe) Then
                        .Item("codigofipe") = Val(str_codigofipe)
                    End If
                End If

                ' A description containing "FLEX" wins over the "Combustível:" line and gets the
                ' same code, 8, as "GASOLINA E ALCOOL". The check runs before descricaoseguro is
                ' uppercased below, so it only matches text already in upper case.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") = True Then
                    .Item("combustivel") = 8
                Else
                    'PEGAR COMBUSTIVEL
                    Dim linha_comb As Integer
                    linha_comb = verifica_linha_texto(TextBox1, "Combustível:")
                    If linha_comb <> 0 Then
                        Dim str_comb As String
                        str_comb = my_trim(conteudo_linha(TextBox1, linha_comb))
                        str_comb = my_trim(conteudo_linha_apostexto(str_comb, "Combustível:"))

                        ' The combined text must be tested first. It contains both "ALCOOL" and
                        ' "GASOLINA", so testing either of those first would misclassify it as 1
                        ' or 2.
                        If verificar_texto_existe_string(str_comb, "GASOLINA E ALCOOL") Then
                            .Item("combustivel") = 8
                        ElseIf verificar_texto_existe_string(str_comb, "ALCOOL") Then
                            .Item("combustivel") = 1
                        ElseIf verificar_texto_existe_string(str_comb, "GASOLINA") Then
                            .Item("combustivel") = 2
                        ElseIf verificar_texto_existe_string(str_comb, "DIESEL") Then
                            .Item("combustivel") = 3
                        End If
                    End If
                End If

                ' This normalizes the shared description in stImporta itself, so later readers of
                ' stImporta also see the uppercased, trimmed text.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro

                Dim linha_qtd_portas As Integer
                ' The label may appear on any line. Its presence gives 4 doors, and its absence,
                ' including any other wording, gives 2.
                linha_qtd_portas = verifica_linha_texto(TextBox1, "PASSEIO QUATRO")
                If linha_qtd_portas <> 0 Then
                    .Item("portas") = 4
                Else
                    .Item("portas") = 2
                End If


                ' These are the defaults for when no "Tipo de Franquia:" line exists. The block
                ' below overwrites them when it finds one.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0

                'TIPO DE FRANQUIA E VALOR
                Dim linha_tipofranquia As Integer
                linha_tipofranquia = verifica_linha_texto(TextBox1, "Tipo de Franquia:")
                If linha_tipofranquia <> 0 Then
                    Dim str_tipofranquia As String
                    str_tipofranquia = my_trim(conteudo_linha(TextBox1, linha_tipofranquia))
                    str_tipofranquia = my_trim(conteudo_linha_apostexto(str_tipofranquia, "Tipo de Franquia:"))

                    If str_tipofranquia = "" Then
                        .Item("tipofranquia") = 1
                    Else
                        ' An exact "NORMAL" gives 1, an exact "REDUZIDA" gives 11, and any other
                        ' non-empty text gives 9. Empty text keeps 1.
                        Select Case str_tipofranquia
                            Case "NORMAL"
                                .Item("tipofranquia") = 1
                            Case "REDUZIDA"
                                .Item("tipofranquia") = 11
                            Case Else
                                .Item("tipofranquia") = 9
                        End Select
                    End If

                    ' The deductible amount is expected two lines below the type line. Dropping
                    ' the last block and then taking the last one picks the second-to-last block.
                    ' For example, "A B 500,00 X" gives "500,00".
                    str_tipofranquia = my_trim(conteudo_linha(TextBox1, linha_tipofranquia + 2))
                    str_tipofranquia = tirar_ultimo_bloco(str_tipofranquia)
                    str_tipofranquia = ultimo_bloco(str_tipofranquia)

                    If IsNumeric(str_tipofranquia) Then
                        .Item("vlfranquia") = str_tipofranquia
                    Else
                        'pegar franquia
                        linha_tipofranquia = verifica_linha_texto_2(TextBox1, "Cobertura COMPREENSIVA", "Cobertura Compreensiva")
                        If linha_tipofranquia <> 0 Then
                            str_tipofranquia = my_trim(conteudo_linha(TextBox1, linha_tipofranquia))

                            str_tipofranquia = tirar_ultimo_bloco(str_tipofranquia) 'REMOVER VALOR AGREGADO
                            str_tipofranquia = ultimo_bloco(str_tipofranquia)

                            If IsNumeric(str_tipofranquia) Then
                                .Item("vlfranquia") = str_tipofranquia
                            End If
                        End If
                    End If
                End If

                'CLASSE
                Dim linha_classe As Integer
                linha_classe = verifica_linha_texto(TextBox1, "Bônus Atual:")
                If linha_classe <> 0 Then
                    Dim str_classe As String
                    str_classe = my_trim(conteudo_linha(TextBox1, linha_classe))
                    ' The text after "Classe" is reduced by conteudo_linha_enquanto_cadeia with a
                    ' digits-only set. The result must be numeric before Val stores it as the
                    ' bonus class.
                    str_classe = my_trim(conteudo_linha_apostexto(str_classe, "Classe"))
                    str_classe = conteudo_linha_enquanto_cadeia(str_classe, "0123456789")

                    If IsNumeric(str_classe) Then
                        .Item("bonus") = Val(str_classe)
                    End If
                End If

                'TIPO USO
                .Item("tipouso") = ""

                .Item("blindadovf") = False

                'RASTREADOR
                .Item("rastreador") = Rastreador.NaoFez

            End With

            'Coberturtas

            'Filtro
            Dim vlrfiltro As Single = 0
            Dim linha As Integer

            Dim filtro As Integer = 1

            ' The whole filter section depends on the "Tipo de Franquia:" line. Without it no
            ' filter row is produced, even for endorsements.
            linha = verifica_linha_texto(TextBox1, "Tipo de Franquia:")
            If linha <> 0 Then
                If stImporta.tipoproposta = "NR" Then
                    Dim strtexto As String

                    'Filtro
                    strtexto = my_trim(conteudo_linha(TextBox1, linha + 2))
                    If verificar_texto_existe_string(strtexto, "Cobertura") Then
                        strtexto = bloco_da_linha(strtexto, 2)
                        If UCase(strtexto) = "COMPREENSIVA" Then
                            filtro = 1
                        Else
                            filtro = 3
                        End If

                        'Valor Franquia
                        Dim valor_franquia As String = my_trim(conteudo_linha(TextBox1, linha - 1))

                        Dim vlr_franquia As String = conteudo_linha_enquanto_cadeia(valor_franquia, "0123456789.,")
                        ' The literal "0,00" is skipped here. Any other text that passes IsNumeric
                        ' is converted with CSng.
                        If vlr_franquia <> "0,00" Then
                            If IsNumeric(vlr_franquia) Then
                                vlrfiltro = CSng(vlr_franquia)
                            End If
                        End If
                    ElseIf verificar_texto_existe_string(strtexto, "Valor Determinado") Then
                        'Filtro
                        If verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA") <> 0 Then
                            filtro = 2
                        Else
                            filtro = 3
                        End If

                        'Valor Franquia
                        strtexto = my_trim(conteudo_linha_apostexto(strtexto, "Valor:"))
                        strtexto = bloco_da_linha(strtexto, 1)

                        If IsNumeric(strtexto) Then
                            vlrfiltro = CSng(strtexto)
                        End If

                    End If

                Else
                    'Filtro
                    If verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA") <> 0 Then
                        filtro = 1
                    Else
                        filtro = 3
                    End If

                    'Valor Franquia
                    Dim linha_ajuste As Integer
                    linha_ajuste = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
                    If linha_ajuste <> 0 Then
                        Dim str_ajuste As String = my_trim(conteudo_linha(TextBox1, linha_ajuste))

                        ' Keeps the text between "Ajuste:" and "Tipo". The digits, dots and commas
                        ' at its start then become the amount, unless they read "0,00".
                        str_ajuste = my_trim(conteudo_linha_entretexto(str_ajuste, "Ajuste:", "Tipo"))

                        If str_ajuste <> "" Then
                            Dim vlr_ajuste As String = conteudo_linha_enquanto_cadeia(str_ajuste, "0123456789.,")
                            If vlr_ajuste <> "0,00" Then
                                If IsNumeric(vlr_ajuste) Then
                                    vlrfiltro = CSng(vlr_ajuste)
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' A single filter coverage row is added, with filtro as its id_importacao. Rows.Count
            ' - 1 addresses the row just appended.
            If vlrfiltro <> 0 Then 'FILTRO
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = filtro
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vlrfiltro
            End If

            'LMG DM
            linha = verifica_linha_texto(TextBox1, "LMG DM")
            If linha <> 0 Then
                Dim strtexto As String = my_trim(conteudo_linha(TextBox1, linha))
                strtexto = my_trim(conteudo_linha_apostexto(strtexto, "LMG DM"))

                If strtexto <> "" Then
                    strtexto = bloco_da_linha(strtexto, 1)

                    If IsNumeric(strtexto) Then
                        ' Only the two literal spellings "00,00" and "0,00" are rejected. The
                        ' value is stored as the text string, not converted to a number as the
                        ' filter amount is.
                        If (strtexto <> "00,00") And (strtexto <> "0,00") Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strtexto
                        End If
                    End If
                End If
            End If

            'LMG DC
            linha = verifica_linha_texto(TextBox1, "LMG DC")
            If linha <> 0 Then
                Dim strtexto As String = my_trim(conteudo_linha(TextBox1, linha))
                strtexto = my_trim(conteudo_linha_apostexto(strtexto, "LMG DC"))

                If strtexto <> "" Then
                    strtexto = bloco_da_linha(strtexto, 1)

                    If IsNumeric(strtexto) Then
                        If (strtexto <> "00,00") And (strtexto <> "0,00") Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strtexto
                        End If
                    End If
                End If
            End If

            'Danos Morais
            linha = verifica_linha_texto(TextBox1, "Danos Morais")
            If linha <> 0 Then
                Dim strtexto As String = my_trim(conteudo_linha(TextBox1, linha))
                strtexto = my_trim(conteudo_linha_apostexto(strtexto, "Danos Morais"))

                If strtexto <> "" Then
                    strtexto = bloco_da_linha(strtexto, 1)

                    If IsNumeric(strtexto) Then
                        If (strtexto <> "00,00") And (strtexto <> "0,00") Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strtexto
                        End If
                    End If
                End If
            End If

            'Morte
            linha = verifica_linha_texto(TextBox1, "Morte:")
            If linha <> 0 Then
                Dim strtexto As String = my_trim(conteudo_linha(TextBox1, linha))
                strtexto = my_trim(conteudo_linha_apostexto(strtexto, "Morte:"))

                If strtexto <> "" Then
                    strtexto = bloco_da_linha(strtexto, 1)

                    If IsNumeric(strtexto) Then
                        If (strtexto <> "00,00") And (strtexto <> "0,00") Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strtexto
                        End If
                    End If
                End If
            End If

            'Invalidez Permanente
            linha = verifica_linha_texto(TextBox1, "Invalidez:")
            If linha <> 0 Then
                Dim strtexto As String = my_trim(conteudo_linha(TextBox1, linha))
                strtexto = my_trim(conteudo_linha_apostexto(strtexto, "Invalidez:"))

                If strtexto <> "" Then
                    strtexto = bloco_da_linha(strtexto, 1)

                    If IsNumeric(strtexto) Then
                        If (strtexto <> "00,00") And (strtexto <> "0,00") Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strtexto
                        End If
                    End If
                End If
            End If

            ' confirma is set only on this success path. A caught exception returns before
            ' reaching it, leaving whatever value stImporta already held.
            stImporta.confirma = True

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
