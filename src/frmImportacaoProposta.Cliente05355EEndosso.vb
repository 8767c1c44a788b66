' Reads a client's personal, document, address, phone and e-mail data out of the plain text held
' in TextBox1 and loads it into the in-memory tables of dsImportaMemoria (cliente, endereco,
' fones, internet). Each function handles one text layout: a proposal and an endorsement. Both
' find an anchor label with verifica_linha_texto, where zero means not found, and then read values
' at fixed line offsets from it. The address comes from a CEP lookup that fills the shared table
' DsetCEP.cepRUA. Only a run that reaches the end sets stImporta.confirma and returns True.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the proposal layout. Physical persons (stImporta.pessoa "F") get CPF, birth date,
    ''' identity document, sex and CNH. Any other value gets only a CNPJ. After that, address,
    ''' phones and e-mail are read for both.
    ''' </summary>
    Public Function carregar_cliente_05355() As Boolean
        Dim cpl As String

        Try

            ' A new row is added but row 0 is the one filled, so the cliente table is expected to
            ' be empty before the call.
            dsImportaMemoria.cliente.Rows.Add()

            With dsImportaMemoria.cliente.Rows(0)


                ' -1 marks marital status as unknown; this layout never reads it, so it stays -1.
                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente

                If stImporta.pessoa = "F" Then


                    '------------------------------------------------------------------------
                    'CPF

                    Dim linha_pessoa As Integer

                    ' The CPF sits on the line below the "Pessoa CPF" label, and the birth date on
                    ' the line above it, after the word "Física".
                    linha_pessoa = verifica_linha_texto(TextBox1, "Pessoa CPF")
                    If linha_pessoa <> 0 Then

                        cpl = my_trim(conteudo_linha(TextBox1, linha_pessoa + 1))
                        cpl = my_trim(conteudo_linha_enquanto_cadeia(cpl, "0123456789.-"))
                        .Item("cpf") = completa_cpfcnpj(cpl, "F")

                        cpl = conteudo_linha(TextBox1, linha_pessoa - 1)
                        cpl = conteudo_linha_apostexto(cpl, "Física")
                        cpl = conteudo_linha_enquanto_cadeia(cpl, "0123456789/")
                        ' The IsDate check keeps CDate from throwing on a malformed date, which
                        ' would abort the whole import through the outer Catch; instead nascimento
                        ' is simply left unset.
                        If IsDate(cpl) Then
                            .Item("nascimento") = CDate(cpl)
                        End If

                    End If


                    'DADOS PROPONENTE


                    linha_pessoa = verifica_linha_texto(TextBox1, "PROPONENTE")
                    If linha_pessoa <> 0 Then
                        ' The document number is the first block three lines below "PROPONENTE".
                        ' Values longer than 15 characters are dropped and the column stays unset.
                        cpl = conteudo_linha(TextBox1, linha_pessoa + 3)
                        cpl = my_trim(cpl)
                        cpl = bloco_da_linha(cpl, 1)
                        If Len(cpl) <= 15 Then
                            .Item("numerodoc") = cpl
                        End If

                    End If


                    linha_pessoa = verifica_linha_texto(TextBox1, "Tipo Órgão expedidor")
                    If linha_pessoa <> 0 Then

                        ' The issuing body is read from the line above the "Tipo Órgão expedidor"
                        ' label and is kept only if it is 10 characters or fewer.
                        cpl = my_trim(conteudo_linha(TextBox1, linha_pessoa - 1))
                        If Len(cpl) <= 10 Then
                            .Item("orgaodoc") = cpl
                        End If

                        cpl = conteudo_linha(TextBox1, linha_pessoa)
                        cpl = my_trim(conteudo_linha_apostexto(cpl, "expedidor"))

                        Dim tip As String

                        ' When nothing follows "expedidor" on the label line, the document type
                        ' and issue date are on the next line, as its first and second blocks.
                        ' Otherwise the type follows the label, and the date is taken from the
                        ' last block of the "Nacionalidade" line.
                        If cpl = "" Then

                            cpl = conteudo_linha(TextBox1, linha_pessoa + 1)
                            tip = bloco_da_linha(cpl, 1)

                            ' Only the first four characters are compared. "CLAS" gives 3 and
                            ' "R.N." gives 2, so "R.N.E." also maps to 2. "R.G." and anything
                            ' unrecognised both give 1.
                            Select Case Mid(tip, 1, 4)
                                Case "CLAS"
                                    .Item("tipodoc") = 3
                                Case "R.N."
                                    .Item("tipodoc") = 2
                                Case "R.G."
                                    .Item("tipodoc") = 1
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select

                            tip = bloco_da_linha(cpl, 2)
                            If IsDate(tip) Then
                                ' emissaodoc is stored as the matched text, not converted with
                                ' CDate as nascimento is.
                                .Item("emissaodoc") = tip
                            End If

                        Else

                            cpl = bloco_da_linha(cpl, 1)

                            Select Case Mid(cpl, 1, 4)
                                Case "CLAS"
                                    .Item("tipodoc") = 3
                                Case "R.N."
                                    .Item("tipodoc") = 2
                                Case "R.G."
                                    .Item("tipodoc") = 1
                                Case Else
                                    .Item("tipodoc") = 1
                            End Select


                            linha_pessoa = verifica_linha_texto(TextBox1, "Nacionalidade")
                            If linha_pessoa <> 0 Then
                                cpl = my_trim(conteudo_linha(TextBox1, linha_pessoa))
                                cpl = ultimo_bloco(cpl)
                                If IsDate(cpl) Then
                                    .Item("emissaodoc") = cpl
                                End If
                            End If

                        End If
                    End If

                    linha_pessoa = verifica_linha_texto(TextBox1, "Sexo")
                    If linha_pessoa <> 0 Then

                        ' Sex is decided by the first three characters of the line below "Sexo".
                        ' Anything other than "Mas" or "Fem" leaves the column unset.
                        cpl = my_trim(conteudo_linha(TextBox1, linha_pessoa + 1))

                        If Mid(cpl, 1, 3) = "Mas" Then
                            .Item("sexo") = "Masculino"
                        ElseIf Mid(cpl, 1, 3) = "Fem" Then
                            .Item("sexo") = "Feminino"
                        End If

                    End If

                    ' The CNH number is cleared first, so it ends up either empty or holding the
                    ' numeric line two below "C.N.H.".
                    .Item("numerocnh") = ""
                    linha_pessoa = verifica_linha_texto(TextBox1, "C.N.H.")
                    If linha_pessoa <> 0 Then
                        cpl = my_trim(conteudo_linha(TextBox1, linha_pessoa + 2))
                        If IsNumeric(cpl) Then
                            .Item("numerocnh") = my_trim(cpl)
                        End If
                    End If


                Else
                    Dim linhan As Integer

                    linhan = verifica_linha_texto_apartirdalinha(TextBox1, "CNPJ", 10)
                    If linhan <> 0 Then
                        cpl = conteudo_linha_caracteres_validos(TextBox1, linhan + 1, "0123456789./-")
                        cpl = my_trim(cpl)
                        .Item("cnpj") = completa_cpfcnpj(cpl, "J")
                    End If

                End If


            End With

            'ENDERECO DO CLIENTE

            Dim linha_endereco As Integer
            Dim numero, cep As String
            Dim rst As DataRow

            linha_endereco = verifica_linha_texto(TextBox1, "Bairro Cidade U.F.:")
            If linha_endereco <> 0 Then

                cpl = my_trim(conteudo_linha(TextBox1, linha_endereco + 1))
                ' The CEP is the first nine characters of the line below the address label. For
                ' example, "01310-100 Centro" gives "01310-100".
                cep = Mid(cpl, 1, 9)


                numero = ""
                ' This inner Try swallows any lookup or parsing failure. A bad address then costs
                ' only the endereco row, not the whole client import.
                Try

                    ' The table is cleared first so that Rows(0) belongs to this CEP. The e-mail
                    ' step further down reads the same table again.
                    DsetCEP.cepRUA.Rows.Clear()
                    popular_tabela_cep(cep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)

                    ' An endereco row is created only when the CEP is found. The street type,
                    ' street, district, state and city (cut to 40 characters) all come from the
                    ' lookup, not from the text.
                    If DsetCEP.cepRUA.Rows.Count <> 0 Then
                        rst = DsetCEP.cepRUA.Rows(0)

                        dsImportaMemoria.endereco.Rows.Add()
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = rst.Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = rst.Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = rst.Item("NOMEBAIRRO")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(rst.Item("NOMECIDADE"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = rst.Item("CODIGOUF")

                        ' The street number follows "Nº" three lines below the label. The
                        ' complement follows "Complemento:" on the same line as the CEP.
                        cpl = my_trim(conteudo_linha(TextBox1, linha_endereco + 3))
                        cpl = conteudo_linha_apostexto(cpl, "Nº")
                        numero = my_trim(cpl)

                        cpl = my_trim(conteudo_linha(TextBox1, linha_endereco + 1))
                        cpl = conteudo_linha_apostexto(cpl, "Complemento:")
                        cpl = my_trim(cpl)

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numero
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = cpl

                    End If
                Catch ex As Exception

                End Try


            End If

            ' The phone line sits three lines below "Profissão" for physical persons, or below
            ' "Atividade da Empresa" otherwise.
            If stImporta.pessoa = "F" Then
                linha_endereco = verifica_linha_texto(TextBox1, "Profissão")
            Else
                linha_endereco = verifica_linha_texto(TextBox1, "Atividade da Empresa")
            End If

            If linha_endereco <> 0 Then
                linha_endereco = linha_endereco + 3
                ' TextBox1.Lines is indexed directly here. If the label is within three lines of
                ' the end, the index is out of range and the outer Catch makes the function return
                ' False.
                cpl = conteudo_linha_apostexto(TextBox1.Lines(linha_endereco), "Res:")
                If my_trim(cpl) <> "" Then
                    ' Each labelled phone is added only when something follows its label. The type
                    ' codes used are 1 for "Res:", 2 for "Com:", 3 for "Cel:" and 5 for "FAX:".
                    cpl = conteudo_linha_enquanto_cadeia(cpl, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 1
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpl
                End If

                cpl = conteudo_linha_apostexto(TextBox1.Lines(linha_endereco), "Com:")
                If my_trim(cpl) <> "" Then
                    cpl = conteudo_linha_enquanto_cadeia(cpl, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 2
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpl
                End If

                cpl = conteudo_linha_apostexto(TextBox1.Lines(linha_endereco), "Cel:")
                If my_trim(cpl) <> "" Then
                    cpl = conteudo_linha_enquanto_cadeia(cpl, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 3
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpl
                End If

                cpl = conteudo_linha_apostexto(TextBox1.Lines(linha_endereco), "FAX:")
                If my_trim(cpl) <> "" Then
                    cpl = conteudo_linha_enquanto_cadeia(cpl, "01234567890 ()-")
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 5
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpl
                End If

            End If


            linha_endereco = verifica_linha_texto(TextBox1, "Bairro Cidade U.F.:")
            If linha_endereco <> 0 Then
                ' The e-mail is whatever follows the state code, padded with spaces, on the line
                ' two below the address label. For example, with CODIGOUF "SP", "Campinas SP
                ' nome@dominio" yields "nome@dominio". This relies on cepRUA still holding the
                ' earlier lookup result; with no row, no e-mail is added.
                cpl = my_trim(conteudo_linha(TextBox1, linha_endereco + 2))
                If Len(cpl) > 5 Then

                    If DsetCEP.cepRUA.Rows.Count <> 0 Then
                        If Not IsDBNull(DsetCEP.cepRUA.Rows(0).Item("CODIGOUF")) Then
                            If my_trim(DsetCEP.cepRUA.Rows(0).Item("CODIGOUF")) <> "" Then
                                cpl = my_trim(conteudo_linha_apostexto(cpl, " " & my_trim(DsetCEP.cepRUA.Rows(0).Item("CODIGOUF")) & " "))
                                If cpl <> "" Then
                                    dsImportaMemoria.internet.Rows.Add()
                                    dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = cpl
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' Reached only when nothing above threw. Callers can then rely on stImporta.confirma
            ' as well as the return value.
            stImporta.confirma = True

            carregar_cliente_05355 = True

        Catch ex As Exception
            ' Rows already added to the dataset before the failure remain there.
            carregar_cliente_05355 = False
        End Try

    End Function
    ''' <summary>
    ''' Reads the endorsement layout. Here labels and values mostly share a line, such as "Pessoa:
    ''' Física CPF:" followed by the number. Physical persons also get marital status read from the
    ''' text, and the address anchor falls back across three labels.
    ''' </summary>
    Public Function carregar_cliente_05355_endosso() As Boolean
        Dim cpl, cpl2, cep As String
        Dim linhan As Integer

        Try

            dsImportaMemoria.cliente.Rows.Add()

            With dsImportaMemoria.cliente.Rows(0)


                .Item("ecivil") = -1
                .Item("pessoa") = stImporta.pessoa
                .Item("nome") = stImporta.nomecliente


                If stImporta.pessoa = "F" Then


                    '------------------------------------------------------------------------
                    'CPF
                    linhan = verifica_linha_texto(TextBox1, "Pessoa: Física CPF:")
                    If linhan <> 0 Then
                        cpl = my_trim(conteudo_linha(TextBox1, linhan))
                        cpl = my_trim(conteudo_linha_apostexto(cpl, "Pessoa: Física CPF:"))
                        cpl = my_trim(conteudo_linha_enquanto_cadeia(cpl, "0123456789.-"))
                        ' The CPF is rebuilt by slicing fixed positions, so cpl must hold bare
                        ' digits at this point. Separators already in the text would shift every
                        ' slice.
                        cpl = Mid(cpl, 1, 3) & "." & Mid(cpl, 4, 3) & "." & Mid(cpl, 7, 3) & Mid(cpl, 10, 3)
                        .Item("cpf") = cpl
                    End If

                    'nascimento:
                    linhan = verifica_linha_texto(TextBox1, "Nascimento:")
                    If linhan <> 0 Then
                        cpl = conteudo_linha(TextBox1, linhan)
                        cpl = conteudo_linha_apostexto(cpl, "Nascimento:")
                        cpl = conteudo_linha_enquanto_cadeia(cpl, "0123456789/")
                        If IsDate(cpl) Then
                            .Item("nascimento") = CDate(cpl)
                        End If
                    End If

                    'DADOS PROPONENTE
                    linhan = verifica_linha_texto(TextBox1, "End. Cobrança:")
                    If linhan <> 0 Then
                        cpl = my_trim(conteudo_linha(TextBox1, linhan))
                        cpl = my_trim(conteudo_linha_apostexto(cpl, "Cobrança:"))
                        If Mid(cpl, 1, 7) <> "Cliente" Then
                            cpl2 = my_trim(bloco_da_linha(cpl, 2))
                            ' Unlike the proposal layout, an unrecognised document label maps to 3
                            ' here, not to 1.
                            Select Case cpl2
                                Case "RG:"
                                    .Item("tipodoc") = 1
                                Case "RNE:"
                                    .Item("tipodoc") = 2
                                Case Else
                                    .Item("tipodoc") = 3
                            End Select


                            ' The number is the text between the type label and "Emissor:". The
                            ' issuing body is the text between "Emissor:" and "Emissão:", cut to
                            ' 10 characters and then cut before any "-", so "SSP-SP" becomes
                            ' "SSP".
                            cpl = my_trim(conteudo_linha_apostexto(cpl, cpl2))
                            cpl = my_trim(conteudo_linha_antestexto(cpl, "Emissor:", True))
                            If Len(cpl) <= 15 Then
                                .Item("numerodoc") = cpl
                            End If
                            ' The full line is read again because cpl was narrowed to the document
                            ' number above.
                            cpl = my_trim(conteudo_linha(TextBox1, linhan))
                            cpl2 = my_trim(conteudo_linha_entretexto(cpl, "Emissor:", "Emissão:"))
                            cpl2 = Mid(cpl2, 1, 10)
                            If InStr(cpl2, "-") <> 0 Then
                                cpl2 = my_trim(conteudo_linha_antestexto(cpl2, "-", True))
                            End If
                            .Item("orgaodoc") = cpl2

                            cpl2 = my_trim(conteudo_linha_apostexto(cpl, "Emissão:"))

                            If IsDate(cpl2) Then
                                .Item("emissaodoc") = cpl2
                            End If
                        Else
                            ' In this case the type label is the first block of the line above
                            ' "End. Cliente:". "R.N.E.:" is accepted along with "RNE:". The issue
                            ' date is the first block after "Emissão:", and the issuing body is
                            ' not cut at "-".
                            linhan = verifica_linha_texto(TextBox1, "End. Cliente:")

                            If linhan <> 0 Then
                                cpl = my_trim(conteudo_linha(TextBox1, linhan - 1))
                                cpl2 = my_trim(bloco_da_linha(cpl, 1))
                                Select Case cpl2
                                    Case "R.G.:"
                                        .Item("tipodoc") = 1
                                    Case "R.N.E.:", "RNE:"
                                        .Item("tipodoc") = 2
                                    Case Else
                                        .Item("tipodoc") = 3
                                End Select

                                cpl = my_trim(conteudo_linha_apostexto(cpl, cpl2))
                                cpl = my_trim(conteudo_linha_antestexto(cpl, "Emissor:", True))
                                If Len(cpl) <= 15 Then
                                    .Item("numerodoc") = cpl
                                End If
                                cpl = my_trim(conteudo_linha(TextBox1, linhan - 1))
                                cpl2 = my_trim(conteudo_linha_entretexto(cpl, "Emissor:", "Emissão:"))
                                cpl2 = Mid(cpl2, 1, 10)
                                .Item("orgaodoc") = cpl2

                                cpl2 = my_trim(conteudo_linha_apostexto(cpl, "Emissão:"))
                                cpl2 = bloco_da_linha(cpl2, 1)
                                If IsDate(cpl2) Then
                                    .Item("emissaodoc") = cpl2
                                End If

                            End If
                        End If

                    End If


                    ' Sex starts empty, so it stays empty when no marker is found.
                    .Item("sexo") = ""

                    ' Sex and marital status are searched around the "0-Próprio" line. "Masc" is
                    ' checked on the four lines above it, then "Fem", then " M " and " F " on the
                    ' line itself. Each match overwrites the previous one, so an " F " on the
                    ' anchor line wins over a "Masc" found above.
                    linhan = verifica_linha_texto(TextBox1, "0-Próprio")
                    If linhan <> 0 Then
                        If verificar_texto_existe(TextBox1, "Masc", linhan - 2) = True Then .Item("sexo") = "Masculino"
                        If verificar_texto_existe(TextBox1, "Masc", linhan - 1) = True Then .Item("sexo") = "Masculino"
                        If verificar_texto_existe(TextBox1, "Masc", linhan - 3) = True Then .Item("sexo") = "Masculino"
                        If verificar_texto_existe(TextBox1, "Masc", linhan - 4) = True Then .Item("sexo") = "Masculino"

                        If verificar_texto_existe(TextBox1, "Fem", linhan - 2) = True Then .Item("sexo") = "Feminino"
                        If verificar_texto_existe(TextBox1, "Fem", linhan - 1) = True Then .Item("sexo") = "Feminino"
                        If verificar_texto_existe(TextBox1, "Fem", linhan - 3) = True Then .Item("sexo") = "Feminino"
                        If verificar_texto_existe(TextBox1, "Fem", linhan - 4) = True Then .Item("sexo") = "Feminino"

                        If verificar_texto_existe(TextBox1, " M ", linhan) = True Then .Item("sexo") = "Masculino"
                        If verificar_texto_existe(TextBox1, " F ", linhan) = True Then .Item("sexo") = "Feminino"

                        ' Marital codes are 2 Casado, 1 Solteiro, 3 Separado and 5 Viúvo. Only the
                        ' anchor line is checked, and the last match wins.
                        If verificar_texto_existe(TextBox1, "Casado", linhan) = True Then .Item("ecivil") = 2
                        If verificar_texto_existe(TextBox1, "Solteiro", linhan) = True Then .Item("ecivil") = 1
                        If verificar_texto_existe(TextBox1, "Separado", linhan) = True Then .Item("ecivil") = 3
                        If verificar_texto_existe(TextBox1, "Viúvo", linhan) = True Then .Item("ecivil") = 5


                    End If

                    ' This layout never reads a CNH, so the column is always blank for physical
                    ' persons.
                    .Item("numerocnh") = ""

                Else

                    '-----------------------------

                    linhan = verifica_linha_texto(TextBox1, "Pessoa: Jurídica CGC:")

                    If linhan <> 0 Then
                        cpl = my_trim(conteudo_linha(TextBox1, linhan))
                        cpl = my_trim(conteudo_linha_apostexto(cpl, "Pessoa: Jurídica CGC:"))
                        ' The CNPJ keeps digits, dots, dashes and slashes before being reformatted
                        ' by fixed slices.
                        cpl = my_trim(conteudo_linha_enquanto_cadeia(cpl, "0123456789.-/"))
                        cpl = Mid(cpl, 2, 2) & "." & Mid(cpl, 4, 3) & "." & Mid(cpl, 7, 3) & "/" & Mid(cpl, 11, 7)
                        .Item("cnpj") = cpl
                    End If

                End If

            End With

            'ENDERECO DO CLIENTE
            linhan = verifica_linha_texto(TextBox1, "End. Residenc:")
            ' The address anchor is tried in order: "End. Residenc:", then "Segurado:", then "End.
            ' Cliente:". The first one found decides every offset below.
            If linhan = 0 Then
                linhan = verifica_linha_texto(TextBox1, "Segurado:")
                If linhan <> 0 Then
                End If
            End If

            If linhan = 0 Then linhan = verifica_linha_texto(TextBox1, "End. Cliente:")

            If linhan <> 0 Then


                cpl = my_trim(conteudo_linha(TextBox1, linhan + 1))

                ' The CEP may be on the first or the second line below the anchor. The second line
                ' is used only when the first has no "CEP:".
                If Not verificar_texto_existe_string(cpl, "CEP:") Then
                    cpl = my_trim(conteudo_linha(TextBox1, linhan + 2))
                End If


                cpl = my_trim(conteudo_linha_apostexto(cpl, "CEP:"))
                cpl = my_trim(conteudo_linha_enquanto_cadeia(cpl, "0123456789-"))
                ' The CEP is normalised to eight digits and then given its dash. Both "01310-100"
                ' and "01310100" end up as "01310-100".
                If Mid(cpl, 6, 1) = "-" Then cpl = Mid(cpl, 1, 5) & Mid(cpl, 7, 3)

                cep = Mid(cpl, 1, 5) & "-" & Mid(cpl, 6, 3)


                cpl2 = ""
                Try

                    DsetCEP.cepRUA.Rows.Clear()
                    popular_tabela_cep(cep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)

                    If DsetCEP.cepRUA.Rows.Count <> 0 Then
                        Dim rst As DataRow

                        rst = DsetCEP.cepRUA.Rows(0)

                        dsImportaMemoria.endereco.Rows.Add()
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = rst.Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = rst.Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = rst.Item("NOMEBAIRRO")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(rst.Item("NOMECIDADE"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = rst.Item("CODIGOUF")

                        ' The number and complement are read from the anchor line itself. The
                        ' number sits between "Nr.:" (or "Nº:") and "Compl:", and the complement
                        ' between "Compl:" and "Bairro:".
                        cpl = my_trim(conteudo_linha(TextBox1, linhan))
                        If verificar_texto_existe_string(cpl, "Nr.:") Then
                            cpl2 = my_trim(conteudo_linha_entretexto(cpl, "Nr.:", "Compl:"))
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = cpl2
                        Else
                            cpl2 = my_trim(conteudo_linha_entretexto(cpl, "Nº:", "Compl:"))
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = cpl2
                        End If


                        cpl2 = my_trim(conteudo_linha_entretexto(cpl, "Compl:", "Bairro:"))
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = cpl2

                    End If
                Catch ex As Exception

                End Try


            End If

            If linhan <> 0 Then
                ' The phone is always read from the line just below the anchor, even when the CEP
                ' was found two lines down. Physical persons get type 1 and others get type 2.
                cpl = my_trim(conteudo_linha(TextBox1, linhan + 1))
                cpl = my_trim(conteudo_linha_apostexto(cpl, "Tel:"))
                cpl = my_trim(conteudo_linha_enquanto_cadeia(cpl, "0123456789-"))
                If my_trim(cpl) <> "" Then
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = cpl
                End If
            End If


            ' Set only when every step above finished without an exception.
            stImporta.confirma = True

            carregar_cliente_05355_endosso = True

        Catch ex As Exception
            carregar_cliente_05355_endosso = False
        End Try

    End Function

End Class
