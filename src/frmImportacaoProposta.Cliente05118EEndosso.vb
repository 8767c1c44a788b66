' Reads a pasted proposal text from TextBox1 and fills the in-memory import tables `cliente`,
' `endereco`, `fones` and `internet`. Each function finds a label line with verifica_linha_texto
' and reads fields at fixed line offsets below it, so the text layout decides which line holds
' which value. Street, district, city and state come from a CEP lookup into DsetCEP.cepRUA; the
' house number and complement are cut from the text. A failed CEP lookup is swallowed locally, but
' any other exception makes the function return False and leaves stImporta.confirma unchanged.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form


#Region "import_web_link"
    ''' <summary>
    ''' Handles the layout where the fields sit below "logradouro de correspondência": the person
    ''' fields for type "F", the CNPJ for other types, then the address, e-mail and phone. It
    ''' returns True and sets stImporta.confirma only when it finishes without an exception.
    ''' </summary>
    Public Function carregar_cliente_05118() As Boolean

        Try
            Dim dr As DataRow
            ' A row is appended, but the values are written to row 0, so the client written is the
            ' first row of the table; the table is expected to be empty beforehand.
            dsImportaMemoria.cliente.Rows.Add()
            dr = dsImportaMemoria.cliente.Rows(0)
            dr.Item("pessoa") = stImporta.pessoa
            dr.Item("nome") = stImporta.nomecliente

            Dim NumeroLinha As Integer
            If stImporta.pessoa = "F" Then
                NumeroLinha = verifica_linha_texto(TextBox1, "logradouro de correspondência")
                ' A zero line number is treated as "label not found", and the whole block of
                ' person fields is skipped.
                If NumeroLinha Then
                    Dim st, numero As String
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 3))
                    st = bloco_da_linha(st, 2)
                    ' Only an 11-character value is taken, formatted as CPF, e.g. "12345678901"
                    ' becomes "123.456.789-01" (chunks 1-3, 4-6, 7-9, 10-11).
                    If Len(st) = 11 Then
                        dr.Item("cpf") = Mid(st, 1, 3) & "." & Mid(st, 4, 3) & "." & Mid(st, 7, 3) & "-" & Mid(st, 10, 2)
                    End If
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 4))
                    If IsDate(st) Then dr.Item("nascimento") = CDate(st)
                    dr.Item("tipodoc") = 1
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 5))
                    ' The document line must start with "NACIONAL"; the number is the first block
                    ' of the text after the line's first block.
                    If Mid(st, 1, 8) = "NACIONAL" Then
                        numero = bloco_da_linha(st, 1)
                        numero = My_Trim(conteudo_linha_apostexto(st, numero))
                        numero = bloco_da_linha(numero, 1)
                        dr.Item("numerodoc") = numero


                        ' Takes the trailing run of digits and slashes, applied a second time to
                        ' its own output, and keeps it only when IsDate accepts it as the emission
                        ' date.
                        numero = conteudo_linha_enquanto_cadeia_inverso(st, "0123456789/")
                        numero = conteudo_linha_enquanto_cadeia_inverso(numero, "0123456789/")
                        If IsDate(numero) Then
                            dr.Item("emissaodoc") = numero
                        End If


                        ' The issuing body is whatever lies between the document number and the
                        ' emission date on the same line.
                        numero = My_Trim(conteudo_linha_entretexto(st, dr.Item("numerodoc"), dr.Item("emissaodoc")))
                        dr.Item("orgaodoc") = numero
                    End If
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 2))
                    ' Any line without "Masculino", including an empty one, yields "Feminino".
                    If verificar_texto_existe_string(st, "Masculino") Then
                        dr.Item("sexo") = "Masculino"
                    Else
                        dr.Item("sexo") = "Feminino"
                    End If


                End If
                ' For "F" these defaults are set even when the label was not found.
                dr.Item("ecivil") = -1
                dr.Item("numerocnh") = ""
            Else
                NumeroLinha = verifica_linha_texto(TextBox1, "logradouro de correspondência")
                If NumeroLinha Then
                    Dim st As String
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 3))
                    st = bloco_da_linha(st, 2)
                    ' Only 14 characters are accepted, formatted as CNPJ, e.g. "12345678000199"
                    ' becomes "12.345.678/0001-99".
                    If Len(st) = 14 Then
                        dr.Item("cnpj") = Mid(st, 1, 2) & "." & Mid(st, 3, 3) & "." & Mid(st, 6, 3) & "/" & Mid(st, 9, 4) & "-" & Mid(st, 13, 2)
                    End If

                End If

            End If

            dr = Nothing
            '/ DADOS DE ENDEREÇO
            NumeroLinha = verifica_linha_texto(TextBox1, "logradouro de correspondência")
            ' The address, e-mail and phone are all skipped when the label is missing, yet the
            ' function still returns True.
            If NumeroLinha <> 0 Then
                Dim complemento As Boolean = False
                Dim LinhaEndereco As Integer = 0

                Dim st As String
                ' The address line is 7 lines below the label for "F" and 5 for others, or one
                ' more when that line starts with "Complemento"; LinhaEndereco also anchors the
                ' e-mail and phone lines read later.
                If stImporta.pessoa = "F" Then
                    LinhaEndereco = NumeroLinha + 7
                    st = My_Trim(conteudo_linha(TextBox1, LinhaEndereco))
                    If Mid(st, 1, 11) = "Complemento" Then
                        LinhaEndereco = NumeroLinha + 8
                        st = My_Trim(conteudo_linha(TextBox1, LinhaEndereco))
                        complemento = True

                    End If
                Else
                    LinhaEndereco = NumeroLinha + 5
                    st = My_Trim(conteudo_linha(TextBox1, LinhaEndereco))
                    If Mid(st, 1, 11) = "Complemento" Then
                        LinhaEndereco = NumeroLinha + 6
                        st = My_Trim(conteudo_linha(TextBox1, LinhaEndereco))
                        complemento = True
                    End If


                End If

                st = My_Trim(conteudo_linha(TextBox1, LinhaEndereco))
                Dim numero As String
                ' The CEP is taken from the trailing digits and hyphens of the address line and
                ' used as found, with no reformatting.
                numero = My_Trim(conteudo_linha_enquanto_cadeia_inverso(st, "0123456789-"))
                numero = My_Trim(conteudo_linha_enquanto_cadeia_inverso(numero, "0123456789-"))

                Dim cep As String
                cep = numero

                ' Errors in the lookup or the address filling are caught here, so the contact data
                ' are still read and the function can succeed with no address row.
                Try
                    DsetCEP.cepRUA.Rows.Clear()
                    popular_tabela_cep(cep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)
                    ' An address row is added only when the lookup finds something; the first
                    ' match is used, and the city name is cut to 40 characters.
                    If DsetCEP.cepRUA.Rows.Count Then
                        Dim DRcep As DataRow
                        DRcep = DsetCEP.cepRUA.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        ' Rows(Count - 1) always points at the row just added.
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = DRcep.Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = DRcep.Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = DRcep.Item("NOMEBAIRRO")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(DRcep.Item("NOMECIDADE"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = DRcep.Item("CODIGOUF")

                        If stImporta.pessoa = "F" Then

                            st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 6))
                        Else

                            st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 4))
                        End If
                        numero = My_Trim(conteudo_linha_apostexto(st, "Nº.:"))
                        numero = conteudo_linha_enquanto_cadeia(numero, "0123456789")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numero
                        If complemento Then

                            ' When the "Complemento" line was found, the complement is the text
                            ' that follows the number on the same line.
                            numero = My_Trim(conteudo_linha_apostexto(st, numero))
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = numero
                        Else
                            dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""

                        End If

                        DRcep = Nothing
                    End If

                Catch ex As Exception


                End Try


                ' If the line two below the address contains "@", it is the e-mail (kept only if
                ' longer than 2 characters) and the phone is on the next line; otherwise that line
                ' itself is the phone.
                st = My_Trim(conteudo_linha(TextBox1, LinhaEndereco + 2))
                If verificar_texto_existe_string(st, "@") Then
                    If My_Trim(st) <> "" Then
                        If Len(st) > 2 Then

                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = st
                        End If

                    End If

                    st = My_Trim(conteudo_linha(TextBox1, LinhaEndereco + 3))

                    ' A phone row is added even when the line is blank; its tipo is 1 for "F" and
                    ' 2 otherwise.
                    dsImportaMemoria.fones.Rows.Add()

                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = My_Trim(st)

                Else
                    st = My_Trim(conteudo_linha(TextBox1, LinhaEndereco + 2))
                    dsImportaMemoria.fones.Rows.Add()

                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = My_Trim(st)

                End If


            End If


            stImporta.confirma = True
            carregar_cliente_05118 = True

        Catch ex As Exception
            ' Rows added before the exception stay in the dataset.
            carregar_cliente_05118 = False
        End Try

    End Function

    ''' <summary>
    ''' Handles the endorsement layout, which is anchored on the labels "Nº CPF/CNPJ/Outro/Cód
    ''' Segurado", "Nome do Segurado", "Logradouro Domicílio" and "E-mail do Segurado". The CPF and
    ''' CNPJ are expected already formatted and are stored without reformatting.
    ''' </summary>
    Public Function carregar_cliente_05118_endosso() As Boolean

        Try
            Dim dr As DataRow
            dsImportaMemoria.cliente.Rows.Add()
            dr = dsImportaMemoria.cliente.Rows(0)
            dr.Item("pessoa") = stImporta.pessoa
            dr.Item("nome") = stImporta.nomecliente

            Dim NumeroLinha As Integer

            If stImporta.pessoa = "F" Then
                NumeroLinha = verifica_linha_texto(TextBox1, "Nº CPF/CNPJ/Outro/Cód Segurado")
                If NumeroLinha Then
                    Dim st As String
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 1))

                    ' A CPF is accepted as is only at 14 characters, e.g. "123.456.789-01".
                    If Len(st) = 14 Then
                        dr.Item("cpf") = st
                    End If

                    dr.Item("tipodoc") = 1
                    ' The document number is the leading run of digits, dots and hyphens 7 lines
                    ' below the label; the date is 9 lines below and the issuing body 5 lines
                    ' below.
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 7))
                    st = conteudo_linha_enquanto_cadeia(st, "0123456789.-")
                    dr.Item("numerodoc") = st

                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 9))
                    If IsDate(st) Then
                        dr.Item("emissaodoc") = st
                    End If

                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 5))
                    dr.Item("orgaodoc") = st

                End If

                NumeroLinha = verifica_linha_texto(TextBox1, "Nome do Segurado")


                If NumeroLinha Then
                    Dim st As String
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 3))
                    If IsDate(st) Then dr.Item("nascimento") = CDate(st)
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 5))

                    ' Only an exact "M" gives "Masculino"; anything else gives "Feminino".
                    If st = "M" Then
                        dr.Item("sexo") = "Masculino"
                    Else
                        dr.Item("sexo") = "Feminino"
                    End If


                End If

                dr.Item("ecivil") = -1
                dr.Item("numerocnh") = ""
            Else
                NumeroLinha = verifica_linha_texto(TextBox1, "Nº CPF/CNPJ/Outro/Cód Segurado")
                If NumeroLinha Then
                    Dim st As String
                    st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 1))

                    ' A CNPJ is accepted only at 18 characters, e.g. "12.345.678/0001-99".
                    If Len(st) = 18 Then
                        dr.Item("cnpj") = st
                    End If
                End If
            End If

            dr = Nothing

            '/ DADOS DE ENDEREÇO 
            NumeroLinha = verifica_linha_texto(TextBox1, "Logradouro Domicílio")
            If NumeroLinha <> 0 Then

                Dim st, numero As String
                Dim cep As String
                numero = conteudo_linha_caracteres_validos(TextBox1, NumeroLinha + 9, "0123456789")

                cep = ""
                If Len(numero) = 8 Then
                    cep = Mid(numero, 1, 5) & "-" & Mid(numero, 6, 3)
                End If
                Dim numeroendereco As String = ""
                Dim complementoendereco As String = ""
                ' The street line, used below to split the number from the complement.
                st = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 1))

                Try
                    DsetCEP.cepRUA.Rows.Clear()
                    popular_tabela_cep(cep, TIPO_PESQUISA_CEP.PESQUISA_DIRETA, DsetCEP.cepRUA)
                    If DsetCEP.cepRUA.Rows.Count Then
                        Dim DRcep As DataRow
                        DRcep = DsetCEP.cepRUA.Rows(0)
                        dsImportaMemoria.endereco.Rows.Add()
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = cep
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = DRcep.Item("tiporua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = DRcep.Item("nomerua")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = DRcep.Item("NOMEBAIRRO")
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = Mid(DRcep.Item("NOMECIDADE"), 1, 40)
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = DRcep.Item("CODIGOUF")
                        Dim nomerua As String

                        nomerua = My_Trim(DRcep.Item("nomerua"))
                        ' The last 5 characters of the street name returned for the CEP mark where
                        ' the number starts, e.g. "Rua das Flores" gives "lores". In "Rua das
                        ' Flores 120 Apto 3" the first block after "lores" is "120", and the text
                        ' after "120" becomes the complement. Names shorter than 5 characters
                        ' leave both fields empty.
                        If Len(nomerua) >= 5 Then
                            nomerua = Mid(nomerua, Len(nomerua) - 4, 5)
                            numero = conteudo_linha_apostexto(st, nomerua)
                            numeroendereco = bloco_da_linha(numero, 1)

                            numero = conteudo_linha_apostexto(st, numeroendereco)
                            If Not numero = "" Then
                                complementoendereco = numero

                            End If

                        End If

                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = numeroendereco
                        dsImportaMemoria.endereco.Rows(dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = complementoendereco
                        DRcep = Nothing
                    End If

                Catch ex As Exception


                End Try


                Dim ddd As String
                Dim numerof As String

                ddd = conteudo_linha_caracteres_validos(TextBox1, NumeroLinha + 11, "()0123456789")
                numerof = conteudo_linha_caracteres_validos(TextBox1, NumeroLinha + 13, "()0123456789-")

                If ddd <> "" Or numerof <> "" Then
                    dsImportaMemoria.fones.Rows.Add()
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = IIf(stImporta.pessoa = "F", 1, 2)
                    dsImportaMemoria.fones.Rows(dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = My_Trim(ddd & " " & numerof)
                End If

            End If

            ' This runs outside the address block, so the e-mail is read even when the address
            ' label is absent.
            NumeroLinha = verifica_linha_texto(TextBox1, "E-mail do Segurado")


            If NumeroLinha Then
                ' It is skipped when the label line also contains "CPF"; the next line must
                ' contain "@" and be longer than 2 characters.
                If Not verificar_texto_existe(TextBox1, "CPF", NumeroLinha) Then

                    If verificar_texto_existe(TextBox1, "@", NumeroLinha + 1) Then

                        Dim email As String
                        email = My_Trim(conteudo_linha(TextBox1, NumeroLinha + 1))
                        If Len(email) > 2 Then
                            dsImportaMemoria.internet.Rows.Add()
                            dsImportaMemoria.internet.Rows(dsImportaMemoria.internet.Rows.Count - 1).Item("email") = email

                        End If
                    End If


                End If

            End If

            ' Set only when the function reaches its end without an exception.
            stImporta.confirma = True
            carregar_cliente_05118_endosso = True

        Catch ex As Exception
            carregar_cliente_05118_endosso = False
        End Try

    End Function
#End Region

End Class
