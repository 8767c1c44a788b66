' Reads a plain-text proposal shown in TextBox1 and copies its fields into the in-memory import
' tables: one method fills the insured item record and its coverages, and the other fills the
' installment header, the installment rows and the premium totals. Both find values by searching
' for a label line and then reading that line or one at a fixed offset from it, so they depend on
' the text keeping its usual layout. Both write into tables they expect to be empty, and they
' reach those tables through Rows(0). Both set stImporta.confirma and return True on success. Any
' exception makes them return False, and rows added before the failure stay in the tables.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the single insured record and adds one coverage row per coverage found. Fields whose
    ''' label is missing keep the defaults set here, or stay unset if none is set.
    ''' </summary>
    Public Function carregar_proposta_05312_web() As Boolean

        Dim wc_msg As String
        Dim wc_linha As String
        Dim linha As Integer
        Dim wr_registro As DataRow
        Dim wc_fator_ajuste As String
        Dim wn_premio_limite As Double

        Try

            ' The record is then read back as Rows(0), so this assumes the seguro table was empty.
            ' If it already had rows, the values go to the first existing row and the newly added
            ' row stays blank.
            dsImportaMemoria.seguro.Rows.Add()
            wr_registro = dsImportaMemoria.seguro.Rows(0)

            ' verifica_linha_texto returns 0 when the label is absent, which is why every lookup
            ' is guarded by linha <> 0. The start date is the text between "de" and "às" on the
            ' same line.
            linha = verifica_linha_texto(TextBox1, "Vigência: das 24h de")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                wc_msg = my_trim(conteudo_linha_entretexto(wc_linha, "de", "às"))
                If IsDate(wc_msg) Then
                    wr_registro("dtiniciovig") = CDate(wc_msg)
                End If
                ' The end date comes after "às 24h de" when that phrase is present, otherwise
                ' after "às 24h". The longer phrase is tried first so that the word "de" does not
                ' end up inside the date text.
                If verificar_texto_existe_string(wc_linha, "às 24h de") Then
                    wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "às 24h de"))
                Else
                    wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "às 24h"))
                End If
                If IsDate(wc_msg) Then
                    wr_registro("dtfinalvig") = CDate(wc_msg)
                End If
            End If

            ' Defaults to 1 and changes to 2 only when the answer after "Renovação?" begins with
            ' "Sim".
            wr_registro("tipoproposta") = 1
            linha = verifica_linha_texto(TextBox1, "Renovação?")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Renovação?"))
                If Mid(wc_msg, 1, 3) = "Sim" Then
                    wr_registro("tipoproposta") = 2
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Proposta:")
            If linha <> 0 Then
                wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Proposta:"))
                ' Keeps only the leading digits. For example, a value of "12345 / X" is stored as
                ' "12345".
                wc_linha = conteudo_linha_enquanto_cadeia(wc_linha, "0123456789")
                wr_registro("nproposta") = wc_linha
            End If

            wr_registro("napolice") = ""
            wr_registro("nendosso") = ""

            wr_registro("descr") = stImporta.descricaoseguro


            linha = verifica_linha_texto(TextBox1, "Ano Fab.:")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Fab.:"))
                wc_msg = conteudo_linha_enquanto_cadeia(wc_msg, "0123456789")
                wr_registro("anofab") = wc_msg

                ' Both years sit on the same line, so the model year is read from the same line as
                ' the manufacture year, after "Mod.:".
                wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Mod.:"))
                wc_msg = conteudo_linha_enquanto_cadeia(wc_msg, "0123456789")
                wr_registro("anomod") = wc_msg
            End If


            linha = verifica_linha_texto(TextBox1, "Acessórios:")
            If linha <> 0 Then
                ' The vehicle values sit on lines above "Acessórios:". A line two above that
                ' starts with "N" clears zerovf, and any other text sets it.
                wc_linha = conteudo_linha(TextBox1, linha - 2)
                If Mid(wc_linha, 1, 1) = "N" Then
                    wr_registro("zerovf") = False
                Else
                    wr_registro("zerovf") = True
                End If

                wc_linha = conteudo_linha(TextBox1, linha - 4)
                If IsNumeric(wc_linha) Then
                    ' The line four above is read one of two ways. If it is greater than 10, it is
                    ' the FIPE code and the doors are on the line three above. Otherwise it is the
                    ' door count and the FIPE code is on the line five above. For example, "4"
                    ' gives 4 doors, while "5001234" makes the line three above the door count.
                    If Val(wc_linha) > 10 Then
                        wc_linha = conteudo_linha(TextBox1, linha - 3)
                        If IsNumeric(wc_linha) Then
                            wr_registro("portas") = Val(wc_linha)
                            wc_linha = conteudo_linha(TextBox1, linha - 4)
                            If IsNumeric(wc_linha) Then
                                wr_registro("codigofipe") = Val(wc_linha)
                            End If
                        End If
                    Else
                        wr_registro("portas") = Val(wc_linha)
                        wc_linha = conteudo_linha(TextBox1, linha - 5)
                        If IsNumeric(wc_linha) Then
                            wr_registro("codigofipe") = Val(wc_linha)
                        End If
                    End If
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Combustível:")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Combustível:"))
                ' Only these four exact texts are mapped. Any other fuel text leaves combustivel
                ' unset.
                Select Case wc_linha
                    Case "Alcool"
                        wr_registro("combustivel") = 1
                    Case "Gasolina"
                        wr_registro("combustivel") = 2
                    Case "Diesel"
                        wr_registro("combustivel") = 3
                    Case "Gasolina / Alcool"
                        wr_registro("combustivel") = 8
                End Select
            End If

            linha = verifica_linha_texto(TextBox1, "Licença:")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Licença:"))
                ' Only a 7-character plate whose last 4 characters are numeric is stored, with a
                ' hyphen added. For example, "ABC1234" becomes "ABC-1234".
                If Len(wc_msg) = 7 Then
                    If IsNumeric(Mid(wc_msg, 4, 4)) Then
                        wr_registro("placa") = Mid(wc_msg, 1, 3) & "-" & Mid(wc_msg, 4, 4)
                    End If
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Nº Eixos:")
            If linha <> 0 Then
                ' The chassis is taken from the line just above "Nº Eixos:", using its last block
                ' or the whole line when there is no last block. It is kept only if it is exactly
                ' 17 characters long.
                wc_linha = conteudo_linha(TextBox1, linha - 1)
                wc_linha = my_trim(wc_linha)
                wc_msg = ultimo_bloco(wc_linha)
                If wc_msg = "" Then
                    wc_msg = wc_linha
                End If
                If Len(wc_msg) = 17 Then
                    wr_registro("chassi") = wc_msg
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Classe Bônus:")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Classe Bônus:"))
                If IsNumeric(wc_msg) Then
                    wr_registro("bonus") = Val(wc_msg)
                End If
            End If

            ' Defaults used when the deductible or gas-kit sections are absent or do not match.
            wr_registro("tipofranquia") = 1
            wr_registro("vlfranquia") = 0
            wr_registro("kitgas") = 1

            linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$)")
            If linha <> 0 Then
                ' The deductible amount is on the line right after the header. The search for
                ' "Veículo:" starts from that line, so an earlier "Veículo:" in the text is
                ' skipped.
                linha = linha + 1
                wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                If wc_linha <> "" Then
                    If IsNumeric(wc_linha) = True Then
                        wr_registro("vlfranquia") = wc_linha
                    End If
                End If
                linha = verifica_linha_texto_apartirdalinha(TextBox1, "Veículo:", linha)
                If linha <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                    ' The text is uppercased before matching. "FACULTATIVA I" also matches a
                    ' "FACULTATIVA II" line, and the II test runs last, so a II line ends with 10
                    ' rather than 9.
                    wc_linha = UCase(wc_linha)
                    If verificar_texto_existe_string(wc_linha, "REDUZIDA") Then
                        wr_registro("tipofranquia") = 11
                    End If
                    If verificar_texto_existe_string(wc_linha, "FACULTATIVA I") Then
                        wr_registro("tipofranquia") = 9
                    End If
                    If verificar_texto_existe_string(wc_linha, "FACULTATIVA II") Then
                        wr_registro("tipofranquia") = 10
                    End If
                End If
            End If


            linha = verifica_linha_texto(TextBox1, "Kit Gás:")
            If linha <> 0 Then
                ' The gas-kit amount is read three lines below its label. Any non-zero number sets
                ' kitgas to 2.
                wc_linha = my_trim(conteudo_linha(TextBox1, linha + 3))
                If IsNumeric(wc_linha) Then
                    If Val(wc_linha) <> 0 Then
                        wr_registro("kitgas") = 2
                    End If
                End If
            End If

            wr_registro("tipouso") = ""


            wr_registro("blindadovf") = False
            linha = verifica_linha_texto(TextBox1, "Blindagem:")
            If linha <> 0 Then
                wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                wc_linha = my_trim(conteudo_linha_apostexto(wc_linha, "Blindagem:"))
                ' Only the first block after the label counts. A non-zero number marks the vehicle
                ' as armored, and anything else leaves it False.
                wc_linha = bloco_da_linha(wc_linha, 1)
                If my_trim(wc_linha) <> "" Then
                    If IsNumeric(wc_linha) Then
                        If Val(wc_linha) <> 0 Then
                            wr_registro("blindadovf") = True
                        End If
                    End If
                End If
            End If

            wr_registro("rastreador") = Rastreador.NaoFez


            linha = verifica_linha_texto(TextBox1, "Lotação Oficial:")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                wc_linha = conteudo_linha_apostexto(wc_linha, "Lotação Oficial:")
                wc_linha = my_trim(wc_linha)
                ' Takes the first block after the label as the passenger count. For example, "5
                ' pessoas" gives 5.
                wc_linha = bloco_da_linha(wc_linha, 1)
                If IsNumeric(wc_linha) Then
                    wr_registro("passageiros") = Val(wc_linha)
                End If
            End If

            ' guarda fator de ajuste
            wc_fator_ajuste = "100,00"

            ' indica premio limite
            wn_premio_limite = "0,00"

            linha = verifica_linha_texto(TextBox1, "Fator de Ajuste:")
            If linha <> 0 Then
                ' The adjustment factor is read five lines below its label. If that line is blank
                ' or not numeric, the default above stays.
                wc_linha = my_trim(conteudo_linha(TextBox1, linha + 5))
                If my_trim(wc_linha) <> "" Then
                    wc_linha = bloco_da_linha(wc_linha, 1)
                    If IsNumeric(wc_linha) Then
                        wc_fator_ajuste = wc_linha
                    End If
                End If
            End If

            ' ramo principal
            linha = verifica_linha_texto(TextBox1, "Cobertura Compreensiva (001)")
            ' Adds at most one main coverage row. The comprehensive coverage is checked first, and
            ' the fire-and-theft coverage only when it is absent. The row uses id 2 or 4 with the
            ' limit premium when that is not "0,00", and otherwise id 1 or 3 with the adjustment
            ' factor.
            If linha <> 0 Then
                ' coletando premio limite
                If wn_premio_limite <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 2
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wn_premio_limite
                Else
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 1
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wc_fator_ajuste
                End If
            Else
                ' ramo principal
                linha = verifica_linha_texto(TextBox1, "Cobertura Incendio e Roubo (002)")
                If linha <> 0 Then
                    ' coletando premio limite
                    If wn_premio_limite <> "0,00" Then
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 4
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wn_premio_limite
                    Else
                        dsImportaMemoria.coberturas.Rows.Add()
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 3
                        dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wc_fator_ajuste
                    End If
                End If
            End If

            ' coletando danos materiais
            linha = verifica_linha_texto(TextBox1, "D.M.:")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                ' The property, bodily and moral damage amounts share one line and are cut out
                ' between consecutive labels. Empty or "0,00" values add no row, so only amounts
                ' actually present are stored, under ids 5, 6 and 10.
                wc_msg = my_trim(conteudo_linha_entretexto(wc_linha, "D.M.:", "D.C.:"))
                If wc_msg <> "" And wc_msg <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 5
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wc_msg
                End If

                wc_msg = my_trim(conteudo_linha_entretexto(wc_linha, "D.C.:", "G.U.:"))
                If wc_msg <> "" And wc_msg <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 6
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wc_msg
                End If

                wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "D. Morais:"))
                If wc_msg <> "" And wc_msg <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 10
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wc_msg
                End If
            End If

            ' coletando danos pessoais
            linha = verifica_linha_texto(TextBox1, "Morte p/ Passageiro:")
            If linha <> 0 Then
                wc_linha = conteudo_linha(TextBox1, linha)
                ' The passenger death and disability amounts are cut between their labels and
                ' "Lotação". Like the damages above, an empty or "0,00" value adds no row, and the
                ' others are stored under ids 7 and 8.
                wc_msg = my_trim(conteudo_linha_entretexto(wc_linha, "Morte p/ Passageiro:", "Invalidez p/ Passageiro:"))
                If wc_msg <> "" And wc_msg <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 7
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wc_msg
                End If

                wc_msg = my_trim(conteudo_linha_entretexto(wc_linha, "Invalidez p/ Passageiro:", "Lotação"))
                If wc_msg <> "" And wc_msg <> "0,00" Then
                    dsImportaMemoria.coberturas.Rows.Add()
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("id_importacao") = 8
                    dsImportaMemoria.coberturas.Rows(dsImportaMemoria.coberturas.Rows.Count - 1)("valor") = wc_msg
                End If
            End If


            ' Set only after every step above finished without an exception.
            stImporta.confirma = True

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds the installment header, one row per installment and the premium totals from the same
    ''' text. The payment and bank values are found first and then applied row by row.
    ''' </summary>
    Public Function carregar_financeiro_05312_web() As Boolean
        Dim wc_msg As String
        Dim wc_linha As String
        Dim linha As Integer
        Dim pc_iof As Single
        Dim wn_primeira_parcela As Single
        Dim wn_demais_parcelas As Single
        Dim wn_forma_pagamento As Integer
        Dim wn_forma_pagamento_demais As Integer
        Dim wn_qtd_parcelas As Integer
        Try

            ' Reads the IOF rate from another form's dataset. If that ramos table has no rows,
            ' this throws and the method returns False before anything is added.
            pc_iof = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0)("iof")
            wn_primeira_parcela = 0
            wn_demais_parcelas = 0
            ' Payment form 3 is the default. It becomes 1 only when the matching payment line
            ' mentions a debit.
            wn_forma_pagamento = 3
            wn_forma_pagamento_demais = 3

            dsImportaMemoria.cab_parcelas.Rows.Add()
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1

                linha = verifica_linha_texto(TextBox1, "Quant. Parcelas:")
                If linha <> 0 Then
                    ' The number of installments is read two lines below its label and stays 1
                    ' when that line is not numeric. This value later drives the loop that creates
                    ' the installment rows.
                    wc_linha = my_trim(conteudo_linha(TextBox1, linha + 2))
                    If IsNumeric(wc_linha) = True Then
                        .Item("qtdparcelas") = wc_linha
                    End If
                End If
            End With

            linha = verifica_linha_texto(TextBox1, "1ª Parcela:")
            If linha <> 0 Then
                wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "1ª Parcela:"))
                If IsNumeric(wc_msg) = True Then
                    wn_primeira_parcela = wc_msg
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "Demais:")
            If linha <> 0 Then
                wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Demais:"))
                ' The first block after "Demais:" is checked for zero. When it is non-zero, the
                ' third block is taken as the amount. For example, blocks "3", "x", "150,00" give
                ' 150,00.
                wc_linha = bloco_da_linha(wc_msg, 1)
                If IsNumeric(wc_linha) = True Then
                    If Val(wc_linha) = 0 Then
                        wn_demais_parcelas = 0
                    Else
                        wc_linha = bloco_da_linha(wc_msg, 3)
                        If IsNumeric(wc_linha) = True Then
                            wn_demais_parcelas = wc_linha
                        End If
                    End If
                End If
            End If

            linha = verifica_linha_texto(TextBox1, "FORMAS DE COBRANÇA")
            If linha <> 0 Then
                ' The line right after "FORMAS DE COBRANÇA" describes the first installment, and
                ' the one after it describes the rest. Both the accented and unaccented spellings
                ' of debit are accepted. Because the line is uppercased first, the "BANCO:" search
                ' also matches a lowercase label.
                wc_linha = my_trim(conteudo_linha(TextBox1, linha + 1))
                wc_linha = UCase(wc_linha)
                If verificar_texto_existe_string(wc_linha, "DEBITO") = True Or verificar_texto_existe_string(wc_linha, "DÉBITO") = True Then
                    wn_forma_pagamento = 1
                    wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "BANCO:"))
                    If IsNumeric(wc_msg) = True Then
                        ' wc_banco, wc_agencia, wc_conta, wc_cpfcnpj and wc_pessoa are not
                        ' declared in these methods. They are set here and read later by the
                        ' installment loop.
                        wc_banco = Val(wc_msg)
                    End If
                Else
                    wn_forma_pagamento = 3
                End If
                wc_linha = my_trim(conteudo_linha(TextBox1, linha + 2))
                wc_linha = UCase(wc_linha)
                If verificar_texto_existe_string(wc_linha, "DEBITO") = True Or verificar_texto_existe_string(wc_linha, "DÉBITO") = True Then
                    wn_forma_pagamento_demais = 1
                Else
                    wn_forma_pagamento_demais = 3
                End If
                ' The bank details follow at fixed offsets: the agency on the fourth line, the
                ' account on the fifth, and their check digits on the sixth and seventh after
                ' "Díg.:". For example, agency "1234" with digit "5" becomes "1234-5".
                If wn_forma_pagamento = 1 Or wn_forma_pagamento_demais = 1 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, linha + 4))
                    wc_linha = ultimo_bloco(wc_linha)
                    If IsNumeric(wc_linha) = True Then
                        wc_agencia = wc_linha
                        wc_msg = my_trim(conteudo_linha(TextBox1, linha + 6))
                        wc_msg = my_trim(conteudo_linha_apostexto(wc_msg, "Díg.:"))
                        If wc_msg <> "" Then
                            wc_agencia = wc_agencia & "-" & wc_msg
                        End If
                    End If
                    wc_linha = my_trim(conteudo_linha(TextBox1, linha + 5))
                    wc_linha = ultimo_bloco(wc_linha)
                    If IsNumeric(wc_linha) = True Then
                        wc_conta = wc_linha
                        wc_msg = my_trim(conteudo_linha(TextBox1, linha + 7))
                        wc_msg = my_trim(conteudo_linha_apostexto(wc_msg, "Díg.:"))
                        If wc_msg <> "" Then
                            wc_conta = wc_conta & "-" & wc_msg
                        End If
                    End If
                    wc_cpfcnpj = stImporta.cpfcnpj
                    wc_pessoa = stImporta.pessoa
                End If
            End If

            ' Creates qtdparcelas rows. Row 1 gets the first-installment amount and form, and
            ' every later row gets the "Demais" amount and form. Bank fields are filled only on
            ' rows paid by debit. A count of 0 creates no rows.
            For wn_qtd_parcelas = 1 To dsImportaMemoria.cab_parcelas.Rows(0)("qtdparcelas")
                dsImportaMemoria.parcelas.Rows.Add()
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    If wn_qtd_parcelas = 1 Then
                        .Item("valor") = wn_primeira_parcela
                        .Item("id_formapag") = wn_forma_pagamento
                        If wn_forma_pagamento = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        .Item("valor") = wn_demais_parcelas
                        .Item("id_formapag") = wn_forma_pagamento_demais
                        If wn_forma_pagamento_demais = 1 Then
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If
                End With
            Next

            dsImportaMemoria.premios.Rows.Add()
            ' The single premium row is also accessed as Rows(0), so this expects the premios
            ' table to start empty. Each amount defaults to 0 and is replaced only by a numeric
            ' value found after its label.
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = 0
                linha = verifica_linha_texto(TextBox1, "Adic. Fracionamento:")
                If linha <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                    wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Fracionamento:"))
                    ' Keeps only the leading digits, commas and dots, so trailing text after the
                    ' amount is dropped.
                    wc_msg = conteudo_linha_enquanto_cadeia(wc_msg, "0123456789,.")
                    If IsNumeric(wc_msg) = True Then
                        .Item("adicional") = my_trim(wc_msg)
                    End If
                End If

                .Item("custoapolice") = 0
                linha = verifica_linha_texto(TextBox1, "Custo de Emissão:")
                If linha <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                    wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Emissão:"))
                    wc_msg = conteudo_linha_enquanto_cadeia(wc_msg, "0123456789,.")
                    If IsNumeric(wc_msg) = True Then
                        .Item("custoapolice") = my_trim(wc_msg)
                    End If
                End If

                ' The policy cost label is used only when the issuance cost was not found or was
                ' zero.
                If .Item("custoapolice") = 0 Then
                    linha = verifica_linha_texto(TextBox1, "Custo de Apólice:")
                    If linha <> 0 Then
                        wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                        wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "Apólice:"))
                        wc_msg = conteudo_linha_enquanto_cadeia(wc_msg, "0123456789,.")
                        If IsNumeric(wc_msg) = True Then
                            .Item("custoapolice") = my_trim(wc_msg)
                        End If
                    End If
                End If

                .Item("premioliquido") = 0
                linha = verifica_linha_texto(TextBox1, "LIQUIDO (AUTO+RCF+APP):")
                ' The net premium label is tried without an accent first and then with one.
                If linha = 0 Then
                    linha = verifica_linha_texto(TextBox1, "LÍQUIDO (AUTO+RCF+APP):")
                End If
                If linha <> 0 Then
                    wc_linha = my_trim(conteudo_linha(TextBox1, linha))
                    wc_msg = my_trim(conteudo_linha_apostexto(wc_linha, "(AUTO+RCF+APP):"))
                    wc_msg = conteudo_linha_enquanto_cadeia(wc_msg, "0123456789,.")
                    If IsNumeric(wc_msg) = True Then
                        .Item("premioliquido") = my_trim(wc_msg)
                    End If
                End If

                .Item("IOF") = 0
                linha = verifica_linha_texto(TextBox1, "IOF:")
                If linha <> 0 Then
                    ' The IOF amount is read five lines below its label rather than on the label's
                    ' own line.
                    wc_linha = my_trim(conteudo_linha(TextBox1, linha + 5))
                    If IsNumeric(wc_linha) = True Then
                        .Item("IOF") = my_trim(wc_linha)
                    End If
                End If

                .Item("descontocorretor") = 0
                linha = verifica_linha_texto(TextBox1, "FRANQUIAS (R$) DESCONTOS")
                If linha <> 0 Then
                    ' The broker discount is the amount after "AUTO:" on the line following the
                    ' combined deductibles and discounts header.
                    wc_linha = conteudo_linha(TextBox1, linha + 1)
                    wc_msg = conteudo_linha_apostexto(wc_linha, "AUTO:")
                    wc_msg = my_trim(wc_msg)
                    wc_linha = conteudo_linha_enquanto_cadeia(wc_msg, "0123456789.,")
                    If IsNumeric(wc_linha) = True Then
                        .Item("descontocorretor") = my_trim(wc_linha)
                    End If
                End If

                .Item("premiorebradesco") = 0
                ' The residential premium is read after "Residencial:" and trimmed to its leading
                ' digits, commas and dots.
                linha = verifica_linha_texto(TextBox1, "Prêmio Residencial:")
                If linha <> 0 Then
                    wc_linha = conteudo_linha(TextBox1, linha)
                    wc_msg = conteudo_linha_apostexto(wc_linha, "Residencial:")
                    wc_msg = my_trim(wc_msg)
                    wc_linha = conteudo_linha_enquanto_cadeia(wc_msg, "0123456789.,")
                    If IsNumeric(wc_linha) = True Then
                        .Item("premiorebradesco") = my_trim(wc_linha)
                    End If
                End If

                ' tipo cliente bradesco
                .Item("tipoclientebradesco") = "T"

                linha = verifica_linha_texto(TextBox1, "Tipo de Cliente:")
                If linha <> 0 Then
                    wc_linha = conteudo_linha(TextBox1, linha)
                    wc_msg = conteudo_linha_apostexto(wc_linha, "Tipo de Cliente:")
                    wc_msg = my_trim(wc_msg)
                    If wc_msg <> "" Then
                        .Item("tipoclientebradesco") = Mid(wc_msg, 1, 1)
                    End If
                End If

            End With

            ' Marks only the premios rows as unchanged. The rows added to the installment tables
            ' keep their Added state.
            dsImportaMemoria.premios.AcceptChanges()

            stImporta.confirma = True

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function
End Class
