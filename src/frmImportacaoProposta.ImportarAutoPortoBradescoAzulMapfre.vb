' Reads the pasted text of an auto-insurance proposal from TextBox1 and fills the shared stImporta
' record with line of business, insurer code and name, client name, person type (F or J) and a
' vehicle description. There are several importers, each for one insurer and print layout
' (desktop, web or endorsement). Each finds a label line with verifica_linha_texto, treats a
' result of 0 as label absent, and reads values at fixed line offsets from it, falling back
' through older layouts. preencher_lbl then shows four stImporta fields on the form, so it
' reflects whatever importer ran last.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies ramo, seguradora, nomecliente and descricaoseguro from stImporta into the four labels
    ''' and returns True, or False after erro_comum if an assignment throws. Fields the last
    ''' importer did not set show whatever stImporta already held.
    ''' </summary>
    Function preencher_lbl() As Boolean
        Try
            lblRamo.Text = stImporta.ramo
            lblSeguradora.Text = stImporta.seguradora
            lblSegurado.Text = stImporta.nomecliente
            lblDescricao.Text = stImporta.descricaoseguro
            Return True
        Catch ex As Exception
            erro_comum()
            preencher_lbl = False
        End Try
    End Function

#Region "AUTO-PORTO"
    ''' <summary>
    ''' Desktop-print layout: the client name comes from the line after the "Nome" label and the
    ''' description from around "Código FIPE Veículo". Every exception, including an index past the
    ''' last line, goes to erro_comum, and the function still returns True, so its result never
    ''' signals failure.
    ''' </summary>
    Function importar_auto_porto()
        Dim linha As Integer
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05886"
            stImporta.versao = "WINDOWS"
            stImporta.seguradora = "PORTO SEGURO"
            ' FORMATO ANTIGO
            linha = verifica_linha_texto(TextBox1, "Nome")
            ' The person-type word ends the name line and the name is the text before it, so a
            ' line like "JOAO SILVA Física" gives F and the name JOAO SILVA. When neither word
            ' appears, the whole line is the name and F is assumed.
            If verificar_texto_existe(TextBox1, "Física", linha + 1) Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(linha + 1), "Física", True))
            Else
                If verificar_texto_existe(TextBox1, "Jurídica", linha + 1) Then
                    stImporta.pessoa = "J"
                    stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(linha + 1), "Jurídica", True))
                Else
                    stImporta.pessoa = "F"
                    stImporta.nomecliente = UCase(conteudo_linha(TextBox1, linha + 1))
                End If
            End If

            ' a descricao
            linha = verifica_linha_texto(TextBox1, "Código FIPE Veículo")
            If IsNumeric(conteudo_linha(TextBox1, linha + 1)) Then
                stImporta.descricaoseguro = UCase(conteudo_linha_alfa(TextBox1.Lines(linha + 2)))
            Else
                stImporta.descricaoseguro = UCase(conteudo_linha_alfa(TextBox1.Lines(linha + 1)))
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Web layout: the name is two lines below PROPONENTE, and the person-type word may sit on that
    ''' line or on the one after it.
    ''' </summary>
    Function importar_auto_porto_web()
        Dim linha As Integer
        Dim frase As String
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05886"
            stImporta.versao = "WEB"
            stImporta.seguradora = "PORTO SEGURO"
            linha = verifica_linha_texto(TextBox1, "PROPONENTE")
            ' Checks run in this order: the word on the name line (name is the text before it),
            ' then the word on the following line (name is the whole line), else F. So a Física on
            ' linha + 2 wins over a Jurídica on linha + 3.
            If verificar_texto_existe(TextBox1, "Física", linha + 2) Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(linha + 2), "Física", True))
            ElseIf verificar_texto_existe(TextBox1, "Jurídica", linha + 2) Then
                stImporta.pessoa = "J"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(linha + 2), "Jurídica", True))
            ElseIf verificar_texto_existe(TextBox1, "Física", linha + 3) Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha(TextBox1, linha + 2))
            ElseIf verificar_texto_existe(TextBox1, "Jurídica", linha + 3) Then
                stImporta.pessoa = "J"
                stImporta.nomecliente = UCase(conteudo_linha(TextBox1, linha + 2))
            Else
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha(TextBox1, linha + 2))
            End If
            ' The description is on the line after the internal-use stamp header, with
            ' tirar_ultimo_bloco applied twice to drop two trailing blocks. When the header is
            ' missing, descricaoseguro keeps its previous value.
            linha = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora")
            If linha <> 0 Then
                frase = conteudo_linha_alfa(TextBox1.Lines(linha + 1))
                frase = tirar_ultimo_bloco(frase)
                frase = tirar_ultimo_bloco(frase)
                stImporta.descricaoseguro = UCase(frase)
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
#End Region

#Region "BRADESCO"
    ''' <summary>
    ''' Desktop layout for this insurer; versao is never assigned here, so it keeps the value left
    ''' by any earlier import.
    ''' </summary>
    Function importar_auto_bradesco()
        Dim linha As Integer
        Dim frase As String
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05312"
            stImporta.seguradora = "BRADESCO AUTO/RE"

            linha = verifica_linha_texto(TextBox1, "Nome:")
            ' Some prints split the label as "Nom e:". The second search covers that, and the name
            ' is the text between that label and "CPF" on the same line.
            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "Nom e:")
                stImporta.nomecliente = UCase(conteudo_linha_entretexto(TextBox1.Lines(linha), "Nom e:", "CPF"))
            Else
                stImporta.nomecliente = UCase(conteudo_linha_entretexto(TextBox1.Lines(linha), "Nome:", "CPF"))
            End If

            ' Person type is first looked for on the name line itself, then on the "Tipo Pessoa:"
            ' line, with F as the default when neither word appears.
            If verificar_texto_existe(TextBox1, "Física", linha) Then
                stImporta.pessoa = "F"
            ElseIf verificar_texto_existe(TextBox1, "Jurídica", linha) Then
                stImporta.pessoa = "J"
            Else
                linha = verifica_linha_texto(TextBox1, "Tipo Pessoa:")
                If verificar_texto_existe(TextBox1, "Física", linha) Then
                    stImporta.pessoa = "F"
                ElseIf verificar_texto_existe(TextBox1, "Jurídica", linha) Then
                    stImporta.pessoa = "J"
                Else
                    stImporta.pessoa = "F"
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Tipo Veículo:")
            If linha <> 0 Then
                stImporta.descricaoseguro = UCase(conteudo_linha_entretexto(TextBox1.Lines(linha), "Tipo Veículo:", "Ano Fab"))
                frase = my_trim(conteudo_linha(TextBox1, linha + 1))
                ' When the line after "Tipo Veículo:" starts with "Marca:", the brand between
                ' "Marca:" and "Chassi:" is put in front of the type. For example, type XYZ and
                ' brand ABC give "ABC XYZ".
                If Mid(frase, 1, 6) = "Marca:" Then
                    frase = my_trim(conteudo_linha_entretexto(frase, "Marca:", "Chassi:"))
                    stImporta.descricaoseguro = UCase(frase + " " + stImporta.descricaoseguro)
                End If
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Web layout with two variants. The newer one is recognised by a "Natureza Doc.:" line;
    ''' otherwise the older, "Nome:"-based layout is assumed.
    ''' </summary>
    Function importar_auto_bradesco_web()
        Dim linha As Integer
        Dim frase As String
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05312"
            stImporta.seguradora = "BRADESCO AUTO/RE"

            linha = verifica_linha_texto(TextBox1, "Natureza Doc.:")
            If linha <> 0 Then ' existe o campo de natureza de documento - formato novo
                ' The name line is three lines above "Natureza Doc.:" and the CPF/CNPJ line one
                ' above, so any shift in the print layout moves these fixed offsets onto the wrong
                ' lines.
                frase = conteudo_linha(TextBox1, linha - 3)
                frase = my_trim(conteudo_linha_apostexto(frase, "Nome:"))
                stImporta.nomecliente = UCase(frase)

                frase = conteudo_linha(TextBox1, linha - 1)
                If verificar_texto_existe_string(frase, "CPF/CNPJ:") Then
                    frase = conteudo_linha_apostexto(frase, "CPF/CNPJ:")
                    frase = Trim(frase)
                    ' Length decides person type: a formatted CPF such as 123.456.789-09 has 14
                    ' characters and gives F. Any other length, including an 18-character
                    ' formatted CNPJ or an empty value, is stored as J.
                    If Len(frase) = 14 Then
                        stImporta.pessoa = "F"
                        stImporta.cpfcnpj = frase
                    Else
                        stImporta.pessoa = "J"
                        stImporta.cpfcnpj = frase
                    End If
                End If
            Else ' formato antigo
                linha = verifica_linha_texto(TextBox1, "Nome:")
                If linha <> 0 Then
                    ' The first "Nome:" match is passed over, and the search restarts on the next
                    ' line so that the second "Nome:" line supplies the client name.
                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Nome:", linha + 1)
                    If linha <> 0 Then
                        frase = conteudo_linha(TextBox1, linha)
                        ' The CPF/CNPJ label may share the name line; in that case only the text
                        ' between the two labels is the name.
                        If verificar_texto_existe_string(frase, "CPF/CNPJ:") Then
                            frase = conteudo_linha_entretexto(TextBox1.Lines(linha), "Nome:", "CPF/CNPJ:")
                        Else
                            frase = conteudo_linha_apostexto(frase, "Nome:")
                        End If
                    End If
                    stImporta.nomecliente = UCase(frase)

                    ' The search starts at the name line itself, so a CPF/CNPJ on that same line
                    ' is found. The same 14-character rule then picks F or J.
                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "CPF/CNPJ:", linha)
                    If linha <> 0 Then
                        frase = conteudo_linha(TextBox1, linha)
                        frase = conteudo_linha_apostexto(frase, "CPF/CNPJ:")
                        frase = Trim(frase)
                        If Len(frase) = 14 Then
                            stImporta.pessoa = "F"
                            stImporta.cpfcnpj = frase
                        Else
                            stImporta.pessoa = "J"
                            stImporta.cpfcnpj = frase
                        End If
                    End If
                End If
            End If

            ' The model is two lines above "Nº Eixos:" and the vehicle type is on the line after
            ' "Tipo Veículo:". The type is upper-cased on its own and prefixed, because the model
            ' was already upper-cased.
            linha = verifica_linha_texto(TextBox1, "Nº Eixos:")
            If linha <> 0 Then
                frase = conteudo_linha(TextBox1, linha - 2)
                stImporta.descricaoseguro = UCase(frase)
                linha = verifica_linha_texto(TextBox1, "Tipo Veículo:")
                If linha <> 0 Then
                    frase = conteudo_linha(TextBox1, linha + 1)
                    frase = UCase(my_trim(frase))
                    stImporta.descricaoseguro = frase + " " + stImporta.descricaoseguro
                End If
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Endorsement print: the client name follows the "CHAVE SEGURADO" header and the vehicle text
    ''' follows "VEÍCULO:".
    ''' </summary>
    Function importar_auto_bradesco_endosso()
        Dim linha As Integer
        Dim frase, palavra As String
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05312"
            stImporta.seguradora = "BRADESCO AUTO/RE"
            linha = verifica_linha_texto(TextBox1, "CHAVE SEGURADO")
            If linha <> 0 Then
                ' The fourth block of the line after the header is located and the text after it
                ' is taken. That text is passed through conteudo_linha_enquanto_cadeia with
                ' capital letters and space as the allowed set, then trimmed.
                frase = bloco_da_linha(TextBox1.Lines(linha + 1), 4)
                frase = my_trim(frase)
                frase = conteudo_linha_apostexto(TextBox1.Lines(linha + 1), frase)
                frase = conteudo_linha_enquanto_cadeia(frase, "ABCDEFGHIJKLMNOPQRSTUVXZWY ")
                frase = my_trim(frase)
                stImporta.nomecliente = UCase(frase)
            End If
            ' No person-type field is read from this print, so every endorsement import is stored
            ' as F.
            stImporta.pessoa = "F"

            linha = verifica_linha_texto(TextBox1, "VEÍCULO:")
            If linha <> 0 Then
                frase = my_trim(conteudo_linha(TextBox1, linha + 1))
                ' Two layouts are told apart by whether the line after "VEÍCULO:" starts with
                ' "INSPETORIA". If it does, the whole description is on the label line; otherwise
                ' it may run over the following lines.
                If Mid(frase, 1, 10) = "INSPETORIA" Then ' FORMATO JA APROVEITANDO O KIT - ANO 2011
                    frase = my_trim(conteudo_linha(TextBox1, linha))
                    frase = my_trim(conteudo_linha_apostexto(frase, "VEÍCULO:"))
                    ' A leading run of digits after the label is removed, and so is a "-" that
                    ' follows it, leaving only the vehicle text.
                    palavra = conteudo_linha_enquanto_cadeia(frase, "0123456789")
                    frase = my_trim(conteudo_linha_apostexto(frase, palavra))
                    If Mid(frase, 1, 1) = "-" Then
                        frase = my_trim(conteudo_linha_apostexto(frase, "-"))
                        If Len(frase) >= 20 Then
                            ' This strips a trailing "CL. ZERO KM: 00" marker: Mid from Len - 14
                            ' takes the last 15 characters, and keeping Len - 16 also drops the
                            ' character before them. For example, "AB 1.0 CL. ZERO KM: 00" (22
                            ' characters) becomes "AB 1.0".
                            If Mid(frase, Len(frase) - 14, 15) = "CL. ZERO KM: 00" Then
                                frase = my_trim(Mid(frase, 1, Len(frase) - 16))
                            End If
                        End If
                        stImporta.descricaoseguro = UCase(frase)
                    End If
                Else ' formato antigo
                    frase = my_trim(conteudo_linha(TextBox1, linha))
                    frase = my_trim(conteudo_linha_apostexto(frase, "VEÍCULO:"))
                    palavra = conteudo_linha_enquanto_cadeia(frase, "0123456789")
                    frase = my_trim(conteudo_linha_apostexto(frase, palavra))
                    If Mid(frase, 1, 1) = "-" Then
                        frase = my_trim(conteudo_linha_apostexto(frase, "-"))
                    End If
                    palavra = my_trim(conteudo_linha(TextBox1, linha + 1))
                    frase = frase + " " + palavra
                    palavra = my_trim(conteudo_linha(TextBox1, linha + 2))
                    ' Line linha + 1 is always appended. Lines linha + 2 to linha + 4 are appended
                    ' one by one until a line starting with "INSPETORIA" stops the chain.
                    If Mid(palavra, 1, 10) <> "INSPETORIA" Then
                        frase = frase + " " + palavra
                        palavra = my_trim(conteudo_linha(TextBox1, linha + 3))
                        If Mid(palavra, 1, 10) <> "INSPETORIA" Then
                            frase = frase + " " + palavra
                            palavra = my_trim(conteudo_linha(TextBox1, linha + 4))
                            If Mid(palavra, 1, 10) <> "INSPETORIA" Then
                                frase = frase + " " + palavra
                            End If
                        End If
                    End If
                    ' Same trailing-marker removal as in the other layout, applied here after the
                    ' continuation lines are joined, so the marker can come from the last appended
                    ' line.
                    If Len(frase) >= 20 Then
                        If Mid(frase, Len(frase) - 14, 15) = "CL. ZERO KM: 00" Then
                            frase = my_trim(Mid(frase, 1, Len(frase) - 16))
                        End If
                    End If
                    stImporta.descricaoseguro = UCase(frase)
                End If
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

#End Region

#Region "AZUL" ' CONGENERE DA PORTO
    ''' <summary>
    ''' Reads the same desktop layout as the first importer, with this insurer's fixed values.
    ''' Unlike that importer, the name is stored without UCase.
    ''' </summary>
    Function importar_auto_azul_kitporto()
        Dim linha As Integer
        Dim frase As String
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05355"
            stImporta.versao = "WINDOWS"
            stImporta.seguradora = "AZUL SEGUROS"
            linha = verifica_linha_texto(TextBox1, "PROPONENTE")
            If linha <> 0 Then
                frase = my_trim(conteudo_linha(TextBox1, linha + 1))
                ' A name is read only when the line after PROPONENTE is exactly "Nome"; otherwise
                ' nomecliente and pessoa keep their previous values.
                If frase = "Nome" Then
                    If verificar_texto_existe(TextBox1, "Jurídica", linha + 2) Then
                        stImporta.pessoa = "J"
                        frase = my_trim(conteudo_linha(TextBox1, linha + 2))
                        frase = my_trim(conteudo_linha_antestexto(frase, "Jurídica", True))
                        stImporta.nomecliente = frase
                    Else
                        frase = my_trim(conteudo_linha(TextBox1, linha + 2))
                        stImporta.nomecliente = frase
                        ' When the name line lacks "Jurídica", the type is read from the line just
                        ' above the first "Pessoa" line. If there is no such line, pessoa is left
                        ' unchanged.
                        linha = verifica_linha_texto(TextBox1, "Pessoa")
                        If linha <> 0 Then
                            frase = my_trim(conteudo_linha(TextBox1, linha - 1))
                            If verificar_texto_existe_string(frase, "Jurídica") Then
                                stImporta.pessoa = "J"

                            Else
                                stImporta.pessoa = "F"
                            End If
                        End If
                    End If
                End If
            End If

            ' a descricao
            linha = verifica_linha_texto(TextBox1, "Código FIPE Veículo")
            ' Same FIPE rule as the first importer: a numeric line right after the label is
            ' skipped.
            If IsNumeric(conteudo_linha(TextBox1, linha + 1)) Then
                stImporta.descricaoseguro = UCase(conteudo_linha_alfa(TextBox1.Lines(linha + 2)))
            Else
                stImporta.descricaoseguro = UCase(conteudo_linha_alfa(TextBox1.Lines(linha + 1)))
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
    Function importar_auto_azul_kitazul()
        Dim linha As Integer
        Dim palavra, frase As String
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05355"
            stImporta.versao = "WINDOWS"
            stImporta.seguradora = "AZUL SEGUROS"
            ' ver se eh endosso
            linha = verifica_linha_texto(TextBox1, "Endosso")
            ' tipoproposta is E when the "Endosso" search finds a line, and R otherwise.
            If linha <> 0 Then
                stImporta.tipoproposta = "E"
            Else
                stImporta.tipoproposta = "R"
            End If
            ' The three header labels are tried in this order and the first one found sets linha.
            ' If none is found, no name or person type is read.
            linha = verifica_linha_texto(TextBox1, "Dados do Segurado / Proponente:")
            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "Dados do Cliente:")
            End If
            If linha = 0 Then
                linha = verifica_linha_texto(TextBox1, "Cliente:")
            End If
            If linha <> 0 Then
                frase = my_trim(conteudo_linha(TextBox1, linha + 1))
                ' The "Pessoa:" line is either right after the header or one line further. Only
                ' its first letter counts: J gives J, anything else gives F.
                If Mid(frase, 1, 6) = "Pessoa" Then ' se a pessoa for de tipo F-fisica ou J-juridica
                    frase = my_trim(conteudo_linha_apostexto(frase, "Pessoa:"))
                    If Mid(frase, 1, 1) = "J" Then
                        stImporta.pessoa = "J"
                        frase = my_trim(conteudo_linha(TextBox1, linha))
                        frase = my_trim(conteudo_linha_apostexto(frase, ":"))
                        ' For J, the name is the text after the first ":" of the header line, cut
                        ' before "Atualiza" or "Nascimento:" when either trails it.
                        If verificar_texto_existe_string(frase, "Atualiza") Then
                            frase = conteudo_linha_antestexto(frase, "Atualiza", False)
                        End If
                        If verificar_texto_existe_string(frase, "Nascimento:") Then
                            frase = conteudo_linha_antestexto(frase, "Nascimento:", False)
                        End If
                        stImporta.nomecliente = frase
                    Else
                        stImporta.pessoa = "F"
                        frase = my_trim(conteudo_linha(TextBox1, linha))
                        frase = my_trim(conteudo_linha_entretexto(frase, ":", "Nascimento:"))
                        stImporta.nomecliente = frase
                    End If
                Else
                    frase = my_trim(conteudo_linha(TextBox1, linha + 2)) ' pula uma linha para ler o tipo de pessoa - para esses casos
                    If Mid(frase, 1, 6) = "Pessoa" Then ' se a pessoa for de tipo F-fisica ou J-juridica
                        frase = my_trim(conteudo_linha_apostexto(frase, "Pessoa:"))
                        If Mid(frase, 1, 1) = "J" Then
                            stImporta.pessoa = "J"
                            frase = my_trim(conteudo_linha(TextBox1, linha))
                            frase = my_trim(conteudo_linha_apostexto(frase, "Proponente:"))
                            stImporta.nomecliente = frase
                        Else
                            stImporta.pessoa = "F"
                            frase = my_trim(conteudo_linha(TextBox1, linha))
                            frase = my_trim(conteudo_linha_entretexto(frase, "Proponente:", "Nascimento:"))
                            ' If nothing lies between "Proponente:" and "Nascimento:", the name is
                            ' taken from the next line instead, cut before its own "Nascimento:".
                            If frase = "" Then
                                frase = my_trim(conteudo_linha(TextBox1, linha + 1))
                                If verificar_texto_existe_string(frase, "Nascimento:") Then
                                    frase = my_trim(conteudo_linha_antestexto(frase, "Nascimento:", False))
                                End If
                            End If
                            stImporta.nomecliente = frase
                        End If
                    Else
                        ' With no "Pessoa" line in either position, F is assumed and the name is
                        ' whatever follows "Proponente:", cut before "Nascimento:" if present.
                        stImporta.pessoa = "F"
                        frase = my_trim(conteudo_linha(TextBox1, linha))
                        frase = my_trim(conteudo_linha_apostexto(frase, "Proponente:"))
                        If verificar_texto_existe_string(frase, "Nascimento:") Then
                            frase = my_trim(conteudo_linha_antestexto(frase, "Nascimento:", False))
                        End If
                        stImporta.nomecliente = frase
                    End If
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Fabricante:")
            If linha <> 0 Then
                frase = my_trim(conteudo_linha(TextBox1, linha))
                ' Model and maker may share a line, with "Modelo:" before "Fabricante:", or the
                ' model may sit on the line above. Either way the result is maker then model, so
                ' maker ABC and model XYZ give "ABC XYZ".
                If verificar_texto_existe_string(frase, "Modelo:") Then
                    palavra = my_trim(conteudo_linha_entretexto(frase, "Modelo:", "Fabricante:"))
                    frase = my_trim(conteudo_linha_apostexto(frase, "Fabricante:"))
                    frase = frase + " " + palavra
                Else
                    palavra = my_trim(conteudo_linha_apostexto(frase, "Fabricante:"))
                    frase = my_trim(conteudo_linha(TextBox1, linha - 1))
                    frase = my_trim(conteudo_linha_apostexto(frase, "Modelo:"))
                    frase = palavra + " " + frase

                End If
                stImporta.descricaoseguro = UCase(frase)
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Follows the earlier web importer, except that the type words here are unaccented ("Fisica",
    ''' "Juridica") and the stamp header must include "da impressão".
    ''' </summary>
    Function importar_auto_azul_web()
        Dim linha As Integer
        Dim frase As String
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05355"
            stImporta.versao = "WEB"
            stImporta.seguradora = "AZUL SEGUROS"

            linha = verifica_linha_texto(TextBox1, "PROPONENTE")
            If verificar_texto_existe(TextBox1, "Fisica", linha + 2) Then
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(linha + 2), "Fisica", True))
            ElseIf verificar_texto_existe(TextBox1, "Juridica", linha + 2) Then
                stImporta.pessoa = "J"
                stImporta.nomecliente = UCase(conteudo_linha_antestexto(TextBox1.Lines(linha + 2), "Juridica", True))
            ElseIf verificar_texto_existe(TextBox1, "Fisica", linha + 1) Then
                frase = my_trim(conteudo_linha(TextBox1, linha + 1))
                frase = my_trim(conteudo_linha_entretexto(frase, "Correspondência para", "Fisica"))
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(frase)
            Else
                ' With no type word on either line, F is assumed and the whole line two below
                ' PROPONENTE is taken as the name.
                stImporta.pessoa = "F"
                stImporta.nomecliente = UCase(conteudo_linha(TextBox1, linha + 2))
            End If
            linha = verifica_linha_texto(TextBox1, "Uso Interno da Seguradora Data/Hora da impressão")
            If linha <> 0 Then
                frase = conteudo_linha_alfa(TextBox1.Lines(linha + 1))
                frase = tirar_ultimo_bloco(frase)
                frase = tirar_ultimo_bloco(frase)
                stImporta.descricaoseguro = UCase(frase)
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
#End Region


#Region "MAPFRE"
    ''' <summary>
    ''' Every field after the fixed ones depends on the "Nome do Segurado:" line; without it nothing
    ''' else is read. versao is never set here.
    ''' </summary>
    Function importar_auto_mapfre()
        Dim linha As Integer
        Dim frase, palavra As String
        Try
            stImporta.ramo = "AUTOMÓVEL"
            stImporta.susepseguradora = "05665"
            stImporta.seguradora = "MAPFRE"
            linha = verifica_linha_texto(TextBox1, "Nome do Segurado:")
            If linha <> 0 Then
                frase = my_trim(conteudo_linha(TextBox1, linha))
                ' The older layout keeps "Tipo Pessoa:" on the name line, and the name is between
                ' the two labels. Any such line without "Física" becomes J.
                If verificar_texto_existe_string(frase, "Tipo Pessoa:") Then
                    stImporta.nomecliente = my_trim(UCase(conteudo_linha_entretexto(frase, "Nome do Segurado:", "Tipo Pessoa:")))
                    If verificar_texto_existe(TextBox1, "Física", linha) Then
                        stImporta.pessoa = "F"
                    Else
                        stImporta.pessoa = "J"
                    End If
                Else
                    ' caso seja o formato novo
                    frase = my_trim(conteudo_linha_apostexto(frase, "Segurado:"))
                    stImporta.nomecliente = UCase(frase)

                    ' Newer layout: the first block after "CPF/CGC:" is measured. 14 characters (a
                    ' formatted CPF) gives F, 18 characters (a formatted CNPJ such as
                    ' 12.345.678/0001-95) gives J, and any other length leaves pessoa unchanged.
                    linha = verifica_linha_texto(TextBox1, "CPF/CGC:")
                    If linha <> 0 Then
                        frase = my_trim(conteudo_linha(TextBox1, linha))
                        frase = conteudo_linha_apostexto(frase, "CPF/CGC:")
                        frase = bloco_da_linha(frase, 1)
                        If Len(frase) = 14 Then
                            stImporta.pessoa = "F"
                        ElseIf Len(frase) = 18 Then
                            stImporta.pessoa = "J"
                        End If
                    End If
                End If

                linha = verifica_linha_texto(TextBox1, "Dados do Veículo")
                If linha <> 0 Then
                    ' The vehicle line is the first "Veículo" line found from one line past the
                    ' section header. The text after its fifth block becomes the description.
                    linha = verifica_linha_texto_apartirdalinha(TextBox1, "Veículo", linha + 1)
                    If linha <> 0 Then
                        frase = my_trim(conteudo_linha(TextBox1, linha))
                        palavra = bloco_da_linha(frase, 5)
                        frase = my_trim(conteudo_linha_apostexto(frase, palavra))
                        stImporta.descricaoseguro = UCase(frase)
                    End If
                End If
            End If
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
#End Region
End Class
