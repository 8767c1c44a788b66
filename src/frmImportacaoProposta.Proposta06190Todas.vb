' Reads an insurance proposal held as plain text in TextBox1 and loads it into the in-memory
' dataset dsImportaMemoria: one row in the seguro table and zero or more rows in the coberturas
' table. The function finds each field by searching for a fixed label with verifica_linha_texto,
' then reads a line at a fixed offset from that label. The offsets and labels differ between
' stImporta.tipoproposta "NR" and any other value, so the two layouts share one pass with a branch
' per field. Before the call, TextBox1 must hold the text, stImporta.tipoproposta and
' stImporta.descricaoseguro must be set, and the seguro table should be empty. On success it sets
' stImporta.confirma and returns True; any exception makes it return False.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Returns True after the whole text has been read, and False if any step throws. Fields whose
    ''' label is missing, or whose value fails its check, are left unset rather than failing the
    ''' import.
    ''' </summary>
    Function carregar_proposta_06190_todas() As Boolean

        Try

            ' Rows(0) is the row just added only when the seguro table starts empty; otherwise
            ' every field below is written into an older row.
            dsImportaMemoria.seguro.Rows.Add()
            Dim r_seg As DataRow = dsImportaMemoria.seguro.Rows(0)

            ' strline can still be Nothing when a label is missing, so each read of it is guarded
            ' by the same linha test that set it.
            Dim strline As String
            Dim strdado As String
            Dim linha As Integer

            ' verifica_linha_texto returns an Integer line number that If tests as a Boolean, so
            ' zero counts as "label not found". For "NR" the dates sit on the line below the
            ' label; otherwise they sit on the line above "Vigência do Endosso".
            If stImporta.tipoproposta = "NR" Then

                linha = verifica_linha_texto(TextBox1, "Informações do Seguro")

                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)
                End If

            Else

                linha = verifica_linha_texto(TextBox1, "Vigência do Endosso")

                If linha Then
                    strline = conteudo_linha(TextBox1, linha - 1)
                    strline = my_trim(strline)
                End If

            End If

            ' linha still holds the result of whichever branch above ran, so this shared block
            ' reads the dates from either layout.
            If linha Then

                ' The start date is block 1 and the end date is block 3, with block 2 skipped.
                ' Each date is stored only if IsDate accepts it, so an unreadable date leaves that
                ' column unset.
                strdado = bloco_da_linha(strline, 1)
                If IsDate(strdado) Then
                    r_seg("dtiniciovig") = CDate(strdado)
                End If
                strdado = bloco_da_linha(strline, 3)
                If IsDate(strdado) Then
                    r_seg("dtfinalvig") = CDate(strdado)
                End If

            End If

            ' Only "NR" text carries the type line: a value starting with "RENOVA" gives code 2,
            ' and anything else gives code 1. Every other tipoproposta value is stored as code 3
            ' without reading the text.
            If stImporta.tipoproposta = "NR" Then

                linha = verifica_linha_texto(TextBox1, "Tipo de Seguro")

                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)
                    If Mid(strline, 1, 6) = "RENOVA" Then
                        r_seg("tipoproposta") = 2
                    Else
                        r_seg("tipoproposta") = 1
                    End If
                End If

            Else

                r_seg("tipoproposta") = 3

            End If

            ' Only the first block of the line below "Negócio" is kept, and only if it is at most
            ' 25 characters long; a longer value leaves nproposta unset.
            linha = verifica_linha_texto(TextBox1, "Negócio")

            If linha Then
                strline = conteudo_linha(TextBox1, linha + 1)
                strline = my_trim(strline)
                strdado = bloco_da_linha(strline, 1)
                If Len(strdado) <= 25 Then
                    r_seg("nproposta") = strdado
                End If
            End If

            ' Policy and endorsement numbers are always blanked here and are never read from the
            ' text.
            r_seg("napolice") = ""
            r_seg("nendosso") = ""

            r_seg("descr") = stImporta.descricaoseguro

            ' In the "NR" layout the chassis is the last block three lines below "Chassi
            ' Decodificado". It is kept only if it is exactly 17 characters long.
            If stImporta.tipoproposta = "NR" Then

                linha = verifica_linha_texto(TextBox1, "Chassi Decodificado")

                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 3)
                    strline = my_trim(strline)
                    strline = ultimo_bloco(strline)
                    If Len(strline) = 17 Then
                        r_seg("chassi") = strline
                    End If
                End If

                ' The line below "Chassi Remarcado" holds either a plate or a yes/no value.
                ' "AAVISAR" and "NÃO" go to the final Else and set zerovf to False, and "SIM" sets
                ' it to True. Any other value is tried as a plate, and the yes/no value is then
                ' read from the next line.
                linha = verifica_linha_texto(TextBox1, "Chassi Remarcado")

                If linha Then

                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)

                    If strline <> "AAVISAR" And strline <> "SIM" And strline <> "NÃO" Then

                        ' A 7-character plate gets a hyphen after the third character, so
                        ' "ABC1234" is stored as "ABC-1234".
                        If Len(strline) = 7 Then
                            r_seg("placa") = Mid(strline, 1, 3) & "-" & Mid(strline, 4, 4)
                            strline = conteudo_linha(TextBox1, linha + 2)
                            strline = my_trim(strline)
                            If strline = "SIM" Or strline = "Sim" Or strline = "sim" Then
                                r_seg("zerovf") = True
                            Else
                                r_seg("zerovf") = False
                            End If
                        ElseIf Len(strline) = 8 Then
                            ' An 8-character value is stored as is. Plate values of any other
                            ' length set neither placa nor zerovf.
                            r_seg("placa") = strline
                            strline = conteudo_linha(TextBox1, linha + 2)
                            strline = my_trim(strline)
                            If strline = "SIM" Or strline = "Sim" Or strline = "sim" Then
                                r_seg("zerovf") = True
                            Else
                                r_seg("zerovf") = False
                            End If
                        End If

                    ElseIf strline = "SIM" Or strline = "Sim" Or strline = "sim" Then
                        r_seg("zerovf") = True
                    Else
                        r_seg("zerovf") = False
                    End If

                End If

                ' The line below "Zero Km" holds the years. If character 5 is "/", the fixed
                ' positions give anofab "2019" and anomod "2020" from "2019/2020". Otherwise
                ' blocks 1 and 3 are used, as with the dates. Each year is stored only if
                ' IsNumeric accepts it.
                linha = verifica_linha_texto(TextBox1, "Zero Km")

                If linha Then

                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)

                    If Mid(strline, 5, 1) = "/" Then

                        strdado = Mid(strline, 1, 4)
                        If IsNumeric(strdado) Then
                            r_seg("anofab") = strdado
                        End If
                        strdado = Mid(strline, 6, 4)
                        If IsNumeric(strdado) Then
                            r_seg("anomod") = strdado
                        End If

                    Else

                        strdado = bloco_da_linha(strline, 1)
                        If IsNumeric(strdado) Then
                            r_seg("anofab") = strdado
                        End If
                        strdado = bloco_da_linha(strline, 3)
                        If IsNumeric(strdado) Then
                            r_seg("anomod") = strdado
                        End If

                    End If

                End If

            Else

                ' In the other layout all the vehicle data sits around the "Chassi" label: the
                ' chassis on the line below, the plate on the line above, and the years three
                ' lines above.
                linha = verifica_linha_texto(TextBox1, "Chassi")

                If linha Then

                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)
                    If Len(strline) = 17 Then
                        r_seg("chassi") = strline
                    End If

                    ' Only a 7-character plate is stored, with the same hyphen formatting as in
                    ' the "NR" layout; an 8-character plate is not accepted here.
                    strline = conteudo_linha(TextBox1, linha - 1)
                    strline = my_trim(strline)
                    If strline <> "AAVISAR" Then
                        If Len(strline) = 7 Then
                            r_seg("placa") = Mid(strline, 1, 3) & "-" & Mid(strline, 4, 4)
                        End If
                    End If

                    strline = conteudo_linha(TextBox1, linha - 3)
                    strline = my_trim(strline)

                    ' Unlike the "NR" layout, no check for "/" is made, so the years are always
                    ' taken from characters 1–4 and 6–9.
                    strdado = Mid(strline, 1, 4)
                    If IsNumeric(strdado) Then
                        r_seg("anofab") = strdado
                    End If
                    strdado = Mid(strline, 6, 4)
                    If IsNumeric(strdado) Then
                        r_seg("anomod") = strdado
                    End If

                End If

                linha = verifica_linha_texto(TextBox1, "Zero Km")

                If linha Then

                    ' The yes/no value sits on the line above "Zero Km". A trimmed value shorter
                    ' than 3 characters leaves zerovf unset, while any other value that is not a
                    ' form of "SIM" sets it to False.
                    strline = conteudo_linha(TextBox1, linha - 1)
                    strline = my_trim(strline)

                    If Len(strline) >= 3 Then

                        If strline = "SIM" Or strline = "Sim" Or strline = "sim" Then
                            r_seg("zerovf") = True
                        Else
                            r_seg("zerovf") = False
                        End If

                    End If
                End If

            End If


            ' The door count comes from the description and not from the text box. The tokens are
            ' tested in the order 4P, 2P, 5P, 3P, and the first match wins; no match leaves portas
            ' unset.
            strline = my_trim(stImporta.descricaoseguro)
            If verificar_texto_existe_string(strline, "4P") Then
                r_seg("portas") = 4
            ElseIf verificar_texto_existe_string(strline, "2P") Then
                r_seg("portas") = 2
            ElseIf verificar_texto_existe_string(strline, "5P") Then
                r_seg("portas") = 5
            ElseIf verificar_texto_existe_string(strline, "3P") Then
                r_seg("portas") = 3
            End If

            ' The FIPE code is read with only the digits of the line kept. In the "NR" layout it
            ' comes from the line above the postcode label, and otherwise from the line below
            ' "Código FIPE". If no digits remain, IsNumeric rejects the empty result and
            ' codigofipe stays unset.
            If stImporta.tipoproposta = "NR" Then
                linha = verifica_linha_texto(TextBox1, "Cep Pernoite do veículo")
                If linha Then
                    strline = conteudo_linha_caracteres_validos(TextBox1, linha - 1, "0123456789")
                    If IsNumeric(strline) Then
                        r_seg("codigofipe") = strline
                    End If
                End If
            Else
                linha = verifica_linha_texto(TextBox1, "Código FIPE")
                If linha Then
                    strline = conteudo_linha_caracteres_validos(TextBox1, linha + 1, "0123456789")
                    If IsNumeric(strline) Then
                        r_seg("codigofipe") = strline
                    End If
                End If
            End If
            ' "FLEX" in the description gives fuel code 8 without reading the text. Otherwise the
            ' line above the layout's label is searched for Gasolina (2), Álcool or Alcool (1) or
            ' Diesel (3), in that order. A line with none of these leaves combustivel unset.
            If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                r_seg("combustivel") = 8
            Else
                If stImporta.tipoproposta = "NR" Then
                    linha = verifica_linha_texto(TextBox1, "Código Fipe Lotação")
                Else
                    linha = verifica_linha_texto(TextBox1, "Combustível")
                End If
                If linha Then
                    strline = conteudo_linha(TextBox1, linha - 1)
                    strline = my_trim(strline)
                    If verificar_texto_existe_string(strline, "Gasolina") Then
                        r_seg("combustivel") = 2
                    ElseIf verificar_texto_existe_string(strline, "Álcool") Then
                        r_seg("combustivel") = 1
                    ElseIf verificar_texto_existe_string(strline, "Alcool") Then
                        r_seg("combustivel") = 1
                    ElseIf verificar_texto_existe_string(strline, "Diesel") Then
                        r_seg("combustivel") = 3
                    End If
                End If
            End If

            ' The bonus class is the last block of its line in the "NR" layout and the whole line
            ' in the other layout. It is stored only if the value is numeric and at most 10.
            If stImporta.tipoproposta = "NR" Then
                linha = verifica_linha_texto(TextBox1, "Classe de Bônus")
                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)
                    strline = ultimo_bloco(strline)
                    If IsNumeric(strline) Then
                        If Val(strline) <= 10 Then
                            r_seg("bonus") = Val(strline)
                        End If
                    End If
                End If
            Else
                linha = verifica_linha_texto(TextBox1, "Cl. Bônus")
                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)
                    If IsNumeric(strline) Then
                        If Val(strline) <= 10 Then
                            r_seg("bonus") = Val(strline)
                        End If
                    End If
                End If
            End If

            ' These defaults stand when no coverage line is found or no keyword below matches, so
            ' the row never lacks a deductible type or value.
            r_seg("tipofranquia") = 1
            r_seg("vlfranquia") = 0

            ' In the "NR" layout the coverage line is two lines below "Coberturas"; otherwise it
            ' is one line below "Cobertura". The same lookup is repeated later for the collision
            ' row.
            If stImporta.tipoproposta = "NR" Then

                linha = verifica_linha_texto(TextBox1, "Coberturas")

                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 2)
                    strline = my_trim(strline)
                End If

            Else

                linha = verifica_linha_texto(TextBox1, "Cobertura")

                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)
                End If

            End If

            If linha Then
                ' The keywords are tested in order, and the first one found sets tipofranquia.
                ' BÁSICA and REDUZIDA are checked before the percentage texts "0,25" to "2,00".
                If verificar_texto_existe_string(strline, "BÁSICA") Then
                    r_seg("tipofranquia") = 1
                ElseIf verificar_texto_existe_string(strline, "REDUZIDA") Then
                    r_seg("tipofranquia") = 11
                ElseIf verificar_texto_existe_string(strline, "0,25") Then
                    r_seg("tipofranquia") = 2
                ElseIf verificar_texto_existe_string(strline, "0,50") Then
                    r_seg("tipofranquia") = 3
                ElseIf verificar_texto_existe_string(strline, "0,75") Then
                    r_seg("tipofranquia") = 4
                ElseIf verificar_texto_existe_string(strline, "1,25") Then
                    r_seg("tipofranquia") = 5
                ElseIf verificar_texto_existe_string(strline, "1,50") Then
                    r_seg("tipofranquia") = 6
                ElseIf verificar_texto_existe_string(strline, "1,75") Then
                    r_seg("tipofranquia") = 7
                ElseIf verificar_texto_existe_string(strline, "2,00") Then
                    r_seg("tipofranquia") = 8
                End If
                ' The deductible amount is the last block of the same coverage line. It is stored
                ' only if IsNumeric accepts it, so a line ending in text keeps vlfranquia at 0.
                strline = ultimo_bloco(strline)
                If IsNumeric(strline) Then
                    r_seg("vlfranquia") = strline
                End If
            End If

            ' Only tipoproposta "E" reads the armored and gas-kit flags. They are first set to
            ' False and 1, so they hold those values unless the text says otherwise.
            If stImporta.tipoproposta = "E" Then

                r_seg("blindadovf") = False
                r_seg("kitgas") = 1

                linha = verifica_linha_texto(TextBox1, "Veículo Blindado")

                If linha Then

                    ' The two answers sit in blocks 1 and 2 of the line two lines below the label.
                    ' Only "Sim", "SIM" or "sim" changes the defaults: blindadovf becomes True and
                    ' kitgas becomes 2.
                    strline = conteudo_linha(TextBox1, linha + 2)
                    strline = my_trim(strline)

                    strdado = bloco_da_linha(strline, 1)
                    If strdado = "Sim" Or strdado = "SIM" Or strdado = "sim" Then
                        r_seg("blindadovf") = True
                    End If

                    strdado = bloco_da_linha(strline, 2)
                    If strdado = "Sim" Or strdado = "SIM" Or strdado = "sim" Then
                        r_seg("kitgas") = 2
                    End If

                End If

            End If

            ' The passenger count is block 1 of the line two lines above "Veículo Blindado?" in
            ' the "NR" layout, and the whole line below "Lotação" otherwise. It is stored through
            ' Val only if numeric.
            If stImporta.tipoproposta = "NR" Then
                linha = verifica_linha_texto(TextBox1, "Veículo Blindado?")
                If linha Then
                    strline = conteudo_linha(TextBox1, linha - 2)
                    strline = my_trim(strline)
                    strline = bloco_da_linha(strline, 1)
                    If IsNumeric(strline) Then
                        r_seg("passageiros") = Val(strline)
                    End If
                End If
            Else
                linha = verifica_linha_texto(TextBox1, "Lotação")
                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)
                    If IsNumeric(strline) Then
                        r_seg("passageiros") = Val(strline)
                    End If
                End If
            End If

            ' Use type and tracker status are not in the text, so they are always set to fixed
            ' values.
            r_seg("tipouso") = ""
            r_seg("rastreador") = Rastreador.NaoFez

            ' This default stays as the value of the main coverage row unless the text gives a
            ' numeric percentage.
            Dim valor_fipe_str As String = "100,00"

            ' The value is on the label's own line: the text after "corresponde a" is narrowed to
            ' digits, commas and periods. It replaces the default only if the result is not empty
            ' and passes IsNumeric.
            linha = verifica_linha_texto(TextBox1, "valor de mercado referenciado")
            If linha Then
                strline = conteudo_linha(TextBox1, linha)
                strline = my_trim(strline)
                strline = conteudo_linha_apostexto(strline, "corresponde a")
                strline = my_trim(strline)
                strline = conteudo_linha_enquanto_cadeia(strline, "0123456789,.")
                strline = my_trim(strline)
                If my_trim(strline) <> "" Then
                    If IsNumeric(strline) Then
                        valor_fipe_str = strline
                    End If
                End If
            End If

            ' This repeats the coverage-line lookup used for the deductible, because strline has
            ' been overwritten since then.
            If stImporta.tipoproposta = "NR" Then
                linha = verifica_linha_texto(TextBox1, "Coberturas")
                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 2)
                    strline = my_trim(strline)
                End If
            Else
                linha = verifica_linha_texto(TextBox1, "Cobertura")
                If linha Then
                    strline = conteudo_linha(TextBox1, linha + 1)
                    strline = my_trim(strline)
                End If
            End If

            ' Exactly one main coverage row is added when the coverage line exists: id 1 if the
            ' line mentions "Colisão", otherwise id 3. Both use valor_fipe_str.
            If linha Then

                If verificar_texto_existe_string(strline, "Colisão") Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    ' Rows.Count - 1 addresses the row added on the line above, since Rows.Add
                    ' appends at the end.
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_fipe_str
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor_fipe_str
                End If

            End If

            ' Each optional coverage is read from its label's own line: the first block after
            ' "R$". A row is added only if that amount is not empty, not "0,00" and numeric, so a
            ' missing or zero coverage adds nothing.
            linha = verifica_linha_texto(TextBox1, "RCF-V - Danos materiais")
            If linha Then
                strline = conteudo_linha(TextBox1, linha)
                strline = my_trim(strline)
                strline = conteudo_linha_apostexto(strline, "R$")
                strline = my_trim(strline)
                strdado = bloco_da_linha(strline, 1)
                If strdado <> "" And strdado <> "0,00" Then
                    If IsNumeric(strdado) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strdado
                    End If
                End If
            End If

            ' Same steps as the row above; bodily-injury coverage is stored with id 6.
            linha = verifica_linha_texto(TextBox1, "RCF-V - Danos corporais")
            If linha Then
                strline = conteudo_linha(TextBox1, linha)
                strline = my_trim(strline)
                strline = conteudo_linha_apostexto(strline, "R$")
                strline = my_trim(strline)
                strdado = bloco_da_linha(strline, 1)
                If strdado <> "" And strdado <> "0,00" Then
                    If IsNumeric(strdado) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strdado
                    End If
                End If
            End If

            ' Same steps; moral-damages coverage is stored with id 10.
            linha = verifica_linha_texto(TextBox1, "RCF-V - Danos morais")
            If linha Then
                strline = conteudo_linha(TextBox1, linha)
                strline = my_trim(strline)
                strline = conteudo_linha_apostexto(strline, "R$")
                strline = my_trim(strline)
                strdado = bloco_da_linha(strline, 1)
                If strdado <> "" And strdado <> "0,00" Then
                    If IsNumeric(strdado) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strdado
                    End If
                End If
            End If

            ' Same steps; accidental-death coverage is stored with id 7.
            linha = verifica_linha_texto(TextBox1, "APP - Morte")
            If linha Then
                strline = conteudo_linha(TextBox1, linha)
                strline = my_trim(strline)
                strline = conteudo_linha_apostexto(strline, "R$")
                strline = my_trim(strline)
                strdado = bloco_da_linha(strline, 1)
                If strdado <> "" And strdado <> "0,00" Then
                    If IsNumeric(strdado) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strdado
                    End If
                End If
            End If

            ' Same steps; disability coverage is stored with id 8, and it is the last coverage
            ' read before the import is confirmed.
            linha = verifica_linha_texto(TextBox1, "APP - Invalidez")
            If linha Then
                strline = conteudo_linha(TextBox1, linha)
                strline = my_trim(strline)
                strline = conteudo_linha_apostexto(strline, "R$")
                strline = my_trim(strline)
                strdado = bloco_da_linha(strline, 1)
                If strdado <> "" And strdado <> "0,00" Then
                    If IsNumeric(strdado) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = strdado
                    End If
                End If
            End If

            ' confirma is set only after every field above has been read without an exception.
            stImporta.confirma = True

            carregar_proposta_06190_todas = True

        Catch ex As Exception

            ' Rows added before the exception, including the seguro row, stay in dsImportaMemoria,
            ' and stImporta.confirma is left unchanged.
            carregar_proposta_06190_todas = False

        End Try

    End Function

End Class
