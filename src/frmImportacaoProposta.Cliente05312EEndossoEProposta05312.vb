Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region " CADASTRO DE CLIENTE E ENDERECO "

    Public Function carregar_cliente_05312() As Boolean

        Dim Linha As Integer
        Dim s1, s2, s3, vcep As String

        Try

            ' Fields are written to row 0, so the client table is expected to be empty when this
            ' runs.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)

                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then

                    Linha = verifica_linha_texto(TextBox1, "Nome:")

                    If Linha <> 0 Then
                        s1 = conteudo_linha(TextBox1, Linha)
                        s1 = my_trim(s1)

                        ' When the name line also holds a "Tipo" label, the document number is the
                        ' text between "CNPJ:" and "Tipo". Otherwise it is the last block of the
                        ' line.
                        If verificar_texto_existe_string(s1, "Tipo") = True Then

                            .Item("cpf") = conteudo_linha_entretexto(TextBox1.Lines(Linha), "CNPJ:", "Tipo")

                        Else

                            .Item("cpf") = ultimo_bloco(s1)

                        End If

                    End If

                    Linha = verifica_linha_texto(TextBox1, "Data Nasc.:")

                    If Linha <> 0 Then
                        s1 = conteudo_linha_entretexto(TextBox1.Lines(Linha), "Nasc.:", "Est.")

                        If IsDate(s1) Then
                            .Item("nascimento") = CDate(s1)
                        End If

                    End If

                    ' -1 marks an unknown civil status. Only "CASADO" maps to 2, and every other
                    ' value keeps -1.
                    .Item("ecivil") = -1
                    Linha = verifica_linha_texto(TextBox1, "Est. Civil:")

                    If Linha <> 0 Then
                        s1 = conteudo_linha(TextBox1, Linha)
                        s1 = my_trim(s1)
                        s1 = conteudo_linha_apostexto(s1, "Est. Civil:")
                        s1 = my_trim(s1)

                        If s1 <> "" Then
                            Select Case UCase(s1)
                                Case "CASADO" : .Item("ecivil") = 2
                            End Select

                        End If
                    End If

                    Linha = verifica_linha_texto(TextBox1, "Doc. Ident.:")

                    If Linha <> 0 Then

                        .Item("numerodoc") = conteudo_linha_entretexto(TextBox1.Lines(Linha), "Ident.:", "Natureza")
                        s1 = conteudo_linha_entretexto(TextBox1.Lines(Linha), "Doc.:", "Órgão")

                        ' The class-document spellings give 3 and the RNE spellings give 2.
                        ' Anything else, including an empty value, gives 1.
                        Select Case UCase(s1)

                            Case "CLASSE", "DOC.CLASSE", "DOC CLASSE", "DOCUMENTO D"
                                .Item("tipodoc") = 3
                            Case "RNE", "R.N.E."
                                .Item("tipodoc") = 2
                            Case Else
                                .Item("tipodoc") = 1

                        End Select
                        .Item("orgaodoc") = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Exp.:")

                    End If

                    Linha = verifica_linha_texto(TextBox1, "Data Exp.:")

                    If Linha <> 0 Then
                        ' The issue date is stored as the text read, and only when it parses as a
                        ' date.
                        s1 = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Exp.:")
                        If IsDate(s1) Then
                            .Item("emissaodoc") = s1
                        End If
                        ' Sex is read from the same "Data Exp.:" line, between "Sexo:" and "Data".
                        .Item("sexo") = conteudo_linha_entretexto(TextBox1.Lines(Linha), "Sexo:", "Data")

                    End If
                    .Item("numerocnh") = ""

                Else

                    Linha = verifica_linha_texto(TextBox1, "Nome:")

                    If Linha <> 0 Then
                        s1 = my_trim(conteudo_linha(TextBox1, Linha))
                        If verificar_texto_existe_string(s1, "Tipo") = True Then
                            .Item("cnpj") = conteudo_linha_entretexto(TextBox1.Lines(Linha), "CNPJ:", "Tipo")
                        Else
                            .Item("cnpj") = ultimo_bloco(s1)
                        End If
                    End If

                End If

            End With

            Linha = verifica_linha_texto(TextBox1, "CEP:")
            s1 = my_trim(conteudo_linha(TextBox1, Linha))
            vcep = my_trim(conteudo_linha_apostexto(s1, "CEP:"))

            ' This inner Try swallows any failure in the postal code lookup or street parsing, so
            ' phones and e-mail still load. A failure after the Rows.Add at 142 leaves a partly
            ' filled address row.
            Try

                ' The table is cleared first so rows from an earlier postal code are never read.
                ' Only the first row returned is used.
                DsetCEP.cepRUA.Rows.Clear()
                popular_tabela_cep(vcep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)

                If (DsetCEP.cepRUA.Rows.Count <> 0) Then

                    With DsetCEP.cepRUA.Rows(0)

                        dsImportaMemoria.endereco.Rows.Add()

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = vcep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                        ' The city name is cut to its first 40 characters.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("NOMECIDADE"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")

                        ' The house number and complement come from the line above the "CEP:"
                        ' line, between the upper-cased, accent-adjusted street name and "BAIRRO".
                        ' The first word is the number and the rest is the complement, so "123
                        ' APTO 4" gives "123" and "APTO 4". A single word is all number.
                        s1 = my_trim(conteudo_linha(TextBox1, Linha - 1))
                        s1 = conteudo_linha_entretexto(UCase(s1), acentos(.Item("nomerua")), "BAIRRO")
                        s1 = my_trim(s1)

                        s2 = conteudo_linha_antestexto(s1, " ", True)

                        If s2 = "" Then
                            s2 = s1
                            s3 = ""
                        Else
                            s3 = conteudo_linha_apostexto(s1, s2)
                            s3 = my_trim(s3)
                        End If

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = s2
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = s3

                    End With
                End If

            Catch ex As Exception

            End Try

            Linha = verifica_linha_texto(TextBox1, "Tel. Resid.:")

            If Linha <> 0 Then
                s1 = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Tel. Resid.:")
                s1 = my_trim(s1)

                If s1 <> "" Then
                    ' This keeps only the leading run of digits, spaces, parentheses and hyphens,
                    ' so any text after the number is cut off.
                    s1 = conteudo_linha_enquanto_cadeia(s1, "01234567890 ()-")

                    If s1 <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        ' Phone type 1 is residential, 2 is commercial and 3 is cell.
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(s1)

                    End If
                End If
            End If

            Linha = verifica_linha_texto(TextBox1, "Tel. Com.:")

            If Linha <> 0 Then
                s1 = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Tel. Com.:")
                s1 = my_trim(s1)
                If s1 <> "" Then
                    s1 = conteudo_linha_enquanto_cadeia(s1, "01234567890 ()-")

                    If s1 <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(s1)

                    End If
                End If
            End If

            Linha = verifica_linha_texto(TextBox1, "Tel. Cel.:")

            If Linha <> 0 Then
                s1 = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Tel. Cel.:")
                s1 = my_trim(s1)
                If s1 <> "" Then
                    s1 = conteudo_linha_enquanto_cadeia(s1, "01234567890 ()-")

                    If s1 <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(s1)

                    End If
                End If
            End If

            Linha = verifica_linha_texto(TextBox1, "Email:")

            If Linha <> 0 Then

                s1 = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Email:")
                s1 = my_trim(s1)

                ' A value starting with "UF:" means the e-mail field was blank and the next label
                ' was read instead. Only the first word is kept, and it must be longer than two
                ' characters.
                If Mid(s1, 1, 3) <> "UF:" Then

                    s1 = conteudo_linha_antestexto(s1, " ", True)
                    If my_trim(s1) <> "" Then
                        If Len(s1) > 2 Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = s1
                        End If

                    End If
                End If

            End If

            ' confirma is set only when the whole client read succeeds.
            stImporta.confirma = True
            Return True

        Catch ex As Exception

            ' Any exception outside the inner Try returns False. Rows already added before the
            ' failure stay in the tables.
            Return False

        End Try

    End Function

    ''' <summary>
    ''' For an endorsement, only person type, name and an unknown civil status are filled. No
    ''' documents, address or contacts are read.
    ''' </summary>
    Public Function carregar_cliente_05312_endosso() As Boolean

        Try

            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

            End With

            stImporta.confirma = True
            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function

#End Region

#Region " DADOS DA PROPOSTA "
    Public Function carregar_proposta_05312() As Boolean

        Dim Linha As Integer
        Dim s1, s2 As String
        Dim aten1 As String
        Dim valor1 As Double

        Try

            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)

                ' The start date lies between "de" and "às". The end date follows "às 24h de", or
                ' "às 24h" when that form is absent. A value that is not a date leaves its column
                ' unset.
                Linha = verifica_linha_texto(TextBox1, "Vigência: das 24h de")
                If Linha <> 0 Then
                    s1 = conteudo_linha(TextBox1, Linha)
                    s2 = my_trim(conteudo_linha_entretexto(s1, "de", "às"))
                    If IsDate(s2) Then .Item("dtiniciovig") = CDate(s2)

                    If verificar_texto_existe_string(s1, "às 24h de") = True Then

                        s2 = my_trim(conteudo_linha_apostexto(s1, "às 24h de"))

                    Else

                        s2 = my_trim(conteudo_linha_apostexto(s1, "às 24h"))

                    End If

                    If IsDate(s2) Then
                        .Item("dtfinalvig") = CDate(s2)
                    End If
                End If

                ' The proposal type is 1 unless the "Renovação?" answer starts with "Sim", which
                ' makes it 2.
                .Item("tipoproposta") = 1
                Linha = verifica_linha_texto(TextBox1, "Renovação?")
                If Linha <> 0 Then
                    s1 = conteudo_linha(TextBox1, Linha)
                    s2 = my_trim(conteudo_linha_apostexto(s1, "Renovação?"))

                    If Mid(s2, 1, 3) = "Sim" Then
                        .Item("tipoproposta") = 2
                    End If
                End If

                'PROPOSTA SOMENTE COM NUMERO DA PROPOSTA SEM NUMERO KK
                Linha = verifica_linha_texto(TextBox1, "Proposta:")

                If Linha <> 0 Then

                    s1 = my_trim(conteudo_linha(TextBox1, Linha))
                    s1 = my_trim(conteudo_linha_apostexto(s1, "Proposta:"))
                    s1 = conteudo_linha_enquanto_cadeia(s1, "0123456789")
                    .Item("nproposta") = s1

                End If


                ' Policy and endorsement numbers are always blank here. Only the proposal number
                ' is read.
                .Item("napolice") = ""
                .Item("nendosso") = ""

                Linha = verifica_linha_texto(TextBox1, "Tipo Veículo:")
                If Linha <> 0 Then

                    s1 = conteudo_linha(TextBox1, Linha)
                    ' The description comes from stImporta, not from the text.
                    .Item("descr") = stImporta.descricaoseguro

                    ' Model years keep only the leading digits after "Fab.:" and "Mod.:" and may
                    ' end up empty.
                    s2 = my_trim(conteudo_linha_apostexto(s1, "Fab.:"))
                    s2 = conteudo_linha_enquanto_cadeia(s2, "0123456789")
                    .Item("anofab") = s2

                    s2 = my_trim(conteudo_linha_apostexto(s1, "Mod.:"))
                    s2 = conteudo_linha_enquanto_cadeia(s2, "0123456789")
                    .Item("anomod") = s2

                End If

                Linha = verifica_linha_texto(TextBox1, "Zero Km:")
                If Linha <> 0 Then
                    s1 = conteudo_linha(TextBox1, Linha)
                    s2 = my_trim(conteudo_linha_apostexto(s1, "Zero Km:"))
                    ' Any answer not starting with "N", including an empty one, counts as zero km.
                    If Mid(s2, 1, 1) = "N" Then
                        .Item("zerovf") = False
                    Else
                        .Item("zerovf") = True

                    End If

                    s2 = my_trim(conteudo_linha_apostexto(s1, "Portas:"))
                    If IsNumeric(s2) Then
                        .Item("portas") = Val(s2)
                    End If
                End If

                Linha = verifica_linha_texto(TextBox1, "Código FIPE:")
                If Linha <> 0 Then
                    s1 = conteudo_linha(TextBox1, Linha)

                    s2 = my_trim(conteudo_linha_apostexto(s1, "Código FIPE:"))
                    s2 = conteudo_linha_enquanto_cadeia(s2, "0123456789")

                    If IsNumeric(s2) Then
                        .Item("codigofipe") = s2
                    End If

                    s2 = my_trim(conteudo_linha_entretexto(s1, "Combustível:", "Chassi"))

                    ' Fuel names must match exactly, case included. Other values leave the column
                    ' unset.
                    Select Case s2

                        Case "Alcool" : .Item("combustivel") = 1
                        Case "Gasolina" : .Item("combustivel") = 2
                        Case "Diesel" : .Item("combustivel") = 3
                        Case "Gasolina / Alcool" : .Item("combustivel") = 8

                    End Select

                End If

                Linha = verifica_linha_texto(TextBox1, "Licença:")

                If Linha <> 0 Then
                    s1 = conteudo_linha(TextBox1, Linha)
                    s2 = my_trim(conteudo_linha_apostexto(s1, "Licença:"))

                    ' A plate is formatted only when it has 7 characters ending in four digits, so
                    ' "ABC1234" becomes "ABC-1234".
                    If Len(s2) = 7 Then
                        If IsNumeric(Mid(s2, 4, 4)) Then
                            .Item("placa") = Mid(s2, 1, 3) + "-" + Mid(s2, 4, 4)
                        End If
                    End If

                    ' The chassis is the text between "Chassi:" and "Licença:" on the same line.
                    s2 = my_trim(conteudo_linha_entretexto(s1, "Chassi:", "Licença:"))
                    .Item("chassi") = s2
                End If

                Linha = verifica_linha_texto(TextBox1, "Classe Bônus:")
                If Linha <> 0 Then
                    s1 = conteudo_linha(TextBox1, Linha)
                    s2 = my_trim(conteudo_linha_apostexto(s1, "Classe Bônus:"))
                    If IsNumeric(s2) Then
                        .Item("bonus") = Val(s2)
                    End If
                End If


                ' These defaults remain when the deductible section is missing.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                .Item("kitgas") = 1

                ' The more specific heading is tried first, and the values are read from the line
                ' after it.
                Linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$) DESCONTOS")

                If Linha = 0 Then
                    Linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$)")
                End If

                If Linha <> 0 Then
                    Linha = Linha + 1
                    s1 = my_trim(conteudo_linha(TextBox1, Linha))

                    ' The deductible type is the text in parentheses. Names other than the three
                    ' listed keep type 1.
                    s2 = my_trim(conteudo_linha_entretexto(s1, "(", ")"))

                    Select Case s2
                        Case "Facultativa I"
                            .Item("tipofranquia") = 9
                        Case "Facultativa II"
                            .Item("tipofranquia") = 10
                        Case "Reduzida"
                            .Item("tipofranquia") = 11
                    End Select

                    ' The deductible amount lies between ")" and "Kit". The gas kit value lies
                    ' between "Gás:" and "AUTO", and any nonzero number sets kitgas to 2.
                    s2 = my_trim(conteudo_linha_entretexto(s1, ")", "Kit"))
                    If my_trim(s2) <> "" Then
                        If IsNumeric(s2) Then
                            .Item("vlfranquia") = s2
                        End If
                    End If

                    s2 = my_trim(conteudo_linha_entretexto(s1, "Gás:", "AUTO"))
                    If my_trim(s2) <> "" Then
                        If IsNumeric(s2) Then
                            If Val(s2) <> 0 Then
                                .Item("kitgas") = 2
                            End If
                        End If
                    End If

                End If

                'NAO IMPORTO TIPO DE USO ADCIONAL E KITBOX
                .Item("tipouso") = ""
                .Item("blindadovf") = False

                Linha = verifica_linha_texto(TextBox1, "Blindagem:")
                If Linha <> 0 Then
                    s1 = my_trim(conteudo_linha(TextBox1, Linha))

                    ' The vehicle counts as armored only when the amount between "Blindagem:" and
                    ' "Acessórios:" is a nonzero number.
                    s2 = my_trim(conteudo_linha_entretexto(s1, "Blindagem:", "Acessórios:"))

                    If my_trim(s2) <> "" Then
                        If IsNumeric(s2) Then
                            If Val(s2) <> 0 Then
                                .Item("blindadovf") = True
                            End If
                        End If
                    End If

                End If

                ' Tracker is 1 when neither clause appears. Clause 008 gives 2 and takes
                ' precedence over clause 079, which gives 3.
                .Item("rastreador") = Rastreador.NaoFez

                Linha = verifica_linha_texto(TextBox1, "Antifurto em Comodato (008)")

                If Linha <> 0 Then
                    .Item("rastreador") = 2
                Else

                    Linha = verifica_linha_texto(TextBox1, "Veiculo com Rastreador/Bloqueador (079)")
                    If Linha <> 0 Then
                        .Item("rastreador") = 3
                    End If

                End If

            End With

            aten1 = "100,00"
            valor1 = "0,00"

            Linha = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
            If Linha <> 0 Then
                s1 = my_trim(conteudo_linha(TextBox1, Linha))
                s2 = my_trim(conteudo_linha_entretexto(s1, "Fator de Ajuste:", "%"))
                If my_trim(s2) <> "" Then
                    If IsNumeric(s2) Then
                        aten1 = s2
                    End If
                End If

                ' The vehicle amount is on the line just above "Fator de Ajuste:", between
                ' "Veículo:" and "Blindagem:".
                s1 = my_trim(conteudo_linha(TextBox1, Linha - 1))
                s2 = my_trim(conteudo_linha_entretexto(s1, "Veículo:", "Blindagem:"))
                If my_trim(s2) <> "" Then
                    If IsNumeric(s2) Then
                        valor1 = CDbl(s2)
                    End If
                End If

            End If

            ' Comprehensive (001) is checked before fire and theft (002), so at most one of them
            ' adds a row. When a vehicle amount was found, the row is id 2 or 4 with that amount.
            ' Otherwise it is id 1 or 3 with the adjustment factor, which is "100,00" when none
            ' was read.
            Linha = verifica_linha_texto(TextBox1, "Cobertura Compreensiva (001)")
            If Linha <> 0 Then
                If valor1 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 2
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor1
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = aten1
                End If

            Else

                Linha = verifica_linha_texto(TextBox1, "Cobertura Incendio e Roubo (002)")
                If Linha <> 0 Then
                    If valor1 <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 4
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = valor1
                    Else
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = aten1
                    End If
                End If


            End If
            'SEM COBERTURA DE VALOR DE MOLDURAS

            Linha = verifica_linha_texto(TextBox1, "D.M.:")

            ' D.M. adds id 5, D.C. adds id 6 and D. Morais adds id 10. Amounts are stored as text,
            ' and only an empty value or the exact text "0,00" is skipped.
            If Linha <> 0 Then

                s1 = conteudo_linha(TextBox1, Linha)
                s2 = my_trim(conteudo_linha_entretexto(s1, "D.M.:", "D.C.:"))
                If s2 <> "" And s2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s2
                End If

                s2 = my_trim(conteudo_linha_entretexto(s1, "D.C.:", "G.U.:"))
                If s2 <> "" And s2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s2
                End If

                s2 = my_trim(conteudo_linha_apostexto(s1, "D. Morais.:"))
                If s2 <> "" And s2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s2
                End If

            End If

            ' Passenger death adds id 7 and passenger disability adds id 8, under the same skip
            ' rule.
            Linha = verifica_linha_texto(TextBox1, "Morte p/ Passageiro:")

            If Linha <> 0 Then

                s1 = conteudo_linha(TextBox1, Linha)
                s2 = my_trim(conteudo_linha_entretexto(s1, "Morte p/ Passageiro:", "Invalidez p/ Passageiro:"))
                If s2 <> "" And s2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s2
                End If

                s2 = my_trim(conteudo_linha_entretexto(s1, "Invalidez p/ Passageiro:", "Lotação"))
                If s2 <> "" And s2 <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = s2
                End If

            End If

            ' confirma is set only when the whole proposal read succeeds.
            stImporta.confirma = True
            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function

#End Region

End Class
