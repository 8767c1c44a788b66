' Builds an in-memory import of one insurance proposal from the text in TextBox1, filling a single
' row of dsImportaMemoria.seguro and adding rows to dsImportaMemoria.coberturas. Each field is
' found by searching for a label line, taking the line after it and picking whitespace-separated
' blocks by position. The block positions change with two values in the shared stImporta state:
' tipoproposta ("NR", "E" or another value) and versao ("Affinity" or another value). The method
' also writes an upper-cased copy of stImporta.descricaoseguro back into stImporta and sets
' stImporta.confirma on success.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True once every section has run and False if any step throws. A label that is not
    ''' found is not an error: the matching field keeps its default or stays unset.
    ''' </summary>
    Public Function carregar_proposta_05185() As Boolean
        Dim Buffer As String
        Dim txt As String
        Dim txt1 As String
        Dim nl As Integer

        Try


            ' Rows(0) is the row just added only when seguro was empty before this call, so the
            ' table is expected to be cleared first.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)

                ' Defaults to 1. "NR" becomes 2 only when the line after the renewal label
                ' contains "Liberty", and "E" becomes 3. Any other tipoproposta, or an NR text
                ' without the label, keeps 1.
                .Item("tipoproposta") = 1
                Select Case stImporta.tipoproposta

                    Case "NR"
                        ' A result of 0 means the label was not found. Every lookup below uses the
                        ' same test before reading line nl + 1.
                        nl = verifica_linha_texto(TextBox1, "Renova Apólice nº")
                        If nl <> 0 Then
                            txt = conteudo_linha(TextBox1, nl + 1)
                            If verificar_texto_existe_string(txt, "Liberty") = True Then
                                .Item("tipoproposta") = 2
                            Else
                                .Item("tipoproposta") = 1
                            End If
                        End If

                    Case "E"
                        .Item("tipoproposta") = 3

                End Select

                nl = verifica_linha_texto(TextBox1, "Proposta Nº Vigência")
                If nl <> 0 Then
                    txt = my_trim(conteudo_linha(TextBox1, nl + 1))
                    ' Block 1 of the line under "Proposta Nº Vigência" is the proposal number in
                    ' both layouts. Only the vigency date blocks differ between layouts.
                    txt1 = bloco_da_linha(txt, 1)

                    .Item("nproposta") = txt1
                    
                    ' In the Affinity layout the start date is block 2, possibly with a trailing
                    ' "a" attached, and the end date is block 3. In the other layout the dates are
                    ' blocks 2 and 4, and block 3 is skipped.
                    If stImporta.versao = "Affinity" Then
                        txt1 = bloco_da_linha(txt, 2)

                        ' The Len check keeps Mid from being called with a start position of 0 on
                        ' an empty block.
                        If Len(txt1) > 0 AndAlso Mid(txt1, Len(txt1), 1) = "a" Then
                            txt1 = Mid(txt1, 1, Len(txt1) - 1)
                        End If
                        ' IsDate filters out any block that does not parse, so a date is never
                        ' written as text and the field simply stays unset.
                        If IsDate(txt1) = True Then
                            .Item("dtiniciovig") = CDate(txt1)
                        End If

                        txt1 = bloco_da_linha(txt, 3)
                        If IsDate(txt1) = True Then
                            .Item("dtfinalvig") = CDate(txt1)
                        End If
                    Else
                        txt1 = bloco_da_linha(txt, 2)
                        If IsDate(txt1) = True Then
                            .Item("dtiniciovig") = CDate(txt1)
                        End If

                        txt1 = bloco_da_linha(txt, 4)
                        If IsDate(txt1) = True Then
                            .Item("dtfinalvig") = CDate(txt1)
                        End If

                    End If

                End If
                ' Both fields are cleared for every proposal type. Only the endosso case
                ' (tipoproposta 3) fills napolice.
                .Item("napolice") = ""
                .Item("nendosso") = ""
                ' The policy being replaced is block 1 of the line after "Renova Apólice nº/Cia".
                ' The endosso type is always stored as vehicle substitution.
                If .Item("tipoproposta") = 3 Then
                    nl = verifica_linha_texto(TextBox1, "Renova Apólice nº/Cia")
                    If nl <> 0 Then
                        txt = my_trim(conteudo_linha(TextBox1, nl + 1))
                        txt = bloco_da_linha(txt, 1)
                        .Item("napolice") = txt
                    End If
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If

                If stImporta.tipoproposta = "E" Then
                    ' Endosso proposals locate this label with verifica_linha_texto_segunda
                    ' instead of verifica_linha_texto. The same split applies to the chassis label
                    ' below.
                    nl = verifica_linha_texto_segunda(TextBox1, "Código FIPE Marca/Tipo")
                Else
                    nl = verifica_linha_texto(TextBox1, "Código FIPE Marca/Tipo")
                End If

                If nl <> 0 Then
                    txt = my_trim(conteudo_linha(TextBox1, nl + 1))
                    ' A trailing "0Km" block flags a zero-km vehicle and is removed, and a
                    ' following lone "-" is removed too. After this, the last block holds the year
                    ' data.
                    If my_trim(ultimo_bloco(txt)) = "0Km" Then
                        .Item("zerovf") = True
                        txt = my_trim(tirar_ultimo_bloco(txt))
                    End If
                    If my_trim(ultimo_bloco(txt)) = "-" Then
                        txt = my_trim(tirar_ultimo_bloco(txt))
                    End If

                    txt1 = ultimo_bloco(txt)
                    ' In the Affinity layout the years are the last two blocks. For example,
                    ' "1234/ 5678" gives anomod 5678 from the last block, then drops it and gives
                    ' anofab 1234 once the trailing "/" is cut. Each year is kept only when it is
                    ' exactly 4 digits.
                    If stImporta.versao = "Affinity" Then
                        If IsNumeric(txt1) = True AndAlso Len(txt1) = 4 Then
                            .Item("anomod") = txt1
                        End If

                        txt = my_trim(tirar_ultimo_bloco(txt))

                        txt1 = ultimo_bloco(txt)
                        If Mid(txt1, Len(txt1), 1) = "/" Then
                            txt1 = Mid(txt1, 1, Len(txt1) - 1)
                        End If
                        If IsNumeric(txt1) = True Then
                            If Len(txt1) = 4 Then
                                .Item("anofab") = txt1
                            End If
                        End If
                    Else
                        ' In the other layout both years share one block, such as "1234/5678".
                        ' Characters 1–4 become anofab and characters 6–9 become anomod, each
                        ' stored only if numeric.
                        If IsNumeric(Mid(txt1, 1, 4)) = True Then
                            .Item("anofab") = Mid(txt1, 1, 4)
                        End If

                        If IsNumeric(Mid(txt1, 6, 4)) = True Then
                            .Item("anomod") = Mid(txt1, 6, 4)
                        End If
                    End If

                    ' The FIPE code is counted from the start of the line, so removing trailing
                    ' blocks above does not shift it. It is block 2 for endosso and block 1
                    ' otherwise.
                    If stImporta.tipoproposta = "E" Then
                        txt1 = bloco_da_linha(txt, 2)
                    Else
                        txt1 = bloco_da_linha(txt, 1)
                    End If

                    ' Drops the character at position 7, normally the check-digit dash. For
                    ' example, "123456-7" becomes "1234567", and Val stores 1234567.
                    txt1 = Mid(txt1, 1, 6) & Mid(txt1, 8, 1)
                    If IsNumeric(txt1) = True Then
                        .Item("codigofipe") = Val(txt1)
                    End If

                End If

                If stImporta.tipoproposta = "E" Then
                    nl = verifica_linha_texto_segunda(TextBox1, "Chassi Placa Capacidade")
                Else
                    nl = verifica_linha_texto(TextBox1, "Chassi Placa Capacidade")
                End If

                If nl <> 0 Then
                    txt = my_trim(conteudo_linha(TextBox1, nl + 1))
                    ' When the text says "SEM PLACA", those two words take the place of the single
                    ' plate block. Passengers therefore sit one block further right: block 6 for
                    ' endosso and block 4 otherwise, instead of 5 and 3.
                    If verificar_texto_existe_string(txt, "SEM PLACA") = True Then
                        .Item("placa") = ""
                        If stImporta.tipoproposta = "E" Then
                            txt1 = bloco_da_linha(txt, 6)
                        Else
                            txt1 = bloco_da_linha(txt, 4)
                        End If
                        If IsNumeric(txt1) = True Then
                            .Item("passageiros") = Val(txt1)
                        End If
                    Else
                        If stImporta.tipoproposta = "E" Then
                            txt1 = bloco_da_linha(txt, 4)
                        Else
                            txt1 = bloco_da_linha(txt, 2)
                        End If


                        ' A plate such as "ABC1234" is stored as "ABC-1234". If characters 4–7 are
                        ' not all digits, placa is left unset.
                        If IsNumeric(Mid(txt1, 4, 4)) = True Then
                            .Item("placa") = Mid(txt1, 1, 3) & "-" & Mid(txt1, 4, 4)
                        End If

                        If stImporta.tipoproposta = "E" Then
                            txt1 = bloco_da_linha(txt, 5)
                        Else
                            txt1 = bloco_da_linha(txt, 3)
                        End If

                        If IsNumeric(txt1) = True Then
                            .Item("passageiros") = Val(txt1)
                        End If

                    End If


                    If stImporta.tipoproposta = "E" Then
                        txt1 = bloco_da_linha(txt, 2)
                    Else
                        txt1 = bloco_da_linha(txt, 1)
                    End If

                    ' The chassis is stored only when the block is exactly 17 characters long.
                    ' Anything else leaves the field unset.
                    If Len(txt1) = 17 Then
                        .Item("chassi") = txt1
                    End If

                End If

                ' The upper-cased value is written back into stImporta, so later readers see the
                ' normalised description. The substring tests below also rely on it being upper
                ' case.
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))

                .Item("descr") = stImporta.descricaoseguro
                txt = my_trim(stImporta.descricaoseguro)

                ' The first match wins, in the order 4P, 2P, 5P, 3P. A description with none of
                ' these leaves portas unset.
                If verificar_texto_existe_string(txt, "4P") = True Then
                    .Item("portas") = 4
                ElseIf verificar_texto_existe_string(txt, "2P") = True Then
                    .Item("portas") = 2
                ElseIf verificar_texto_existe_string(txt, "5P") = True Then
                    .Item("portas") = 5
                ElseIf verificar_texto_existe_string(txt, "3P") = True Then
                    .Item("portas") = 3
                End If

                ' FLEX is tested first, so a flex description that also mentions "GAS." still gets
                ' code 8. With no match, combustivel stays unset.
                If verificar_texto_existe_string(txt, "FLEX") = True Then
                    .Item("combustivel") = 8
                ElseIf verificar_texto_existe_string(txt, "DIESEL") = True Then
                    .Item("combustivel") = 3
                ElseIf verificar_texto_existe_string(txt, "GAS.") = True Then
                    .Item("combustivel") = 2
                ElseIf verificar_texto_existe_string(txt, "ALC") = True Then
                    .Item("combustivel") = 1
                End If

                ' Defaults apply when a franquia line exists but its text matches no known option.
                ' Two label spellings are tried, and tipofranquia becomes 0 when neither is found.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                nl = verifica_linha_texto(TextBox1, "Tipo de Franquia")
                If nl = 0 Then
                    nl = verifica_linha_texto(TextBox1, "Tipo Franquia")
                End If


                If nl <> 0 Then
                    txt = my_trim(conteudo_linha(TextBox1, nl + 1))

                    If stImporta.versao = "Affinity" Then
                        ' Affinity texts use comma decimals and are matched as substrings anywhere
                        ' in the line. A line with none of these values keeps type 1.
                        If verificar_texto_existe_string(txt, "OBRIGATÓRIA") = True Then
                            .Item("tipofranquia") = 1
                        ElseIf verificar_texto_existe_string(txt, "0,25") = True Then
                            .Item("tipofranquia") = 2
                        ElseIf verificar_texto_existe_string(txt, "0,5") = True Then
                            .Item("tipofranquia") = 3
                        ElseIf verificar_texto_existe_string(txt, "0,75") = True Then
                            .Item("tipofranquia") = 4
                        ElseIf verificar_texto_existe_string(txt, "1,25") = True Then
                            .Item("tipofranquia") = 5
                        ElseIf verificar_texto_existe_string(txt, "1,5") = True Then
                            .Item("tipofranquia") = 6
                        ElseIf verificar_texto_existe_string(txt, "1,75") = True Then
                            .Item("tipofranquia") = 7
                        End If
                    Else
                        ' The other layout takes block 3, or block 5 when block 3 is a lone "/".
                        ' It then matches the whole block exactly against dot-decimal values, so
                        ' "2" maps to 8 and anything else keeps 1.
                        txt1 = bloco_da_linha(txt, 3)
                        If txt1 = "/" Then
                            txt1 = bloco_da_linha(txt, 5)
                        End If

                        Select Case txt1
                            Case "OBRIGATÓRIA"
                                .Item("tipofranquia") = 1
                            Case "0.25"
                                .Item("tipofranquia") = 2
                            Case "0.5"
                                .Item("tipofranquia") = 3
                            Case "0.75"
                                .Item("tipofranquia") = 4
                            Case "1.25"
                                .Item("tipofranquia") = 5
                            Case "1.5"
                                .Item("tipofranquia") = 6
                            Case "1.75"
                                .Item("tipofranquia") = 7
                            Case "2"
                                .Item("tipofranquia") = 8
                        End Select
                    End If

                Else
                    .Item("tipofranquia") = 0
                End If


                ' The amount is read only when a franquia line was found. It is the last block of
                ' the line after "Franquia (R$)", and vlfranquia stays 0 if that block is empty or
                ' not numeric.
                If .Item("tipofranquia") <> 0 Then
                    nl = verifica_linha_texto(TextBox1, "Franquia (R$)")
                    If nl <> 0 Then
                        txt = my_trim(conteudo_linha(TextBox1, nl + 1))
                        txt = ultimo_bloco(txt)
                        If txt <> "" Then
                            If IsNumeric(txt) = True Then
                                .Item("vlfranquia") = txt
                            End If
                        End If
                    End If
                End If

                .Item("renavam") = ""

                nl = verifica_linha_texto(TextBox1, "Classe de Bônus")

                If nl <> 0 Then
                    txt = my_trim(conteudo_linha(TextBox1, nl + 1))

                    ' In the Affinity layout, the label line itself is checked for "Desconto
                    ' Especial". When present, the bonus class is the first block of the next
                    ' line; otherwise it is the last block.
                    If stImporta.versao = "Affinity" Then
                        txt1 = my_trim(conteudo_linha(TextBox1, nl))
                        If verificar_texto_existe_string(txt1, "Desconto Especial") = True Then
                            txt = bloco_da_linha(txt, 1)
                        Else

                            txt = ultimo_bloco(txt)
                        End If
                    Else
                        ' The other layout takes the text after "Bonus" on the next line and keeps
                        ' its leading run of digits. The result is stored only if numeric.
                        txt = my_trim(conteudo_linha_apostexto(txt, "Bonus"))
                        txt = my_trim(conteudo_linha_enquanto_cadeia(txt, "0123456789"))
                    End If

                    If IsNumeric(txt) = True Then
                        .Item("bonus") = Val(txt)
                    End If
                End If

                ' These fields are not read from the text; every import gets the same fixed
                ' defaults.
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = Rastreador.NaoFez

            End With

            'coberturas
            Buffer = ""

            ' Three spellings of the basic coverage label are tried in turn. Buffer keeps
            ' whichever one matched, so the exact label text can be cut from the line before the
            ' amount is read.
            Buffer = "BÁSICA - CASCO VMR FIPE X"
            nl = verifica_linha_texto(TextBox1, Buffer)
            If nl = 0 Then
                Buffer = "BASICA 01-COMPREENSIVA VMR FIPE x"
                nl = verifica_linha_texto(TextBox1, Buffer)
            End If
            If nl = 0 Then
                Buffer = "BASICA - 01-COMPREENSIVA VMR FIPE x"
                nl = verifica_linha_texto(TextBox1, Buffer)
            End If

            If nl <> 0 Then
                ' The basic coverage row (id 1) is added whenever its label is found, with valor
                ' 100. The value parsed after the label replaces it only when it is non-empty and
                ' numeric.
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = 100
                txt = conteudo_linha(TextBox1, nl)
                txt = my_trim(conteudo_linha_apostexto(txt, Buffer))

                txt = conteudo_linha_enquanto_cadeia(txt, "0123456789.,")

                If txt <> "" Then
                    If IsNumeric(txt) = True Then
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                    End If
                End If
            End If


            ' Each optional coverage follows the same pattern: try the labels in order, take the
            ' characters after the matched label, keep the leading digits, dots and commas, and
            ' add a row only for a non-empty, numeric value other than "0,00".
            Buffer = "RCF-DANOS MATERIAIS"
            nl = verifica_linha_texto(TextBox1, Buffer)
            If nl = 0 Then
                Buffer = "RESP CIVIL DANOS MATERIAIS"
                nl = verifica_linha_texto(TextBox1, Buffer)
            End If


            If nl <> 0 Then
                txt = my_trim(conteudo_linha(TextBox1, nl))
                txt = my_trim(conteudo_linha_apostexto(txt, Buffer))

                txt = conteudo_linha_enquanto_cadeia(txt, "01234567890.,")

                If txt <> "" And txt <> "0,00" And IsNumeric(txt) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    ' id_importacao 5 is used for material damage, 6 for bodily damage, 10 for
                    ' moral damage, 7 for death and 8 for disability.
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                End If
            End If

            Buffer = "RCF-DANOS CORPORAIS"
            nl = verifica_linha_texto(TextBox1, Buffer)
            If nl = 0 Then
                Buffer = "RESP CIVIL DANOS CORPORAIS"
                nl = verifica_linha_texto(TextBox1, Buffer)
            End If

            If nl <> 0 Then

                txt = my_trim(conteudo_linha(TextBox1, nl))
                txt = my_trim(conteudo_linha_apostexto(txt, Buffer))

                txt = conteudo_linha_enquanto_cadeia(txt, "01234567890.,")

                If txt <> "" And txt <> "0,00" And IsNumeric(txt) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                End If
            End If

            Buffer = "DANOS MORAIS"
            nl = verifica_linha_texto(TextBox1, Buffer)

            If nl = 0 Then
                Buffer = "RESP CIVIL DANOS MORAIS"
                nl = verifica_linha_texto(TextBox1, Buffer)
            End If

            If nl <> 0 Then

                txt = my_trim(conteudo_linha(TextBox1, nl))
                txt = my_trim(conteudo_linha_apostexto(txt, Buffer))

                txt = conteudo_linha_enquanto_cadeia(txt, "01234567890.,")

                If txt <> "" And txt <> "0,00" And IsNumeric(txt) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                End If
            End If

            nl = verifica_linha_texto(TextBox1, "APP-MORTE")

            ' Whichever of the three death labels matches is left in Buffer. That value decides
            ' below whether a second row is added.
            Buffer = "APP-MORTE"
            nl = verifica_linha_texto(TextBox1, Buffer)

            If nl = 0 Then
                Buffer = "ACIDENTES PESSOAIS PASSAGEIROS MORTE"
                nl = verifica_linha_texto(TextBox1, Buffer)
            End If

            If nl = 0 Then
                Buffer = "ACIDENTES PESSOAIS PASSAGEIROS - MORTE"
                nl = verifica_linha_texto(TextBox1, Buffer)
            End If
            If nl <> 0 Then

                txt = my_trim(conteudo_linha(TextBox1, nl))
                txt = my_trim(conteudo_linha_apostexto(txt, Buffer))

                txt = conteudo_linha_enquanto_cadeia(txt, "01234567890.,")

                If txt <> "" And txt <> "0,00" And IsNumeric(txt) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                    ' With the unhyphenated long label, the same amount is also added as id 8. If
                    ' a disability label is found further down, another id 8 row is added as well.
                    If Buffer = "ACIDENTES PESSOAIS PASSAGEIROS MORTE" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                    End If

                End If
            End If
            Buffer = "APP-INVALIDEZ"
            nl = verifica_linha_texto(TextBox1, Buffer)
            If nl = 0 Then
                Buffer = "ACIDENTES PESSOAIS PASSAGEIROS - INVALIDEZ"
                nl = verifica_linha_texto(TextBox1, Buffer)
            End If

            If nl <> 0 Then
                ' If the line after the disability label is exactly "PERMANENTE", the amount is
                ' taken as block 1 of the line after that one. Otherwise it is read from the label
                ' line itself, like the other coverages.
                txt1 = conteudo_linha(TextBox1, nl + 1)
                txt1 = Trim(txt1)
                If txt1 = "PERMANENTE" Then
                    txt1 = conteudo_linha(TextBox1, nl + 2)
                    txt1 = bloco_da_linha(txt1, 1)
                    txt = txt1
                Else
                    txt = my_trim(conteudo_linha(TextBox1, nl))
                    txt = my_trim(conteudo_linha_apostexto(txt, Buffer))

                    txt = conteudo_linha_enquanto_cadeia(txt, "01234567890.,")
                End If

                If txt <> "" And txt <> "0,00" And IsNumeric(txt) = True Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = txt
                End If
            End If

            ' This flag is set only on the success path, after the seguro row and all coverage
            ' rows are built.
            stImporta.confirma = True

            Return True

        Catch ex As Exception

            ' Rows already added to seguro and coberturas before the exception stay in the
            ' dataset, and stImporta.confirma is not set.
            Return False

        End Try
    End Function
End Class
