' Reads an insurance proposal pasted as plain text into TextBox1 and turns it into data rows:
' vehicle and policy fields go into the first row of dsImportaMemoria.seguro, and each coverage
' found becomes a new row in dsImportaMemoria.coberturas. The code follows one of two text
' layouts, chosen by stImporta.tipoproposta: "NR" or anything else, the latter read as an
' endorsement. Every field is found the same way: verifica_linha_texto locates a label line, a
' return of 0 is treated as not found, and the value is read from a fixed line offset relative to
' that label. It is then cut with the block helpers and checked with IsNumeric or IsDate before it
' is stored. A field whose label or value check fails is left unset unless a default was written
' earlier, and stImporta.confirma is set only when the whole pass finishes without an exception.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Public Function carregar_proposta_06190_todas_2016() As Boolean

        Try

            ' sp and sp1 are reused for every field, so each read must be guarded by its own idx
            ' test; otherwise a value left over from an earlier field could be stored.
            Dim sp, sp1 As String
            Dim idx As Integer

            ' One row is added, but every write below goes to Rows(0), so the parsed values land
            ' in this new row only when the seguro table is empty on entry.
            VariaveisPublicas.dsImportaMemoria.seguro.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)

                ' The two layouts put the validity period in different places: two lines below
                ' "Informações do Seguro" for NR, and one line above "Vigência do Endosso"
                ' otherwise.
                If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                    idx = verifica_linha_texto(TextBox1, "Informações do Seguro")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 2))
                    End If

                Else

                    idx = verifica_linha_texto(TextBox1, "Vigência do Endosso")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx - 1))
                    End If

                End If

                ' idx comes from whichever branch ran, so when the label is missing the stale sp
                ' is never read. Only blocks 1 and 3 of the line are tried as dates, block 2 is
                ' skipped, and a block that fails IsDate leaves its date column untouched.
                If idx <> 0 Then
                    sp1 = bloco_da_linha(sp, 1)
                    If IsDate(sp1) Then
                        .Item("dtiniciovig") = CDate(sp1)
                    End If

                    sp1 = bloco_da_linha(sp, 3)
                    If IsDate(sp1) Then
                        .Item("dtfinalvig") = CDate(sp1)
                    End If

                End If

                ' NR proposals are new (1) or renewal (2), judged by the line after "Tipo de
                ' Seguro". Endorsements are always stored as type 3 with no label lookup.
                If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                    idx = verifica_linha_texto(TextBox1, "Tipo de Seguro")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))

                        'renovado
                        If Mid(sp, 1, 6) = "RENOVA" Then
                            .Item("tipoproposta") = 2
                            'novo
                        Else
                            .Item("tipoproposta") = 1
                        End If

                    End If

                Else

                    .Item("tipoproposta") = 3

                End If

                ' Only the first block of the line after "Negócio" is kept. It is stored only when
                ' it is at most 25 characters long; if it is longer or the label is missing,
                ' nproposta stays unset.
                idx = verifica_linha_texto(TextBox1, "Negócio")
                If idx <> 0 Then
                    sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                    sp = bloco_da_linha(sp, 1)
                    If Len(sp) <= 25 Then
                        .Item("nproposta") = sp
                    End If
                End If
                ' Policy and endorsement numbers are always blanked, because this import reads
                ' neither from the text.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                .Item("descr") = VariaveisPublicas.stImporta.descricaoseguro


                If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                    ' In the NR layout the chassis value sits on the line above its label. Only a
                    ' value of exactly 17 characters is accepted.
                    idx = verifica_linha_texto(TextBox1, "Chassi Decodificado")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx - 1))
                        sp = my_trim(sp)
                        If Len(sp) = 17 Then
                            .Item("chassi") = sp
                        End If
                    End If

                    idx = verifica_linha_texto(TextBox1, "Placa")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        ' Lines holding "AAVISAR", "SIM", "NÃO" or "Chassi" are not plates, so
                        ' they are skipped. A 7-character value gets a hyphen, for example
                        ' "ABC1234" becomes "ABC-1234", while an 8-character value is kept as it
                        ' stands.
                        If sp <> "AAVISAR" And sp <> "SIM" And sp <> "NÃO" And sp <> "Chassi" Then
                            If Len(sp) = 7 Then
                                .Item("placa") = Mid(sp, 1, 3) & "-" & Mid(sp, 4, 4)
                            ElseIf Len(sp) = 8 Then
                                .Item("placa") = sp
                            End If
                        End If
                    End If

                    idx = verifica_linha_texto(TextBox1, "Zero Km")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        ' Only the first character is checked, so "S", "SIM" and "sim" all mean
                        ' zero km. Any other non-empty or empty value gives False.
                        If Mid(sp, 1, 1) = "S" Or Mid(sp, 1, 1) = "s" Then
                            .Item("zerovf") = True
                        Else
                            .Item("zerovf") = False
                        End If
                    End If

                    idx = verifica_linha_texto(TextBox1, "Ano / Modelo")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        ' For "2015/2016" the slash is at position 5, so the factory year is
                        ' characters 1 to 4 ("2015") and the model year is characters 6 to 9
                        ' ("2016"). Without that slash, blocks 1 and 3 of the line are used
                        ' instead.
                        If Mid(sp, 5, 1) = "/" Then
                            sp1 = Mid(sp, 1, 4)
                            If IsNumeric(sp1) Then
                                .Item("anofab") = sp1
                            End If
                            sp1 = Mid(sp, 6, 4)
                            If IsNumeric(sp1) Then
                                .Item("anomod") = sp1
                            End If

                        Else
                            sp1 = bloco_da_linha(sp, 1)
                            If IsNumeric(sp1) Then
                                .Item("anofab") = sp1
                            End If

                            sp1 = bloco_da_linha(sp, 3)
                            If IsNumeric(sp1) Then
                                .Item("anomod") = sp1
                            End If

                        End If

                    End If

                Else

                    ' The endorsement layout groups vehicle data around the "Chassi" label: the
                    ' chassis is on the next line, the plate on the line before, and the year pair
                    ' three lines above.
                    idx = verifica_linha_texto(TextBox1, "Chassi")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        If Len(sp) = 17 Then
                            .Item("chassi") = sp
                        End If

                        sp = my_trim(conteudo_linha(TextBox1, idx - 1))
                        ' Unlike the NR branch, only 7-character plates are accepted here; an
                        ' 8-character value leaves placa unset.
                        If sp <> "AAVISAR" Then
                            If Len(sp) = 7 Then
                                .Item("placa") = Mid(sp, 1, 3) & "-" & Mid(sp, 4, 4)
                            End If
                        End If

                        ' The year line is cut at fixed positions with no slash check. The
                        ' IsNumeric tests are the only guard when the line has another shape.
                        sp = my_trim(conteudo_linha(TextBox1, idx - 3))
                        sp1 = Mid(sp, 1, 4)
                        If IsNumeric(sp1) Then
                            .Item("anofab") = sp1
                        End If
                        sp1 = Mid(sp, 6, 4)
                        If IsNumeric(sp1) Then
                            .Item("anomod") = sp1
                        End If

                    End If

                    idx = verifica_linha_texto(TextBox1, "Zero Km")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx - 1))
                        ' Values shorter than 3 characters leave zerovf unset. Any longer value
                        ' other than the three spellings of "sim" gives False.
                        If Len(sp) >= 3 Then
                            If sp = "SIM" Or sp = "Sim" Or sp = "sim" Then
                                .Item("zerovf") = True
                            Else
                                .Item("zerovf") = False
                            End If
                        End If
                    End If

                End If

                ' The door count comes from the description, not from TextBox1. The checks run in
                ' order, so a description containing both "4P" and "2P" gives 4, and one with none
                ' of the patterns leaves portas unset.
                sp = my_trim(VariaveisPublicas.stImporta.descricaoseguro)
                If verificar_texto_existe_string(sp, "4P") Then
                    .Item("portas") = 4
                ElseIf verificar_texto_existe_string(sp, "2P") Then
                    .Item("portas") = 2
                ElseIf verificar_texto_existe_string(sp, "5P") Then
                    .Item("portas") = 5
                ElseIf verificar_texto_existe_string(sp, "3P") Then
                    .Item("portas") = 3
                End If

                ' The two layouts spell the label with different capitals ("Fipe" and "FIPE"). The
                ' next line is filtered to the digit set, and IsNumeric rejects a result with no
                ' number left.
                If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                    idx = verifica_linha_texto(TextBox1, "Código Fipe")
                    If idx <> 0 Then
                        sp = conteudo_linha_caracteres_validos(TextBox1, idx + 1, "0123456789")
                        If IsNumeric(sp) Then
                            .Item("codigofipe") = sp
                        End If
                    End If

                Else

                    idx = verifica_linha_texto(TextBox1, "Código FIPE")
                    If idx <> 0 Then
                        sp = conteudo_linha_caracteres_validos(TextBox1, idx + 1, "0123456789")
                        If IsNumeric(sp) Then
                            .Item("codigofipe") = sp
                        End If
                    End If

                End If

                ' "FLEX" in the description takes precedence and gives fuel code 8 without reading
                ' the fuel label. Otherwise the codes are Gasolina 2, Álcool or Alcool 1 and
                ' Diesel 3, and any other text leaves combustivel unset.
                If verificar_texto_existe_string(VariaveisPublicas.stImporta.descricaoseguro, "FLEX") Then

                    .Item("combustivel") = 8

                Else

                    idx = verifica_linha_texto(TextBox1, "Combustível")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))

                        If verificar_texto_existe_string(sp, "Gasolina") Then
                            .Item("combustivel") = 2
                        ElseIf verificar_texto_existe_string(sp, "Álcool") Then
                            .Item("combustivel") = 1
                        ElseIf verificar_texto_existe_string(sp, "Alcool") Then
                            .Item("combustivel") = 1
                        ElseIf verificar_texto_existe_string(sp, "Diesel") Then
                            .Item("combustivel") = 3
                        End If

                    End If

                End If

                ' The bonus class label differs by layout, but both read the next line. A number
                ' is accepted only when Val gives 10 or less, so 11 or more leaves bonus unset.
                If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                    idx = verifica_linha_texto(TextBox1, "Classe de Bônus")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        sp = my_trim(sp)
                        If IsNumeric(sp) Then
                            If Val(sp) <= 10 Then
                                .Item("bonus") = Val(sp)
                            End If
                        End If
                    End If

                Else

                    idx = verifica_linha_texto(TextBox1, "Cl. Bônus")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        If IsNumeric(sp) Then
                            If Val(sp) <= 10 Then
                                .Item("bonus") = Val(sp)
                            End If
                        End If
                    End If

                End If

                ' These defaults, basic franchise (1) with value 0, stay in place when neither
                ' franchise source below yields anything.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0

                ' When "Isenção Primeira Franquia" is present, the line above it gives the
                ' franchise type and block 2 of that line gives its value. The coverage line is
                ' then not consulted at all.
                idx = verifica_linha_texto(TextBox1, "Isenção Primeira Franquia")
                If idx <> 0 Then
                    sp = my_trim(conteudo_linha(TextBox1, idx - 1))
                    If verificar_texto_existe_string(sp, "BÁSICA") Then
                        .Item("tipofranquia") = 1
                    ElseIf verificar_texto_existe_string(sp, "REDUZIDA") Then
                        .Item("tipofranquia") = 11
                    End If
                    sp1 = bloco_da_linha(sp, 2)
                    If IsNumeric(sp1) Then
                        .Item("vlfranquia") = sp1
                    End If

                Else

                    If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                        ' Without that label, the franchise is read from the coverage line: three
                        ' lines after "Coberturas" for NR, and one line after "Cobertura"
                        ' otherwise.
                        idx = verifica_linha_texto(TextBox1, "Coberturas")
                        If idx <> 0 Then
                            sp = my_trim(conteudo_linha(TextBox1, idx + 3))
                        End If

                    Else

                        idx = verifica_linha_texto(TextBox1, "Cobertura")
                        If idx <> 0 Then
                            sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        End If

                    End If

                    ' idx here comes from the coverage search just made, so when that label is
                    ' missing the franchise defaults stand.
                    If idx <> 0 Then
                        If verificar_texto_existe_string(sp, "BÁSICA") Then
                            .Item("tipofranquia") = 1
                        ElseIf verificar_texto_existe_string(sp, "REDUZIDA") Then
                            .Item("tipofranquia") = 11
                        Else
                            ' Select Case True stores the code of the first pattern found in the
                            ' line, so the order of the cases decides which code wins. A line
                            ' matching none of them keeps the earlier type.
                            Select Case True
                                Case verificar_texto_existe_string(sp, "0,25")
                                    .Item("tipofranquia") = 2
                                Case verificar_texto_existe_string(sp, "0,50")
                                    .Item("tipofranquia") = 3
                                Case verificar_texto_existe_string(sp, "0,75")
                                    .Item("tipofranquia") = 4
                                Case verificar_texto_existe_string(sp, "1,25")
                                    .Item("tipofranquia") = 5
                                Case verificar_texto_existe_string(sp, "1,50")
                                    .Item("tipofranquia") = 6
                                Case verificar_texto_existe_string(sp, "1,75")
                                    .Item("tipofranquia") = 7
                                Case verificar_texto_existe_string(sp, "2,00")
                                    .Item("tipofranquia") = 8
                            End Select
                        End If

                        ' The franchise value is taken from the last block of the same coverage
                        ' line and stored only if it is numeric.
                        sp = ultimo_bloco(sp)
                        If IsNumeric(sp) Then
                            .Item("vlfranquia") = sp
                        End If
                    End If

                End If

                If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                    ' The defaults are not armored and kit code 1, and only an exact "Sim", "SIM"
                    ' or "sim" changes them. Any other answer, or a missing label, keeps the
                    ' defaults.
                    .Item("blindadovf") = False
                    .Item("kitgas") = 1

                    idx = verifica_linha_texto(TextBox1, "Veículo Blindado")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        Select Case my_trim(sp)
                            Case "Sim", "SIM", "sim"
                                .Item("blindadovf") = True
                        End Select
                    End If

                    idx = verifica_linha_texto(TextBox1, "Kit Gás")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        Select Case my_trim(sp)
                            Case "Sim", "SIM", "sim"
                                .Item("kitgas") = 2
                        End Select
                    End If

                Else

                    .Item("blindadovf") = False
                    .Item("kitgas") = 1

                    idx = verifica_linha_texto(TextBox1, "Veículo Blindado")
                    If idx <> 0 Then
                        ' In the endorsement layout, the line two below "Veículo Blindado" carries
                        ' both answers: block 1 gives the armored answer and block 2 gives the gas
                        ' kit answer.
                        sp = my_trim(conteudo_linha(TextBox1, idx + 2))


                        sp1 = bloco_da_linha(sp, 1) ' primeira palavra da linha

                        Select Case sp1
                            Case "Sim", "SIM", "sim"
                                .Item("blindadovf") = True
                        End Select

                        sp1 = bloco_da_linha(sp, 2)
                        Select Case sp1
                            Case "Sim", "SIM", "sim"
                                .Item("kitgas") = 2
                        End Select

                    End If

                End If

                ' Passenger capacity is read from the line after "Lotação" in both layouts. Val
                ' turns the numeric text into a number.
                If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                    idx = verifica_linha_texto(TextBox1, "Lotação")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                        sp = my_trim(sp)

                        If IsNumeric(sp) Then
                            .Item("passageiros") = Val(sp)
                        End If
                    End If

                Else

                    idx = verifica_linha_texto(TextBox1, "Lotação")
                    If idx <> 0 Then
                        sp = my_trim(conteudo_linha(TextBox1, idx + 1))

                        If IsNumeric(sp) Then
                            .Item("passageiros") = Val(sp)
                        End If
                    End If

                End If

                ' Usage type is always blank and tracker is always NaoFez, because this import
                ' reads neither from the text.
                .Item("tipouso") = ""
                .Item("rastreador") = Rastreador.NaoFez

            End With

            ' "100,00" is used for the main coverage value when the market-value sentence is
            ' missing or yields no number. It is kept as text with a comma decimal, like the
            ' values parsed from the page.
            Dim valormercado As String = "100,00"

            idx = verifica_linha_texto(TextBox1, "valor de mercado referenciado")
            If idx <> 0 Then
                sp = my_trim(conteudo_linha(TextBox1, idx))
                ' The value is whatever follows "corresponde a", cut to the run of characters
                ' allowed in "0123456789,.". A sentence with no number after that phrase leaves
                ' the default in place.
                sp = my_trim(conteudo_linha_apostexto(sp, "corresponde a"))
                sp = my_trim(conteudo_linha_enquanto_cadeia(sp, "0123456789,."))
                If my_trim(sp) <> "" Then
                    If IsNumeric(sp) Then
                        valormercado = sp
                    End If
                End If
            End If

            ' This lookup uses idx + 2 for NR, one line above the idx + 3 line used for the
            ' franchise, so the two reads come from different lines of the coverage block.
            If VariaveisPublicas.stImporta.tipoproposta = "NR" Then

                idx = verifica_linha_texto(TextBox1, "Coberturas")
                If idx <> 0 Then
                    sp = my_trim(conteudo_linha(TextBox1, idx + 2))
                End If

            Else

                idx = verifica_linha_texto(TextBox1, "Cobertura")
                If idx <> 0 Then
                    sp = my_trim(conteudo_linha(TextBox1, idx + 1))
                End If

            End If

            If idx <> 0 Then

                ' A coverage row is added whenever the coverage label is found: code 1 when the
                ' line mentions "Colisão", otherwise code 3. Both use the market value worked out
                ' above.
                If verificar_texto_existe_string(sp, "Colisão") Then
                    ' The new row is always addressed as Count - 1, which is the row Rows.Add just
                    ' appended.
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valormercado
                Else
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valormercado
                End If

            End If

            ' Each liability and personal-accident line is read the same way: the text after "R$"
            ' on the label's own line, first block only. An empty value or "0,00" adds no row. The
            ' codes used are 5, 6, 10, 7 and 8 for the five labels, in order.
            idx = verifica_linha_texto(TextBox1, "RCF-V - Danos materiais")
            If idx <> 0 Then
                sp = my_trim(conteudo_linha(TextBox1, idx))
                sp = my_trim(conteudo_linha_apostexto(sp, "R$"))
                sp = bloco_da_linha(sp, 1)
                If sp <> "" And sp <> "0,00" Then
                    If IsNumeric(sp) Then

                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = sp

                    End If
                End If
            End If

            ' Same pattern as the material damage line, stored under code 6.
            idx = verifica_linha_texto(TextBox1, "RCF-V - Danos corporais")
            If idx <> 0 Then
                sp = my_trim(conteudo_linha(TextBox1, idx))
                sp = my_trim(conteudo_linha_apostexto(sp, "R$"))
                sp = bloco_da_linha(sp, 1)

                If sp <> "" And sp <> "0,00" Then
                    If IsNumeric(sp) Then

                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = sp

                    End If
                End If
            End If

            ' Same pattern, stored under code 10.
            idx = verifica_linha_texto(TextBox1, "RCF-V - Danos morais")
            If idx <> 0 Then
                sp = my_trim(conteudo_linha(TextBox1, idx))
                sp = my_trim(conteudo_linha_apostexto(sp, "R$"))
                sp = bloco_da_linha(sp, 1)
                If sp <> "" And sp <> "0,00" Then
                    If IsNumeric(sp) Then

                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = sp

                    End If
                End If
            End If

            ' Same pattern, stored under code 7.
            idx = verifica_linha_texto(TextBox1, "APP - Morte")
            If idx <> 0 Then
                sp = my_trim(conteudo_linha(TextBox1, idx))
                sp = my_trim(conteudo_linha_apostexto(sp, "R$"))
                sp = bloco_da_linha(sp, 1)
                If sp <> "" And sp <> "0,00" Then
                    If IsNumeric(sp) Then

                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = sp

                    End If
                End If
            End If

            ' Same pattern, stored under code 8.
            idx = verifica_linha_texto(TextBox1, "APP - Invalidez")
            If idx <> 0 Then
                sp = my_trim(conteudo_linha(TextBox1, idx))
                sp = my_trim(conteudo_linha_apostexto(sp, "R$"))
                sp = bloco_da_linha(sp, 1)
                If sp <> "" And sp <> "0,00" Then
                    If IsNumeric(sp) Then

                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = sp

                    End If
                End If
            End If

            ' The confirmation flag is set only after every step has finished. On an exception the
            ' function returns False without setting it, and rows added before the failure stay in
            ' the tables.
            VariaveisPublicas.stImporta.confirma = True
            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function

End Class
