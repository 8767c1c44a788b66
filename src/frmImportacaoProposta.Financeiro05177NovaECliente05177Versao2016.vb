' Reads a proposal pasted into TextBox1 and writes what it finds into the in-memory import dataset
' VariaveisPublicas.dsImportaMemoria. Each value is found by searching for a Portuguese caption,
' taking that line or a nearby one, and cutting out the text after the caption. The financial
' function fills cab_parcelas, parcelas and premios, and the client function fills cliente,
' endereco and fones. Both functions read stImporta.pessoa, which must be set before the call, and
' both write through Rows(0), so each table should be empty first. Each function sets
' stImporta.confirma only on success and returns False if any exception is thrown.
Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the instalment plan and premium totals. The count is read from "Nº de parcelas:". The
    ''' first instalment's value and type come from the one or two lines after "Valor Modo
    ''' Pagamento". Later instalments take their day and value from a "Demais Dia:" line within five
    ''' lines of that caption. If any of these lines mentions "Débito", bank details are read from
    ''' the debit authorisation line. The function then writes one parcelas row per instalment and
    ''' one premios row.
    ''' </summary>
    Public Function carregar_financeiro_05177_nova() As Boolean
        Try
            Dim wn_iof As Single
            Dim wn_parcela_val_demais As Single
            Dim wn_parcela_val As Single
            Dim wn_parcela_tipo As Integer
            Dim wn_parcela_1 As Integer
            Dim wn_dia_demais As Integer
            Dim wcvencimento As String
            Dim linha_financeiro As Integer
            Dim wc_parcela_dia As String
            Dim wc_parcela_mes As String
            Dim wc_parcela_ano As String
            Dim wl_parcela_tipo_debito As Boolean
            Dim data_vencimento As Date
            Dim qtd_parcelas As Integer
            Dim debito As String
            Dim debito2 As String
            Dim valor_demais As String
            Dim k As Integer

            ' If the ramos table on FrmFinanceiroProposta has no rows, Rows(0) throws, and the
            ' catch block makes the function return False.
            wn_iof = FrmFinanceiroProposta.DsetCadastro.ramos.Rows(0)("iof")

            wn_parcela_val = 0
            wn_parcela_val_demais = 0
            ' Both payment types start at 3 and change to 1 only when "Débito" is found; the later
            ' code comment lists 1 as account debit. wn_parcela_tipo applies to instalment 1, and
            ' wn_parcela_1 applies to instalments 2 onward.
            wn_parcela_tipo = 3
            wn_parcela_1 = 3
            data_vencimento = Today
            wc_parcela_dia = ""
            wc_parcela_mes = ""
            wc_parcela_ano = ""
            ' -1 means no day was read; the due-date code then falls back to today's day.
            wn_dia_demais = -1
            wcvencimento = ""
            wl_parcela_tipo_debito = False
            qtd_parcelas = 1

            debito = ""
            ' The code treats a return of 0 as the caption not found. debito then stays empty and
            ' is rejected by the first check below.
            linha_financeiro = verifica_linha_texto(TextBox1, "Nº de parcelas:")
            If linha_financeiro <> 0 Then
                debito = my_trim(conteudo_linha(TextBox1, linha_financeiro))
                debito = my_trim(conteudo_linha_apostexto(debito, "Nº de parcelas:"))
                ' Only the first block of text after the caption is kept as the instalment count.
                debito = bloco_da_linha(debito, 1)
            End If
            If debito = "" Then
                Rotinas.mensagem("Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If
            If IsNumeric(debito) = False Then
                Rotinas.mensagem("Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If
            ' Counts above 12 are refused. A count of 0 passes these checks and produces a header
            ' with no parcelas rows, because the loop from 1 to 0 does not run.
            If Val(debito) > 12 Then
                Rotinas.mensagem("Não pode ser determinada a quantidade de parcelas.")
                Return False
            End If
            qtd_parcelas = Val(debito)

            ' The row just added is addressed as Rows(0), so this only fills the new row if
            ' cab_parcelas was empty beforehand.
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows.Add()
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1
            VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") = qtd_parcelas

            ' The value lines are found by offset from this caption: one or two lines below for
            ' the first instalment, and up to five lines below for the "Demais" line.
            linha_financeiro = verifica_linha_texto(TextBox1, "Valor Modo Pagamento")
            If linha_financeiro = 0 Then
                Rotinas.mensagem("Não pode ser verificado o valor das parcelas.")
                Return False
            End If

            'Linha valor 1
            debito = my_trim(conteudo_linha(TextBox1, linha_financeiro + 1))
            ' "Débito" may sit on the value line or on the line after it. Either match makes
            ' instalment 1 type 1 and turns on reading the bank data.
            If verificar_texto_existe_string(debito, "Débito") = True Then
                wl_parcela_tipo_debito = True
                wn_parcela_tipo = 1
            Else
                debito2 = my_trim(conteudo_linha(TextBox1, linha_financeiro + 2))
                If verificar_texto_existe_string(debito2, "Débito") = True Then
                    wl_parcela_tipo_debito = True
                    wn_parcela_tipo = 1
                End If
            End If

            ' The amount is cut from the first value line after "vista", even when "Débito" was
            ' found on the second line. If the cut text is not numeric, the first instalment's
            ' value stays 0.
            debito = my_trim(conteudo_linha_apostexto(debito, "vista"))
            debito = bloco_da_linha(debito, 1)
            If IsNumeric(debito) Then
                ' Assigning the string to a Single uses VB's implicit conversion under the current
                ' culture. The comparisons with "0,00" further down expect a comma as the decimal
                ' separator.
                wn_parcela_val = debito
            End If
            ''------------------------------------------------------------------------------------------

            '2ª linha
            If qtd_parcelas > 1 Then
                ' Checks the five lines after the caption. The first one containing "Demais Dia:"
                ' is used, and the loop always exits after it.
                For k = 1 To 5
                    debito = my_trim(conteudo_linha(TextBox1, linha_financeiro + k))
                    If verificar_texto_existe_string(debito, "Demais Dia:") = True Then

                        ' The text is cut after "ia:", the end of "Dia:". Block 1 is the due day
                        ' and block 2 the amount. A day is accepted only if it is numeric and no
                        ' more than 31; otherwise wn_dia_demais stays -1.
                        debito = my_trim(conteudo_linha_apostexto(debito, "ia:"))
                        debito2 = bloco_da_linha(debito, 1)
                        valor_demais = bloco_da_linha(debito, 2)
                        If IsNumeric(debito2) Then
                            If Val(debito2) <= 31 Then
                                wn_dia_demais = debito2
                            End If
                        End If
                        If IsNumeric(valor_demais) Then
                            wn_parcela_val_demais = valor_demais
                        End If
                        ' "Débito" on the "Demais" line itself, or on the line after it, makes
                        ' instalments 2 onward type 1. This is independent of instalment 1's type.
                        If verificar_texto_existe_string(debito, "Débito") = True Then
                            wl_parcela_tipo_debito = True
                            wn_parcela_1 = 1
                            Exit For
                        End If
                        debito2 = my_trim(conteudo_linha(TextBox1, linha_financeiro + k + 1))
                        If verificar_texto_existe_string(debito2, "Débito") = True Then
                            wl_parcela_tipo_debito = True
                            wn_parcela_1 = 1
                        End If
                        Exit For
                    End If
                Next

            End If

            'Conta debito
            wc_banco = 1
            wc_agencia = ""
            wc_conta = ""
            wc_pessoa = "F"
            wc_cpfcnpj = ""
            ' Bank details are read only if some instalment is a debit. Otherwise the defaults
            ' stay, and they are never written anyway, because rows copy bank fields only for type
            ' 1.
            If wl_parcela_tipo_debito Then
                linha_financeiro = verifica_linha_texto(TextBox1, "Autorizo o débito na conta")
                If linha_financeiro <> 0 Then
                    debito = my_trim(conteudo_linha(TextBox1, linha_financeiro))
                    ' The authorisation line is cut in sequence: the account after "corrente nº",
                    ' then the agency after "Agência" in what remains, then the bank after
                    ' "Banco". Each search therefore sees only the text after the previous
                    ' caption, so the captions must appear in that order on the line.
                    debito = my_trim(conteudo_linha_apostexto(debito, "corrente nº"))
                    wc_conta = bloco_da_linha(debito, 1)

                    debito = my_trim(conteudo_linha_apostexto(debito, "Agência"))
                    wc_agencia = bloco_da_linha(debito, 1)
                    ' A trailing hyphen is dropped, so "1234-" gives "1234". An empty agency block
                    ' is left as it is.
                    If Len(wc_agencia) > 0 AndAlso Mid(wc_agencia, Len(wc_agencia), 1) = "-" Then
                        wc_agencia = Mid(wc_agencia, 1, Len(wc_agencia) - 1)
                    End If

                    debito = my_trim(conteudo_linha_apostexto(debito, "Banco"))
                    debito = bloco_da_linha(debito, 1)
                    ' The bank code is replaced only if it is numeric and no more than 999;
                    ' otherwise it stays 1.
                    If IsNumeric(debito) AndAlso Val(debito) <= 999 Then
                        wc_banco = bloco_da_linha(debito, 1)
                    End If

                    ' The document number is kept only at the length of the formatted form: 14
                    ' characters for a CPF (000.000.000-00) for person "F", and 18 for a CNPJ
                    ' (00.000.000/0000-00) otherwise. Any other length leaves wc_cpfcnpj empty.
                    If VariaveisPublicas.stImporta.pessoa = "F" Then
                        wc_pessoa = "F"
                        'CPF-----------------------------------------------------------------------------------
                        linha_financeiro = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If linha_financeiro <> 0 Then
                            debito = my_trim(conteudo_linha(TextBox1, linha_financeiro))
                            debito = my_trim(conteudo_linha_apostexto(debito, "CPF/CNPJ:"))
                            If Len(debito) = 14 Then
                                wc_cpfcnpj = debito
                            End If
                        End If
                    Else
                        wc_pessoa = "J"
                        'CNPJ----------------------------------------------------------------------------------
                        linha_financeiro = verifica_linha_texto(TextBox1, "CPF/CNPJ:")
                        If linha_financeiro <> 0 Then
                            debito = my_trim(conteudo_linha(TextBox1, linha_financeiro))
                            debito = my_trim(conteudo_linha_apostexto(debito, "CPF/CNPJ:"))
                            If Len(debito) = 18 Then
                                wc_cpfcnpj = debito
                            End If
                        End If
                    End If

                End If
            End If

            ' The loop bound is read back from cab_parcelas, which holds qtd_parcelas.
            For k = 1 To VariaveisPublicas.dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")

                VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Add()
                ' Each pass fills the row it has just added, which is the last row in parcelas.
                With VariaveisPublicas.dsImportaMemoria.parcelas.Rows(VariaveisPublicas.dsImportaMemoria.parcelas.Rows.Count - 1)
                    ' Instalment 1 is due on data_vencimento, which is still today. It takes the
                    ' amount from the first value line and wn_parcela_tipo.
                    If k = 1 Then
                        'PARCELA 1------------------------------------------------------------------------------------------------------
                        .Item("valor") = wn_parcela_val
                        .Item("id_formapag") = wn_parcela_tipo
                        .Item("vencimento") = data_vencimento
                        If wn_parcela_tipo = 1 Then
                            '1-Débito conta; 2-Boleto bancario; 3-Vinculo apolice de outra modalidade; 4-Carta de Credito
                            'PARCELA 1 TIPO DEBITO CONTA
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    Else
                        '-------------------------------------------------------------------------------------
                        .Item("valor") = wn_parcela_val_demais
                        ' Every instalment after the first gets the same amount and the same
                        ' payment type.
                        .Item("id_formapag") = wn_parcela_1
                        ' Only the month and year of data_vencimento are used. The day comes from
                        ' wn_dia_demais or today's day, so AddMonths clamping a day (31 Jan to 28
                        ' Feb) never shifts later due dates. Example: demais day 31 and three
                        ' instalments give today, then the last valid day of next month, then the
                        ' 31st (or fallback) of the month after.
                        data_vencimento = data_vencimento.AddMonths(1)
                        ' IIf returns Object, and the day is stored without zero padding; for
                        ' example, day 5 in March gives "5/03/" followed by the four-digit year.
                        ' IsDate and CDate then parse this day/month/year string under the current
                        ' culture.
                        wc_parcela_dia = IIf(wn_dia_demais = -1, Today.Day, wn_dia_demais)
                        wc_parcela_mes = Rotinas.strzeron(Month(data_vencimento), 2)
                        wc_parcela_ano = Rotinas.strzeron(Year(data_vencimento), 4)
                        wcvencimento = wc_parcela_dia + "/" + wc_parcela_mes + "/" + wc_parcela_ano
                        ' If the day does not exist in that month, the branches below step back to
                        ' 30, 29 and 28 until a valid date is found. For example, day 31 in a
                        ' 30-day month gives the 30th. Day 31 in February of a non-leap year fails
                        ' at 30 and 29 and ends on the 28th. Day 29 in such a February gives the
                        ' 28th.
                        If IsDate(wcvencimento) Then
                            .Item("vencimento") = CDate(wcvencimento)
                        Else
                            '28 
                            If wc_parcela_dia = "29" Then
                                wcvencimento = "28/" + wc_parcela_mes + "/" + wc_parcela_ano
                                If IsDate(wcvencimento) Then
                                    .Item("vencimento") = CDate(wcvencimento)
                                End If
                            End If
                            '29 utilizar o 28
                            If wc_parcela_dia = "30" Then
                                wcvencimento = "29/" + wc_parcela_mes + "/" + wc_parcela_ano
                                If IsDate(wcvencimento) Then
                                    .Item("vencimento") = CDate(wcvencimento)
                                Else
                                    wcvencimento = "28/" + wc_parcela_mes + "/" + wc_parcela_ano
                                    If IsDate(wcvencimento) Then
                                        .Item("vencimento") = CDate(wcvencimento)
                                    End If
                                End If
                            End If
                            '30
                            If wc_parcela_dia = "31" Then
                                wcvencimento = "30/" + wc_parcela_mes + "/" + wc_parcela_ano
                                If IsDate(wcvencimento) Then
                                    .Item("vencimento") = CDate(wcvencimento)
                                Else
                                    wcvencimento = "29/" + wc_parcela_mes + "/" + wc_parcela_ano
                                    If IsDate(wcvencimento) Then
                                        .Item("vencimento") = CDate(wcvencimento)
                                    Else
                                        wcvencimento = "28/" + wc_parcela_mes + "/" + wc_parcela_ano
                                        If IsDate(wcvencimento) Then
                                            .Item("vencimento") = CDate(wcvencimento)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                        'PARCELAS DEMAIS TIPO DEBITO CONTA
                        If wn_parcela_1 = 1 Then
                            '1-Débito conta; 2-Boleto bancario; 3-Vinculo apolice de outra modalidade; 4-Carta de Credito
                            .Item("codbanco") = wc_banco
                            .Item("agencia") = wc_agencia
                            .Item("conta") = wc_conta
                            .Item("pessoa") = wc_pessoa
                            .Item("cpfcnpj") = wc_cpfcnpj
                        End If
                    End If

                End With

            Next

            ' AcceptChanges sets the new rows' RowState to Unchanged instead of Added.
            VariaveisPublicas.dsImportaMemoria.parcelas.AcceptChanges()
            'PREMIOS--------------------------------------------
            VariaveisPublicas.dsImportaMemoria.premios.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.premios.Rows(0)
                .Item("premioliquido") = 0
                .Item("custoapolice") = 0
                .Item("adicional") = 0
                .Item("IOF") = 0
                'PREMIO LIQUIDO
                linha_financeiro = verifica_linha_texto(TextBox1, "Prêmio líquido (R$):")
                If linha_financeiro <> 0 Then
                    debito = my_trim(conteudo_linha(TextBox1, linha_financeiro))
                    debito = my_trim(conteudo_linha_apostexto(debito, "Prêmio líquido (R$):"))
                    debito = bloco_da_linha(debito, 1)
                    If IsNumeric(debito) Then
                        If debito <> "0,00" Then
                            .Item("premioliquido") = debito
                        End If
                    End If
                End If
                'CUSTO APOLICE
                linha_financeiro = verifica_linha_texto(TextBox1, "Custo da apólice (R$):")
                If linha_financeiro <> 0 Then
                    debito = my_trim(conteudo_linha(TextBox1, linha_financeiro))
                    debito = my_trim(conteudo_linha_apostexto(debito, "Custo da apólice (R$):"))
                    debito = bloco_da_linha(debito, 1)
                    If IsNumeric(debito) Then
                        If debito <> "0,00" Then
                            .Item("custoapolice") = debito
                        End If
                    End If
                End If
                'IOF
                linha_financeiro = verifica_linha_texto(TextBox1, "IOF (R$):")
                If linha_financeiro <> 0 Then
                    debito = my_trim(conteudo_linha(TextBox1, linha_financeiro))
                    debito = my_trim(conteudo_linha_apostexto(debito, "IOF (R$):"))
                    debito = bloco_da_linha(debito, 1)
                    If IsNumeric(debito) Then
                        If debito <> "0,00" Then
                            .Item("IOF") = debito
                        End If
                    End If
                End If
                'JUROS
                linha_financeiro = verifica_linha_texto(TextBox1, "Valor juros (R$):")
                If linha_financeiro <> 0 Then
                    debito = my_trim(conteudo_linha(TextBox1, linha_financeiro))
                    debito = my_trim(conteudo_linha_apostexto(debito, "Valor juros (R$):"))
                    debito = bloco_da_linha(debito, 1)
                    If IsNumeric(debito) Then
                        If debito <> "0,00" Then
                            .Item("adicional") = debito
                        End If
                    End If
                End If
                ' The broker discount is always written as 0; no caption is read for it.
                .Item("descontocorretor") = 0
            End With
            VariaveisPublicas.dsImportaMemoria.premios.AcceptChanges()

            ' confirma is set only when every step above has succeeded; an exception leaves it
            ' unchanged.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As System.Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills one cliente row, taking the name and person type from stImporta. When the "Dados do
    ''' Proponente" heading is present, it also fills one endereco row and, if a phone number is
    ''' found, one fones row. Personal details for person "F" are taken from the driver section only
    ''' when the driver is the proponent.
    ''' </summary>
    Public Function carregar_cliente_05177_2016() As Boolean
        Try
            Dim wc_nome As String
            Dim wc_endereco As String
            Dim wc_resto As String
            Dim wclinha As Integer

            VariaveisPublicas.dsImportaMemoria.cliente.Rows.Add()
            With VariaveisPublicas.dsImportaMemoria.cliente.Rows(0)
                ' -1 remains when none of the marital-status prefixes below match.
                .Item("ecivil") = -1
                .Item("pessoa") = VariaveisPublicas.stImporta.pessoa
                .Item("nome") = VariaveisPublicas.stImporta.nomecliente
                ' Birth date, marital status and sex are read only when the "Nome Condutor:"
                ' value, upper-cased, equals stImporta.nomecliente exactly. The comparison is
                ' case-sensitive, so nomecliente must also be upper case for a match.
                If VariaveisPublicas.stImporta.pessoa = "F" Then
                    '--------------Nascimento------------------------------------------------------------------
                    'Nome Condutor----------------------------------------------------------
                    wclinha = verifica_linha_texto(TextBox1, "Nome Condutor:")
                    If wclinha <> 0 Then
                        wc_nome = my_trim(conteudo_linha(TextBox1, wclinha))
                        wc_nome = my_trim(conteudo_linha_apostexto(wc_nome, "Nome Condutor:"))
                        wc_nome = UCase(wc_nome)
                        If VariaveisPublicas.stImporta.nomecliente = wc_nome Then
                            wclinha = verifica_linha_texto(TextBox1, "Data de nascimento:")
                            wc_nome = my_trim(conteudo_linha(TextBox1, wclinha))
                            wc_nome = my_trim(conteudo_linha_apostexto(wc_nome, "Data de nascimento:"))
                            If IsDate(wc_nome) Then
                                .Item("nascimento") = CDate(wc_nome)
                            End If
                            'estado civil-----------------------------------------------------------
                            wclinha = verifica_linha_texto(TextBox1, "Estado Civil:")
                            wc_nome = my_trim(conteudo_linha(TextBox1, wclinha))
                            wc_nome = my_trim(conteudo_linha_apostexto(wc_nome, "Estado Civil:"))
                            ' Only the first five letters are compared, in upper, lower or title
                            ' case. The codes assigned are: 1 for SOLTE, 2 for CASAD, 3 for DIVOR
                            ' or SEPAR, 4 for DISQU, and 5 for VIUVO with or without the accent.
                            ' Any other spelling or casing leaves -1.
                            Select Case Mid(wc_nome, 1, 5)
                                Case "CASAD", "casad", "Casad"
                                    .Item("ecivil") = 2
                                Case "SOLTE", "solte", "Solte"
                                    .Item("ecivil") = 1
                                Case "DISQU", "disqu", "Disqu"
                                    .Item("ecivil") = 4
                                Case "DIVOR", "divor", "Divor", "SEPAR", "separ", "Separ"
                                    .Item("ecivil") = 3
                                Case "VIUVO", "viuvo", "Viuvo", "VIÚVO", "viúvo", "Viúvo"
                                    .Item("ecivil") = 5
                            End Select
                            'GENERO
                            wclinha = verifica_linha_texto(TextBox1, "Sexo:")
                            wc_nome = my_trim(conteudo_linha(TextBox1, wclinha))
                            wc_nome = my_trim(conteudo_linha_apostexto(wc_nome, "Sexo:"))
                            ' The search leaves off the first letter, so "Feminino" and "feminino"
                            ' both match, and likewise for "Masculino". If neither matches, sexo
                            ' is not written.
                            If verificar_texto_existe_string(wc_nome, "eminino") Then
                                .Item("sexo") = "F"

                            ElseIf verificar_texto_existe_string(wc_nome, "asculino") Then
                                .Item("sexo") = "M"
                            End If
                        End If
                    End If
                    ' The document fields start empty and are overwritten only by a CPF found
                    ' below.
                    .Item("tipodoc") = 1
                    .Item("numerocnh") = ""
                    .Item("orgaodoc") = ""
                    .Item("numerodoc") = ""
                    .Item("cpf") = ""
                    wclinha = verifica_linha_texto(TextBox1, "Dados do Proponente")
                    If wclinha <> 0 Then
                        ' The proponent's details are taken from the line right after the "Dados
                        ' do Proponente" heading. The CPF is the text after "CPF:", kept only when
                        ' it has 14 characters.
                        wc_nome = my_trim(conteudo_linha(TextBox1, wclinha + 1))
                        wc_nome = my_trim(conteudo_linha_apostexto(wc_nome, "Proponente:"))
                        If verificar_texto_existe_string(wc_nome, "CPF") Then
                            wc_nome = conteudo_linha_apostexto(wc_nome, "CPF:")
                            wc_nome = my_trim(wc_nome)
                            If Len(wc_nome) = 14 Then
                                .Item("cpf") = wc_nome
                            End If
                        End If
                    End If
                Else
                    wclinha = verifica_linha_texto(TextBox1, "Dados do Proponente")
                    If wclinha <> 0 Then
                        wc_nome = my_trim(conteudo_linha(TextBox1, wclinha + 1))
                        wc_nome = my_trim(conteudo_linha_apostexto(wc_nome, "Proponente:"))
                        ' For a non-"F" client the CNPJ after "CNPJ:" is kept only at 18
                        ' characters. If it is not found, the cnpj column is not written at all.
                        If verificar_texto_existe_string(wc_nome, "CNPJ") Then
                            wc_nome = conteudo_linha_apostexto(wc_nome, "CNPJ:")
                            wc_nome = my_trim(wc_nome)
                            If Len(wc_nome) = 18 Then
                                .Item("cnpj") = wc_nome
                            End If
                        End If
                    End If
                End If
            End With

            ' In both branches wclinha last held the "Dados do Proponente" lookup, so the address
            ' is parsed only when that heading exists.
            If wclinha <> 0 Then

                VariaveisPublicas.dsImportaMemoria.endereco.Rows.Add()
                ' The address block is the text between "Dados do Proponente" and "Dados do
                ' Produto". Each field is then cut between neighbouring captions, so the block is
                ' expected in the order Endereço, Bairro, Telefone, Cidade, Estado, CEP.
                wc_nome = conteudo_linha_entretexto(TextBox1.Text, "Dados do Proponente", "Dados do Produto")
                wc_nome = my_trim(wc_nome)
                wc_endereco = conteudo_linha_entretexto(wc_nome, "Endereço:", "Bairro:")
                wc_endereco = my_trim(wc_endereco)
                ' The text before the first space becomes the street type. For example, "RUA DAS
                ' FLORES, 10, AP 2" gives the type "RUA", the street "DAS FLORES", and the
                ' remainder ", 10, AP 2". After the leading comma is dropped, that remainder gives
                ' number "10" and complement "AP 2".
                wc_resto = conteudo_linha_antestexto(wc_endereco, " ", False)
                wc_resto = my_trim(wc_resto)
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("tipologradouro") = wc_resto

                ' The street name is the text from the street type up to the first comma. The
                ' remainder is whatever follows that name.
                wc_resto = conteudo_linha_entretexto(wc_endereco, wc_resto, ",")
                wc_resto = my_trim(wc_resto)
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("logradouro") = wc_resto
                wc_endereco = conteudo_linha_apostexto(wc_endereco, wc_resto)
                wc_endereco = my_trim(wc_endereco)

                ' A comma left at the start of the remainder is removed, so the number can be cut
                ' before the next comma.
                If Mid(wc_endereco, 1, 1) = "," Then
                    wc_endereco = Mid(wc_endereco, 2, Len(wc_endereco) - 1)
                End If
                If verificar_texto_existe_string(wc_endereco, ",") Then
                    wc_resto = conteudo_linha_antestexto(wc_endereco, ",", False)
                    wc_resto = my_trim(wc_resto)
                    ' The number is cut to 10 characters and the complement to 20.
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(wc_resto, 1, 10)

                    wc_resto = conteudo_linha_apostexto(wc_endereco, ",")
                    wc_resto = my_trim(wc_resto)
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = Mid(wc_resto, 1, 20)
                Else
                    ' Without a comma, the whole remainder becomes the number and the complement
                    ' is left empty.
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("numero") = Mid(wc_endereco, 1, 10)
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("complemento") = ""
                End If

                'Bairro:------------------------------------------------------------------------------------
                wc_endereco = conteudo_linha_entretexto(wc_nome, "Bairro:", "Telefone:")
                wc_endereco = my_trim(wc_endereco)
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("bairro") = wc_endereco

                'Cidade----------------------------------------------------------------------------------------------------
                wc_endereco = conteudo_linha_entretexto(wc_nome, "Cidade:", "Estado:")
                wc_endereco = my_trim(wc_endereco)
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cidade") = wc_endereco
                'Estado----------------------------------------------------------------------------------------------------
                wc_endereco = conteudo_linha_entretexto(wc_nome, "Estado:", "CEP:")
                wc_endereco = my_trim(wc_endereco)
                VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("estado") = wc_endereco
                'CEP----------------------------------------------------------------------------------------------
                wc_endereco = conteudo_linha_apostexto(wc_nome, "CEP:")
                wc_endereco = my_trim(wc_endereco)
                ' The postcode is kept only if at least 9 characters follow "CEP:", and only the
                ' first 9 are used, which fits the form 00000-000.
                If Len(wc_endereco) >= 9 Then
                    wc_endereco = Mid(wc_endereco, 1, 9)
                    VariaveisPublicas.dsImportaMemoria.endereco.Rows(VariaveisPublicas.dsImportaMemoria.endereco.Rows.Count - 1).Item("cep") = wc_endereco
                End If

                'telefones------------------------------------------------------------------------------------------------
                wc_endereco = conteudo_linha_entretexto(wc_nome, "Telefone:", "Cidade:")
                wc_endereco = my_trim(wc_endereco)
                'Celular------------------------------------------------------------------------------------------
                If Len(wc_endereco) > 8 Then
                    wc_endereco = "(" + Mid(wc_endereco, 1, 2) + ") " + Mid(wc_endereco, 3, Len(wc_nome) - 2)
                    VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                    VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wc_endereco
                ElseIf wc_endereco <> "" Then
                    VariaveisPublicas.dsImportaMemoria.fones.Rows.Add()
                    VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("tipo") = 6
                    VariaveisPublicas.dsImportaMemoria.fones.Rows(VariaveisPublicas.dsImportaMemoria.fones.Rows.Count - 1).Item("numero") = wc_endereco
                End If
            End If

            ' As in the financial function, confirma is set only when no exception occurred.
            VariaveisPublicas.stImporta.confirma = True
            Return True
        Catch ex As System.Exception
            Return False
        End Try
    End Function

End Class
