' Reads an endorsement or renewal proposal that has been loaded into TextBox1 as text and fills
' the in-memory dataset with one installment header, one row per installment and one premium row.
' Labels in the text locate each value: start date, total premium sign, installment count, billing
' type, debit day, installment amounts, bank data and the premium breakdown. The billing letter
' picks a payment code, and that code decides how each parcelas row is filled. Only the debit path
' computes monthly due dates and copies bank and taxpayer data. Each value is read in an order
' that later steps rely on: tipomovimento, qtdparcelas, stformapag and transcobrador are all set
' before the installment loop runs.
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports System
Imports System.Data.SqlTypes
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Windows.Forms.Control
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Threading.Thread

Partial Public Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True after setting stImporta.confirma, and False on any exception. Rows already
    ''' added to cab_parcelas, parcelas or premios before a failure stay in those tables.
    ''' </summary>
    Public Function carregar_financeiro_05355_endosso() As Boolean
        Try
            Dim stvencimento As String
            Dim varIOF As Single
            Dim stfp As String, Stempresa As String
            Dim stULinha As String, datavigencia As Date, stformapag As String
            Dim vlin As Integer, vform As Integer, stdata As String
            ' 'é o id_formapag para carregar no vfp

            Dim transcobrador As Integer

            stvencimento = ""
            ' Reads row 0 of the ramos table on the financial form, so an empty ramos table throws
            ' and the function returns False.
            varIOF = frmFinanceiroProposta.DsetCadastro.ramos.Rows(0).Item("iof")
            stULinha = ""
            stfp = ""
            Stempresa = ""
            transcobrador = -1

            ' Today is the fallback start date when the proposal type is neither "R" nor "E" or
            ' when no valid date follows the label.
            datavigencia = System.DateTime.Today
            Select Case stImporta.tipoproposta
                Case "R"
                    vlin = verifica_linha_texto(TextBox1, "Dados do Seguro: Vigência")
                    If vlin <> 0 Then ' tratamento do formato antigo
                        stdata = my_trim(conteudo_linha(TextBox1, vlin))
                        stdata = my_trim(conteudo_linha_apostexto(stdata, "Vigência às 24h de:"))
                        ' Keeps only the digits and slashes of the date text. IsDate then decides
                        ' whether the text replaces the fallback, so a malformed date leaves today
                        ' in place.
                        stdata = conteudo_linha_enquanto_cadeia(stdata, "0123456789/")
                        If IsDate(stdata) Then
                            datavigencia = stdata
                        End If
                    End If
                Case "E"
                    vlin = verifica_linha_texto(TextBox1, "Vigência End")
                    If vlin <> 0 Then ' tratamento do formato antigo
                        stdata = my_trim(conteudo_linha(TextBox1, vlin))
                        stdata = my_trim(conteudo_linha_apostexto(stdata, "End às 24h de:"))
                        stdata = conteudo_linha_enquanto_cadeia(stdata, "0123456789/")
                        If IsDate(stdata) Then
                            datavigencia = stdata
                        End If
                    End If
            End Select


            ' Boleto is the default billing code; it is kept when no "Qt. Parc:" line exists or
            ' the billing letter is not D, C or F.
            stformapag = "21" 'corresponde boleto
            ' Expects cab_parcelas to be empty, because the new row is then addressed as Rows(0).
            ' If an older row were present, the values below would overwrite that row instead.
            dsImportaMemoria.cab_parcelas.Rows.Add() ' adiciona um registro só na tabela  cab_parcelas
            With dsImportaMemoria.cab_parcelas.Rows(0)
                .Item("tipomovimento") = 1
                .Item("qtdparcelas") = 1
            End With

            vlin = verifica_linha_texto(TextBox1, "Prêmio Total:")
            If vlin <> 0 Then
                stdata = my_trim(conteudo_linha(TextBox1, vlin))
                stdata = my_trim(conteudo_linha_apostexto(stdata, "Prêmio Total:"))
                ' A leading minus on the total premium marks the movement as 2. That value later
                ' switches the amount parsing to the refund label and skips the installment-value
                ' lookup.
                If Mid(stdata, 1, 1) = "-" Then
                    With dsImportaMemoria.cab_parcelas.Rows(0)
                        .Item("tipomovimento") = 2
                    End With
                End If
            End If


            vlin = verifica_linha_texto(TextBox1, "Qt. Parc:")
            If vlin <> 0 Then
                stdata = my_trim(conteudo_linha(TextBox1, vlin))

                ' Verifica a Quantidade de parcelas
                stvencimento = my_trim(conteudo_linha_apostexto(stdata, "Qt. Parc:"))
                ' Only the leading digits are kept, so text such as "4 x" yields 4. A non-numeric
                ' result keeps the default of one installment.
                stvencimento = conteudo_linha_enquanto_cadeia(stvencimento, "0123456789")
                If IsNumeric(stvencimento) Then
                    With dsImportaMemoria.cab_parcelas.Rows(0)
                        .Item("qtdparcelas") = Val(stvencimento)
                    End With
                End If

                ' Verifica a forma de pagamento
                stvencimento = my_trim(conteudo_linha_apostexto(stdata, "Cobrança:"))
                ' Only the first letter after "Cobrança:" is tested. D gives code 52, C gives 97
                ' and F gives 21, and any other letter leaves the default.
                Select Case Mid(stvencimento, 1, 1)
                    Case "D"
                        stformapag = 52
                        stvencimento = my_trim(conteudo_linha_apostexto(stdata, "Débito em C/C -"))
                        ' The first block after the debit label is taken as the debit day. It is
                        ' stored in transcobrador only when it is numeric, so the fallback below
                        ' runs otherwise.
                        stvencimento = bloco_da_linha(stvencimento, 1)
                        If IsNumeric(stvencimento) Then
                            transcobrador = stvencimento
                        End If
                    Case "C"
                        stformapag = 97
                    Case "F"
                        stformapag = 21
                End Select
            End If

            ' Runs only when no debit day has been found yet, so a day given on the "Cobrança"
            ' line wins over this one.
            If transcobrador = -1 Then
                vlin = verifica_linha_texto(TextBox1, "Datas para débito")
                If vlin <> 0 Then
                    ' The schedule is read from the line after the "Datas para débito" label, not
                    ' from the label line itself.
                    stdata = conteudo_linha(TextBox1, (vlin + 1))
                    If verificar_texto_existe_string(stdata, "Todo dia") Then
                        stdata = ultimo_bloco(stdata)
                        If Mid(stdata, 1, 1) = "[" Then
                            ' Strips surrounding brackets one side at a time, so "[10]" becomes
                            ' "10" and a bare "10" passes unchanged.
                            stdata = Mid(stdata, 2, Len(stdata) - 1)
                        End If
                        If Mid(stdata, Len(stdata), 1) = "]" Then
                            stdata = Mid(stdata, 1, Len(stdata) - 1)
                        End If
                        If IsNumeric(stdata) Then
                            transcobrador = stdata
                        End If
                    End If
                End If
            End If

            Dim vprimvalor As Single, vdemaisvalor As Single
            vprimvalor = 0
            vdemaisvalor = 0
            ' Movement 1 means a positive total. Here the first-installment value and the
            ' later-installment value are searched separately.
            If dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1 Then
                vlin = verifica_linha_texto(TextBox1, "Parcelamento:")
                If vlin <> 0 Then
                    stdata = my_trim(conteudo_linha(TextBox1, vlin))
                    stvencimento = ultimo_bloco(stdata)
                    ' When the last block on the "Parcelamento:" line is numeric, the amount is
                    ' cut from the end of that line. Otherwise the whole next line is taken as the
                    ' amount.
                    If IsNumeric(stvencimento) Then
                        stvencimento = conteudo_linha_enquanto_cadeia_inverso(stdata, "01234567890,.")
                        stvencimento = conteudo_linha_enquanto_cadeia_inverso(stvencimento, "01234567890,.")
                    Else
                        stvencimento = my_trim(conteudo_linha(TextBox1, vlin + 1))
                    End If
                    If IsNumeric(stvencimento) Then
                        vprimvalor = stvencimento
                    End If

                    stvencimento = my_trim(conteudo_linha_apostexto(stdata, "Parcelamento:"))
                    stvencimento = bloco_da_linha(stvencimento, 1)
                    If IsNumeric(stvencimento) Then
                        ' When the count after "Parcelamento:" equals qtdparcelas, every
                        ' installment has the same value as the first.
                        If Val(stvencimento) = dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") Then
                            vdemaisvalor = vprimvalor
                        End If
                    End If

                    If vdemaisvalor = 0 AndAlso dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") <> 1 Then
                        ' Builds the label for the remaining installments from the count. For
                        ' example, qtdparcelas 4 gives "+ 3 de", and the amount is cut from the
                        ' end of that line.
                        stvencimento = "+ " & dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas") - 1 & " de"
                        vlin = verifica_linha_texto(TextBox1, stvencimento)
                        stdata = my_trim(conteudo_linha(TextBox1, vlin))
                        stvencimento = conteudo_linha_enquanto_cadeia_inverso(stdata, "01234567890,.")
                        stvencimento = conteudo_linha_enquanto_cadeia_inverso(stvencimento, "01234567890,.")
                        If IsNumeric(stvencimento) Then
                            vdemaisvalor = stvencimento
                        End If

                    End If



                End If
            Else
                ' For a negative total only the refund amount is read. vdemaisvalor stays 0, so
                ' any installment after the first is written with value 0.
                vlin = verifica_linha_texto(TextBox1, "Parcelamento: Prêmio a restituir:")
                If vlin <> 0 Then
                    stdata = my_trim(conteudo_linha(TextBox1, vlin))
                    stvencimento = conteudo_linha_enquanto_cadeia_inverso(stdata, "01234567890,.")
                    stvencimento = conteudo_linha_enquanto_cadeia_inverso(stvencimento, "01234567890,.")
                    If IsNumeric(stvencimento) Then
                        vprimvalor = stvencimento
                    End If
                End If

            End If


            'espelha as parcelas para o dataset, tratando outras formas de pagamento
            For f As Integer = 1 To dsImportaMemoria.cab_parcelas.Rows(0).Item("qtdparcelas")
                ' One parcelas row is appended per installment, and Rows(Count - 1) always
                ' addresses the row just added.
                dsImportaMemoria.parcelas.Rows.Add() ' ADICIONA UM REGISTRO EM BRANCO
                With dsImportaMemoria.parcelas.Rows(dsImportaMemoria.parcelas.Rows.Count - 1)
                    'esta parte do código trata cada possibilidade de forma de pagamento
                    Select Case stformapag
                        ' Card code: fixed id_formapag 5 and codbandeira 5 with an empty card
                        ' number; no due date is set on this path.
                        Case "97"
                            .Item("id_formapag") = 5
                            .Item("codbandeira") = 5
                            .Item("ncartao") = ""

                            If f = 1 Then
                                .Item("valor") = vprimvalor
                            Else
                                .Item("valor") = vdemaisvalor
                            End If

                        Case "52"
                            ' Debit code 52 is the only path that sets due dates and bank data for
                            ' each installment.
                            .Item("id_formapag") = 1
                            If f = 1 Then
                                .Item("valor") = vprimvalor

                            Else
                                .Item("valor") = vdemaisvalor
                            End If

                            ' Em caso de 12 pagamentos que pode ser o de 29, 30 ou 31 Processar e gerar
                            ' o dia do vencimento para todas as prestações, variando de acordo com os meses.

                            If f = 1 Then
                                ' The first installment falls on the start date itself. Later
                                ' installments move forward from this date one month per pass.
                                .Item("vencimento") = datavigencia
                                ' Without a debit day in the text, later installments use the start day.
                                If transcobrador = -1 Then transcobrador = DateAndTime.Day(datavigencia)
                            Else
                                ' datavigencia is carried across passes, and AddMonths clamps to
                                ' the month end. So after 31/01 it becomes 28/02 or 29/02, and the
                                ' next pass gives the 28th or 29th of March; the due day is still
                                ' rebuilt from transcobrador.
                                datavigencia = datavigencia.AddMonths(1) ' adiciona mais um mês a data como primeira parcela

                                stULinha = transcobrador
                                stfp = strzeron(Month(datavigencia), 2)
                                Stempresa = strzeron(Year(datavigencia), 4)
                                ' The string is built as day/month/year from the debit day and the
                                ' shifted month. Whether IsDate accepts it therefore depends on a
                                ' culture that reads dates in that order.
                                stvencimento = stULinha & "/" & stfp & "/" & Stempresa

                                ' When the debit day does not exist in the month, the cascade
                                ' below tries earlier days. For example, day 31 in April fails,
                                ' then "30/04" is accepted; in a non-leap February, 31, 30 and 29
                                ' all fail and 28 is used.
                                If IsDate(stvencimento) Then
                                    .Item("vencimento") = CType(stvencimento, Date)
                                Else
                                    ' Testa data e altera o mês o mês de fevereiro
                                    If stULinha = "29" Then
                                        stvencimento = "28" & "/" & stfp & "/" & Stempresa
                                        If IsDate(stvencimento) Then ' mês de favereiro
                                            .Item("vencimento") = CType(stvencimento, Date)
                                        End If
                                    End If

                                    If stULinha = "30" Then
                                        stvencimento = "29" & "/" & stfp & "/" & Stempresa
                                        If IsDate(stvencimento) Then ' mês de favereiro
                                            .Item("vencimento") = CType(stvencimento, Date)
                                        Else
                                            ' Testa data e altera o mês o mês de fevereiro caiu no 29
                                            stvencimento = "28" & "/" & stfp & "/" & Stempresa
                                            If IsDate(stvencimento) Then ' mês de favereiro
                                                .Item("vencimento") = CType(stvencimento, Date)
                                            End If
                                        End If
                                    End If

                                    If stULinha = "31" Then
                                        stvencimento = "30" & "/" & stfp & "/" & Stempresa
                                        If IsDate(stvencimento) Then ' mês de favereiro
                                            .Item("vencimento") = CType(stvencimento, Date)
                                        Else
                                            ' Testa data e altera o mês o mês de fevereiro caiu no 29
                                            stvencimento = "29" & "/" & stfp & "/" & Stempresa
                                            If IsDate(stvencimento) Then ' mês de favereiro
                                                .Item("vencimento") = CType(stvencimento, Date)
                                            Else
                                                ' Testa data e altera o mês o mês de fevereiro caiu no 28
                                                stvencimento = "28" & "/" & stfp & "/" & Stempresa
                                                If IsDate(stvencimento) Then ' mês de favereiro
                                                    .Item("vencimento") = CType(stvencimento, Date)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If

                            ' aqui entra parte do cobrador e dos dados para efetivar o débito em conta caso
                            ' seja esta a forma de pagamento
                            ' COMEÇA a rotina do cobrador
                            vlin = verifica_linha_texto(TextBox1, "Banco:")
                            ' The bank lookup repeats on every pass of the loop, so every
                            ' installment row receives the same bank, branch, account and taxpayer
                            ' data.
                            If vlin <> 0 Then
                                stdata = conteudo_linha(TextBox1, vlin)
                                stvencimento = conteudo_linha_apostexto(stdata, "Banco:")
                                ' Only the leading digits after "Banco:" are stored as the bank
                                ' code, and only when they form a number.
                                stvencimento = conteudo_linha_enquanto_cadeia(stvencimento, "0123456789")
                                If IsNumeric(stvencimento) Then
                                    .Item("codbanco") = stvencimento
                                End If
                                stvencimento = conteudo_linha_apostexto(stdata, "Agência:")
                                stvencimento = conteudo_linha_enquanto_cadeia(stvencimento, "0123456789-")
                                vform = Len(stvencimento)
                                ' A lone hyphen or empty text leaves the branch unset. A trailing
                                ' hyphen is dropped, so "1234-" is stored as "1234", while
                                ' "1234-5" is kept whole.
                                If vform >= 1 AndAlso stvencimento <> "-" Then
                                    If Mid(stvencimento, vform, 1) = "-" Then
                                        .Item("agencia") = Mid(stvencimento, 1, vform - 1)
                                    Else
                                        .Item("agencia") = stvencimento
                                    End If
                                End If
                                stvencimento = conteudo_linha_apostexto(stdata, "Conta:")
                                stvencimento = conteudo_linha_enquanto_cadeia(stvencimento, "0123456789-")
                                ' The account keeps digits and hyphens as read and is stored even
                                ' when empty.
                                .Item("conta") = stvencimento
                                .Item("pessoa") = stImporta.pessoa
                                If stImporta.pessoa = "F" Then
                                    vlin = verifica_linha_texto(TextBox1, "Pessoa: Física CPF:")
                                    If vlin <> 0 Then
                                        stdata = my_trim(conteudo_linha(TextBox1, vlin))
                                        stdata = my_trim(conteudo_linha_apostexto(stdata, "Pessoa: Física CPF:"))
                                        stdata = my_trim(conteudo_linha_enquanto_cadeia(stdata, "0123456789.-"))
                                        ' The individual taxpayer number is rebuilt from fixed
                                        ' character positions of the digit-and-separator text,
                                        ' inserting dots between the groups.
                                        stdata = Mid(stdata, 1, 3) & "." & Mid(stdata, 4, 3) & "." & Mid(stdata, 7, 3) & Mid(stdata, 10, 3)
                                        .Item("cpfcnpj") = stdata
                                    End If
                                Else
                                    vlin = verifica_linha_texto(TextBox1, "Pessoa: Jurídica CGC:")
                                    If vlin <> 0 Then
                                        stdata = my_trim(conteudo_linha(TextBox1, vlin))
                                        stdata = my_trim(conteudo_linha_apostexto(stdata, "Pessoa: Jurídica CGC:"))
                                        stdata = my_trim(conteudo_linha_enquanto_cadeia(stdata, "0123456789.-/"))
                                        ' The company taxpayer number is rebuilt from fixed
                                        ' character positions, starting at the second character,
                                        ' with dots and a slash inserted.
                                        stdata = Mid(stdata, 2, 2) & "." & Mid(stdata, 4, 3) & "." & Mid(stdata, 7, 3) & "/" & Mid(stdata, 11, 7)
                                        .Item("cpfcnpj") = stdata
                                    End If
                                End If
                            End If
                            'TERMINA a rotina do cobrador
                        Case "21", "25"
                            ' Codes 21 and 25 store id_formapag 3 with the parsed amounts; no due
                            ' date or bank data is set.
                            .Item("id_formapag") = 3 'caso seja 105 (boleto) (Cielo), deve ser alterado para 3 (Cielo)
                            If f = 1 Then
                                .Item("valor") = vprimvalor
                            Else
                                .Item("valor") = vdemaisvalor
                            End If

                    End Select
                End With

            Next

            Dim st_adicional As String

            ' Expects premios to be empty, because the new row is then Rows(0). All four amounts
            ' start at 0, so any value not found in the text stays 0.
            dsImportaMemoria.premios.Rows.Add()
            With dsImportaMemoria.premios.Rows(0)
                .Item("adicional") = 0
                .Item("iof") = 0
                .Item("custoapolice") = 0
                .Item("premioliquido") = 0
            End With
            st_adicional = "Adic.Frac. ( 0,00%):"
            ' The label with the zero percentage is tried first and the shorter "Adic.Frac."
            ' prefix second, and the matching label is later cut from the line.
            vlin = verifica_linha_texto(TextBox1, st_adicional)
            If vlin = 0 Then
                st_adicional = "Adic.Frac."
                vlin = verifica_linha_texto(TextBox1, st_adicional)
            End If
            If vlin <> 0 Then
                stdata = my_trim(conteudo_linha(TextBox1, vlin))
                stdata = my_trim(conteudo_linha_apostexto(stdata, st_adicional))
                If stdata <> "0,00" Then
                    If IsNumeric(stdata) Then
                        dsImportaMemoria.premios.Rows(0).Item("adicional") = stdata
                    End If
                End If

                ' IOF, policy cost and total premium are expected on the three lines directly
                ' after the adicional line, at offsets +1, +2 and +3.
                stdata = my_trim(conteudo_linha(TextBox1, vlin + 1))
                stdata = my_trim(conteudo_linha_apostexto(stdata, "IOF:"))
                If stdata <> "0,00" Then
                    If IsNumeric(stdata) Then
                        dsImportaMemoria.premios.Rows(0).Item("iof") = stdata
                    End If
                End If

                stdata = my_trim(conteudo_linha(TextBox1, vlin + 2))
                stdata = my_trim(conteudo_linha_apostexto(stdata, "Custo de Apólice:"))
                If stdata <> "0,00" Then
                    If IsNumeric(stdata) Then
                        dsImportaMemoria.premios.Rows(0).Item("custoapolice") = stdata
                    End If
                End If

                ' Coloquei a instrução abaixo porque se tem prêmio total em negativo este valor é revertido para positivo no adicional
                stdata = my_trim(conteudo_linha(TextBox1, vlin + 3))
                stdata = my_trim(conteudo_linha_apostexto(stdata, "Prêmio Total:"))
                ' Digits, separators and the minus sign are kept, so a negative total survives to
                ' the sign check below.
                stdata = conteudo_linha_enquanto_cadeia(stdata, "0123456789,.-")
                If stdata <> "0,00" Then
                    If IsNumeric(stdata) Then
                        dsImportaMemoria.premios.Rows(0).Item("premioliquido") = stdata
                        If dsImportaMemoria.premios.Rows(0).Item("premioliquido") < 0 Then
                            dsImportaMemoria.premios.Rows(0).Item("premioliquido") = dsImportaMemoria.premios.Rows(0).Item("premioliquido") * -1
                        End If
                        ' The net premium is the absolute total minus the add-ons. For example, a
                        ' total of -1.050,00 with adicional 0, IOF 50,00 and policy cost 0 gives
                        ' 1.050,00 - 50,00 = 1.000,00.
                        dsImportaMemoria.premios.Rows(0).Item("premioliquido") = dsImportaMemoria.premios.Rows(0).Item("premioliquido") - (dsImportaMemoria.premios.Rows(0).Item("adicional") + dsImportaMemoria.premios.Rows(0).Item("iof") + dsImportaMemoria.premios.Rows(0).Item("custoapolice"))
                    End If
                End If

            End If
            'torna zerado campo descontocorretor
            dsImportaMemoria.premios.Rows(0).Item("descontocorretor") = 0

            ' Only the premios table is marked unchanged; cab_parcelas and parcelas keep their
            ' added-row state.
            dsImportaMemoria.premios.AcceptChanges()
            ' Success is signalled both through stImporta.confirma and through the return value.
            stImporta.confirma = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
