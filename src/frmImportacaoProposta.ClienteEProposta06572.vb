' Parses a plain-text insurance proposal held in TextBox1 into the in-memory dataset
' dsImportaMemoria. carregar_cliente_06572 fills the client, address and phone tables, and
' carregar_proposta_06572 fills the insurance row and its coverages. Both search for labelled
' lines with verifica_linha_texto, where 0 means not found, then cut the value out with the
' conteudo_linha_* helpers relative to that label. Both read stImporta for the person type, client
' name, proposal type and description, and set stImporta.confirma to True only when they finish
' without an exception. An exception makes a function return False and leaves any rows already
' added in place.
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills row 0 of cliente from the driver or CNPJ block, adds at most one endereco row through
    ''' the CEP lookup, and adds at most one fones row. A label that is not found leaves its columns
    ''' unset rather than failing.
    ''' </summary>
    Public Function carregar_cliente_06572() As Boolean
        Try
            Dim cpf As String
            Dim li1 As Integer
            Dim aux1 As String
            Dim aux2 As String
            dsImportaMemoria.cliente.Rows.Add()
            ' Writes go to Rows(0), so the row just added is the one filled only when cliente is
            ' empty on entry.
            With dsImportaMemoria.cliente.Rows(0)
                'carrega dados de cliente
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente
                ' Only person type "F" reads the driver block, CPF and RG; any other value reads
                ' just the CNPJ.
                If stImporta.pessoa = "F" Then
                    'obter estado civil
                    li1 = verifica_linha_texto_ucase(TextBox1, "Condutor : " & VB.Mid(stImporta.nomecliente, 1, 20))
                    ' Finds the driver line by "Condutor : " plus the first 20 characters of the
                    ' client name, using the ucase search variant; the later fields are read at
                    ' fixed offsets from this line.
                    If li1 <> 0 Then
                        Dim deslocamento As Integer
                        deslocamento = 0
                        aux1 = my_trim(conteudo_linha(TextBox1, li1 + 1))
                        If verificar_texto_existe_string(aux1, "Faixa Etaria") Then
                            deslocamento = 0
                        Else
                            deslocamento = 2
                        End If
                        aux1 = my_trim(conteudo_linha(TextBox1, li1 + 3 + deslocamento))
                        aux1 = my_trim(conteudo_linha_apostexto(aux1, "Estado Civil :"))
                        ' Only text starting with "Solteiro" (1) or "Casado" (2) changes ecivil;
                        ' anything else keeps the -1 set above.
                        If VB.Mid(aux1, 1, 8) = "Solteiro" Then .Item("ecivil") = 1
                        If VB.Mid(aux1, 1, 6) = "Casado" Then .Item("ecivil") = 2
                        '
                        aux1 = my_trim(conteudo_linha(TextBox1, li1 + deslocamento))
                        aux1 = my_trim(conteudo_linha_apostexto(aux1, "Data de Nasc.:"))
                        ' An unparseable birth date leaves nascimento untouched instead of storing
                        ' a bad value.
                        If IsDate(aux1) Then .Item("nascimento") = CDate(aux1)
                        '
                        aux1 = my_trim(conteudo_linha(TextBox1, li1 + 2 + deslocamento))
                        aux1 = my_trim(conteudo_linha_apostexto(aux1, "Sexo :"))
                        ' Stores just the first character after "Sexo :", which is an empty string
                        ' when nothing follows the label.
                        .Item("sexo") = VB.Mid(aux1, 1, 1)
                        '
                    End If
                    'cpf
                    li1 = verifica_linha_texto(TextBox1, "CPF :")
                    If li1 <> 0 Then
                        aux1 = my_trim(conteudo_linha(TextBox1, li1))
                        aux1 = my_trim(conteudo_linha_apostexto(aux1, "CPF :"))
                        ' Only a 14-character CPF is kept. For example, "123.456.789-01" gives
                        ' Mid(1,11) "123.456.789", then "-", then Mid(13,2) "01"; character 12 is
                        ' always replaced by a hyphen.
                        If VB.Len(aux1) = 14 Then
                            .Item("cpf") = VB.Mid(aux1, 1, 11) & "-" & VB.Mid(aux1, 13, 2)
                        End If
                    End If
                    'rg/emissao/orgao
                    li1 = verifica_linha_texto(TextBox1, "RG :")
                    If li1 <> 0 Then
                        aux1 = my_trim(conteudo_linha(TextBox1, li1))
                        aux2 = my_trim(conteudo_linha_apostexto(aux1, "RG :"))
                        ' Keeps only the first block after "RG :", then drops one trailing period.
                        aux2 = bloco_da_linha(aux2, 1)
                        If VB.Right(aux2, 1) = "." Then aux2 = VB.Mid(aux2, 1, VB.Len(aux2) - 1)
                        ' tipodoc is set to 1 whenever the RG line exists, but numerodoc is set
                        ' only when the cleaned number is at most 15 characters.
                        .Item("tipodoc") = 1
                        If VB.Len(aux2) <= 15 Then .Item("numerodoc") = (aux2)
                        '
                        aux2 = my_trim(conteudo_linha_entretexto(aux1, "Emissor:", "Emissão"))
                        .Item("orgaodoc") = aux2
                        aux2 = my_trim(conteudo_linha_apostexto(aux1, "Emissão do R.G. :"))
                        ' The issue date is passed through the digit-and-slash filter and stored
                        ' as a string, and only when IsDate accepts it.
                        aux2 = conteudo_linha_enquanto_cadeia(aux2, "0123456789/")
                        If IsDate(aux2) Then .Item("emissaodoc") = aux2
                    End If
                    .Item("numerocnh") = ""
                Else
                    'cnpj
                    li1 = verifica_linha_texto(TextBox1, "CNPJ :")
                    If li1 <> 0 Then
                        aux1 = my_trim(conteudo_linha(TextBox1, li1))
                        aux1 = my_trim(conteudo_linha_apostexto(aux1, "CNPJ :"))
                        ' A CNPJ is stored as written only when it is exactly 18 characters; other
                        ' lengths are dropped.
                        If VB.Len(aux1) = 18 Then .Item("cnpj") = aux1
                    End If
                End If
                '
            End With
            'carregar endereco
            li1 = verifica_linha_texto(TextBox1, "CEP :")
            If li1 <> 0 Then
                aux1 = my_trim(conteudo_linha(TextBox1, li1))
                aux1 = my_trim(conteudo_linha_apostexto(aux1, "CEP :"))
                aux1 = conteudo_linha_enquanto_cadeia(aux1, "0123456789-")
                ' Only a 9-character CEP such as "12345-678" is looked up.
                If VB.Len(aux1) = 9 Then
                    Dim cep As String
                    cep = aux1
                    ' Lookup failures are swallowed here, so a bad CEP or a lookup error never
                    ' stops the client import.
                    Try
                        ' The table is cleared first so that Rows(0) below is the result of this
                        ' lookup and not of an earlier one.
                        DsetCEP.cepRUA.Rows.Clear()
                        popular_tabela_cep(cep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)
                        If DsetCEP.cepRUA.Rows.Count <> 0 Then
                            With DsetCEP.cepRUA.Rows(0)
                                ' An address row is added only when the lookup returns a street,
                                ' so a CEP with no match yields no address at all.
                                dsImportaMemoria.endereco.Rows.Add()
                                ' Each assignment targets the last endereco row, which is the one
                                ' just added.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                                ' The city name is cut to 40 characters before it is stored.
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = VB.Mid(.Item("NOMECIDADE"), 1, 40)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")
                                'obter numero e complemento
                                aux1 = my_trim(conteudo_linha(TextBox1, li1 - 2))
                                aux1 = my_trim(conteudo_linha_apostexto(aux1, ","))
                                If verificar_texto_existe_string(aux1, "/") Then
                                    aux2 = my_trim(conteudo_linha_antestexto(aux1, "/", False))
                                    cpf = my_trim(conteudo_linha_entretexto(aux1, "/", "Telefone"))
                                Else
                                    aux2 = my_trim(conteudo_linha_antestexto(aux1, "Telefone", False))
                                    cpf = ""
                                End If
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = (aux2)
                                dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = (cpf)

                            End With
                        End If
                    Catch ex As Exception

                    End Try
                End If
            End If
            'carrega lista telefones
            li1 = verifica_linha_texto(TextBox1, "Telefone :")
            ' At most one phone is imported, always with type 6, and only when text follows
            ' "Telefone :".
            If li1 <> 0 Then
                aux1 = my_trim(conteudo_linha(TextBox1, li1))
                aux1 = my_trim(conteudo_linha_apostexto(aux1, "Telefone :"))
                If my_trim(aux1) <> "" Then
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = (aux1)
                End If
            End If



            ' Reached only when no exception escaped, which is what lets the caller tell a
            ' complete parse apart from a failed one.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' On failure confirma is not set, but rows already added to cliente, endereco or fones
            ' stay in the dataset.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fills row 0 of seguro with the term, proposal number, vehicle, deductible, fuel and bonus
    ''' data, then adds one coverages row per coverage found with a non-zero value. Like the client
    ''' loader, it assumes seguro is empty so the added row is Rows(0).
    ''' </summary>
    Public Function carregar_proposta_06572() As Boolean
        Try
            Dim li1 As Integer
            Dim aux1 As String
            Dim aux2 As String
            Dim naolocaliza As String
            'obter datas de vigencia
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)
                .Item("tipoproposta") = 1
                ' "N", "R" and "E" map to 1, 2 and 3; any other value keeps the default 1 set just
                ' above.
                Select Case stImporta.tipoproposta
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                End Select
                'obter datas vigencia
                li1 = verifica_linha_texto(TextBox1, "Período de Vigência")
                ' The term dates are on the line after the "Período de Vigência" heading. The
                ' start date lies between the two "24 hs" phrases and the end date follows the
                ' second one, and each is stored only if IsDate accepts it.
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1 + 1))
                    aux2 = my_trim(conteudo_linha_entretexto(aux1, "Das 24 hs do dia", "às 24 hs do dia"))
                    If IsDate(aux2) Then .Item("dtiniciovig") = CDate(aux2)
                    aux2 = my_trim(conteudo_linha_apostexto(aux1, "às 24 hs do dia"))
                    If IsDate(aux2) Then .Item("dtfinalvig") = CDate(aux2)
                End If
                'num proposta
                li1 = verifica_linha_texto(TextBox1, "Especificação da Proposta")
                ' The proposal number is whatever follows the heading on the same line, stored
                ' without validation.
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                    aux1 = my_trim(conteudo_linha_apostexto(aux1, "Especificação da Proposta"))
                    .Item("nproposta") = (aux1)
                End If
                'num apolice se for endosso
                .Item("napolice") = ""
                .Item("nendosso") = ""
                ' Policy number and endorsement type are read only for endorsements (tipoproposta
                ' 3); other types keep the empty strings set above.
                If .Item("tipoproposta") = 3 Then
                    li1 = verifica_linha_texto(TextBox1, "Endosso da Apólice")
                    If li1 <> 0 Then
                        aux1 = my_trim(conteudo_linha(TextBox1, li1))
                        aux1 = my_trim(conteudo_linha_apostexto(aux1, "Endosso da Apólice"))
                        aux1 = conteudo_linha_enquanto_cadeia(aux1, "01234567890")
                        .Item("napolice") = (aux1)
                    End If
                    li1 = verifica_linha_texto(TextBox1, "Substituicao Veiculo")
                    If li1 <> 0 Then
                        .Item("tipoendosso") = ("SUBSTITUIÇÃO DE VEÍCULO")
                    End If
                End If
                'num anomod
                naolocaliza = "Ano Fabr./Modelo :"
                ' Three label spellings are tried in turn, and naolocaliza keeps the one that
                ' matched. With the shortest form, the value sits on the next line and may start
                ' with a colon that is stripped.
                li1 = verifica_linha_texto(TextBox1, "Ano Fabr./Modelo :")
                If li1 = 0 Then
                    naolocaliza = "Ano Fabr./Modelo:"
                    li1 = verifica_linha_texto(TextBox1, "Ano Fabr./Modelo:")
                    If li1 = 0 Then
                        naolocaliza = "Fabr./Modelo"
                        li1 = verifica_linha_texto(TextBox1, "Fabr./Modelo")
                    End If
                End If
                If li1 <> 0 Then
                    If naolocaliza = "Fabr./Modelo" Then
                        aux1 = my_trim(conteudo_linha(TextBox1, li1 + 1))
                        If VB.Mid(aux1, 1, 1) = ":" Then
                            aux1 = my_trim(conteudo_linha_apostexto(aux1, ":"))
                        End If
                    Else
                        aux1 = my_trim(conteudo_linha(TextBox1, li1))
                        aux1 = my_trim(conteudo_linha_apostexto(aux1, naolocaliza))
                    End If
                    ' Expects "YYYY/YYYY": for "2019/2020", Mid(1,4) gives anofab "2019" and
                    ' Mid(6,4) gives anomod "2020". Each is stored as text only if it is numeric.
                    aux2 = VB.Mid(aux1, 1, 4)
                    If IsNumeric(aux2) Then .Item("anofab") = (aux2)
                    aux2 = VB.Mid(aux1, 6, 4)
                    If IsNumeric(aux2) Then .Item("anomod") = (aux2)
                    ' zerovf is only ever set to True here; it is not assigned when the marker is
                    ' absent.
                    If verificar_texto_existe_string(aux1, "(Zero km)") Then
                        .Item("zerovf") = True
                    End If
                End If
                'qtd passageiros
                li1 = verifica_linha_texto(TextBox1, "Passageiros :")
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                    aux1 = my_trim(conteudo_linha_apostexto(aux1, "Passageiros :"))
                    aux1 = conteudo_linha_enquanto_cadeia(aux1, "01234567890")
                    If IsNumeric(aux1) Then
                        .Item("passageiros") = Val(aux1)
                    End If
                End If


                li1 = verifica_linha_texto(TextBox1, "Código FIPE :")
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                    aux1 = my_trim(conteudo_linha_apostexto(aux1, "Código FIPE :"))
                    ' Drops the seventh character of the FIPE code. For example, "012345-6"
                    ' becomes "0123456", and Val turns it into 123456, losing the leading zero.
                    aux1 = VB.Mid(aux1, 1, 6) & VB.Mid(aux1, 8, 1)
                    If IsNumeric(aux1) Then
                        .Item("codigofipe") = Val(aux1)
                    End If
                End If
                'desc do veiculo
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                .Item("descr") = (stImporta.descricaoseguro)
                ' Derives a door count from the description through two reverse passes with digits
                ' and "P", then a forward digit pass. A numeric result up to 5 is stored as is, a
                ' larger one becomes 2, and a non-numeric one leaves portas unset.
                aux1 = conteudo_linha_enquanto_cadeia_inverso(stImporta.descricaoseguro, "0123456789P")
                aux1 = conteudo_linha_enquanto_cadeia_inverso(aux1, "0123456789P")
                aux1 = conteudo_linha_enquanto_cadeia(aux1, "0123456789")
                If IsNumeric(aux1) Then
                    If Val(aux1) <= 5 Then
                        .Item("portas") = Val(aux1)
                    Else
                        .Item("portas") = (2)
                    End If
                End If

                'obter placa e chassi
                li1 = verifica_linha_texto(TextBox1, "Placa/UF :")
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                    aux1 = my_trim(conteudo_linha_apostexto(aux1, "Placa/UF :"))
                    ' A plate is built only when the value does not start with "-" and characters
                    ' 4 to 7 are numeric. For example, "ABC1234 SP" becomes "ABC-1234". The
                    ' bloco_da_linha result in aux2 is overwritten below before it is used.
                    If VB.Mid(aux1, 1, 1) <> "-" Then
                        aux2 = bloco_da_linha(aux1, 1)
                        If IsNumeric(VB.Mid(aux1, 4, 4)) Then
                            .Item("placa") = VB.Mid(aux1, 1, 3) & "-" & VB.Mid(aux1, 4, 4)
                        End If
                    End If
                    'obter chassi
                    aux2 = my_trim(conteudo_linha_apostexto(aux1, "Chassi :"))
                    If aux2 = "" Then
                        aux2 = my_trim(conteudo_linha(TextBox1, li1 + 1))
                        aux2 = bloco_da_linha(aux2, 1)
                        If aux2 = ":" Then
                            aux2 = my_trim(conteudo_linha(TextBox1, li1 + 2))
                            aux2 = bloco_da_linha(aux2, 1)
                            If VB.Len(aux2) = 17 Then
                                .Item("chassi") = UCase(aux2)
                            End If
                        Else
                            If VB.Len(aux2) = 17 Then
                                .Item("chassi") = UCase(aux2)
                            End If
                        End If
                    Else
                        .Item("chassi") = UCase(aux2)
                    End If
                End If
                'obter franquia
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                ' Codes 01, 02, 03, 04 and 10 map to 1, 9, 10, 11 and 0. Any other code keeps the
                ' default 1, while a missing "Franquia :" line gives 0.
                li1 = verifica_linha_texto(TextBox1, "Franquia :")
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                    aux1 = my_trim(conteudo_linha_apostexto(aux1, "Franquia :"))
                    Select Case VB.Mid(aux1, 1, 2)
                        Case "01"
                            .Item("tipofranquia") = 1
                        Case "02"
                            .Item("tipofranquia") = 9
                        Case "03"
                            .Item("tipofranquia") = 10
                        Case "04"
                            .Item("tipofranquia") = 11
                        Case "10"
                            .Item("tipofranquia") = 0
                    End Select
                Else
                    .Item("tipofranquia") = 0
                End If
                ' The deductible amount is read only for a non-zero type. It comes from the line
                ' just above "Danos Materiais", taking its trailing run of digits, dots and
                ' commas.
                If .Item("tipofranquia") <> 0 Then
                    li1 = verifica_linha_texto(TextBox1, "Danos Materiais")
                    If li1 <> 0 Then
                        aux1 = my_trim(conteudo_linha(TextBox1, li1 - 1))
                        aux1 = conteudo_linha_enquanto_cadeia_inverso(aux1, "0123456789.,")
                        aux1 = conteudo_linha_enquanto_cadeia_inverso(aux1, "0123456789.,")
                        If aux1 <> "" Then
                            If IsNumeric(aux1) Then
                                .Item("vlfranquia") = aux1
                            End If
                        End If
                    End If
                End If

                li1 = verifica_linha_texto(TextBox1, "Renavam :")
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                    aux1 = my_trim(conteudo_linha_entretexto(aux1, "Renavam :", "Código"))
                    ' The renavam must lie between "Renavam :" and "Código" and be numeric and
                    ' non-zero; only its first block is stored.
                    If IsNumeric(aux1) And Val(aux1) <> 0 Then .Item("renavam") = bloco_da_linha(aux1, 1)
                End If
                'obter combustivel
                li1 = verifica_linha_texto(TextBox1, "Combustível :")
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                End If
                ' The checks run in order and the first match wins. The partial words "lcool" and
                ' "iesel" match whether or not the first letter carries an accent.
                If verificar_texto_existe_string(aux1, "Bi-combustivel") Then
                    .Item("combustivel") = 8
                ElseIf verificar_texto_existe_string(aux1, "Gasolina") Then
                    .Item("combustivel") = 2
                ElseIf verificar_texto_existe_string(aux1, "lcool") Then
                    .Item("combustivel") = 1
                ElseIf verificar_texto_existe_string(aux1, "iesel") Then
                    .Item("combustivel") = 3
                End If
                'obter nivel de bonus
                li1 = verifica_linha_texto(TextBox1, "Nível de Bônus :")
                ' The bonus is tried first as "Nível de Bônus :". Failing that, "Bônus" is
                ' searched, with the colon and number either on the same line or on the next one.
                ' Only a numeric value is stored.
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                    aux1 = my_trim(conteudo_linha_apostexto(aux1, "Nível de Bônus :"))
                    aux1 = conteudo_linha_enquanto_cadeia(aux1, "0123456789")
                    If IsNumeric(aux1) Then .Item("bonus") = Val(aux1)
                Else
                    li1 = verifica_linha_texto(TextBox1, "Bônus")
                    If li1 <> 0 Then
                        aux1 = my_trim(conteudo_linha(TextBox1, li1))
                        aux1 = my_trim(conteudo_linha_apostexto(aux1, "Bônus"))
                        If VB.Mid(aux1, 1, 1) = ":" Then
                            aux1 = my_trim(conteudo_linha_apostexto(aux1, ":"))
                            aux1 = conteudo_linha_enquanto_cadeia(aux1, "0123456789")
                            If IsNumeric(aux1) Then .Item("bonus") = Val(aux1)
                        Else
                            aux1 = my_trim(conteudo_linha(TextBox1, li1 + 1))
                            If VB.Mid(aux1, 1, 1) = ":" Then
                                aux1 = my_trim(conteudo_linha_apostexto(aux1, ":"))
                                aux1 = conteudo_linha_enquanto_cadeia(aux1, "0123456789")
                                If IsNumeric(aux1) Then .Item("bonus") = Val(aux1)
                            End If
                        End If
                    End If
                End If

                ' These three fields are not in the proposal text and always get fixed defaults.
                .Item("tipouso") = ""
                .Item("blindadovf") = False
                .Item("rastreador") = Rastreador.NaoFez
            End With
            'carregar os valores a serem cobrados

            'casco
            li1 = verifica_linha_texto(TextBox1, "05-Valor de Mercado")
            ' The hull coverage (id 1) starts at 100. It is replaced by the number just before "%
            ' tab." when that is numeric; for example, "105,00 % tab." gives "105,00".
            If li1 <> 0 Then
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = (1)
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = (100)
                li1 = verifica_linha_texto(TextBox1, "% tab.")
                If li1 <> 0 Then
                    aux1 = my_trim(conteudo_linha(TextBox1, li1))
                    aux1 = my_trim(conteudo_linha_antestexto(aux1, "% tab.", False))
                    aux1 = conteudo_linha_enquanto_cadeia_inverso(aux1, "0123456789.,")
                    aux1 = conteudo_linha_enquanto_cadeia_inverso(aux1, "0123456789.,")
                    If aux1 <> "" Then
                        If IsNumeric(aux1) Then
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = (aux1)
                        End If
                    End If

                End If
            End If
            'dmat
            li1 = verifica_linha_texto(TextBox1, "Danos Materiais")
            ' Each remaining coverage adds a row only when the amount after its label is
            ' non-empty, numeric and not "0,00". Property damage here uses id 5.
            If li1 <> 0 Then
                aux1 = my_trim(conteudo_linha(TextBox1, li1))
                aux1 = my_trim(conteudo_linha_apostexto(aux1, "Danos Materiais"))
                aux1 = conteudo_linha_enquanto_cadeia(aux1, "01234567890.,")
                If aux1 <> "" And aux1 <> "0,00" Then
                    If IsNumeric(aux1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = (5)
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = (aux1)
                    End If
                End If
            End If
            'dcorp
            li1 = verifica_linha_texto(TextBox1, "Danos Corporais")
            ' Bodily injury is stored under id 6, with the same checks as property damage.
            If li1 <> 0 Then
                aux1 = my_trim(conteudo_linha(TextBox1, li1))
                aux1 = my_trim(conteudo_linha_apostexto(aux1, "Danos Corporais"))
                aux1 = conteudo_linha_enquanto_cadeia(aux1, "01234567890.,")
                If aux1 <> "" And aux1 <> "0,00" Then
                    If IsNumeric(aux1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = (6)
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = (aux1)
                    End If
                End If
            End If
            'morte
            li1 = verifica_linha_texto(TextBox1, "Morte")
            ' Death is stored under id 7; its label is the first line containing "Morte".
            If li1 <> 0 Then
                aux1 = my_trim(conteudo_linha(TextBox1, li1))
                aux1 = my_trim(conteudo_linha_apostexto(aux1, "Morte"))
                aux1 = conteudo_linha_enquanto_cadeia(aux1, "01234567890.,")
                If aux1 <> "" And aux1 <> "0,00" Then
                    If IsNumeric(aux1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = (7)
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = (aux1)
                    End If
                End If
            End If
            'invalidez
            li1 = verifica_linha_texto(TextBox1, "Invalidez Permanente")
            ' Permanent disability is stored under id 8.
            If li1 <> 0 Then
                aux1 = my_trim(conteudo_linha(TextBox1, li1))
                aux1 = my_trim(conteudo_linha_apostexto(aux1, "Invalidez Permanente"))
                aux1 = conteudo_linha_enquanto_cadeia(aux1, "01234567890.,")
                If aux1 <> "" And aux1 <> "0,00" Then
                    If IsNumeric(aux1) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = (8)
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = (aux1)
                    End If
                End If
            End If

            ' As in the client loader, confirma is set only after every step ran without an
            ' exception; otherwise the rows added so far stay in the dataset and False is
            ' returned.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function



End Class
