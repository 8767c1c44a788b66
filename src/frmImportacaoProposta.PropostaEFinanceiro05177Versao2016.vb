' Reads an insurance proposal that sits as plain text in TextBox1 and loads it into the in-memory
' dataset dsImportaMemoria. carregar_proposta_05177_2016 fills one seguro row and the coberturas
' rows. carregar_financeiro_05177_2016 fills cab_parcelas, parcelas and premios, and also sets the
' form-level bank fields wc_banco, wc_agencia, wc_conta, wc_pessoa and wc_cpfcnpj. Both functions
' work the same way: verifica_linha_texto finds the line that holds a label, then
' conteudo_linha_apostexto and bloco_da_linha cut the value out of that line. Both read and write
' the shared stImporta, set stImporta.confirma to True when they succeed, and return False if any
' exception escapes.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns True once the vehicle data and every coverage it can find have been written. Any
    ''' exception returns False, and the rows added before the failure stay in dsImportaMemoria.
    ''' </summary>
    Public Function carregar_proposta_05177_2016() As Boolean

        Try

            Dim wn_linha As Integer
            Dim wc_string As String

            ' The code adds a row and then always writes to Rows(0), so seguro should be empty
            ' when this runs. If it already holds a row, every field below lands on that older
            ' row.
            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)

                ' Any tipoproposta other than N, R or E keeps this default of 1.
                .Item("tipoproposta") = 1
                Select Case stImporta.tipoproposta
                    Case "N"
                        .Item("tipoproposta") = 1
                    Case "R"
                        .Item("tipoproposta") = 2
                    Case "E"
                        .Item("tipoproposta") = 3
                End Select

                Dim wc_string1 As String

                'Número da proposta 
                wn_linha = verifica_linha_texto(Me.TextBox1, "Nº Proposta:")
                ' The proposal number comes from the line under the label, not from the label line
                ' itself. It is trimmed and cut to its first 25 characters.
                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
                .Item("nproposta") = Mid(wc_string, 1, 25)

                'vigencia
                wn_linha = verifica_linha_texto(Me.TextBox1, "Vigência das 24h de")
                If wn_linha <> 0 Then
                    ' For a line shaped like "Vigência das 24h de dd/mm/aaaa às 24h de
                    ' dd/mm/aaaa", the first block after the first phrase becomes the start date.
                    ' The first block after "às 24h de" becomes the end date.
                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))

                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Vigência das 24h de"))

                    wc_string1 = bloco_da_linha(wc_string, 1)
                    If IsDate(wc_string1) Then
                        ' A date is stored only when IsDate accepts the block, so a malformed date
                        ' leaves the column untouched.
                        .Item("dtiniciovig") = CDate(wc_string1)
                    End If

                    ' This narrowing also leaves wc_string holding the text after "às 24h de". The
                    ' endorsement branch below reads that value when the validity line was found.
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "às 24h de"))

                    wc_string1 = bloco_da_linha(wc_string, 1)
                    If IsDate(wc_string1) Then
                        .Item("dtfinalvig") = CDate(wc_string1)
                    End If
                End If

                .Item("napolice") = ""
                .Item("nendosso") = ""
                If stImporta.tipoproposta = "E" Then
                    ' For an endorsement, the policy number is kept only when the first block of
                    ' wc_string is numeric and not zero. Otherwise napolice stays empty.
                    wc_string1 = bloco_da_linha(wc_string, 1)
                    If IsNumeric(wc_string1) Then
                        If Val(wc_string1) <> 0 Then
                            .Item("napolice") = wc_string1
                        End If
                    End If
                    .Item("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
                End If

                'zerovf
                wn_linha = verifica_linha_texto(Me.TextBox1, "Veículo zero km:")
                If wn_linha <> 0 Then
                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Veículo zero km:"))
                    ' Only the first character is checked. Any answer starting with "S" sets true,
                    ' and anything else, including an empty remainder, sets false. When the label
                    ' is missing, the column is not written at all.
                    If Mid(wc_string, 1, 1) = "S" Then
                        .Item("zerovf") = True
                    Else
                        .Item("zerovf") = False
                    End If
                End If

                'TipoFranquia
                .Item("tipofranquia") = 1

                ' The model year, plate, chassis and franchise are all read from the single line
                ' that contains "Ano Modelo:". Each one is searched for in the text that follows
                ' that label.
                wn_linha = verifica_linha_texto(Me.TextBox1, "Ano Modelo:")
                If wn_linha <> 0 Then

                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Ano Modelo:"))

                    wc_string1 = bloco_da_linha(wc_string, 1)
                    ' A block is accepted as a year only when it is exactly 4 characters and
                    ' numeric. The same value goes into both the manufacture year and the model
                    ' year.
                    If Len(wc_string1) = 4 Then
                        If IsNumeric(wc_string1) Then
                            .Item("anofab") = wc_string1
                            .Item("anomod") = wc_string1
                        End If
                    End If

                    wc_string1 = my_trim(conteudo_linha_apostexto(wc_string, "Placa:"))
                    wc_string1 = bloco_da_linha(wc_string1, 1)
                    If wc_string1 <> "" Then
                        ' The plate is kept only when it is exactly 8 characters, and the chassis
                        ' only when it is exactly 17. Any other length leaves the column unset.
                        If Len(wc_string1) = 8 Then
                            .Item("placa") = wc_string1
                        End If
                    End If

                    wc_string1 = my_trim(conteudo_linha_apostexto(wc_string, "Chassi:"))
                    wc_string1 = bloco_da_linha(wc_string1, 1)
                    If Len(wc_string1) = 17 Then
                        .Item("chassi") = wc_string1
                    End If

                    wc_string1 = my_trim(conteudo_linha_apostexto(wc_string, "Franquia:"))

                    'Verificar tipos de opção da franquia 
                    If wc_string1 = "Reduzida" Then
                        .Item("tipofranquia") = 11
                    End If

                End If

                'PASSAGEIROS
                .Item("passageiros") = 0

                'Descrição do veiculo 
                stImporta.descricaoseguro = UCase(my_trim(stImporta.descricaoseguro))
                ' The description is upper-cased and written back to stImporta, so the door and
                ' fuel tokens below are matched against upper-case text.
                .Item("descr") = stImporta.descricaoseguro

                wc_string = my_trim(stImporta.descricaoseguro)

                'Portas
                If verificar_texto_existe_string(wc_string, "4P") Then
                    .Item("portas") = 4
                Else
                    If verificar_texto_existe_string(wc_string, "2P") Then
                        .Item("portas") = 2
                    Else
                        If verificar_texto_existe_string(wc_string, "5P") Then
                            .Item("portas") = 5
                        Else
                            If verificar_texto_existe_string(wc_string, "3P") Then
                                .Item("portas") = 3
                            End If
                        End If
                    End If
                End If

                'Combustivel 
                '1-Álcool c/ calefator
                '2-Gasolina
                '3-Diesel
                '4-Álcool
                '5-GNV
                '6-Elétrico
                '7-Bi-Combustível
                '8-Tri-Combustível
                If verificar_texto_existe_string(wc_string, "FLEX") Then
                    .Item("combustivel") = 8
                Else
                    If verificar_texto_existe_string(wc_string, "DIESEL") Or verificar_texto_existe_string(wc_string, "DIES.") Then
                        .Item("combustivel") = 3
                    Else
                        If verificar_texto_existe_string(wc_string, "GAS.") Then
                            .Item("combustivel") = 2
                        Else
                            If verificar_texto_existe_string(wc_string, "ALC") Then
                                .Item("combustivel") = 1
                            End If
                        End If
                    End If
                End If

                'valor da franquia 
                If .Item("tipofranquia") <> 0 Then


                    ' The franchise value is the last block of the line under the coverage header.
                    ' It is stored only when that block is non-empty and numeric.
                    wn_linha = verifica_linha_texto(Me.TextBox1, "Coberturas/Serviços agregados:")
                    If wn_linha <> 0 Then
                        wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))

                        wc_string = ultimo_bloco(wc_string)

                        If wc_string <> "" Then
                            If IsNumeric(wc_string) Then
                                .Item("vlfranquia") = wc_string
                            End If
                        End If
                    End If
                End If

                'Renavam 
                .Item("renavam") = ""

                'Bonus 
                wn_linha = verifica_linha_texto(Me.TextBox1, "Classe bônus:")
                If wn_linha <> 0 Then

                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "bônus:"))

                    ' Only the first block after "bônus:" counts. A numeric class up to 10 is
                    ' stored, and a larger value leaves bonus unset.
                    wc_string = bloco_da_linha(wc_string, 1)
                    If IsNumeric(wc_string) Then
                        If Val(wc_string) <= 10 Then
                            .Item("bonus") = Val(wc_string)
                        End If
                    End If
                End If

                'tipouso
                .Item("tipouso") = ""

                'blindadovf 
                .Item("blindadovf") = False

                'rastreador 
                .Item("rastreador") = Rastreador.NaoFez

            End With

            'Coberturas 
            wn_linha = verifica_linha_texto(Me.TextBox1, "Coberturas/Serviços agregados:")
            ' The vehicle-value coverage row (id 1) is added whenever the coverage header exists,
            ' even if no amount can be parsed.
            If wn_linha <> 0 Then

                'Valor do veículo 
                dsImportaMemoria.coberturas.Rows.Add()
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                ' The row starts with a value of 100. This is replaced only when a numeric amount
                ' follows "mercado" on the line under the header.
                dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = 100



                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))


                wc_string = my_trim(conteudo_linha_apostexto(wc_string, "mercado"))

                ' Only the run of digit, dot and comma characters that the helper takes from the
                ' text after "mercado" is kept. It then has to pass IsNumeric before it replaces
                ' the starting value.
                wc_string = conteudo_linha_enquanto_cadeia(wc_string, "0123456789.,")
                If wc_string <> "" Then
                    If IsNumeric(wc_string) Then
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wc_string
                    End If
                End If
            End If

            'MATERIAIS 5
            wn_linha = verifica_linha_texto(Me.TextBox1, "Materiais")
            If wn_linha <> 0 Then

                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))

                wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Materiais"))

                wc_string = conteudo_linha_enquanto_cadeia(wc_string, "01234567890.,")

                ' The zero test is a string comparison, so a zero written as "0" or "0,0" still
                ' passes here and gets a row if IsNumeric accepts it.
                If wc_string <> "" And wc_string <> "0,00" Then
                    If IsNumeric(wc_string) Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wc_string


                    End If
                End If
            End If

            'CORPORAIS 6

            wn_linha = verifica_linha_texto(Me.TextBox1, "Corporais")
            If wn_linha <> 0 Then

                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))

                wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Corporais"))

                wc_string = conteudo_linha_enquanto_cadeia(wc_string, "01234567890.,")

                If wc_string <> "" And wc_string <> "0,00" Then
                    If IsNumeric(wc_string) Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wc_string


                    End If
                End If
            End If


            'MORAIS 10

            wn_linha = verifica_linha_texto(Me.TextBox1, "Morais")
            If wn_linha <> 0 Then

                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))

                wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Morais"))

                wc_string = conteudo_linha_enquanto_cadeia(wc_string, "01234567890.,")

                If wc_string <> "" And wc_string <> "0,00" Then
                    If IsNumeric(wc_string) Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wc_string


                    End If
                End If
            End If

            'MORTE 7

            wn_linha = verifica_linha_texto(Me.TextBox1, "Morte")
            If wn_linha <> 0 Then

                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))

                wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Morte"))

                wc_string = conteudo_linha_enquanto_cadeia(wc_string, "01234567890.,")

                If wc_string <> "" And wc_string <> "0,00" Then
                    If IsNumeric(wc_string) Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wc_string


                    End If
                End If
            End If

            'PERMANENTE  8

            wn_linha = verifica_linha_texto(Me.TextBox1, "Permanente")
            If wn_linha <> 0 Then

                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))

                wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Permanente"))

                wc_string = conteudo_linha_enquanto_cadeia(wc_string, "01234567890.,")

                If wc_string <> "" And wc_string <> "0,00" Then
                    If IsNumeric(wc_string) Then

                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = wc_string


                    End If
                End If
            End If

            ' The success flag is set only after every seguro and coverage write has finished
            ' without an exception.
            stImporta.confirma = True

            carregar_proposta_05177_2016 = True

        Catch ex As Exception

            carregar_proposta_05177_2016 = False

        End Try

    End Function


    ''' <summary>
    ''' Builds the instalment header, one parcelas row per instalment, and the premium row. It
    ''' returns False with a message when the instalment count or the instalment label cannot be
    ''' read, and returns False silently on any exception.
    ''' </summary>
    Public Function carregar_financeiro_05177_2016() As Boolean

        Try

            Dim wn_iof As Single
            Dim wn_valor_parcela1 As Single = 0
            Dim wn_valor_demais As Single = 0

            ' Both payment forms start at 3 and switch to 1 only when the payment mode line
            ' mentions "Débito". Bank details are copied into instalments only for form 1.
            Dim wn_formapag_1 As Integer = 3
            Dim wn_formapag_d As Integer = 3

            'Vencimento 1a parcela 
            ' The first due date is always today. It is not read from the text.
            Dim wd_venc_1a As Date = Today
            Dim wc_venc_mes As String = ""
            Dim wc_venc_ano As String = ""
            Dim wc_venc_day As String = ""

            ' The value -1 means no "Demais Dia:" day was found. Later instalments then fall back
            ' to today's day of the month.
            Dim wn_qtd_dir As Integer = -1
            Dim wc_dia_dir As String = ""

            Dim wl_vence_dir As Boolean = False


            Dim wc_string As String
            Dim wc_valor_texto As String
            Dim wn_linha As Integer


            ' This reads the first row of the ramos table on another form. If that table is empty,
            ' the exception is caught and the function returns False.
            wn_iof = CydeVel.frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")

            Dim wn_parcelas As Integer = 1
            Dim I As Integer

            wc_string = ""
            wn_linha = verifica_linha_texto(Me.TextBox1, "Nº de parcelas:")
            If wn_linha <> 0 Then
                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Nº de parcelas:"))
                wc_string = bloco_da_linha(wc_string, 1)
            End If
            ' The three checks reject a missing, non-numeric or greater-than-12 count before any
            ' row is added. A count of 0 passes, and the loop further down then creates no
            ' instalment rows.
            If wc_string = "" Then
                mensagem("Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If

            If Not IsNumeric(wc_string) Then
                mensagem("Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If

            If Val(wc_string) > 12 Then
                mensagem("Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If

            wn_parcelas = Val(wc_string)


            ' As with seguro, the header is always written to Rows(0), so cab_parcelas should be
            ' empty when this runs.
            dsImportaMemoria.cab_parcelas.Rows.Add()
            dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1
            dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = wn_parcelas

            'Parcelas 
            wn_linha = verifica_linha_texto(Me.TextBox1, "Parc. Venc. *")
            If wn_linha = 0 Then
                mensagem("Não pode ser verificado o valor das parcelas.")
                Return False
            End If
            wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha + 1))
            ' The first instalment value is the first block after "vista" on the line under the
            ' instalment header. If it is not numeric, the value stays 0.
            wc_string = my_trim(conteudo_linha_apostexto(wc_string, "vista"))
            wc_string = bloco_da_linha(wc_string, 1)

            If IsNumeric(wc_string) Then
                wn_valor_parcela1 = wc_string
            End If

            If wn_parcelas > 1 Then

                For I = 1 To 5 'lá no máximo na 6º linha abaixo encontra o "Demais:"

                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha + I))

                    If verificar_texto_existe_string(wc_string, "Demais Dia:") Then

                        wc_string = my_trim(conteudo_linha_apostexto(wc_string, "ia:"))

                        wc_dia_dir = bloco_da_linha(wc_string, 1)

                        wc_valor_texto = bloco_da_linha(wc_string, 2)

                        If IsNumeric(wc_dia_dir) Then
                            ' A day above 31 is ignored and wn_qtd_dir stays -1.
                            If Val(wc_dia_dir) <= 31 Then
                                wn_qtd_dir = wc_dia_dir
                            End If
                        End If

                        ' If the value after the day is not numeric, wn_valor_demais stays 0. The
                        ' day, however, may already have been taken.
                        If IsNumeric(wc_valor_texto) Then
                            wn_valor_demais = wc_valor_texto
                        Else
                            Exit For 'não encontrou o valor das parcelas
                        End If
                        Exit For 'saio do for
                    End If

                Next
            End If

            'modo de pagamento 
            '1-Financeira
            '2-Boleto
            '3-Débito em conta
            wn_linha = verifica_linha_texto(Me.TextBox1, "Modo Pagamento:")
            If wn_linha <> 0 Then

                wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))

                If verificar_texto_existe_string(wc_string, "Débito") Then
                    wl_vence_dir = True
                    wn_formapag_1 = 1
                    wn_formapag_d = 1
                End If

            End If


            ' These form-level fields are reset on every call, so bank data from an earlier import
            ' does not carry into a proposal that is not paid by debit.
            wc_banco = 1
            wc_agencia = ""
            wc_conta = ""
            wc_pessoa = "F"
            wc_cpfcnpj = ""

            If wl_vence_dir Then

                wn_linha = verifica_linha_texto(Me.TextBox1, "Autorizo o débito na conta")

                If wn_linha <> 0 Then

                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))

                    ' The debit line is narrowed step by step. The account is the first block
                    ' after "corrente nº", the branch is the first block after "Agência" in what
                    ' is left, and the bank is the first block after "Banco" in what remains after
                    ' that. So for "... corrente nº 1234 Agência 567- Banco 10", the account is
                    ' "1234", the branch "567" and the bank "10".
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "corrente nº"))

                    wc_conta = bloco_da_linha(wc_string, 1)

                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Agência"))
                    wc_agencia = bloco_da_linha(wc_string, 1)

                    ' A single trailing hyphen is removed from the branch. Len is checked first so
                    ' that an empty branch never reaches Mid with a position of 0.
                    If Len(wc_agencia) > 0 AndAlso Mid(wc_agencia, Len(wc_agencia), 1) = "-" Then
                        wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                    End If

                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Banco"))
                    wc_string = bloco_da_linha(wc_string, 1)

                    If IsNumeric(wc_string) Then
                        ' A numeric bank code above 999 is skipped, so wc_banco keeps its default
                        ' of 1.
                        If Val(wc_string) > 999 Then
                            'implantação antiga erro do manual
                        Else
                            wc_banco = bloco_da_linha(wc_string, 1)
                        End If
                    End If

                    If stImporta.pessoa = "F" Then
                        wc_pessoa = "F"
                        wn_linha = verifica_linha_texto(Me.TextBox1, "CPF/CNPJ:")
                        If wn_linha <> 0 Then
                            wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                            wc_string = my_trim(conteudo_linha_apostexto(wc_string, "CPF/CNPJ:"))

                            ' Only the punctuated form is accepted. A CPF's 11 digits plus three
                            ' separators make 14 characters, and a CNPJ's 14 digits plus four
                            ' separators make 18. Any other length leaves wc_cpfcnpj empty.
                            If Len(wc_string) = 14 Then
                                wc_cpfcnpj = wc_string
                            End If

                        End If
                    Else
                        wc_pessoa = "J"
                        wn_linha = verifica_linha_texto(Me.TextBox1, "CPF/CNPJ:")
                        If wn_linha <> 0 Then
                            wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                            wc_string = my_trim(conteudo_linha_apostexto(wc_string, "CPF/CNPJ:"))

                            If Len(wc_string) = 18 Then
                                wc_cpfcnpj = wc_string
                            End If

                        End If

                    End If

                End If

            End If


            ' The loop bound is read back from the header row, so it equals wn_parcelas.
            For I = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If I = 1 Then


                        .Item("valor") = wn_valor_parcela1
                        .Item("id_formapag") = wn_formapag_1
                        ' The first instalment always gets the starting date held in wd_venc_1a.
                        .Item("vencimento") = wd_venc_1a

                        If wn_formapag_1 = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If

                    Else

                        .Item("valor") = wn_valor_demais
                        .Item("id_formapag") = wn_formapag_d

                        ' Only the month and year of wd_venc_1a are used below. If AddMonths
                        ' clamps the day (Jan 31 becomes Feb 28), the following months still
                        ' advance one at a time.
                        wd_venc_1a = wd_venc_1a.AddMonths(1)

                        ' The due day is the "Demais Dia:" day when one was found, and today's day
                        ' otherwise. It is stored as a string, so the "29", "30" and "31"
                        ' comparisons below match digit text.
                        wc_venc_day = IIf(wn_qtd_dir = -1, Today.Day, wn_qtd_dir)
                        wc_venc_mes = strzeron(Month(wd_venc_1a), 2)
                        wc_venc_ano = strzeron(Year(wd_venc_1a), 4)

                        ' The date is built in day/month/year order. When that date does not
                        ' exist, a 29th, 30th or 31st steps down one day at a time to the last
                        ' valid day. For example, a 31st in February tries 30 and 29 and ends on
                        ' 28, or on 29 in a leap year.
                        wc_dia_dir = wc_venc_day & "/" & wc_venc_mes & "/" & wc_venc_ano
                        If IsDate(wc_dia_dir) Then
                            .Item("vencimento") = CDate(wc_dia_dir)
                        Else
                            'fevereiro
                            If wc_venc_day = "29" Then
                                wc_dia_dir = "28/" & wc_venc_mes & "/" & wc_venc_ano
                                If IsDate(wc_dia_dir) Then
                                    .Item("vencimento") = CDate(wc_dia_dir)
                                End If
                            End If
                            '30
                            If wc_venc_day = "30" Then
                                wc_dia_dir = "29/" & wc_venc_mes & "/" & wc_venc_ano
                                If IsDate(wc_dia_dir) Then
                                    .Item("vencimento") = CDate(wc_dia_dir)
                                Else
                                    wc_dia_dir = "28/" & wc_venc_mes & "/" & wc_venc_ano
                                    If IsDate(wc_dia_dir) Then
                                        .Item("vencimento") = CDate(wc_dia_dir)
                                    End If
                                End If
                            End If
                            '31.
                            If wc_venc_day = "31" Then
                                wc_dia_dir = "30/" & wc_venc_mes & "/" & wc_venc_ano
                                If IsDate(wc_dia_dir) Then
                                    .Item("vencimento") = CDate(wc_dia_dir)
                                Else
                                    wc_dia_dir = "29/" & wc_venc_mes & "/" & wc_venc_ano
                                    If IsDate(wc_dia_dir) Then
                                        .Item("vencimento") = CDate(wc_dia_dir)
                                    Else
                                        wc_dia_dir = "28/" & wc_venc_mes & "/" & wc_venc_ano
                                        If IsDate(wc_dia_dir) Then
                                            .Item("vencimento") = CDate(wc_dia_dir)
                                        End If
                                    End If
                                End If
                            End If

                        End If

                        ' Debit instalments copy the bank fields parsed above. Other payment forms
                        ' leave those columns unset.
                        If wn_formapag_d = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If

                    End If
                End With

            Next
            ' AcceptChanges marks the new instalment rows as Unchanged, so they no longer appear
            ' as added rows to GetChanges or to a data adapter.
            dsImportaMemoria.parcelas.AcceptChanges()

            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)

                ' Every premium amount starts at 0 and is replaced only by a numeric value that is
                ' not "0,00". Missing labels and zero values therefore both end as 0.
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0

                'Prêmio líquido (R$)
                wn_linha = verifica_linha_texto(Me.TextBox1, "Prêmio líquido (R$):")
                If wn_linha <> 0 Then
                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Prêmio líquido (R$):"))
                    wc_string = bloco_da_linha(wc_string, 1)
                    If IsNumeric(wc_string) Then
                        If wc_string <> "0,00" Then
                            .Item("premioliquido") = wc_string
                        End If
                    End If
                End If

                'Custo da apólice (R$)
                wn_linha = verifica_linha_texto(Me.TextBox1, "Custo da apólice (R$):")
                If wn_linha <> 0 Then
                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Custo da apólice (R$):"))
                    wc_string = bloco_da_linha(wc_string, 1)
                    If IsNumeric(wc_string) Then
                        If wc_string <> "0,00" Then
                            .Item("custoapolice") = wc_string
                        End If
                    End If
                End If

                'IOF (R$)
                wn_linha = verifica_linha_texto(Me.TextBox1, "IOF (R$):")
                If wn_linha <> 0 Then
                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "IOF (R$):"))
                    wc_string = bloco_da_linha(wc_string, 1)
                    If IsNumeric(wc_string) Then
                        If wc_string <> "0,00" Then
                            .Item("IOF") = wc_string
                        End If
                    End If
                End If


                'Valor juros (R$) 
                wn_linha = verifica_linha_texto(Me.TextBox1, "Valor juros (R$):")
                If wn_linha <> 0 Then
                    wc_string = my_trim(conteudo_linha(Me.TextBox1, wn_linha))
                    wc_string = my_trim(conteudo_linha_apostexto(wc_string, "Valor juros (R$):"))
                    wc_string = bloco_da_linha(wc_string, 1)
                    If IsNumeric(wc_string) Then
                        If wc_string <> "0,00" Then
                            ' The interest amount found after "Valor juros (R$):" is stored in the
                            ' adicional column.
                            .Item("adicional") = wc_string
                        End If
                    End If
                End If


                .Item("descontocorretor") = 0

            End With
            dsImportaMemoria.premios.AcceptChanges()

            ' The flag is set only after instalments and premiums have been written without an
            ' exception.
            stImporta.confirma = True

            carregar_financeiro_05177_2016 = True

        Catch ex As Exception

            carregar_financeiro_05177_2016 = False

        End Try

    End Function

End Class
