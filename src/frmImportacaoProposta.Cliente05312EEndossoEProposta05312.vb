' Reads a proposal or endorsement printout that has been pasted into TextBox1 and copies its
' values into the in-memory dataset tables cliente, endereco, fones, internet, seguro and
' coberturas. Each value is found by searching for the label text with verifica_linha_texto, and
' the code treats a result of 0 as meaning the label is absent. The value is then cut out of that
' line, or a neighbouring line, with the conteudo_linha_* helpers. Each function adds one row and
' then writes through Rows(0), so it fills the new row only when the table was empty beforehand.
' Each function sets stImporta.confirma and returns True when it finishes, and returns False on
' any exception. Any rows added before the exception stay in the tables.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

#Region " CADASTRO DE CLIENTE E ENDERECO "

    Public Function carregar_cliente_05312() As Boolean

        Dim Linha As Integer
        Dim vlinha, vnumero, vcomplemento, vcep As String

        Try

            ' Rows(0) is the row just added only if cliente was empty before this call. Otherwise
            ' the first existing row is overwritten.
            dsImportaMemoria.cliente.Rows.Add()
            With dsImportaMemoria.cliente.Rows(0)

                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                ' Individuals ("F") get CPF, birth date, marital status, ID document and sex.
                ' Every other person type only gets a CNPJ.
                If stImporta.pessoa = "F" Then

                    Linha = verifica_linha_texto(TextBox1, "Nome:")

                    If Linha <> 0 Then
                        vlinha = conteudo_linha(TextBox1, Linha)
                        vlinha = my_trim(vlinha)

                        ' When the "Nome:" line also carries a "Tipo" field, the CPF is the text
                        ' between "CNPJ:" and "Tipo", because the printout shows that label for
                        ' both person types. Otherwise the CPF is the last block of the trimmed
                        ' line.
                        If verificar_texto_existe_string(vlinha, "Tipo") = True Then

                            .Item("cpf") = conteudo_linha_entretexto(TextBox1.Lines(Linha), "CNPJ:", "Tipo")

                        Else

                            .Item("cpf") = ultimo_bloco(vlinha)

                        End If

                    End If

                    Linha = verifica_linha_texto(TextBox1, "Data Nasc.:")

                    If Linha <> 0 Then
                        ' The birth date sits between "Nasc.:" and "Est." on the same line.
                        ' nascimento is left unset unless that text parses as a date.
                        vlinha = conteudo_linha_entretexto(TextBox1.Lines(Linha), "Nasc.:", "Est.")

                        If IsDate(vlinha) Then
                            .Item("nascimento") = CDate(vlinha)
                        End If

                    End If

                    ' The default -1 stays unless the text after "Est. Civil:" is "CASADO" in any
                    ' letter case, which sets 2. Every other status keeps -1.
                    .Item("ecivil") = -1
                    Linha = verifica_linha_texto(TextBox1, "Est. Civil:")

                    If Linha <> 0 Then
                        vlinha = conteudo_linha(TextBox1, Linha)
                        vlinha = my_trim(vlinha)
                        vlinha = conteudo_linha_apostexto(vlinha, "Est. Civil:")
                        vlinha = my_trim(vlinha)

                        If vlinha <> "" Then
                            Select Case UCase(vlinha)
                                Case "CASADO" : .Item("ecivil") = 2
                            End Select

                        End If
                    End If

                    Linha = verifica_linha_texto(TextBox1, "Doc. Ident.:")

                    If Linha <> 0 Then

                        ' One "Doc. Ident.:" line holds the document number (before "Natureza"),
                        ' the document type (between "Doc.:" and "Órgão") and the issuer (after
                        ' "Exp.:").
                        .Item("numerodoc") = conteudo_linha_entretexto(TextBox1.Lines(Linha), "Ident.:", "Natureza")
                        vlinha = conteudo_linha_entretexto(TextBox1.Lines(Linha), "Doc.:", "Órgão")

                        ' UCase makes the match case-insensitive. Any text not listed, including
                        ' an empty string, falls to type 1.
                        Select Case UCase(vlinha)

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
                        ' On the "Data Exp.:" line, the issue date follows "Exp.:" and is stored
                        ' as the raw text only when IsDate accepts it. The sex code sits between
                        ' "Sexo:" and "Data" on the same line.
                        vlinha = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Exp.:")
                        If IsDate(vlinha) Then
                            .Item("emissaodoc") = vlinha
                        End If
                        .Item("sexo") = conteudo_linha_entretexto(TextBox1.Lines(Linha), "Sexo:", "Data")

                    End If
                    ' numerocnh is always set to an empty string, because no licence number is
                    ' read from this printout.
                    .Item("numerocnh") = ""

                Else

                    Linha = verifica_linha_texto(TextBox1, "Nome:")

                    If Linha <> 0 Then
                        ' Uses the same split as the CPF branch: between "CNPJ:" and "Tipo" when
                        ' "Tipo" is present, else the last block of the line.
                        vlinha = my_trim(conteudo_linha(TextBox1, Linha))
                        If verificar_texto_existe_string(vlinha, "Tipo") = True Then
                            .Item("cnpj") = conteudo_linha_entretexto(TextBox1.Lines(Linha), "CNPJ:", "Tipo")
                        Else
                            .Item("cnpj") = ultimo_bloco(vlinha)
                        End If
                    End If

                End If

            End With

            ' The CEP is the text after "CEP:". The line above it (Linha - 1) is expected to hold
            ' the street, number and complement.
            Linha = verifica_linha_texto(TextBox1, "CEP:")
            vlinha = my_trim(conteudo_linha(TextBox1, Linha))
            vcep = my_trim(conteudo_linha_apostexto(vlinha, "CEP:"))

            ' Any exception in the address block is swallowed here, so phone and e-mail parsing
            ' still runs when the CEP lookup or the street parsing fails.
            Try

                DsetCEP.cepRUA.Rows.Clear()
                ' popular_tabela_cep fills cepRUA from the CEP. No endereco row is added when the
                ' lookup returns no rows.
                popular_tabela_cep(vcep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)

                If (DsetCEP.cepRUA.Rows.Count <> 0) Then

                    With DsetCEP.cepRUA.Rows(0)

                        dsImportaMemoria.endereco.Rows.Add()

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = vcep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = .Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = .Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = .Item("NOMEBAIRRO")
                        ' The city name is limited to its first 40 characters.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(.Item("NOMECIDADE"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = .Item("CODIGOUF")

                        vlinha = my_trim(conteudo_linha(TextBox1, Linha - 1))
                        ' The street line is upper-cased, and the street name from the CEP lookup
                        ' is passed through acentos before it is used as the start marker. The
                        ' text between it and "BAIRRO" should then be only the house number and
                        ' the complement.
                        vlinha = conteudo_linha_entretexto(UCase(vlinha), acentos(.Item("nomerua")), "BAIRRO")
                        vlinha = my_trim(vlinha)

                        vnumero = conteudo_linha_antestexto(vlinha, " ", True)

                        ' An empty vnumero means the helper found no split. The whole remainder is
                        ' then the number, and the complement is empty. Otherwise everything after
                        ' the number becomes the complement.
                        If vnumero = "" Then
                            vnumero = vlinha
                            vcomplemento = ""
                        Else
                            vcomplemento = conteudo_linha_apostexto(vlinha, vnumero)
                            vcomplemento = my_trim(vcomplemento)
                        End If

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = vnumero
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = vcomplemento

                    End With
                End If

            Catch ex As Exception

            End Try

            ' The residential, commercial and mobile phones are parsed the same way and stored as
            ' fones rows with tipo 1, 2 and 3. Each label is optional, and each phone adds at most
            ' one row.
            Linha = verifica_linha_texto(TextBox1, "Tel. Resid.:")

            If Linha <> 0 Then
                vlinha = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Tel. Resid.:")
                vlinha = my_trim(vlinha)

                If vlinha <> "" Then
                    ' The text after the label is passed through conteudo_linha_enquanto_cadeia
                    ' with digits, space, parentheses and hyphen. No row is added if the result is
                    ' empty.
                    vlinha = conteudo_linha_enquanto_cadeia(vlinha, "01234567890 ()-")

                    If vlinha <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(vlinha)

                    End If
                End If
            End If

            Linha = verifica_linha_texto(TextBox1, "Tel. Com.:")

            If Linha <> 0 Then
                vlinha = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Tel. Com.:")
                vlinha = my_trim(vlinha)
                If vlinha <> "" Then
                    vlinha = conteudo_linha_enquanto_cadeia(vlinha, "01234567890 ()-")

                    If vlinha <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(vlinha)

                    End If
                End If
            End If

            Linha = verifica_linha_texto(TextBox1, "Tel. Cel.:")

            If Linha <> 0 Then
                vlinha = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Tel. Cel.:")
                vlinha = my_trim(vlinha)
                If vlinha <> "" Then
                    vlinha = conteudo_linha_enquanto_cadeia(vlinha, "01234567890 ()-")

                    If vlinha <> "" Then
                        dsImportaMemoria.fones.Rows.Add()
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                        dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = my_trim(vlinha)

                    End If
                End If
            End If

            Linha = verifica_linha_texto(TextBox1, "Email:")

            If Linha <> 0 Then

                vlinha = conteudo_linha_apostexto(TextBox1.Lines(Linha), "Email:")
                vlinha = my_trim(vlinha)

                ' If the text after "Email:" starts with "UF:", the e-mail field was blank and the
                ' next label was captured instead, so nothing is stored.
                If Mid(vlinha, 1, 3) <> "UF:" Then

                    ' The value is passed through conteudo_linha_antestexto with a space
                    ' delimiter. Results of two characters or fewer are discarded rather than
                    ' stored as an address.
                    vlinha = conteudo_linha_antestexto(vlinha, " ", True)
                    If my_trim(vlinha) <> "" Then
                        If Len(vlinha) > 2 Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = vlinha
                        End If

                    End If
                End If

            End If

            ' confirma is set only after every section has run. A failure outside the inner CEP
            ' Try returns False and leaves confirma unchanged.
            stImporta.confirma = True
            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Endorsement variant: it only records the person type, the name and the -1 marital status
    ''' default, and reads nothing from TextBox1.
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
        Dim vlinha, vvalor As String
        Dim vfator_ajuste As String
        Dim vvalor_veiculo As Double

        Try

            dsImportaMemoria.seguro.Rows.Add()
            With dsImportaMemoria.seguro.Rows(0)

                ' The coverage period line is expected to read "Vigência: das 24h de <start> às
                ' 24h de <end>". The start is cut between "de" and "às", and each date is stored
                ' only when it parses.
                Linha = verifica_linha_texto(TextBox1, "Vigência: das 24h de")
                If Linha <> 0 Then
                    vlinha = conteudo_linha(TextBox1, Linha)
                    vvalor = my_trim(conteudo_linha_entretexto(vlinha, "de", "às"))
                    If IsDate(vvalor) Then .Item("dtiniciovig") = CDate(vvalor)

                    ' Some printouts omit "de" after the second "às 24h". The shorter marker is
                    ' tried in that case so the end date is still found.
                    If verificar_texto_existe_string(vlinha, "às 24h de") = True Then

                        vvalor = my_trim(conteudo_linha_apostexto(vlinha, "às 24h de"))

                    Else

                        vvalor = my_trim(conteudo_linha_apostexto(vlinha, "às 24h"))

                    End If

                    If IsDate(vvalor) Then
                        .Item("dtfinalvig") = CDate(vvalor)
                    End If
                End If

                ' The proposal type defaults to 1 and becomes 2 only when the text after
                ' "Renovação?" begins with "Sim". The comparison is case-sensitive.
                .Item("tipoproposta") = 1
                Linha = verifica_linha_texto(TextBox1, "Renovação?")
                If Linha <> 0 Then
                    vlinha = conteudo_linha(TextBox1, Linha)
                    vvalor = my_trim(conteudo_linha_apostexto(vlinha, "Renovação?"))

                    If Mid(vvalor, 1, 3) = "Sim" Then
                        .Item("tipoproposta") = 2
                    End If
                End If

                'PROPOSTA SOMENTE COM NUMERO DA PROPOSTA SEM NUMERO KK
                Linha = verifica_linha_texto(TextBox1, "Proposta:")

                ' Only the number after "Proposta:" is kept, filtered to digits. Policy and
                ' endorsement numbers are blanked because a new proposal has none.
                If Linha <> 0 Then

                    vlinha = my_trim(conteudo_linha(TextBox1, Linha))
                    vlinha = my_trim(conteudo_linha_apostexto(vlinha, "Proposta:"))
                    vlinha = conteudo_linha_enquanto_cadeia(vlinha, "0123456789")
                    .Item("nproposta") = vlinha

                End If


                .Item("napolice") = ""
                .Item("nendosso") = ""

                Linha = verifica_linha_texto(TextBox1, "Tipo Veículo:")
                If Linha <> 0 Then

                    vlinha = conteudo_linha(TextBox1, Linha)
                    ' descr comes from stImporta, not from the text, and is written only when the
                    ' "Tipo Veículo:" line exists. The same line supplies the manufacture and
                    ' model years after "Fab.:" and "Mod.:", filtered to digits.
                    .Item("descr") = stImporta.descricaoseguro

                    vvalor = my_trim(conteudo_linha_apostexto(vlinha, "Fab.:"))
                    vvalor = conteudo_linha_enquanto_cadeia(vvalor, "0123456789")
                    .Item("anofab") = vvalor

                    vvalor = my_trim(conteudo_linha_apostexto(vlinha, "Mod.:"))
                    vvalor = conteudo_linha_enquanto_cadeia(vvalor, "0123456789")
                    .Item("anomod") = vvalor

                End If

                Linha = verifica_linha_texto(TextBox1, "Zero Km:")
                If Linha <> 0 Then
                    vlinha = conteudo_linha(TextBox1, Linha)
                    vvalor = my_trim(conteudo_linha_apostexto(vlinha, "Zero Km:"))
                    ' Only a value starting with "N" counts as not zero-km. Any other text,
                    ' including an empty one, marks the vehicle as new.
                    If Mid(vvalor, 1, 1) = "N" Then
                        .Item("zerovf") = False
                    Else
                        .Item("zerovf") = True

                    End If

                    ' The door count is read from the same line and kept only when numeric.
                    vvalor = my_trim(conteudo_linha_apostexto(vlinha, "Portas:"))
                    If IsNumeric(vvalor) Then
                        .Item("portas") = Val(vvalor)
                    End If
                End If

                Linha = verifica_linha_texto(TextBox1, "Código FIPE:")
                If Linha <> 0 Then
                    vlinha = conteudo_linha(TextBox1, Linha)

                    vvalor = my_trim(conteudo_linha_apostexto(vlinha, "Código FIPE:"))
                    vvalor = conteudo_linha_enquanto_cadeia(vvalor, "0123456789")

                    If IsNumeric(vvalor) Then
                        .Item("codigofipe") = vvalor
                    End If

                    vvalor = my_trim(conteudo_linha_entretexto(vlinha, "Combustível:", "Chassi"))

                    ' Fuel names must match exactly, including case and the spaced slash. An
                    ' unmatched name leaves combustivel unset.
                    Select Case vvalor

                        Case "Alcool" : .Item("combustivel") = 1
                        Case "Gasolina" : .Item("combustivel") = 2
                        Case "Diesel" : .Item("combustivel") = 3
                        Case "Gasolina / Alcool" : .Item("combustivel") = 8

                    End Select

                End If

                Linha = verifica_linha_texto(TextBox1, "Licença:")

                If Linha <> 0 Then
                    vlinha = conteudo_linha(TextBox1, Linha)
                    vvalor = my_trim(conteudo_linha_apostexto(vlinha, "Licença:"))

                    ' A plate is formatted only when it has exactly 7 characters and the last four
                    ' are numeric. For example, "ABC1234" becomes "ABC-1234". Any other form
                    ' leaves placa unset.
                    If Len(vvalor) = 7 Then
                        If IsNumeric(Mid(vvalor, 4, 4)) Then
                            .Item("placa") = Mid(vvalor, 1, 3) + "-" + Mid(vvalor, 4, 4)
                        End If
                    End If

                    ' The chassis sits on the licence line, between "Chassi:" and "Licença:".
                    vvalor = my_trim(conteudo_linha_entretexto(vlinha, "Chassi:", "Licença:"))
                    .Item("chassi") = vvalor
                End If

                Linha = verifica_linha_texto(TextBox1, "Classe Bônus:")
                If Linha <> 0 Then
                    vlinha = conteudo_linha(TextBox1, Linha)
                    vvalor = my_trim(conteudo_linha_apostexto(vlinha, "Classe Bônus:"))
                    If IsNumeric(vvalor) Then
                        .Item("bonus") = Val(vvalor)
                    End If
                End If


                ' Defaults that hold unless the deductible line below overrides them.
                .Item("tipofranquia") = 1
                .Item("vlfranquia") = 0
                .Item("kitgas") = 1

                ' The longer header is tried first, and the shorter header is the fallback.
                Linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$) DESCONTOS")

                If Linha = 0 Then
                    Linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$)")
                End If

                If Linha <> 0 Then
                    ' The deductible values are on the line after the header, not on the header
                    ' itself.
                    Linha = Linha + 1
                    vlinha = my_trim(conteudo_linha(TextBox1, Linha))

                    ' The deductible type is the text inside the first parentheses. Names not
                    ' listed keep type 1.
                    vvalor = my_trim(conteudo_linha_entretexto(vlinha, "(", ")"))

                    Select Case vvalor
                        Case "Facultativa I"
                            .Item("tipofranquia") = 9
                        Case "Facultativa II"
                            .Item("tipofranquia") = 10
                        Case "Reduzida"
                            .Item("tipofranquia") = 11
                    End Select

                    ' The deductible amount sits between ")" and "Kit" and is stored only when
                    ' numeric.
                    vvalor = my_trim(conteudo_linha_entretexto(vlinha, ")", "Kit"))
                    If my_trim(vvalor) <> "" Then
                        If IsNumeric(vvalor) Then
                            .Item("vlfranquia") = vvalor
                        End If
                    End If

                    ' Any non-zero numeric gas-kit value between "Gás:" and "AUTO" sets kitgas to
                    ' 2. Zero or non-numeric text leaves 1.
                    vvalor = my_trim(conteudo_linha_entretexto(vlinha, "Gás:", "AUTO"))
                    If my_trim(vvalor) <> "" Then
                        If IsNumeric(vvalor) Then
                            If Val(vvalor) <> 0 Then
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
                    vlinha = my_trim(conteudo_linha(TextBox1, Linha))

                    ' Armour is flagged only when the amount between "Blindagem:" and
                    ' "Acessórios:" is numeric and non-zero.
                    vvalor = my_trim(conteudo_linha_entretexto(vlinha, "Blindagem:", "Acessórios:"))

                    If my_trim(vvalor) <> "" Then
                        If IsNumeric(vvalor) Then
                            If Val(vvalor) <> 0 Then
                                .Item("blindadovf") = True
                            End If
                        End If
                    End If

                End If

                .Item("rastreador") = Rastreador.NaoFez

                ' The two clauses are exclusive checks: the comodato clause (008) wins, and clause
                ' 079 is checked only when it is absent. Without either, rastreador stays
                ' Rastreador.NaoFez.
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

            ' Defaults used when no adjustment line exists: a factor of "100,00" and a vehicle
            ' value that compares equal to "0,00".
            vfator_ajuste = "100,00"
            vvalor_veiculo = "0,00"

            Linha = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
            If Linha <> 0 Then
                vlinha = my_trim(conteudo_linha(TextBox1, Linha))
                ' The adjustment factor is the text between "Fator de Ajuste:" and "%". For
                ' example, "Fator de Ajuste: 105,00 %" gives "105,00".
                vvalor = my_trim(conteudo_linha_entretexto(vlinha, "Fator de Ajuste:", "%"))
                If my_trim(vvalor) <> "" Then
                    If IsNumeric(vvalor) Then
                        vfator_ajuste = vvalor
                    End If
                End If

                ' The fixed vehicle value is read from the line just above the factor line,
                ' between "Veículo:" and "Blindagem:".
                vlinha = my_trim(conteudo_linha(TextBox1, Linha - 1))
                vvalor = my_trim(conteudo_linha_entretexto(vlinha, "Veículo:", "Blindagem:"))
                If my_trim(vvalor) <> "" Then
                    If IsNumeric(vvalor) Then
                        vvalor_veiculo = CDbl(vvalor)
                    End If
                End If

            End If

            ' Only one hull coverage row is added. "Compreensiva (001)" is checked first, and
            ' "Incendio e Roubo (002)" only when it is absent.
            Linha = verifica_linha_texto(TextBox1, "Cobertura Compreensiva (001)")
            If Linha <> 0 Then
                ' A parsed vehicle value produces a row with code 2 carrying that value. Otherwise
                ' the row gets code 1 and carries the adjustment factor.
                If vvalor_veiculo <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 2
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vvalor_veiculo
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vfator_ajuste
                End If

            Else

                Linha = verifica_linha_texto(TextBox1, "Cobertura Incendio e Roubo (002)")
                If Linha <> 0 Then
                    ' Same choice for this coverage: code 4 carries the vehicle value, and code 3
                    ' carries the factor.
                    If vvalor_veiculo <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 4
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vvalor_veiculo
                    Else
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 3
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vfator_ajuste
                    End If
                End If


            End If
            'SEM COBERTURA DE VALOR DE MOLDURAS

            Linha = verifica_linha_texto(TextBox1, "D.M.:")

            If Linha <> 0 Then

                ' One line holds the D.M., D.C. and "D. Morais." amounts. Each adds a coverage row
                ' (codes 5, 6 and 10) only when it is non-empty and not "0,00", and the value is
                ' stored as text.
                vlinha = conteudo_linha(TextBox1, Linha)
                vvalor = my_trim(conteudo_linha_entretexto(vlinha, "D.M.:", "D.C.:"))
                If vvalor <> "" And vvalor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vvalor
                End If

                vvalor = my_trim(conteudo_linha_entretexto(vlinha, "D.C.:", "G.U.:"))
                If vvalor <> "" And vvalor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vvalor
                End If

                vvalor = my_trim(conteudo_linha_apostexto(vlinha, "D. Morais.:"))
                If vvalor <> "" And vvalor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vvalor
                End If

            End If

            Linha = verifica_linha_texto(TextBox1, "Morte p/ Passageiro:")

            If Linha <> 0 Then

                ' Passenger death and disability amounts come from one line and add rows with
                ' codes 7 and 8. The same non-empty and non-"0,00" rule applies.
                vlinha = conteudo_linha(TextBox1, Linha)
                vvalor = my_trim(conteudo_linha_entretexto(vlinha, "Morte p/ Passageiro:", "Invalidez p/ Passageiro:"))
                If vvalor <> "" And vvalor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vvalor
                End If

                vvalor = my_trim(conteudo_linha_entretexto(vlinha, "Invalidez p/ Passageiro:", "Lotação"))
                If vvalor <> "" And vvalor <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1).Item("valor") = vvalor
                End If

            End If

            ' Reached only when every section ran without an exception. Rows added before a
            ' failure are kept even though False is returned.
            stImporta.confirma = True
            Return True

        Catch ex As Exception

            Return False

        End Try

    End Function

#End Region

End Class
