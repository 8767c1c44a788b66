' Reads a pasted proposal text from TextBox1 and fills an in-memory dataset: one row of vehicle
' and policy data in the seguro table, plus one row in the coberturas table for each coverage
' amount it finds. Each field is found by looking up a label line with verifica_linha_texto, where
' 0 means the label is absent. The value is then cut from that line with the block and after-text
' helpers. A field whose label is missing or whose value fails its check is left unset, or keeps
' the default written earlier. stImporta is shared: its tipoproposta chooses between new-policy
' and endorsement parsing, descricaoseguro is read and then rewritten, and confirma is set only
' when parsing finishes.
Imports DevExpress.Utils
Imports System.Math
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Win
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraPrinting
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True after a full pass, or False if anything throws. Rows already added to either
    ''' table before the exception stay in the dataset. All seguro writes go to Rows(0), so the new
    ''' row receives them only when the table was empty beforehand.
    ''' </summary>
    Function carregar_proposta_05118_nova() As Boolean
        Try
            Dim linha As Integer
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                ' Default type, used when the "NR" branch does not find the Tipo line or finds
                ' "Seguro Novo" on it.
                .Item("tipoproposta") = 1


                If stImporta.tipoproposta = "NR" Then
                    Dim tipo As String
                    linha = verifica_linha_texto(TextBox1, "Tipo:")
                    If linha <> 0 Then
                        tipo = my_trim(conteudo_linha(TextBox1, linha))
                        ' The helper's result is compared with 0 here, but used directly as a
                        ' condition elsewhere. Type 2 is chosen only when the Tipo line exists and
                        ' "Seguro Novo" is not found on it.
                        If verificar_texto_existe_string(tipo, "Seguro Novo") = 0 Then
                            .Item("tipoproposta") = 2
                        End If
                    End If
                Else
                    ' Any tipoproposta other than "NR" is treated as a vehicle-substitution
                    ' endorsement, with a fixed type and endorsement text.
                    .Item("tipoproposta") = 3
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If


                Dim bloco As String
                linha = verifica_linha_texto(TextBox1, "Vigência:")
                If linha <> 0 Then

                    Dim resultado As String
                    resultado = my_trim(conteudo_linha(TextBox1, linha))
                    ' The start date is block 2 of the trimmed Vigência line. The end date is
                    ' normally block 4, and block 5 is tried when block 4 does not parse as a
                    ' date, so one extra word between the dates still works. IsDate guards each
                    ' CDate, so a bad date never throws.
                    bloco = bloco_da_linha(resultado, 2)
                    If IsDate(bloco) Then .Item("dtiniciovig") = CDate(bloco)

                    bloco = bloco_da_linha(resultado, 4)
                    If IsDate(bloco) Then
                        .Item("dtfinalvig") = CDate(bloco)
                    Else
                        bloco = bloco_da_linha(resultado, 5)
                        If IsDate(bloco) Then .Item("dtfinalvig") = CDate(bloco)
                    End If

                End If

                If stImporta.tipoproposta = "NR" Then
                    Dim proposta As String
                    linha = verifica_linha_texto(TextBox1, "Nº Proposta:")
                    If linha <> 0 Then
                        proposta = my_trim(conteudo_linha(TextBox1, linha))
                        ' The number is taken past the label and kept only if IsNumeric accepts
                        ' it.
                        proposta = my_trim(conteudo_linha_apostexto(proposta, "Nº Proposta:"))
                        If IsNumeric(proposta) Then .Item("nproposta") = proposta
                    Else
                        ' Fallback label, used only when "Nº Proposta:" is absent. If the text
                        ' after it carries trailing words, only its first block is retried as the
                        ' number.
                        linha = verifica_linha_texto(TextBox1, "Nº Proposta Auto:")
                        If linha <> 0 Then
                            proposta = my_trim(conteudo_linha(TextBox1, linha))
                            proposta = my_trim(conteudo_linha_apostexto(proposta, "Nº Proposta Auto:"))
                            If IsNumeric(proposta) Then
                                .Item("nproposta") = proposta
                            Else
                                proposta = bloco_da_linha(proposta, 1)
                                If IsNumeric(proposta) Then .Item("nproposta") = proposta
                            End If
                        End If

                    End If
                    ' New proposals carry no policy number, so the field is explicitly blank
                    ' rather than left unset.
                    .Item("napolice") = ""
                Else

                    linha = verifica_linha_texto(TextBox1, "Nº Pedido Endosso:")
                    If linha <> 0 Then
                        Dim proposta As String
                        proposta = my_trim(conteudo_linha(TextBox1, linha))
                        proposta = my_trim(conteudo_linha_apostexto(proposta, "Nº Pedido Endosso:"))
                        ' Only the first block after the endorsement label is kept, so trailing
                        ' text on that line is dropped before the numeric check.
                        proposta = bloco_da_linha(proposta, 1)
                        If IsNumeric(proposta) Then .Item("nproposta") = proposta
                    End If
                    linha = verifica_linha_texto(TextBox1, "Apólice:")
                    Dim apo As String
                    apo = my_trim(conteudo_linha(TextBox1, linha))

                    apo = my_trim(conteudo_linha_apostexto(apo, "Apólice:"))
                    ' The policy number is the first block after "Apólice:". Values longer than 20
                    ' characters are replaced by an empty string instead of being stored.
                    apo = bloco_da_linha(apo, 1)
                    If Len(apo) <= 20 Then
                        .Item("napolice") = apo
                    Else
                        .Item("napolice") = ""
                    End If
                End If

                '2391

                .Item("nendosso") = ""

                linha = verifica_linha_texto(TextBox1, "Ano/Modelo:")
                If linha <> 0 Then

                    Dim resultado As String
                    resultado = my_trim(conteudo_linha(TextBox1, linha))
                    resultado = my_trim(conteudo_linha_apostexto(resultado, "Ano/Modelo:"))

                    bloco = bloco_da_linha(resultado, 1)
                    ' Only a 4-character numeric first block is accepted, and the same year fills
                    ' both the model year and the manufacture year, since the line yields a single
                    ' value.
                    If Len(bloco) = 4 Then
                        If IsNumeric(bloco) Then
                            .Item("anomod") = bloco
                            .Item("anofab") = bloco
                        End If
                    End If
                End If

                linha = verifica_linha_texto(TextBox1, "Placa:")
                If linha <> 0 Then

                    Dim resultado As String
                    resultado = my_trim(conteudo_linha(TextBox1, linha))
                    resultado = my_trim(conteudo_linha_apostexto(resultado, "Placa:"))

                    bloco = bloco_da_linha(resultado, 1)
                    ' An 8-character block is stored as is. A longer block is cut to its first 8
                    ' characters and kept only when characters 5 to 8 are digits: "ABC-1234X"
                    ' becomes "ABC-1234", whose "1234" is numeric. Blocks shorter than 8
                    ' characters store nothing.
                    If Len(bloco) = 8 Then
                        .Item("placa") = bloco
                    ElseIf Len(bloco) > 8 Then
                        bloco = Mid(bloco, 1, 8)
                        If IsNumeric(Mid(bloco, 5, 4)) Then
                            ' This exact 8-character value is written as an empty plate instead of
                            ' being stored.
                            If bloco = "AVI-0000" Then
                                .Item("placa") = ""
                            Else
                                .Item("placa") = bloco
                            End If
                        End If
                    End If
                End If


                linha = verifica_linha_texto(TextBox1, "Zero KM:")
                If linha <> 0 Then

                    Dim resultado As String
                    resultado = my_trim(conteudo_linha(TextBox1, linha))
                    resultado = my_trim(conteudo_linha_apostexto(resultado, "Zero KM:"))

                    ' Only a value starting with "S" sets the flag. Any other answer leaves zerovf
                    ' untouched rather than writing False.
                    If Mid(resultado, 1, 1) = "S" Then .Item("zerovf") = True
                End If

                linha = verifica_linha_texto(TextBox1, "Chassi:")
                If linha <> 0 Then

                    Dim resultado As String
                    resultado = my_trim(conteudo_linha(TextBox1, linha))
                    resultado = my_trim(conteudo_linha_apostexto(resultado, "Chassi:"))

                    ' The chassis is stored only when the whole text after the label is exactly 17
                    ' characters, so a line with anything after the chassis is rejected.
                    If Len(resultado) = 17 Then .Item("chassi") = resultado
                End If

                linha = verifica_linha_texto(TextBox1, "Código FIPE:")
                If linha <> 0 Then

                    Dim resultado As String
                    resultado = my_trim(conteudo_linha(TextBox1, linha))
                    resultado = my_trim(conteudo_linha_apostexto(resultado, "Código FIPE:"))

                    ' Characters 1 to 6 are joined to character 8, skipping the separator at
                    ' position 7: "123456-7" becomes "1234567", and Val stores 1234567.
                    resultado = Mid(resultado, 1, 6) & Mid(resultado, 8, 1)
                    If IsNumeric(resultado) Then .Item("codigofipe") = Val(resultado)
                End If

                ' A "FLEX" description sets fuel 8 without reading the Combustível line. This
                ' check runs before descricaoseguro is upper-cased below, so it sees the
                ' description exactly as it was before that step.
                If verificar_texto_existe_string(stImporta.descricaoseguro, "FLEX") Then
                    .Item("combustivel") = 8
                Else


                    linha = verifica_linha_texto(TextBox1, "Combustível:")
                    If linha <> 0 Then

                        Dim resultado As String
                        resultado = my_trim(conteudo_linha(TextBox1, linha))
                        resultado = my_trim(conteudo_linha_apostexto(resultado, "Combustível:"))

                        ' The combined text is tested first because it contains both "ALCOOL" and
                        ' "GASOLINA"; testing the single words first would misclassify it. An
                        ' unmatched value leaves combustivel unset.
                        If verificar_texto_existe_string(resultado, "GASOLINA E ALCOOL") Then
                            .Item("combustivel") = 8
                        Else
                            If verificar_texto_existe_string(resultado, "ALCOOL") Then
                                .Item("combustivel") = 1
                            ElseIf verificar_texto_existe_string(resultado, "GASOLINA") Then
                                .Item("combustivel") = 2
                            ElseIf verificar_texto_existe_string(resultado, "DIESEL") Then
                                .Item("combustivel") = 3
                            End If
                        End If

                    End If
                End If

                ' The normalised description is written back into the shared stImporta as well as
                ' into the row, so later readers of stImporta see the trimmed, upper-case form.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = stImporta.descricaoseguro


                ' Four doors are detected from "QUATRO PORTAS" appearing on any line. Every other
                ' text gets 2.
                linha = verifica_linha_texto(TextBox1, "QUATRO PORTAS")
                If linha <> 0 Then
                    .Item("portas") = 4
                Else
                    .Item("portas") = 2
                End If

                ' Defaults for the case where the franchise type line is present but no amount can
                ' be read.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0

                linha = verifica_linha_texto(TextBox1, "Tipo de Franquia:")
                'Tipo de Franquia:
                If linha <> 0 Then
                    Dim resultado As String
                    resultado = my_trim(conteudo_linha(TextBox1, linha))
                    resultado = my_trim(conteudo_linha_apostexto(resultado, "Tipo de Franquia:"))
                    ' A label with nothing after it means no franchise: type 0 and amount 0.
                    If resultado = "" Then
                        .Item("tipofranquia") = 0
                        .Item("vlfranquia") = 0
                    Else
                        ' Only the exact words "NORMAL" and "REDUZIDA" map to 1 and 11. Any other
                        ' non-empty text becomes 9.
                        Select Case resultado
                            Case "NORMAL"
                                .Item("tipofranquia") = 1
                            Case "REDUZIDA"
                                .Item("tipofranquia") = 11
                            Case Else
                                .Item("tipofranquia") = 9
                        End Select

                        linha = verifica_linha_texto(TextBox1, "Coberturas e Garantias Tipo LMG Franquia Prêmio")
                        If linha <> 0 Then
                            ' The amount is read from the line after the coverage table header.
                            ' Dropping the last block and then taking the last one leaves the
                            ' second-to-last block: in "Cobertura COMPREENSIVA 50.000,00 2.500,00
                            ' 1.200,00" that is "2.500,00".
                            resultado = my_trim(conteudo_linha(TextBox1, linha + 1))
                            resultado = tirar_ultimo_bloco(resultado)
                            resultado = ultimo_bloco(resultado)
                            If IsNumeric(resultado) Then
                                .Item("vlfranquia") = resultado
                            Else

                                ' Fallback when the first table row gives no number: the same
                                ' second-to-last-block rule is applied to the "Cobertura
                                ' COMPREENSIVA" line.
                                linha = verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA")
                                If linha <> 0 Then
                                    resultado = my_trim(conteudo_linha(TextBox1, linha))
                                    resultado = tirar_ultimo_bloco(resultado)
                                    resultado = ultimo_bloco(resultado)
                                    If IsNumeric(resultado) Then .Item("vlfranquia") = resultado
                                End If

                            End If
                        End If

                    End If
                Else
                    ' Without a "Tipo de Franquia:" line, the same amount lookup runs. The type
                    ' becomes 1 when the coverage table header exists and 0 when it does not.
                    linha = verifica_linha_texto(TextBox1, "Coberturas e Garantias Tipo LMG Franquia Prêmio")
                    If linha <> 0 Then
                        Dim resultado As String
                        resultado = my_trim(conteudo_linha(TextBox1, linha + 1))
                        resultado = tirar_ultimo_bloco(resultado)
                        resultado = ultimo_bloco(resultado)

                        If IsNumeric(resultado) Then
                            .Item("vlfranquia") = resultado
                        Else

                            linha = verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA")
                            If linha <> 0 Then
                                resultado = my_trim(conteudo_linha(TextBox1, linha))
                                resultado = tirar_ultimo_bloco(resultado)
                                resultado = ultimo_bloco(resultado)
                                If IsNumeric(resultado) Then .Item("vlfranquia") = resultado
                            End If

                        End If

                        .Item("tipofranquia") = 1
                    Else
                        .Item("tipofranquia") = 0
                    End If


                End If

                linha = verifica_linha_texto(TextBox1, "Bônus Atual:")
                If linha <> 0 Then
                    Dim recebe = my_trim(conteudo_linha(TextBox1, linha))
                    ' Only the text after "Classe" is used. The run of characters that
                    ' conteudo_linha_enquanto_cadeia keeps from the digit set becomes the bonus:
                    ' "Classe 5 ..." gives 5.
                    recebe = my_trim(conteudo_linha_apostexto(recebe, "Classe"))
                    recebe = conteudo_linha_enquanto_cadeia(recebe, "0123456789")
                    If IsNumeric(recebe) Then
                        .Item("bonus") = Val(recebe)
                    End If

                End If


                ' These three fields are set to fixed values because the text is not searched for
                ' them.
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = Rastreador.NaoFez

            End With


            ' Default main-coverage id and value. A coverage row is written later only if the
            ' value ends up non-zero.
            Dim idcobertura As Integer = 1
            Dim valorcobertura As Single = 0

            linha = verifica_linha_texto(TextBox1, "Coberturas e Garantias Tipo LMG Franquia Prêmio")
            '27486 - compreensiva nao est'a vindo, pois existe outra, mas com menor importancia

            If linha <> 0 Then
                Dim bloco As String
                Dim resultado As String
                bloco = my_trim(conteudo_linha(TextBox1, linha + 1))
                ' New proposals read the first table row. A row with "Cobertura" takes block 2 as
                ' the coverage name: exactly "COMPREENSIVA" gives id 1, and anything else gives id
                ' 3.
                If stImporta.tipoproposta = "NR" Then
                    If verificar_texto_existe_string(bloco, "Cobertura") Then
                        'Modificado pois 217489 o rastreamento veio junto com a compreensisva, e foi atribuido "Rastreamento como cobertura principal"
                        'Assim fiz para forçar a compreensiva como principal

                        bloco = bloco_da_linha(bloco, 2)
                        If bloco = "COMPREENSIVA" Then
                            idcobertura = 1
                        Else
                            idcobertura = 3
                        End If
                        linha = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
                        If linha <> 0 Then
                            resultado = my_trim(conteudo_linha(TextBox1, linha))
                            ' The amount is the text between "Ajuste:" and "Tipo" on that line,
                            ' reduced to digits, dots and commas. "0,00" is skipped so that a zero
                            ' factor adds no coverage row.
                            resultado = my_trim(conteudo_linha_entretexto(resultado, "Ajuste:", "Tipo"))
                            If resultado <> "" Then
                                resultado = conteudo_linha_enquanto_cadeia(resultado, "0123456789.,")
                                If resultado <> "0,00" Then
                                    If IsNumeric(resultado) Then valorcobertura = CSng(resultado)
                                End If
                            End If
                        End If

                        'Automovel m1000 tem a cobertura de Valor DEterminado de 37990,00Valor:                           0,00, ou seja, é uma cobertura, porem o system tem a cobertura na tabela coberturas,
                        'mas a outra direcionada na tabela do seguro

                    ElseIf verificar_texto_existe_string(bloco, "Valor Determinado") Then

                        ' A "Valor Determinado" row gets id 2 when a "Cobertura COMPREENSIVA" line
                        ' exists anywhere in the text, and id 3 otherwise. The amount is the first
                        ' block after "Valor:" on that same table row.
                        linha = verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA")
                        If linha <> 0 Then
                            idcobertura = 2
                        Else
                            idcobertura = 3
                        End If

                        resultado = my_trim(conteudo_linha_apostexto(bloco, "Valor:"))
                        resultado = bloco_da_linha(resultado, 1)

                        ' IsNumeric and CSng parse using the current culture, so whether a
                        ' comma-decimal amount is accepted depends on the machine's settings.
                        If IsNumeric(resultado) Then valorcobertura = CSng(resultado)
                    End If

                Else

                    ' Endorsements do not inspect the table row: id 1 needs a "Cobertura
                    ' COMPREENSIVA" line, otherwise id 3. The amount then comes from the same
                    ' "Fator de Ajuste:" rule used for new proposals.
                    linha = verifica_linha_texto(TextBox1, "Cobertura COMPREENSIVA")
                    '272604
                    '27486 - compreensiva nao est'a vindo, pois existe outra, mas com menor importancia
                    If linha <> 0 Then
                        idcobertura = 1
                    Else
                        idcobertura = 3
                    End If
                    linha = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
                    If linha <> 0 Then
                        resultado = my_trim(conteudo_linha(TextBox1, linha))
                        resultado = my_trim(conteudo_linha_entretexto(resultado, "Ajuste:", "Tipo"))
                        If resultado <> "" Then
                            resultado = conteudo_linha_enquanto_cadeia(resultado, "0123456789.,")
                            If resultado <> "0,00" Then
                                If IsNumeric(resultado) Then valorcobertura = CSng(resultado)
                            End If
                        End If
                    End If
                End If
            End If

            ' At most one main-coverage row is added. Rows.Count - 1 addresses the row just
            ' appended by Rows.Add.
            If valorcobertura <> 0 Then
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = idcobertura
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valorcobertura
            End If

            ' Each block below handles one optional coverage in the same way: the first block
            ' after the label is stored, under a fixed id, only if it is numeric and is not
            ' written as "00,00" or "0,00". Here the id is 5.
            linha = verifica_linha_texto(TextBox1, "LMG DM")
            If linha <> 0 Then
                Dim valor As String
                valor = my_trim(conteudo_linha(TextBox1, linha))
                valor = my_trim(conteudo_linha_apostexto(valor, "LMG DM"))
                If valor <> "" Then
                    valor = bloco_da_linha(valor, 1)
                    If IsNumeric(valor) Then
                        If valor <> "00,00" And valor <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                            ' The value is stored as the matched string, not as a converted
                            ' number, unlike the main coverage, which is stored as a Single.
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                        End If
                    End If
                End If
            End If

            ' Same rule as above, stored under id 6.
            linha = verifica_linha_texto(TextBox1, "LMG DC")
            If linha <> 0 Then
                Dim valor As String
                valor = my_trim(conteudo_linha(TextBox1, linha))
                valor = my_trim(conteudo_linha_apostexto(valor, "LMG DC"))
                If valor <> "" Then
                    valor = bloco_da_linha(valor, 1)
                    If IsNumeric(valor) Then
                        If valor <> "00,00" And valor <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                        End If
                    End If
                End If
            End If

            ' Same rule, stored under id 10. The label is matched anywhere on the line, so any
            ' line containing this text is used.
            linha = verifica_linha_texto(TextBox1, "Danos Morais")
            If linha <> 0 Then
                Dim valor As String
                valor = my_trim(conteudo_linha(TextBox1, linha))
                valor = my_trim(conteudo_linha_apostexto(valor, "Danos Morais"))
                If valor <> "" Then
                    valor = bloco_da_linha(valor, 1)
                    If IsNumeric(valor) Then
                        If valor <> "00,00" And valor <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                        End If
                    End If
                End If
            End If

            ' Same rule, stored under id 7.
            linha = verifica_linha_texto(TextBox1, "Morte:")
            If linha <> 0 Then
                Dim valor As String
                valor = my_trim(conteudo_linha(TextBox1, linha))
                valor = my_trim(conteudo_linha_apostexto(valor, "Morte:"))
                If valor <> "" Then
                    valor = bloco_da_linha(valor, 1)
                    If IsNumeric(valor) Then
                        If valor <> "00,00" And valor <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                        End If
                    End If
                End If
            End If

            ' Same rule, stored under id 8.
            linha = verifica_linha_texto(TextBox1, "Invalidez:")
            If linha <> 0 Then
                Dim valor As String
                valor = my_trim(conteudo_linha(TextBox1, linha))
                valor = my_trim(conteudo_linha_apostexto(valor, "Invalidez:"))
                If valor <> "" Then
                    valor = bloco_da_linha(valor, 1)
                    If IsNumeric(valor) Then
                        If valor <> "00,00" And valor <> "0,00" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor
                        End If
                    End If
                End If
            End If

            ' Set only after every step has succeeded. The exception path leaves confirma
            ' unchanged.
            stImporta.confirma = True

            carregar_proposta_05118_nova = True

        Catch ex As Exception
            carregar_proposta_05118_nova = False
        End Try
    End Function

End Class
