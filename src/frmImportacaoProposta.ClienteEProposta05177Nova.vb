' Reads a proposal laid out as labelled lines in TextBox1 and copies the client, address, phone,
' policy, vehicle and coverage values it finds into the in-memory dataset
' VariaveisPublicas.dsImportaMemoria. Each function finds a label with verifica_linha_texto, where
' a zero result means the label is absent, then takes that line or the one after it and cuts out
' the text after the label. Some values come from the shared VariaveisPublicas.stImporta, which
' must already hold pessoa, nomecliente, tipoproposta and descricaoseguro. Each function sets
' stImporta.confirma and returns True when it finishes, or returns False on any exception, leaving
' any rows it already added in the tables.
Imports Vintasoft.Twain
Imports Vintasoft.Twain.VintasoftImage
Imports System.Drawing.Imaging

Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Editors
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraVerticalGrid.Events

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills one cliente row, plus an endereco row and a fones row when their labels are present. A
    ''' label that is missing leaves its columns unset rather than failing.
    ''' </summary>
    Function carregar_cliente_05177_nova() As Boolean
        Try
            Dim stDoc As String
            Dim stNumero As String
            Dim bComplemento As Boolean
            Dim inti As Integer
            Dim stlogradouro As String
            Dim sti As String

            ' Rows(0) is the row just added only when the cliente table starts empty; if it
            ' already holds a row, that first row is overwritten and the new one stays blank.
            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()

            Dim dr As DataRow
            dr = VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)

            ' -1 is the marital-status value that stays when the text matches none of the known
            ' prefixes or is never read.
            dr("ecivil") = -1
            'DADOS DO CLIENTE
            dr("pessoa") = VariaveisPublicas.stImporta.pessoa
            dr("nome") = VariaveisPublicas.stImporta.nomecliente
            If VariaveisPublicas.stImporta.pessoa = "F" Then
                inti = verifica_linha_texto(Me.TextBox1, "Nome Condutor:")
                If inti Then
                    stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                    stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Nome Condutor:"))
                    stDoc = UCase(stDoc)
                    ' Birth date, marital status and sex are read only when the driver's name
                    ' equals the client name exactly; the comparison is case-sensitive, and only
                    ' the driver's name is uppercased.
                    If VariaveisPublicas.stImporta.nomecliente <> stDoc Then
                    Else
                        inti = verifica_linha_texto(Me.TextBox1, "Data de nascimento:")
                        stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                        stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Data de nascimento:"))
                        ' IsDate keeps CDate from throwing on unreadable text, which would
                        ' otherwise send the whole import to the Catch.
                        If IsDate(stDoc) Then
                            dr("nascimento") = CDate(stDoc)
                        End If

                        inti = verifica_linha_texto(Me.TextBox1, "Estado Civil:")
                        stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                        stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Estado Civil:"))

                        '1 - Solteiro, 2 - Casado, 3 - Divorciado, 4 - Disquite, 5 - Viuvo
                        Select Case Mid(stDoc, 1, 5)
                            ' Only the first five characters are compared, in upper, lower and
                            ' title case only, so "CASADO(A)" gives "CASAD" and maps to 2, while a
                            ' mixed casing such as "cASADO" keeps -1.
                            Case "CASAD", "casad", "Casad"
                                dr("ecivil") = 2
                            Case "SOLTE", "solte", "Solte"
                                dr("ecivil") = 1
                            Case "DISQU", "disqu", "Disqu"
                                dr("ecivil") = 4
                            Case "DIVOR", "divor", "Divor", _
                                 "SEPAR", "separ", "Separ"
                                dr("ecivil") = 3
                            Case "VIUVO", "viuvo", "Viuvo", _
                                 "VIÚVO", "viúvo", "Viúvo"
                                dr("ecivil") = 5
                            Case Else
                        End Select

                        'M - Masculino, F - Feminino
                        inti = verifica_linha_texto(Me.TextBox1, "Sexo:")
                        stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                        stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Sexo:"))
                        ' The first letter is left out of the search so both "Feminino" and
                        ' "feminino" match; when neither word is found, sexo is left unset.
                        If verificar_texto_existe_string(stDoc, "eminino") Then
                            dr("sexo") = "F"
                        ElseIf verificar_texto_existe_string(stDoc, "asculino") Then
                            dr("sexo") = "M"
                        End If

                    End If
                End If
                ' For individuals the document type is fixed at 1 and the CNH and document fields
                ' are blanked, because the proposal text gives no values for them.
                dr("tipodoc") = 1
                dr("numerocnh") = ""
                dr("orgaodoc") = ""
                dr("numerodoc") = ""
                inti = verifica_linha_texto(Me.TextBox1, "CPF/CNPJ:")
                If inti Then
                    stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                    stDoc = my_trim(conteudo_linha_apostexto(stDoc, "CPF/CNPJ:"))
                    ' A formatted CPF such as "000.000.000-00" is 14 characters long, so
                    ' unformatted or incomplete text is ignored.
                    If Len(stDoc) = 14 Then
                        dr("cpf") = stDoc
                    End If
                End If
            Else
                'DADOS DO CLIENTE
                inti = verifica_linha_texto(Me.TextBox1, "CPF/CNPJ:")
                If inti Then
                    stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                    stDoc = my_trim(conteudo_linha_apostexto(stDoc, "CPF/CNPJ:"))
                    ' A formatted CNPJ such as "00.000.000/0000-00" is 18 characters long; any
                    ' other length leaves cnpj unset.
                    If Len(stDoc) = 18 Then
                        dr("cnpj") = stDoc
                    End If
                End If
            End If
            ' The remaining tables are written through the index Rows.Count - 1, which is the row
            ' added just before.
            dr = Nothing

            inti = verifica_linha_texto(Me.TextBox1, "Endereço:")
            If inti Then
                VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()

                stlogradouro = my_trim(conteudo_linha(Me.TextBox1, inti))
                stlogradouro = my_trim(conteudo_linha_apostexto(stlogradouro, "Endereço:"))

                ' The text before the first comma is split into its first block as the street
                ' type, for example "RUA", and the rest as the street name, for example "DAS
                ' FLORES".
                stDoc = my_trim(conteudo_linha_antestexto(stlogradouro, ",", False))
                sti = my_trim(bloco_da_linha(stDoc, 1))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, sti))

                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = sti
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = stDoc

                stNumero = ""
                bComplemento = False
                stDoc = my_trim(conteudo_linha_apostexto(stlogradouro, ","))
                ' Takes the first block after the first comma, which holds the house number.
                sti = my_trim(bloco_da_linha(stDoc, 1))

                stNumero = sti
                If sti <> "" Then
                    ' A block ending in a comma, such as "123,", means a complement follows: the
                    ' comma is dropped, leaving "123", and the flag is set. A block that is only
                    ' "," leaves an empty number.
                    If Mid(sti, Len(sti), 1) = "," Then
                        bComplemento = True
                        If Len(sti) = 1 Then
                            sti = ""
                        Else
                            sti = Mid(sti, 1, Len(sti) - 1)
                        End If
                    End If
                End If
                ' The number is cut to 10 characters and the complement to 20, which fits the
                ' lengths these columns take.
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(sti, 1, 10)

                If bComplemento Then
                    ' The complement is searched for after stNumero, which still holds the block
                    ' with its comma, so for "RUA X, 123, APTO 4" the search finds "APTO 4".
                    sti = my_trim(conteudo_linha_apostexto(stlogradouro, stNumero))
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(sti, 1, 20)
                Else
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                End If

                ' The address takes three lines in a fixed order: district and CEP on the line
                ' after the label, and city and state on the line after that. A different layout
                ' puts the wrong text in these columns.
                stlogradouro = my_trim(conteudo_linha(Me.TextBox1, inti + 1))
                sti = my_trim(conteudo_linha_entretexto(stlogradouro, "Bairro:", "CEP:"))
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = sti
                ' The CEP is taken as the last block of the line, and in the same way the state
                ' below is the last block of the city line.
                sti = my_trim(ultimo_bloco(stlogradouro))
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = sti

                stlogradouro = my_trim(conteudo_linha(Me.TextBox1, inti + 2))
                sti = my_trim(conteudo_linha_entretexto(stlogradouro, "Cidade:", "Estado:"))
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = sti
                sti = my_trim(ultimo_bloco(stlogradouro))
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = sti

            End If

            ' Only the last block of the phone line is used, and it is assumed to start with a
            ' two-digit area code.
            inti = verifica_linha_texto(Me.TextBox1, "Telefone:")
            If inti Then
                stlogradouro = my_trim(conteudo_linha(Me.TextBox1, inti))
                stlogradouro = my_trim(ultimo_bloco(stlogradouro))
                If stlogradouro <> "" Then
                    ' For example, "1133334444" becomes "(11) 33334444"; a block shorter than two
                    ' characters makes Mid get a negative length, and that exception ends the
                    ' import with False.
                    stlogradouro = "(" & Mid(stlogradouro, 1, 2) & ") " & Mid(stlogradouro, 3, Len(stlogradouro) - 2)
                    VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                    VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = stlogradouro
                End If
            End If
            ' Set only when every step above has run without an exception.
            VariaveisPublicas.stImporta.confirma = True

            Return True
        Catch myexcep As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills one seguro row and adds coberturas rows for each coverage label that has a usable
    ''' value. It follows the same label-and-line scanning as the client import.
    ''' </summary>
    Function carregar_proposta_05177_nova() As Boolean
        Try
            Dim inti As Integer
            Dim stDoc As String
            Dim stComplemento As String

            VariaveisPublicas.dsImportaMemoria.seguro.Rows.Add()

            Dim dr As DataRow
            ' As with the client, Rows(0) is the new row only when the seguro table starts empty.
            dr = VariaveisPublicas.dsImportaMemoria.seguro.Rows(0)
            ' Defaults to 1; only N, R and E are mapped, so any other tipoproposta keeps 1.
            dr("tipoproposta") = 1
            Select Case VariaveisPublicas.stImporta.tipoproposta
                Case "N"
                    dr("tipoproposta") = 1
                Case "R"
                    dr("tipoproposta") = 2
                Case "E"
                    dr("tipoproposta") = 3
            End Select
            inti = verifica_linha_texto(Me.TextBox1, "Nº Proposta:")
            ' The proposal number is read from the line after its label, cut to 25 characters; a
            ' missing label gives inti + 1 = 1, so the first line is read instead.
            stDoc = my_trim(conteudo_linha(Me.TextBox1, inti + 1))
            dr("nproposta") = Mid(stDoc, 1, 25)
            inti = verifica_linha_texto(Me.TextBox1, "Vigência das 24h de")
            'de 22/01/2009 às 24h  até 1ª de 22/01/2010
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Vigência das 24h de"))
                ' The first block after the label is the start date and the last block of the line
                ' is the end date; each one is stored only when IsDate accepts it.
                stComplemento = bloco_da_linha(stDoc, 1)
                If IsDate(stComplemento) Then
                    dr("dtiniciovig") = CDate(stComplemento)
                End If
                stComplemento = ultimo_bloco(stDoc)
                If IsDate(stComplemento) Then
                    dr("dtfinalvig") = CDate(stComplemento)
                End If
            End If
            dr("napolice") = ""
            dr("nendosso") = ""
            If VariaveisPublicas.stImporta.tipoproposta = "E" Then
                ' stDoc still holds the validity text, or the proposal-number line when that label
                ' was absent; its first block becomes the policy number only when it is numeric
                ' and not zero, since Val returns 0 for zero.
                stComplemento = bloco_da_linha(stDoc, 1)
                If IsNumeric(stComplemento) Then
                    If Val(stComplemento) Then
                        dr("napolice") = stComplemento
                    End If
                End If
                dr("tipoendosso") = "SUBSTITUIÇÃO DE VEÍCULO"
            End If


            inti = verifica_linha_texto(Me.TextBox1, "Veículo zero km:")
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Veículo zero km:"))
                ' Any answer starting with "S" counts as zero km and any other text as not; when
                ' the label is missing, zerovf is left unset.
                If Mid(stDoc, 1, 1) = "S" Then
                    dr("zerovf") = True
                Else
                    dr("zerovf") = False
                End If

            End If

            inti = verifica_linha_texto(Me.TextBox1, "Ano Modelo:")
            'Ano Modelo: 2009
            If inti Then
                'dados do veiculo
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Ano Modelo:"))
                ' A four-digit block is stored as both the manufacture year and the model year,
                ' because the proposal gives only the model year.
                stComplemento = bloco_da_linha(stDoc, 1)
                If Len(stComplemento) = 4 Then
                    If IsNumeric(stComplemento) Then
                        dr("anofab") = stComplemento
                        dr("anomod") = stComplemento
                    End If
                End If

                ' The plate and chassis are on the same line as the model year; the plate is the
                ' first block after "Placa:" and is kept only when it has 8 characters, the length
                ' of a plate written as "ABC-1234".
                stComplemento = my_trim(conteudo_linha_apostexto(stDoc, "Placa:"))
                stComplemento = bloco_da_linha(stComplemento, 1)
                If stComplemento <> "" Then
                    If Len(stComplemento) = 8 Then
                        dr("placa") = stComplemento
                    End If
                End If
                stComplemento = ultimo_bloco(stDoc)
                ' 17 is the standard length of a vehicle identification number, so a truncated
                ' last block is ignored.
                If Len(stComplemento) = 17 Then
                    dr("chassi") = stComplemento
                End If
            End If
            dr("passageiros") = 0

            ' The description is trimmed and uppercased in the shared stImporta as well as here,
            ' so the searches below can use uppercase patterns only.
            VariaveisPublicas.stImporta.descricaoseguro = UCase(my_trim(VariaveisPublicas.stImporta.descricaoseguro))
            'descrição automovel completo
            dr("descr") = VariaveisPublicas.stImporta.descricaoseguro
            stDoc = my_trim(VariaveisPublicas.stImporta.descricaoseguro)

            ' The first match wins in the order 4P, 2P, 5P, 3P; when none is found, portas stays
            ' unset.
            If verificar_texto_existe_string(stDoc, "4P") Then
                dr("portas") = 4
            ElseIf verificar_texto_existe_string(stDoc, "2P") Then
                dr("portas") = 2
            ElseIf verificar_texto_existe_string(stDoc, "5P") Then
                dr("portas") = 5
            ElseIf verificar_texto_existe_string(stDoc, "3P") Then
                dr("portas") = 3
            End If

            ' FLEX is tested first, so a description containing both "FLEX" and "GAS." gets code
            ' 8. The codes here are the column's own values.
            If verificar_texto_existe_string(stDoc, "FLEX") Then
                dr("combustivel") = 8
            ElseIf verificar_texto_existe_string(stDoc, "DIESEL") Or verificar_texto_existe_string(stDoc, "DIES.") Then
                dr("combustivel") = 3
            ElseIf verificar_texto_existe_string(stDoc, "GAS.") Then
                dr("combustivel") = 2
            ElseIf verificar_texto_existe_string(stDoc, "ALC") Then
                dr("combustivel") = 1
            End If

            ' Deductible type defaults to 1, becomes 11 when the chosen option mentions
            ' "Reduzida", and becomes 0 when the option label is missing.
            dr("tipofranquia") = 1
            dr("vlfranquia") = 0
            inti = verifica_linha_texto(Me.TextBox1, "Opção contratada:")
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                If verificar_texto_existe_string(stDoc, "Reduzida") Then
                    dr("tipofranquia") = 11
                End If
            Else
                dr("tipofranquia") = 0
            End If


            ' The deductible amount is read only when an option was found. It is the last block of
            ' the line under the coverage heading and is stored only if numeric.
            If dr("tipofranquia") <> 0 Then
                inti = verifica_linha_texto(Me.TextBox1, "Coberturas/Serviços agregados:")
                If inti Then
                    stDoc = my_trim(conteudo_linha(Me.TextBox1, inti + 1))
                    stDoc = ultimo_bloco(stDoc)
                    If stDoc <> "" Then
                        If IsNumeric(stDoc) Then
                            dr("vlfranquia") = stDoc
                        End If
                    End If
                End If
            End If

            dr("renavam") = ""
            'Classe bônus:
            inti = verifica_linha_texto(Me.TextBox1, "Classe bônus:")
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                ' Only the first block after "bônus:" is used, and it is stored only when numeric
                ' and at most 10; otherwise bonus stays unset.
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "bônus:"))
                stDoc = bloco_da_linha(stDoc, 1)
                If IsNumeric(stDoc) Then
                    If Val(stDoc) <= 10 Then
                        dr("bonus") = Val(stDoc)
                    End If
                End If
            End If
            dr("tipouso") = ""
            dr("blindadovf") = False
            dr("rastreador") = Rastreador.NaoFez

            dr = Nothing

            'COBERTURA SECUNDÁRIA
            inti = verifica_linha_texto(Me.TextBox1, "Coberturas/Serviços agregados:")
            If inti Then
                VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                ' The secondary coverage row is always added when its heading exists, with id 1
                ' and a default value of 100 that is replaced only by a numeric amount found after
                ' "mercado" on the next line.
                VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = 100
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti + 1))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "mercado"))
                ' Keeps only digits, dots and commas, so a trailing label or symbol is not passed
                ' to IsNumeric.
                stDoc = conteudo_linha_enquanto_cadeia(stDoc, "0123456789.,")
                If stDoc <> "" Then
                    If IsNumeric(stDoc) Then
                        VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = stDoc
                    End If
                End If
            End If

            'MATERIAIS
            inti = verifica_linha_texto(Me.TextBox1, "Materiais")
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Materiais"))
                stDoc = conteudo_linha_enquanto_cadeia(stDoc, "01234567890.,")
                ' Unlike the row above, these coverages add a row only when their amount is
                ' present, not "0,00" and numeric. Each label maps to a fixed id_importacao: 5, 6,
                ' 10, 7 and 8 in the order below.
                If stDoc <> "" And stDoc <> "0,00" And IsNumeric(stDoc) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = stDoc
                End If
            End If
            'CORPORAIS
            inti = verifica_linha_texto(Me.TextBox1, "Corporais")
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Corporais"))
                stDoc = conteudo_linha_enquanto_cadeia(stDoc, "01234567890.,")
                If stDoc <> "" And stDoc <> "0,00" And IsNumeric(stDoc) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = stDoc
                End If
            End If
            'morais/estéticos
            inti = verifica_linha_texto(Me.TextBox1, "Morais")
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Morais"))
                stDoc = conteudo_linha_enquanto_cadeia(stDoc, "01234567890.,")
                If stDoc <> "" And stDoc <> "0,00" And IsNumeric(stDoc) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = stDoc
                End If
            End If

            'MORTE
            inti = verifica_linha_texto(Me.TextBox1, "Morte")
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Morte"))
                stDoc = conteudo_linha_enquanto_cadeia(stDoc, "01234567890.,")
                If stDoc <> "" And stDoc <> "0,00" And IsNumeric(stDoc) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = stDoc
                End If
            End If
            'PERMANENTE
            inti = verifica_linha_texto(Me.TextBox1, "Permanente")
            If inti Then
                stDoc = my_trim(conteudo_linha(Me.TextBox1, inti))
                stDoc = my_trim(conteudo_linha_apostexto(stDoc, "Permanente"))
                stDoc = conteudo_linha_enquanto_cadeia(stDoc, "01234567890.,")
                If stDoc <> "" And stDoc <> "0,00" And IsNumeric(stDoc) Then
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    VariaveisPublicas.dsImportaMemoria.coberturas.Rows(VariaveisPublicas.dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = stDoc
                End If
            End If

            ' Reached only when no step threw; both functions set the same shared confirmation
            ' flag.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As Exception
            ' Any failure, such as a column rejecting a value, returns False without rolling back
            ' rows already added to the dataset.
            Return False
        End Try
    End Function

End Class
