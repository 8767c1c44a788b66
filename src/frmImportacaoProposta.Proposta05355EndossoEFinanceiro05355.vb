' Reads the plain text of an imported proposal in TextBox1 and fills the in-memory dataset
' dsImportaMemoria for one proposal layout. It finds labelled lines and cuts values out of the
' text that follows each label. carregar_proposta_05355_endosso fills the single seguro row and
' adds one coberturas row for each coverage it finds. carregar_financeiro_05355 fills
' cab_parcelas, one parcelas row per installment, and the single premios row. Both methods write
' to row 0 of freshly added rows, so those tables are expected to be empty beforehand. Both set
' stImporta.confirma only on success and turn any exception into a False result.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region " Rotinas para o layout 05355/Endosso "

    ''' <summary>
    ''' Returns True after filling the policy data and coverages, or False if any step throws; rows
    ''' already written before the exception stay in the dataset.
    ''' </summary>
    Public Function carregar_proposta_05355_endosso() As Boolean
        ' montar tabela temporaria - coberturas a carregar
        Try
            Dim p_linha As Integer
            Dim p As String
            ' Coberturas
            Dim p_valor As String
            Dim p_id_coberturas As Integer
            ' A new row is added and then fetched as Rows(0), so seguro must be empty on entry;
            ' otherwise an older row would be filled and the new one left blank.
            dsImportaMemoria.seguro.Rows.Add()
            Dim l_seg As Data.DataRow
            l_seg = dsImportaMemoria.seguro.Rows(0)
            ' Default proposal type 1; a stImporta.tipoproposta of "R" or "E" overrides it below,
            ' and any other value keeps 1 with no validity dates read.
            l_seg("tipoproposta") = 1

            Select Case stImporta.tipoproposta
                Case "R"
                    l_seg("tipoproposta") = 2
                    p_linha = verifica_linha_texto(TextBox1, "Dados do Seguro: Vigência")
                    ' The renewal branch tries two label wordings, so either form of the validity
                    ' line is accepted.
                    If p_linha = 0 Then p_linha = verifica_linha_texto(TextBox1, "Vigência Apólice")
                    If p_linha <> 0 Then
                        p = my_trim(conteudo_linha(TextBox1, p_linha))
                        p_valor = my_trim(conteudo_linha_apostexto(p, "às 24h de:"))
                        ' The text is cut to digits and slashes so a trailing word or time after
                        ' the date does not make IsDate fail; a date that still fails leaves the
                        ' column unset.
                        p_valor = conteudo_linha_enquanto_cadeia(p_valor, "0123456789/")
                        If IsDate(p_valor) Then
                            l_seg("dtiniciovig") = CDate(p_valor)
                        End If
                        p_valor = my_trim(conteudo_linha_apostexto(p, "até às 24h de:"))
                        p_valor = conteudo_linha_enquanto_cadeia(p_valor, "0123456789/")
                        If IsDate(p_valor) Then
                            l_seg("dtfinalvig") = CDate(p_valor)
                        End If
                    End If
                Case "E"
                    l_seg("tipoproposta") = 3
                    p_linha = verifica_linha_texto(TextBox1, "Vigência End")
                    If p_linha <> 0 Then
                        p = my_trim(conteudo_linha(TextBox1, p_linha))
                        ' Endorsements read the start date from the endorsement label instead of
                        ' the generic one; the end date uses the same label text as the renewal
                        ' branch.
                        p_valor = my_trim(conteudo_linha_apostexto(p, "End às 24h de:"))
                        p_valor = conteudo_linha_enquanto_cadeia(p_valor, "0123456789/")
                        If IsDate(p_valor) Then
                            l_seg("dtiniciovig") = CDate(p_valor)
                        End If
                        p_valor = my_trim(conteudo_linha_apostexto(p, "até às 24h de:"))
                        p_valor = conteudo_linha_enquanto_cadeia(p_valor, "0123456789/")
                        If IsDate(p_valor) Then
                            l_seg("dtfinalvig") = CDate(p_valor)
                        End If
                    End If
            End Select

            ' Policy, proposal and endorsement numbers are left empty; this layout fills none of
            ' them.
            l_seg("nproposta") = ""
            l_seg("napolice") = ""
            l_seg("nendosso") = ""
            l_seg("descr") = stImporta.descricaoseguro

            p_linha = verifica_linha_texto(TextBox1, "Ano/Model:")
            Dim p_anomod As String
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p_valor = my_trim(conteudo_linha_apostexto(p, "Ano/Model:"))
                ' The year pair is read by position, e.g. "2015/2016" gives 2015 from characters
                ' 1-4 and 2016 from characters 6-9.
                p_valor = Mid(p_valor, 1, 4)
                If IsNumeric(p_valor) Then
                    l_seg("anofab") = p_valor
                End If
                p_valor = my_trim(conteudo_linha_apostexto(p, "Ano/Model:"))
                p_anomod = Mid(p_valor, 6, 4)
                If IsNumeric(p_anomod) Then
                    l_seg("anomod") = p_anomod
                Else
                    ' When characters 6-9 are not numeric, the third whitespace block is tried
                    ' instead and accepted only if it is exactly four numeric characters.
                    p_valor = bloco_da_linha(p_valor, 3)
                    If Len(my_trim(p_valor)) = 4 Then
                        If IsNumeric(p_valor) Then
                            l_seg("anomod") = p_valor
                        End If
                    End If
                End If

                ' Only a value starting with "N" marks the vehicle as not new; an empty or missing
                ' value after the label counts as new.
                p_valor = my_trim(conteudo_linha_apostexto(p, "0KM:"))
                If Mid(p_valor, 1, 1) = "N" Then
                    l_seg("zerovf") = False 'NÃO
                Else
                    l_seg("zerovf") = True 'Sim
                End If
            End If

            p_linha = verifica_linha_texto(TextBox1, "Cód.FIPE/AZUL:")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p_valor = my_trim(conteudo_linha_apostexto(p, "Cód.FIPE/AZUL:"))
                ' The code is first cut to digits and hyphens, then the hyphen is stripped, so
                ' "12345-6" is stored as 123456.
                p_valor = conteudo_linha_enquanto_cadeia(p_valor, "0123456789-")
                p_valor = conteudo_string_caracteres_validos(p_valor, "0123456789")
                If p_valor <> "" Then
                    l_seg("codigofipe") = Val(p_valor)
                End If
            End If

            p_linha = verifica_linha_texto(TextBox1, "Capacidade:")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p_valor = my_trim(conteudo_linha_apostexto(p, "Capacidade:"))
                p_valor = conteudo_linha_enquanto_cadeia(p_valor, "0123456789")
                If p_valor <> "" Then
                    l_seg("passageiros") = Val(p_valor)
                End If

                ' Doors are read from the same line as the capacity, so they are only filled when
                ' the "Capacidade:" line exists.
                p_valor = my_trim(conteudo_linha_apostexto(p, "Portas:"))
                p_valor = conteudo_linha_enquanto_cadeia(p_valor, "0123456789")
                If p_valor <> "" Then
                    l_seg("portas") = Val(p_valor)
                End If
            End If

            ' The plate defaults to empty so a missing or unreadable plate still leaves a defined
            ' value.
            l_seg("placa") = ""
            p_linha = verifica_linha_texto(TextBox1, "Placa:")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p_valor = my_trim(conteudo_linha_apostexto(p, "Placa:"))
                p_valor = bloco_da_linha(p_valor, 2)
                If p_valor <> "" Then
                    ' The plate is reformatted only for seven characters ending in four digits,
                    ' e.g. "ABC1234" becomes "ABC-1234"; a plate like "ABC1D23" fails the numeric
                    ' test and stays empty.
                    If Len(p_valor) = 7 Then
                        If IsNumeric(Mid(p_valor, 4, 4)) Then
                            l_seg("placa") = Mid(p_valor, 1, 3) & "-" & Mid(p_valor, 4, 4)
                        End If
                    End If
                End If
                ' Chassis and registration number come from the same line as the plate and are
                ' only read when that line exists.
                p_valor = my_trim(conteudo_linha_apostexto(p, "Chassi:"))
                p_valor = bloco_da_linha(p_valor, 1)
                l_seg("chassi") = my_trim(p_valor)
                p_valor = my_trim(conteudo_linha_apostexto(p, "Renavam:"))
                l_seg("renavam") = my_trim(p_valor)
            End If
            p_linha = verifica_linha_texto(TextBox1, "Combustível:")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "Combustível:"))
                ' Only the first letter of the fuel text decides the code; any letter other than
                ' G, D or B, including an empty value, falls to code 1.
                Select Case Mid(p, 1, 1)
                    Case "G"
                        l_seg("combustivel") = 2 'gasolina
                    Case "D"
                        l_seg("combustivel") = 3 'diesel
                    Case "B"
                        l_seg("combustivel") = 8 'bicombustível
                    Case Else
                        l_seg("combustivel") = 1 'alcool
                End Select
            End If
            p_linha = verifica_linha_texto(TextBox1, "Bônus: Classe")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "Bônus: Classe"))
                ' Only the leading digits after the class label are kept, so trailing text does
                ' not stop the bonus class from being stored.
                p = conteudo_linha_enquanto_cadeia(p, "0123456789")
                If IsNumeric(p) Then
                    l_seg("bonus") = Val(p)
                End If
            End If

            ' Kit gas defaults to code 1 and switches to 2 only when a marked box "(X)" or "(x)"
            ' appears in the text before the label.
            l_seg("kitgas") = 1 ' nao possui
            p_linha = verifica_linha_texto(TextBox1, "Possui KitGás")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_antestexto(p, "Possui KitGás", False))
                If verificar_texto_existe_string(p, "(X)") Or verificar_texto_existe_string(p, "(x)") Then
                    l_seg("kitgas") = 2 ' possui
                End If
            End If

            ' The deductible type defaults to 1 and is replaced only when the trailing digits of
            ' the line form one of the codes 1 to 8; any other number keeps the default.
            l_seg("tipofranquia") = 1 ' normal
            p_linha = verifica_linha_texto(TextBox1, "Franquia:")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                ' inversor
                p = conteudo_linha_enquanto_cadeia_inverso(p, "0123456789")
                p = conteudo_linha_enquanto_cadeia_inverso(p, "0123456789")
                If my_trim(p) <> "" Then
                    If IsNumeric(p) Then
                        ' The document's numbering is mapped to the system's deductible codes;
                        ' they are not in the same order, e.g. document code 2 becomes 8 and
                        ' document code 4 becomes 2.
                        Select Case p
                            Case "1"
                                l_seg("tipofranquia") = 1 'Normal
                            Case "2"
                                l_seg("tipofranquia") = 8 'Normal50%Agravamento
                            Case "3"
                                l_seg("tipofranquia") = 3 'Reduzida
                            Case "4"
                                l_seg("tipofranquia") = 2 'Reduzida50%Agravamento
                            Case "5"
                                l_seg("tipofranquia") = 4 'Especial50%Agravamento
                            Case "6"
                                l_seg("tipofranquia") = 5 'Dupla100%Agravamento
                            Case "7"
                                l_seg("tipofranquia") = 6 '20%dosPrejuizos
                            Case "8"
                                l_seg("tipofranquia") = 7 'SemFranquia
                        End Select

                    End If
                End If
            End If

            ' The deductible value stays 0 unless the first block after the hull label is numeric.
            l_seg("vlfranquia") = 0
            p_linha = verifica_linha_texto(TextBox1, "Automóvel (casco): R$")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "Automóvel (casco): R$"))
                p = bloco_da_linha(p, 1)
                If my_trim(p) <> "" Then
                    If IsNumeric(p) Then
                        l_seg("vlfranquia") = p
                    End If
                End If
            End If

            ' Use type, armour and tracker are not in this layout and get fixed defaults.
            l_seg("tipouso") = ""
            l_seg("blindadovf") = False
            l_seg("rastreador") = Rastreador.NaoFez 'Não possui

            ' Releasing the row reference marks the end of the seguro section; the row itself
            ' stays in the table.
            l_seg = Nothing

            ' COBERTURAS
            p_valor = "100,00"
            p_id_coberturas = 1
            p_linha = verifica_linha_texto(TextBox1, "11-Automóvel (Casco) 1")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "11-Automóvel (Casco) 1"))
                p = bloco_da_linha(p, 1)
                ' A numeric first block after the hull label means a fixed insured amount, stored
                ' with import id 2; otherwise the hull uses import id 1 with the factor as its
                ' value.
                If IsNumeric(p) Then
                    p_id_coberturas = 2
                    p_valor = p
                Else
                    p_id_coberturas = 1
                    ' The factor line is searched anywhere in the text, not just near the hull
                    ' line, and only digits, commas and dots right after its label are kept.
                    p_linha = verifica_linha_texto(TextBox1, "com fator de ajuste de")
                    If p_linha <> 0 Then
                        p = my_trim(conteudo_linha(TextBox1, p_linha))
                        p = my_trim(conteudo_linha_apostexto(p, "com fator de ajuste de"))
                        p = conteudo_linha_enquanto_cadeia(p, "0123456789,.")
                        If p <> "" Then
                            If IsNumeric(p) Then
                                p_valor = p
                            End If
                        End If
                    End If
                End If

                ' A hull coverage row is added whenever the hull label exists, even when no factor
                ' is found, in which case it carries the default "100,00".
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = p_id_coberturas
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = p_valor
            End If

            ' Unlike the coverages below, this one has no "0,00" check, so a zero amount still
            ' adds a row with import id 5.
            p_linha = verifica_linha_texto(TextBox1, "14-RCFV DM 118")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "14-RCFV DM 118"))
                p = conteudo_linha_enquanto_cadeia(p, "0123456789,.")
                If p <> "" Then
                    If IsNumeric(p) Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = p
                    End If
                End If
            End If

            p_linha = verifica_linha_texto(TextBox1, "15-RCFV DC 119")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "15-RCFV DC 119"))
                p = conteudo_linha_enquanto_cadeia(p, "0123456789,.")
                If p <> "" Then
                    ' An exact "0,00" adds no row; other zero spellings such as "0" or "0.00"
                    ' still pass IsNumeric and add one.
                    If p = "0,00" Then
                    Else
                        If IsNumeric(p) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = p
                        End If
                    End If
                End If
            End If
            p_linha = verifica_linha_texto(TextBox1, "190-APP Morte Acidental")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "190-APP Morte Acidental"))
                p = conteudo_linha_enquanto_cadeia(p, "0123456789,.")
                If p <> "" Then
                    If p = "0,00" Then
                    Else
                        If IsNumeric(p) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = p
                        End If
                    End If
                End If
            End If
            p_linha = verifica_linha_texto(TextBox1, "191-APP Invalidez")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "191-APP Invalidez"))
                p = conteudo_linha_enquanto_cadeia(p, "0123456789,.")
                If p <> "" Then
                    If p = "0,00" Then
                    Else
                        If IsNumeric(p) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = p
                        End If
                    End If
                End If
            End If
            ' Each coverage found adds its own row, so the coberturas table may end up with
            ' anywhere from none to six rows.
            p_linha = verifica_linha_texto(TextBox1, "35-Danos Morais 135")
            If p_linha <> 0 Then
                p = my_trim(conteudo_linha(TextBox1, p_linha))
                p = my_trim(conteudo_linha_apostexto(p, "35-Danos Morais 135"))
                p = conteudo_linha_enquanto_cadeia(p, "0123456789,.")
                If p <> "" Then
                    If p = "0,00" Then
                    Else
                        If IsNumeric(p) Then
                            dsImportaMemoria.coberturas.Rows.Add()
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                            dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = p
                        End If
                    End If
                End If
            End If
            ' The confirm flag is set only after every field and coverage has been read without an
            ' exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds the payment header, the installments and the premium totals; the IOF rate is read
    ''' from frmFinanceiroProposta's ramos table, so that form's dataset must already hold at least
    ''' one row or the method returns False.
    ''' </summary>
    Public Function carregar_financeiro_05355() As Boolean
        Try
            Dim p_linha As Integer
            Dim p_linha_parc As Integer
            ' Proposta Financeiro
            Dim p As String
            Dim p_valor As String
            ' Parcelas - Auxiliar
            Dim p_formap As String
            Dim p_bloco As String
            Dim p_mes As String
            Dim p_dia As String
            Dim p_ano As String
            ' Parcelas - Financeiro
            Dim p_dt_carnes As Date

            Dim p_loop As Integer
            Dim p_data As String
            Dim p_iof As Single
            Dim p_vencimentos As Date
            p_data = ""
            p_iof = My.Forms.frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            p_dia = ""
            p_mes = ""
            p_ano = ""
            ' Today is the fallback base date for installments when no date is found two lines
            ' below "DO DIA".
            p_vencimentos = Today

            p_linha = verifica_linha_texto(TextBox1, "DO DIA")
            If p_linha <> 0 Then
                p = conteudo_linha_caracteres_validos(TextBox1, p_linha + 2, "0123456789/")
                If IsDate(p) Then
                    p_vencimentos = CDate(p)
                End If
            End If
            ' With no payment method line, method "21" is assumed, so a single invoice installment
            ' is still produced.
            p_formap = "21"
            dsImportaMemoria.cab_parcelas.Rows.Add()
            ' qtdparcelas defaults to 1; the line after the payment header supplies the method in
            ' block 1 and the count in block 2 when they are numeric.
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
                p_linha = verifica_linha_texto(TextBox1, "Código Forma de Pagamento")
                If p_linha <> 0 Then
                    p = my_trim(conteudo_linha(TextBox1, p_linha + 1))
                    p_bloco = bloco_da_linha(p, 2)
                    If IsNumeric(p_bloco) Then
                        .Item("qtdparcelas") = p_bloco
                    End If
                    p_bloco = bloco_da_linha(p, 1)
                    If IsNumeric(p_bloco) Then
                        p_formap = p_bloco
                    End If
                End If
            End With
            ' For method "52" the installment table starts at "Parcela Tipo"; if that label is
            ' missing, a position 9 lines below the payment header is used instead.
            If p_formap = "52" Then
                p_linha_parc = verifica_linha_texto(TextBox1, "Parcela Tipo")
                If p_linha_parc = 0 Then
                    p_linha_parc = p_linha + 9
                End If
            End If

            ' The bound is read once, so qtdparcelas rows are added; a count of 0 adds none and
            ' leaves the loop body unused.
            For p_loop = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' Each installment row is typed by the payment method; any method other than
                    ' 97, 52, 21 and 25 gets only id_formapag 3 with no value or date.
                    Select Case p_formap
                        Case "97"
                            .Item("id_formapag") = 5 'cartao de credito
                            .Item("codbandeira") = 5
                            If p_linha <> 0 Then
                                ' The card number is taken from the line after a fixed header
                                ' line, at characters 30-45, only when that line has at least 50
                                ' characters.
                                p_linha_parc = verifica_linha_texto(TextBox1, "Porto Print Windows - Auto( Versão")
                                If p_linha_parc <> 0 Then
                                    p = my_trim(conteudo_linha(TextBox1, p_linha_parc + 1))
                                    ' The card number is stored only when it starts with "4",
                                    ' grouped as four blocks of four digits separated by dots.
                                    If Len(p) >= 50 Then
                                        p = Mid(p, 30, 16)
                                        If Mid(p, 1, 1) = "4" Then
                                            .Item("ncartao") = Mid(p, 1, 4) & "." & Mid(p, 5, 4) & "." & Mid(p, 9, 4) & "." & Mid(p, 13, 4)
                                        End If
                                    End If
                                End If

                                ' The first installment's value follows the card-brand label on
                                ' the line after the payment header; later installments take the
                                ' numeric run at the end of that same line.
                                p = my_trim(conteudo_linha(TextBox1, p_linha + 1))
                                If p_loop = 1 Then
                                    p = my_trim(conteudo_linha_apostexto(p, "Visa"))
                                    p = conteudo_linha_enquanto_cadeia(p, "0123456789,.")
                                Else
                                    ' inversor
                                    p = conteudo_linha_enquanto_cadeia_inverso(p, "0123456789,.")
                                    p = conteudo_linha_enquanto_cadeia_inverso(p, "0123456789,.")
                                End If
                                If IsNumeric(p) Then
                                    .Item("valor") = p
                                End If

                            End If
                        Case "52"
                            .Item("id_formapag") = 1
                            If p_linha <> 0 Then
                                ' Installment n is read from the line n positions below the table
                                ' start.
                                p = conteudo_linha(TextBox1, p_linha_parc + p_loop)
                                p = my_trim(p)
                                ' A "-" in the third block keeps the current base date, so the
                                ' first installment usually falls on the date read near "DO DIA".
                                p_bloco = my_trim(bloco_da_linha(p, 3))
                                If p_bloco = "-" Then
                                    .Item("vencimento") = p_vencimentos
                                Else
                                    ' Each dated installment advances the base month by one and
                                    ' takes its day from the third block, so the month comes from
                                    ' the counter while the day comes from the text.
                                    p_vencimentos = p_vencimentos.AddMonths(1)
                                    p_dia = p_bloco
                                    p_mes = strzeron(DateAndTime.Month(p_vencimentos), 2)
                                    p_ano = strzeron(DateAndTime.Year(p_vencimentos), 4)
                                    ' The date is built as day/month/year and checked with IsDate
                                    ' and CDate, which parse it in the current culture, so a
                                    ' day-first culture is assumed.
                                    p_data = p_dia & "/" & p_mes & "/" & p_ano
                                    If IsDate(p_data) Then
                                        .Item("vencimento") = CDate(p_data)
                                    Else
                                        ' An invalid day is moved down to the month's last valid
                                        ' day, e.g. day 31 in a 30-day month becomes 30, and day
                                        ' 30 in February tries 29 and then 28.
                                        If p_dia = "29" Then
                                            p_data = "28" & "/" & p_mes & "/" & p_ano
                                            If IsDate(p_data) Then
                                                .Item("vencimento") = CDate(p_data)
                                            End If
                                        End If
                                        If p_dia = "30" Then
                                            p_data = "29" & "/" & p_mes & "/" & p_ano
                                            If IsDate(p_data) Then
                                                .Item("vencimento") = CDate(p_data)
                                            Else
                                                p_data = "28" & "/" & p_mes & "/" & p_ano
                                                If IsDate(p_data) Then
                                                    .Item("vencimento") = CDate(p_data)
                                                End If
                                            End If
                                        End If

                                        If p_dia = "31" Then
                                            p_data = "30" & "/" & p_mes & "/" & p_ano
                                            If IsDate(p_data) Then
                                                .Item("vencimento") = CDate(p_data)
                                            Else
                                                p_data = "29" & "/" & p_mes & "/" & p_ano
                                                If IsDate(p_data) Then
                                                    .Item("vencimento") = CDate(p_data)
                                                Else
                                                    p_data = "28" & "/" & p_mes & "/" & p_ano
                                                    If IsDate(p_data) Then
                                                        .Item("vencimento") = CDate(p_data)
                                                    End If
                                                End If
                                            End If
                                        End If

                                    End If
                                End If


                                ' The installment value is the fourth block of the same row; a
                                ' non-numeric block leaves the value unset.
                                p_valor = my_trim(bloco_da_linha(p, 4))
                                If IsNumeric(p_valor) Then
                                    .Item("valor") = p_valor
                                End If
                                ' The bank fields are copied only when extrair_dados_conta_05886
                                ' returns True, from the wc_ values it leaves behind for this row.
                                If extrair_dados_conta_05886(p) Then
                                    .Item("codbanco") = wc_banco
                                    .Item("agencia") = wc_agencia
                                    .Item("conta") = wc_conta
                                    .Item("pessoa") = wc_pessoa
                                    .Item("cpfcnpj") = wc_cpfcnpj
                                End If
                            End If
                        ' Invoice installments read the line after the payment header, from the
                        ' text after "parcela:".
                        Case "21", "25" ' fatura - boleto bancário
                            .Item("id_formapag") = 3 ' fatura
                            p = conteudo_linha(TextBox1, p_linha + 1)
                            p = my_trim(conteudo_linha_apostexto(p, "parcela:"))
                            ' The first installment's value is the second block after "parcela:"
                            ' and every later installment's value is the third.
                            If p_loop = 1 Then
                                p_valor = bloco_da_linha(p, 2)
                            Else
                                p_valor = bloco_da_linha(p, 3)
                            End If
                            If IsNumeric(p_valor) Then
                                .Item("valor") = p_valor
                            End If
                            p_valor = conteudo_linha_enquanto_cadeia(p, "0123456789/")
                            If IsDate(p_valor) Then
                                p_dt_carnes = CDate(p_valor)
                                ' Due dates are spaced one month apart from the first date, e.g.
                                ' installment 3 falls two months after it.
                                .Item("vencimento") = p_dt_carnes.AddMonths(p_loop - 1)
                            End If
                        Case Else
                            .Item("id_formapag") = 3 ' boleto
                    End Select
                End With
            Next
            ' premios must be empty on entry, because the new row is addressed as Rows(0).
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = 0

                p_linha = verifica_linha_texto(TextBox1, "Parcelas (R$) Juros")
                If p_linha <> 0 Then
                    p = my_trim(conteudo_linha(TextBox1, p_linha + 1))
                    ' bloco inversor
                    p = conteudo_linha_enquanto_cadeia_inverso(p, "0123456789,.")
                    p = conteudo_linha_enquanto_cadeia_inverso(p, "0123456789,.")
                    If IsNumeric(p) Then
                        .Item("adicional") = my_trim(p)
                    End If
                End If

                .Item("premioliquido") = 0
                ' The net premium is stored only when the whole text after the label is numeric;
                ' any trailing text leaves it at 0.
                p_linha = verifica_linha_texto(TextBox1, "Prêmio Líquido Total")
                If p_linha <> 0 Then
                    p = my_trim(conteudo_linha(TextBox1, p_linha))
                    p = my_trim(conteudo_linha_apostexto(p, "Prêmio Líquido Total"))
                    If IsNumeric(p) Then
                        .Item("premioliquido") = p
                    End If
                End If
                .Item("iof") = 0
                .Item("custoapolice") = 0
                p_linha = verifica_linha_texto(TextBox1, "I.O.F.")
                If p_linha <> 0 Then
                    p = my_trim(conteudo_linha(TextBox1, p_linha))
                    p = my_trim(conteudo_linha_apostexto(p, "I.O.F."))
                    If IsNumeric(p) Then
                        .Item("iof") = p
                    End If
                    ' The policy cost is read from the line directly above the IOF line and is
                    ' stored only if that whole line is numeric.
                    p = my_trim(conteudo_linha(TextBox1, p_linha - 1))
                    If IsNumeric(p) Then
                        .Item("custoapolice") = p
                    End If
                End If

                .Item("descontocorretor") = 0
                p_linha = verifica_linha_texto(TextBox1, "01-Desconto Emissão Especial")
                If p_linha <> 0 Then
                    p = conteudo_linha(TextBox1, p_linha)
                    p_valor = conteudo_linha_apostexto(p, "01-Desconto Emissão Especial")
                    p_valor = my_trim(p_valor)
                    ' The broker discount keeps only digits, dots and commas from the text after
                    ' the discount label before the numeric test.
                    p = conteudo_string_caracteres_validos(p_valor, "0123456789.,")
                    If IsNumeric(p) Then
                        .Item("descontocorretor") = my_trim(p)
                    End If
                End If
            End With
            ' Only premios is accepted here; rows added to cab_parcelas and parcelas keep their
            ' Added state.
            dsImportaMemoria.premios.AcceptChanges()
            ' As in the policy method, the confirm flag is set only when the whole financial read
            ' finished without an exception.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

End Class
