' Reads a plain-text vehicle-replacement endorsement proposal held in TextBox1 and loads it into
' the in-memory import dataset dsImportaMemoria. First it fills the first row of the seguro table:
' validity dates, proposal number, vehicle data, deductible and the kit gas, armour and tracker
' flags. Then it copies into the coberturas table the coverage values of the item focused in
' frmPropostaAuto's grid. Finally it overwrites or appends coverage rows with the adjustment
' factor and the limits found in the text. Most fields follow one pattern: find the label's line,
' take the text after the label, trim it, validate it, then store it; a missing label or an
' invalid value leaves the default or leaves the column unset.
Imports System.Data.Oledb
Imports System.Math
Imports System.Convert
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils

Partial Public Class frmImportacaoProposta

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True after setting stImporta.confirma, or False on any exception. The seguro row and
    ''' coverage rows written before a failure stay in dsImportaMemoria, because nothing is rolled
    ''' back in the Catch.
    ''' </summary>
    Public Function carregar_proposta_05312_endosso() As Boolean
        Dim txaux As String
        Dim txaux1 As String
        Dim linha As Integer
        Dim linha_item As Integer
        Dim achoucob As Boolean
        Dim r As DataRow
        Dim i As Integer
        Dim dadosAuto As dsetAuto
        Try
            ' A row is added, but the With block below writes to Rows(0). That is the new row only
            ' when the seguro table was empty before this call.
            dsImportaMemoria.seguro.Rows.Add()

            With dsImportaMemoria.seguro.Rows(0)

                'DT INICIO e FINAL DE VIGENCIA
                linha = verifica_linha_texto(TextBox1, "Vigência:")
                ' The line index is tested as a Boolean, so any nonzero index counts as found and
                ' zero counts as absent. Every field block below relies on this test.
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    ' The label is cut away twice. The second cut only changes the text when what
                    ' remains still holds the label text.
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Vigência:"))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Vigência:"))
                    ' Blocks 1 and 3 of the remainder are read as the start and end dates, and
                    ' block 2 is skipped. Each date is stored only if IsDate accepts it, so an
                    ' unparsable date leaves its column unset.
                    txaux1 = my_trim(bloco_da_linha(txaux, 1))
                    If IsDate(txaux1) Then
                        .Item("dtiniciovig") = CDate(txaux1)
                    End If
                    txaux1 = my_trim(bloco_da_linha(txaux, 3))
                    If IsDate(txaux1) Then
                        .Item("dtfinalvig") = CDate(txaux1)
                    End If
                End If

                'tipoproposta
                .Item("tipoproposta") = 3
                ' The proposal type and endorsement kind are fixed values for this layout and are
                ' not read from the text.
                .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"

                'NPROPOSTA
                txaux = my_trim(conteudo_linha(TextBox1, 0))
                ' The proposal number is taken only when the very first line of the text starts
                ' with PROPOSTA. Otherwise nproposta stays unset.
                If Mid(txaux, 1, 8) = "PROPOSTA" Then
                    ' The digit-set helper is applied twice, once to the line and once to its own
                    ' result. The outcome is stored as text without any numeric check.
                    txaux1 = conteudo_linha_enquanto_cadeia_inverso(txaux, "0123456789")
                    txaux1 = conteudo_linha_enquanto_cadeia_inverso(txaux1, "0123456789")
                    .Item("nproposta") = txaux1
                End If

                ' Policy and endorsement numbers are always cleared here. Nothing in the text
                ' fills them.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                'ano modelo e fabricac
                linha = verifica_linha_texto(TextBox1, "Ano Fabricação/Modelo:")
                ' The remainder is expected in the form year/year. For example, 2019/2020 gives
                ' anofab 2019 from characters 1 to 4 and anomod 2020 from characters 6 to 9.
                ' Character 5, the separator, is never read.
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Ano Fabricação/Modelo:"))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Ano Fabricação/Modelo:"))
                    txaux1 = Mid(txaux, 1, 4)
                    If IsNumeric(txaux1) Then
                        .Item("anofab") = txaux1
                    End If
                    txaux1 = Mid(txaux, 6, 4)
                    If IsNumeric(txaux1) Then
                        .Item("anomod") = txaux1
                    End If
                End If

                'zerokm
                .Item("zerovf") = False
                linha = verifica_linha_texto(TextBox1, "Cláusula zero km:")
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Cláusula zero km:"))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Cláusula zero km:"))
                    ' Any value other than the exact text 00 sets the zero-km flag. This includes
                    ' an empty value when the label line exists, so only an explicit 00 keeps the
                    ' default False.
                    If Not (txaux = "00") Then
                        .Item("zerovf") = True
                    End If
                End If

                'DESCRICAO VEICULO
                .Item("descr") = stImporta.descricaoseguro

                'NRPORTAS
                linha = verifica_linha_texto(TextBox1, "PORTAS:")
                ' This line is not trimmed before the label is cut. Only the remainder is trimmed,
                ' and Val then turns it into a number.
                If linha Then
                    txaux = conteudo_linha(TextBox1, linha)
                    txaux1 = my_trim(conteudo_linha_apostexto(txaux, "PORTAS:"))
                    If IsNumeric(txaux1) Then
                        .Item("portas") = Val(txaux1)
                    End If
                End If

                'cofigofipe
                linha = verifica_linha_texto(TextBox1, "Código FIPE:")
                ' The FIPE code is stored as the trimmed text, and only when IsNumeric accepts the
                ' whole remainder.
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Código FIPE:"))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Código FIPE:"))
                    If IsNumeric(txaux) Then
                        .Item("codigofipe") = txaux
                    End If
                End If

                'combustivel
                linha = verifica_linha_texto(TextBox1, "Combustível:")
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Combustível:"))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Combustível:"))
                    ' Maps the two-digit fuel code from the text to the program's own fuel
                    ' numbers: 02 to 1, 01 to 2, 03 to 3 and 07 to 8. Any other code leaves
                    ' combustivel unset.
                    Select Case txaux
                        Case "02"
                            .Item("combustivel") = 1
                        Case "01"
                            .Item("combustivel") = 2
                        Case "03"
                            .Item("combustivel") = 3
                        Case "07"
                            .Item("combustivel") = 8
                    End Select
                End If

                'placa
                linha = verifica_linha_texto(TextBox1, "Placa:")
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Placa:"))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Placa:"))
                    ' AAVISAR is skipped, so the plate column stays empty for that value.
                    If Not (txaux = "AAVISAR") Then
                        ' Only seven-character plates whose last four characters form a number are
                        ' stored, with a hyphen inserted after the third character. For example,
                        ' ABC1234 becomes ABC-1234. A plate whose fifth character is a letter
                        ' fails IsNumeric and is not stored.
                        If Len(txaux) = 7 AndAlso IsNumeric(Mid(txaux, 4, 4)) Then
                            .Item("placa") = Mid(txaux, 1, 3) + "-" + Mid(txaux, 4, 4)
                        End If
                    End If
                End If

                'CHASSI
                linha = verifica_linha_texto(TextBox1, "Chassi:")
                ' The chassis text is stored exactly as trimmed, even when it is empty, with no
                ' validation.
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Chassi:"))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Chassi:"))
                    .Item("chassi") = txaux
                End If


                'bonus
                linha = verifica_linha_texto(TextBox1, "BÔNUS:")
                If linha Then
                    txaux = conteudo_linha(TextBox1, linha)
                    txaux1 = my_trim(conteudo_linha_apostexto(txaux, "BÔNUS:"))
                    ' Only what the digit-set helper extracts from the remainder is kept. The
                    ' class is stored through Val only if that piece is numeric.
                    txaux = conteudo_linha_enquanto_cadeia(txaux1, "0123456789")
                    If IsNumeric(txaux) Then
                        .Item("bonus") = Val(txaux)
                    End If
                End If


                ' LOGICA PARA RECONHECER A FRANQUIA
                .Item("tipofranquia") = 1
                ' Defaults apply whenever the labels below are missing or unmatched: deductible
                ' type 1, deductible value 0 and kit gas 1.
                .Item("vlfranquia") = 0
                .Item("kitgas") = 1
                linha = verifica_linha_texto(TextBox1, "Franquia:")
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Franquia:"))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "Franquia:"))

                    txaux1 = ""
                    ' The first four characters select the deductible type: (22) gives 1, (23)
                    ' gives 9, (24) gives 10 and (36) gives 11. For example, (23) 1.500,00 sets
                    ' type 9 and leaves 1.500,00 as the value text. An unknown prefix leaves
                    ' txaux1 empty, so the defaults stay.
                    Select Case Mid(txaux, 1, 4)
                        Case "(22)"
                            .Item("tipofranquia") = 1
                            txaux1 = my_trim(conteudo_linha_apostexto(txaux, "(22)"))
                        Case "(23)"
                            .Item("tipofranquia") = 9
                            txaux1 = my_trim(conteudo_linha_apostexto(txaux, "(23)"))
                        Case "(24)"
                            .Item("tipofranquia") = 10
                            txaux1 = my_trim(conteudo_linha_apostexto(txaux, "(24)"))
                        Case "(36)"
                            .Item("tipofranquia") = 11
                            txaux1 = my_trim(conteudo_linha_apostexto(txaux, "(36)"))
                    End Select

                    ' The deductible value is stored as text, and only when it is non-empty and
                    ' IsNumeric accepts it.
                    If Not my_trim(txaux1) = "" Then
                        If IsNumeric(txaux1) Then
                            .Item("vlfranquia") = txaux1
                        End If
                    End If
                End If

                linha = verifica_linha_texto(TextBox1, "KIT GÁS:")
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "KIT GÁS:"))
                    ' Block 2 of the text after the label holds the kit gas amount. Any nonzero
                    ' number there switches kitgas from 1 to 2.
                    txaux1 = bloco_da_linha(txaux, 2)
                    If Not my_trim(txaux1) = "" Then
                        If IsNumeric(txaux1) Then
                            If Not Val(txaux1) = 0 Then
                                .Item("kitgas") = 2
                            End If
                        End If
                    End If
                End If

                'utilizacao e blindado
                .Item("tipouso") = ""

                ' Armour uses the same block 2 test as kit gas. A nonzero number marks the vehicle
                ' as armoured; otherwise it stays False.
                .Item("blindadovf") = False
                linha = verifica_linha_texto(TextBox1, "BLINDAGEM:")
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "BLINDAGEM:"))
                    txaux1 = bloco_da_linha(txaux, 2)
                    If Not my_trim(txaux1) = "" Then
                        If IsNumeric(txaux1) Then
                            If Not Val(txaux1) = 0 Then
                                .Item("blindadovf") = True
                            End If
                        End If
                    End If
                End If

                'rastreador
                .Item("rastreador") = Rastreador.NaoFez
                linha = verifica_linha_texto(TextBox1, "ANTIFURTO:")
                If linha Then
                    txaux = my_trim(conteudo_linha(TextBox1, linha))
                    txaux = my_trim(conteudo_linha_apostexto(txaux, "ANTIFURTO:"))
                    ' The digits the helper pulls from the anti-theft remainder decide the tracker
                    ' value. A nonzero number stores 3 in place of the Rastreador.NaoFez default.
                    txaux1 = my_trim(conteudo_linha_enquanto_cadeia(txaux, "0123456789"))
                    If Not my_trim(txaux1) = "" Then
                        If IsNumeric(txaux1) Then
                            If Not Val(txaux1) = 0 Then
                                .Item("rastreador") = 3
                            End If
                        End If
                    End If
                End If

            End With

            'Buscar valores das coberturas em cada item
            If frmPropostaAuto.GridView1.FocusedRowHandle < 0 Then
                ' A negative focused-row handle means the grid has no focused data row. In that
                ' case the first item, index 0, is used.
                linha_item = 0
            Else
                ' Converts the focused grid row into the row index used on seg_itensauto below. If
                ' seg_itensauto has no row at that index, the lookup throws and the function
                ' returns False.
                linha_item = wn_linhadev(frmPropostaAuto.GridView1)
            End If

            dadosAuto = frmPropostaAuto.DsetAuto
            ' Seeds coberturas with every coverage row of the chosen item, matched through
            ' chaveitem. Each copied row keeps its id_importacao and takes valorsegurado as its
            ' value. The text-driven blocks below then overwrite or extend these seeded rows.
            For Each r In dadosAuto.seg_itenscobertura.Rows
                If r("chaveitem") = dadosAuto.seg_itensauto.Rows(linha_item)("chaveitem") Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = r("id_importacao")
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = r("valorsegurado")
                End If
            Next
            ' Only the local reference is dropped. frmPropostaAuto.DsetAuto itself is left
            ' untouched.
            dadosAuto = Nothing
            'ARRUMAR FATOR IMPORTAcAO e LMI DANOS MATERIais e corporais conforme corretora no coberturas

            achoucob = False
            ' The adjustment factor goes to the first coverage row whose id_importacao is 1 or 3.
            ' Only that first match is updated because of the Exit For.
            linha = verifica_linha_texto(TextBox1, "Fator Ajuste:")
            If linha Then
                txaux = my_trim(conteudo_linha(TextBox1, linha))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "Fator Ajuste:"))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "Fator Ajuste:"))
                If IsNumeric(txaux) Then
                    For i = 0 To dsImportaMemoria.coberturas.Rows.Count - 1
                        With dsImportaMemoria.coberturas.Rows(i)
                            If .Item("id_importacao") = 1 Or .Item("id_importacao") = 3 Then
                                .Item("valor") = txaux
                                achoucob = True
                                Exit For
                            End If
                        End With
                    Next
                    If Not achoucob Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        ' With no seeded row to update, the new row gets id 3 when the text
                        ' mentions Incendio/Roubo anywhere, otherwise id 1.
                        If verifica_linha_texto(TextBox1, "Incendio/Roubo") Then
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 3
                        Else
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 1
                        End If
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = txaux
                    End If
                End If
            End If

            achoucob = False
            ' The property-damage limit targets id_importacao 5. If no row has that id, a new row
            ' is appended with the parsed value, including 0,00.
            linha = verifica_linha_texto(TextBox1, "LMI D. Materiais:")
            If linha Then
                txaux = my_trim(conteudo_linha(TextBox1, linha))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI D. Materiais:"))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI D. Materiais:"))
                If IsNumeric(txaux) Then
                    For i = 0 To dsImportaMemoria.coberturas.Rows.Count - 1
                        With dsImportaMemoria.coberturas.Rows(i)
                            If .Item("id_importacao") = 5 Then
                                .Item("valor") = txaux
                                achoucob = True
                                ' A found row with the value 0,00 is deleted. Exiting at once
                                ' matters: deleting a row still in the Added state removes it from
                                ' Rows immediately, which shifts the indexes the loop would use
                                ' next.
                                If Not txaux = "0,00" Then
                                    Exit For
                                Else
                                    .Delete()
                                    Exit For
                                End If
                            End If
                        End With
                    Next
                    ' Appending happens only when no existing row with id 5 was found, whether or
                    ' not that row was then deleted.
                    If Not achoucob Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = txaux
                    End If
                End If
            End If

            achoucob = False
            ' The bodily-injury limit follows the same update, delete-on-0,00 and append rules,
            ' but for id_importacao 6.
            linha = verifica_linha_texto(TextBox1, "LMI D. Corporais:")
            If linha Then
                txaux = my_trim(conteudo_linha(TextBox1, linha))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI D. Corporais:"))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI D. Corporais:"))
                If IsNumeric(txaux) Then
                    For i = 0 To dsImportaMemoria.coberturas.Rows.Count - 1
                        With dsImportaMemoria.coberturas.Rows(i)
                            If .Item("id_importacao") = 6 Then
                                .Item("valor") = txaux
                                achoucob = True
                                If Not txaux = "0,00" Then
                                    Exit For
                                Else
                                    .Delete()
                                    Exit For
                                End If
                            End If
                        End With
                    Next
                    If Not achoucob Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = txaux
                    End If
                End If
            End If

            'lmi morte passageiros
            achoucob = False
            ' The death-per-passenger limit updates the first row with id_importacao 7, or appends
            ' one. A zero value is kept here, unlike ids 5 and 6.
            linha = verifica_linha_texto(TextBox1, "LMI Morte p/ Passageiro:")
            If linha Then
                txaux = my_trim(conteudo_linha(TextBox1, linha))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI Morte p/ Passageiro:"))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI Morte p/ Passageiro:"))
                If IsNumeric(txaux) Then
                    For i = 0 To dsImportaMemoria.coberturas.Rows.Count - 1
                        With dsImportaMemoria.coberturas.Rows(i)
                            If .Item("id_importacao") = 7 Then
                                .Item("valor") = txaux
                                achoucob = True
                                Exit For
                            End If
                        End With
                    Next
                    If Not achoucob Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = txaux
                    End If
                End If
            End If

            'lmi  invalidez passageiros
            achoucob = False
            ' The disability-per-passenger limit updates the first row with id_importacao 8, or
            ' appends one. It has no zero-value deletion.
            linha = verifica_linha_texto(TextBox1, "LMI Invalidez p/ Passageiro:")
            If linha Then
                txaux = my_trim(conteudo_linha(TextBox1, linha))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI Invalidez p/ Passageiro:"))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI Invalidez p/ Passageiro:"))
                If IsNumeric(txaux) Then
                    For i = 0 To dsImportaMemoria.coberturas.Rows.Count - 1
                        With dsImportaMemoria.coberturas.Rows(i)
                            If .Item("id_importacao") = 8 Then
                                .Item("valor") = txaux
                                achoucob = True
                                Exit For
                            End If
                        End With
                    Next
                    If Not achoucob Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = txaux
                    End If
                End If
            End If

            'lmi  danos morais
            achoucob = False
            ' The moral-damage limit updates the first row with id_importacao 10, or appends one.
            ' It has no zero-value deletion.
            linha = verifica_linha_texto(TextBox1, "LMI D. Morais:")
            If linha Then
                txaux = my_trim(conteudo_linha(TextBox1, linha))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI D. Morais:"))
                txaux = my_trim(conteudo_linha_apostexto(txaux, "LMI D. Morais:"))
                If IsNumeric(txaux) Then
                    For i = 0 To dsImportaMemoria.coberturas.Rows.Count - 1
                        With dsImportaMemoria.coberturas.Rows(i)
                            If .Item("id_importacao") = 10 Then
                                .Item("valor") = txaux
                                achoucob = True
                                Exit For
                            End If
                        End With
                    Next
                    If Not achoucob Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = txaux
                    End If
                End If
            End If


            ' Commits every coverage edit. Rows marked Deleted are removed for good, and added or
            ' modified rows become Unchanged.
            dsImportaMemoria.coberturas.AcceptChanges()

            ' Signals through the shared stImporta structure that the import completed.
            stImporta.confirma = True

            carregar_proposta_05312_endosso = True
        Catch ex As Exception
            ' Any exception raised while parsing or copying ends here with False.
            carregar_proposta_05312_endosso = False
            Exit Function
        End Try

    End Function

End Class
