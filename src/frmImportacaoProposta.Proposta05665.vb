' Fills an in-memory import dataset from the text of a printed insurance proposal held in
' TextBox1, for one proposal layout. It adds a single row to the seguro table and writes policy,
' period, vehicle, deductible and bonus fields to it, then adds one row to the coberturas table
' for each coverage amount found. Each field follows the same steps: find a line by its label,
' keep the text after the label, then trim, cut or check it before storing. Fields whose label is
' absent or whose value fails its check stay unset or keep their default. The function returns
' True and sets stImporta.confirma only when it runs to the end; any exception returns False and
' leaves whatever rows were already added.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    Function carregar_proposta_05665() As Boolean
        Dim conteudo, txt As String
        Dim linha_f As Integer
        Dim id_importacao As Integer
        Try
            dsImportaMemoria.seguro.Rows.Add()
            ' The new row is read back as row 0, so the seguro table is expected to be empty on
            ' entry; if it is not, the fields below go to an earlier row.
            Dim ldrV As DataRow = dsImportaMemoria.seguro.Rows(0)

            ' tipoproposta is 1 by default, 3 when stImporta marks the import as "E", and 2 only
            ' when the "Tipo Seguro:" value does not start with "S" but the text after "Corretor:"
            ' on that line does. For example, a line reading "Tipo Seguro: N Corretor: S" gives 2.
            ldrV("tipoproposta") = 1
            If stImporta.tipoproposta = "E" Then
                ldrV("tipoproposta") = 3
            Else
                ' Leio o 1. Tipo da Proposta :
                linha_f = verifica_linha_texto(Me.TextBox1, "Tipo Seguro:")
                ' A result of 0 from verifica_linha_texto is treated as "label not found" here and
                ' in every block below, and the block is skipped.
                If linha_f <> 0 Then
                    conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Tipo Seguro:"))
                    If Mid$(conteudo, 1, 1) <> "S" Then
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Corretor:"))
                        If conteudo <> "" Then
                            If Mid$(conteudo, 1, 1) = "S" Then
                                ldrV("tipoproposta") = 2
                            End If
                        End If
                    End If
                End If
            End If

            ' Leio o Periodo de Vigencia:
            linha_f = verifica_linha_texto(Me.TextBox1, "Vigência:")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Vigência:"))
                ' Two layouts are handled. With the "24 horas" wording, each date is the first
                ' block after its own phrase. Otherwise blocks 1 and 3 of the value are taken,
                ' skipping the block between the two dates.
                If verificar_texto_existe_string(conteudo, "24 horas") = True Then
                    txt = my_trim(conteudo_linha_apostexto(conteudo, "das 24 horas do dia"))
                    txt = bloco_da_linha(txt, 1)
                    ' IsDate guards every date, so an unreadable value leaves dtiniciovig or
                    ' dtfinalvig unset instead of raising an error.
                    If IsDate(txt) Then
                        ldrV("dtiniciovig") = CDate(txt)
                    End If
                    txt = my_trim(conteudo_linha_apostexto(conteudo, "até às 24 horas do dia"))
                    txt = bloco_da_linha(txt, 1)
                    If IsDate(txt) Then
                        ldrV("dtfinalvig") = CDate(txt)
                    End If
                Else
                    txt = bloco_da_linha(conteudo, 1)
                    If IsDate(txt) Then
                        ldrV("dtiniciovig") = CDate(txt)
                    End If
                    txt = bloco_da_linha(conteudo, 3)
                    If IsDate(txt) Then
                        ldrV("dtfinalvig") = CDate(txt)
                    End If
                End If

            End If

            ' Número Proposta : 0000004982-9 Data Vencimento : 09/12/2011
            linha_f = verifica_linha_texto(Me.TextBox1, "Proposta:")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Proposta:"))
                ldrV("nproposta") = bloco_da_linha(conteudo, 1)
            End If

            ' napolice and nendosso start empty so that new proposals store empty strings; only
            ' the endorsement branch below can overwrite napolice.
            ldrV("napolice") = ""
            ldrV("nendosso") = ""
            If ldrV("tipoproposta") = 3 Then

                ' Número Apólice : AUT 0003/0003001422-1
                linha_f = verifica_linha_texto(Me.TextBox1, "Nr. Apólice:")
                If linha_f <> 0 Then
                    conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Nr. Apólice:"))
                    ' Only the leading run of characters from the digit set is kept, so any text
                    ' after the number on the line is dropped.
                    conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890")
                    ldrV("napolice") = conteudo
                End If

                ' Substituição de Veículo Segurado.
                linha_f = verifica_linha_texto(Me.TextBox1, "Substituição de Veículo")
                ' Finding the phrase anywhere in the text is enough to mark the endorsement as a
                ' vehicle substitution.
                If linha_f <> 0 Then
                    ldrV("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If

            End If

            ' Ano / Modelo / Combustivel.
            linha_f = verifica_linha_texto(Me.TextBox1, "Ano/Modelo:")
            ' Two label variants share the same fixed positions. For "2010 / 2011", characters 1
            ' to 4 give anofab "2010" and characters 8 to 11 give anomod "2011". If the spacing
            ' differs, the IsNumeric checks leave the field unset.
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Ano/Modelo:"))
                txt = Mid$(conteudo, 1, 4)
                If IsNumeric(txt) Then
                    ldrV("anofab") = txt
                End If
                txt = Mid$(conteudo, 8, 4)
                If IsNumeric(txt) Then
                    ldrV("anomod") = txt
                End If
                ' zerovf is set to True only when the text after "0Km:" starts with "S". It is
                ' never set to False here.
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "0Km:"))
                If Mid$(conteudo, 1, 1) = "S" Then
                    ldrV("zerovf") = True
                End If
            Else
                linha_f = verifica_linha_texto(Me.TextBox1, "Ano Fabricação / Ano Modelo:")
                If linha_f <> 0 Then
                    conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Ano Fabricação / Ano Modelo:"))
                    txt = Mid$(conteudo, 1, 4)
                    If IsNumeric(txt) Then
                        ldrV("anofab") = txt
                    End If
                    txt = Mid$(conteudo, 8, 4)
                    If IsNumeric(txt) Then
                        ldrV("anomod") = txt
                    End If
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "0Km:"))
                    If Mid$(conteudo, 1, 1) = "S" Then
                        ldrV("zerovf") = True
                    End If
                End If
            End If


            ' Qtde.Passageiros:
            linha_f = verifica_linha_texto(Me.TextBox1, "Qtde.Passageiros:")
            ' The second label variant is tried only when the first is absent.
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Qtde.Passageiros:"))
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890")
                If IsNumeric(conteudo) Then
                    ldrV("passageiros") = Val(conteudo)
                End If
            Else
                linha_f = verifica_linha_texto(Me.TextBox1, "Qtde: Passageiros")
                If linha_f <> 0 Then
                    conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Qtde: Passageiros"))
                    conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890")
                    If IsNumeric(conteudo) Then
                        ldrV("passageiros") = Val(conteudo)
                    End If
                End If
            End If

            ' Família Modelo Fipe / Cod.Fipe / Referência Fipe :
            linha_f = verifica_linha_texto(Me.TextBox1, "www.fipe.org.br")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, ") ("))
                ' Characters 1 to 6 and character 8 are joined, which drops the separator at
                ' position 7. For example, "123456-7" becomes "1234567" before the numeric check.
                conteudo = Mid$(conteudo, 1, 6) & Mid$(conteudo, 8, 1)
                If IsNumeric(conteudo) Then
                    ldrV("codigofipe") = Val(conteudo)
                End If
            End If

            ' Quantidade de Portas.
            stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
            ldrV("descr") = stImporta.descricaoseguro
            ' The two reverse scans over digits and "P", followed by a forward digit scan, narrow
            ' the description down to a number. portas is written only if the result is numeric.
            conteudo = conteudo_linha_enquanto_cadeia_inverso(stImporta.descricaoseguro, "0123456789P")
            conteudo = conteudo_linha_enquanto_cadeia_inverso(conteudo, "0123456789P")
            conteudo = conteudo_linha_enquanto_cadeia(conteudo, "0123456789")
            If IsNumeric(conteudo) Then
                ldrV("portas") = Val(conteudo)
            End If

            ' Chassi / Placa.
            linha_f = verifica_linha_texto(Me.TextBox1, "Chassi:")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Chassi:"))
                ldrV("chassi") = bloco_da_linha(conteudo, 1)
                ' Placa is looked for on the same line as Chassi, and its value is taken from the
                ' text left after "Chassi:". For example, "ABC1234" is stored as "ABC-1234", but
                ' only when characters 4 to 7 are numeric.
                If verificar_texto_existe(Me.TextBox1, "Placa:", linha_f) = True Then
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Placa:"))
                    If IsNumeric(Mid$(conteudo, 4, 4)) Then
                        ldrV("placa") = Mid$(conteudo, 1, 3) & "-" & Mid$(conteudo, 4, 4)
                    End If
                End If
            End If

            ' Tipo da Franquia / Valor.
            ldrV("tipofranquia") = 1
            ldrV("vlfranquia") = 0
            linha_f = verifica_linha_texto(Me.TextBox1, "Franquia(s)")
            If linha_f <> 0 Then
                ' The deductible type and amount are read from the line right after the heading,
                ' not from the heading line itself.
                If verificar_texto_existe(Me.TextBox1, "Casco:", linha_f + 1) = True Then
                    conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f + 1))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Casco:"))
                    ' Only the first six letters are compared, so "NORMAL" gives 1, any text
                    ' beginning "REDUZI" gives 11, and every other value gives 9.
                    Select Case UCase(Mid$(conteudo, 1, 6))
                        Case "NORMAL"
                            ldrV("tipofranquia") = 1
                        Case "REDUZI"
                            ldrV("tipofranquia") = 11
                        Case Else
                            ldrV("tipofranquia") = 9
                    End Select
                    ' The amount is cut out by scanning back over digits, commas and dots, done
                    ' twice. It is stored as text, in the form it has on the proposal, and only if
                    ' it is numeric.
                    conteudo = conteudo_linha_enquanto_cadeia_inverso(conteudo, "0123456789,.")
                    conteudo = conteudo_linha_enquanto_cadeia_inverso(conteudo, "0123456789,.")
                    If IsNumeric(conteudo) Then
                        ldrV("vlfranquia") = conteudo
                    End If
                End If
            Else
                ldrV("tipofranquia") = 0
            End If

            ' Renavam.
            linha_f = verifica_linha_texto(Me.TextBox1, "Renavam:")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Renavam:"))
                conteudo = bloco_da_linha(conteudo, 1)
                If IsNumeric(conteudo) Then
                    ldrV("renavam") = bloco_da_linha(conteudo, 1)
                End If
            End If

            ' Tipo de Combustível 
            If verificar_texto_existe_string(stImporta.descricaoseguro, "A/G") Then
                ldrV("combustivel") = 8
            ElseIf verificar_texto_existe_string(stImporta.descricaoseguro, "GAS.") Then
                ldrV("combustivel") = 2
            ElseIf verificar_texto_existe_string(stImporta.descricaoseguro, "ALC.") Then
                ldrV("combustivel") = 1
            ElseIf verificar_texto_existe_string(stImporta.descricaoseguro, "DIES.") Then
                ldrV("combustivel") = 3
            End If

            ' Class.Bonus.
            linha_f = verifica_linha_texto(Me.TextBox1, "Bônus: Classe")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Bônus: Classe"))
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "0123456789")
                If IsNumeric(conteudo) Then
                    ldrV("bonus") = Val(conteudo)
                End If
            Else
                linha_f = verifica_linha_texto(Me.TextBox1, "Bônus:")
                If linha_f <> 0 Then
                    conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                    conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Bônus:"))
                    conteudo = conteudo_linha_enquanto_cadeia(conteudo, "0123456789")
                    If IsNumeric(conteudo) Then
                        ldrV("bonus") = Val(conteudo)
                    End If
                End If
            End If

            ' Classificação do Veículo de Uso / Blindado.
            ldrV("tipouso") = ""
            ldrV("blindadovf") = False

            ' Classificação do Veículo de Rastreador.
            ldrV("rastreador") = Rastreador.NaoFez
            ' The seguro row is complete at this point. All the code below writes only to the
            ' coberturas table.
            ldrV = Nothing

            ' Coberturas.
            linha_f = verifica_linha_texto(Me.TextBox1, "Coberturas Lim. Máx")
            ' id_importacao starts at 0 on each call. It becomes 1 when the line after the heading has
            ' both "Casco" and "Mercado", and 2 when it has "Casco" only.
            If linha_f <> 0 Then
                If verificar_texto_existe(Me.TextBox1, "Casco", linha_f + 1) = True Then
                    If verificar_texto_existe(Me.TextBox1, "Mercado", linha_f + 1) = True Then
                        id_importacao = 1
                    Else
                        id_importacao = 2
                    End If
                End If
                ' Only id_importacao = 1 adds a row, with the adjustment factor as its value and 1 as
                ' its id_importacao. A value of 2 or 0 adds nothing.
                If id_importacao = 1 Then
                    ' The adjustment factor is read from its own labelled line, wherever that line
                    ' is, and not from the line after the coverage heading.
                    linha_f = verifica_linha_texto(Me.TextBox1, "Fator de Ajuste:")
                    If linha_f <> 0 Then
                        conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                        conteudo = my_trim(conteudo_linha_apostexto(conteudo, "Fator de Ajuste:"))
                        conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890.,")
                        ' A second trim is needed because the value is compared with "" right
                        ' after the character scan.
                        conteudo = my_trim(conteudo)
                        If conteudo <> "" Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = id_importacao
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo
                        End If
                    End If
                End If
            End If
            ' Each coverage below is read the same way and stored as its own row with a fixed
            ' id_importacao: 5 for material damage, 6 for bodily injury, 10 for moral damage, 7
            ' for death and 8 for disability. A value that is empty, exactly "0,00" or not numeric
            ' adds no row, so unused coverages are left out.
            linha_f = verifica_linha_texto(Me.TextBox1, "RCF - Danos Materiais")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "RCF - Danos Materiais"))
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890.,")
                If conteudo <> "" And _
                        conteudo <> "0,00" And _
                        IsNumeric(conteudo) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    ' The value is stored as the text from the proposal, so the decimal comma is
                    ' kept as it is.
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo
                End If
            End If
            linha_f = verifica_linha_texto(Me.TextBox1, "RCF - Danos Corporais")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "RCF - Danos Corporais"))
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890.,")
                If conteudo <> "" And _
                        conteudo <> "0,00" And _
                        IsNumeric(conteudo) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo
                End If
            End If
            linha_f = verifica_linha_texto(Me.TextBox1, "RCF - Danos Morais / Estéticos")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "RCF - Danos Morais / Estéticos"))
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890.,")
                If conteudo <> "" And _
                        conteudo <> "0,00" And _
                        IsNumeric(conteudo) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo
                End If
            End If
            linha_f = verifica_linha_texto(Me.TextBox1, "APO - Morte ( por Ocupante )")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "APO - Morte ( por Ocupante )"))
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890.,")
                If conteudo <> "" And _
                        conteudo <> "0,00" And _
                        IsNumeric(conteudo) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo
                End If
            End If
            linha_f = verifica_linha_texto(Me.TextBox1, "APO - Invalidez (por Ocupante)")
            If linha_f <> 0 Then
                conteudo = my_trim(conteudo_linha(Me.TextBox1, linha_f))
                conteudo = my_trim(conteudo_linha_apostexto(conteudo, "APO - Invalidez (por Ocupante)"))
                conteudo = conteudo_linha_enquanto_cadeia(conteudo, "01234567890.,")
                If conteudo <> "" And _
                        conteudo <> "0,00" And _
                        IsNumeric(conteudo) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = conteudo
                End If
            End If

            ' confirma is set only after every field has been read. An exception anywhere above
            ' skips this line.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Any exception returns False. Rows already added to seguro and coberturas are not
            ' removed.
            Return False
        End Try
    End Function

End Class
