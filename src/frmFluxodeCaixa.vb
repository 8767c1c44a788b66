' Builds a cash-flow grid by day from four queries: commissions split by percentage, commissions
' that are not split, extra entries, and open payables. All four use the same date range, and
' three of them are filtered by producer or cost centre according to the checked combo items. The
' Load handler creates the working tables and fills the combos. cmdFiltro_Click then validates the
' filters, loads each query into ds, and merges them by date into dsFluxo.fluxodecaixa. It then
' renders that table into dbg with a TOTAL row, sorts the grid by the dtos column and fills a
' running balance. cmdImprimir_Click copies the grid rows as shown into a report dataset.
Imports System.Data.OleDb

Public Class frmFluxodeCaixa
    ''' <summary>
    ''' Holds both the lookup tables (parametros, produtores, lojas) and the query results. Combo
    ''' item positions are matched to row positions in the lookup tables, so these tables must not
    ''' be reordered or reloaded on their own.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Used as scratch storage, one row per distinct date, with receber and pagar columns filled in
    ''' by the merge loops in cmdFiltro_Click.
    ''' </summary>
    Public dsFluxo As New dsRelatorios
    Dim wl_primeira As Boolean = True

    ''' <summary>
    ''' The tables must exist before carrega_combos fills them and before cmdFiltro_Click clears and
    ''' refills the result tables by name.
    ''' </summary>
    Private Sub frmFluxodeCaixa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cria as tabelas
        criar_tabela("parametros", ds)
        criar_tabela("produtores", ds)
        criar_tabela("lojas", ds)
        criar_tabela("comissoes", ds)
        criar_tabela("comissoesextras", ds)
        criar_tabela("extras", ds)
        criar_tabela("cabpagar", ds)

        iniciar_form()
        carrega_combos()
        trava_grid(dbg)
    End Sub

    ''' <summary>
    ''' Resets the filters so that only the date checkboxes are on, with both date editors empty.
    ''' consiste_campos therefore rejects a search until dates are picked or those boxes are
    ''' unchecked. Always returns True.
    ''' </summary>
    Function iniciar_form()
        chkLoja.Checked = False
        cmbLoja.Enabled = False
        chkProdutor.Checked = False
        cmbProdutor.Enabled = False
        
        chkDe.Checked = True
        chkAte.Checked = True
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing

        dbg.Rows.Clear()

        Return True
    End Function

    ''' <summary>
    ''' Loads producers ordered by ordem and cost centres ordered by codigo, then adds one combo
    ''' item per row in the same order. This makes combo item i correspond to table row i, which
    ''' cmdFiltro_Click relies on when it reads codprod and chave.
    ''' </summary>
    Function carrega_combos()

        abrir_cn()

        carrega_tabela("produtores", "produtores", "ordem", ds)
        carrega_tabela("lojas", "centrocusto", "codigo", ds)

        ' Only the nome column is loaded. cmdImprimir_Click reads row 0 of this table for the
        ' report header.
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()

        'Produtores
        cmbProdutor.Properties.Items.Clear()
        ' The semicolon separator is applied to the combo's text of checked items. Filtering reads
        ' each item's CheckState, not that text.
        cmbProdutor.Properties.SeparatorChar = ";"c

        For i As Integer = 0 To ds.Tables("produtores").Rows.Count - 1
            Dim dr As DataRow = ds.Tables("produtores").Rows(i)

            cmbProdutor.Properties.Items.Add(Trim(dr("nome")))

            dr = Nothing
        Next

        'Lojas
        cmbLoja.Properties.Items.Clear()
        cmbLoja.Properties.SeparatorChar = ";"c

        For i As Integer = 0 To ds.Tables("lojas").Rows.Count - 1
            Dim dr As DataRow = ds.Tables("lojas").Rows(i)

            cmbLoja.Properties.Items.Add(Trim(dr("nome")))

            dr = Nothing
        Next

        Return True
    End Function

    Private Sub chkDe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDe.CheckedChanged
        dteInicio.Enabled = chkDe.Checked
    End Sub

    Private Sub chkAte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAte.CheckedChanged
        dteFinal.Enabled = chkAte.Checked
    End Sub

    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub

    Private Sub chkLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    ''' <summary>
    ''' Disposing the form closes it, and all loaded data is dropped with it.
    ''' </summary>
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        ' Stops before any query runs if a checked filter has no selection or a checked date box
        ' has no date.
        If Not consiste_campos() Then
            Exit Sub
        End If

        Dim wc_str As String = ""
        Dim wc_strextra As String = ""
        Dim wc_lojaextra As String = ""
        Dim wc_acharloja As String = ""

        'Produtor
        If chkProdutor.Checked Then
            'busca cada item selecionados
            For wn_item As Integer = 0 To cmbProdutor.Properties.Items.Count - 1
                If cmbProdutor.Properties.Items(wn_item).CheckState = CheckState.Checked Then
                    If wc_str = "" Then
                        ' The code is read from the table row at the same index as the combo item,
                        ' based on the order set by carrega_combos.
                        wc_str = ("com_rateio.codprod=" & ds.Tables("produtores").Rows(wn_item)("codprod"))
                    Else
                        wc_str = wc_str & " or com_rateio.codprod=" & ds.Tables("produtores").Rows(wn_item)("codprod")
                    End If
                    If wc_strextra = "" Then
                        wc_strextra = ("com_parcelas.codprodextra=" & ds.Tables("produtores").Rows(wn_item)("codprod"))
                    Else
                        wc_strextra = wc_strextra & " or com_parcelas.codprodextra=" & ds.Tables("produtores").Rows(wn_item)("codprod")
                    End If
                    If wc_lojaextra = "" Then
                        wc_lojaextra = ("com_extra.codprod=" & ds.Tables("produtores").Rows(wn_item)("codprod"))
                    Else
                        wc_lojaextra = wc_lojaextra & " or com_extra.codprod=" & ds.Tables("produtores").Rows(wn_item)("codprod")
                    End If
                End If
            Next

            If wc_str <> "" Then
                wc_str = " and (" & wc_str & ")"
            End If

            If wc_strextra <> "" Then
                wc_strextra = " and (" & wc_strextra & ")"
            End If
            If wc_lojaextra <> "" Then
                wc_lojaextra = " and (" & wc_lojaextra & ")"
            End If
        End If

        'Datas
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' Selects only parcels flagged rateioigual='S'. Their value is later scaled by the rateio
        ' percentage. The producer clause is appended after the date range, so it is ANDed with
        ' the rest of the WHERE clause.
        cmd.CommandText = "select data as dtprevista,valor as vlprevisto,porcentagem from com_rateio inner join com_parcelas " & _
                          "on com_rateio.chaveproposta=com_parcelas.chaveproposta and com_rateio.chavefatura=com_parcelas.chavefatura and com_rateio.seq=com_parcelas.seq " & _
                          "where status=0 and rateioigual='S' and com_parcelas.data >= @pinicio and com_parcelas.data <= @pfinal" & wc_str
        ' OleDb binds parameters by position, not by name. They must therefore be added in the
        ' same order as the placeholders appear in the text: start first, end second.
        cmd.Parameters.Add("pinicio", OleDbType.Date)
        cmd.Parameters.Add("pfinal", OleDbType.Date)
        If chkDe.Checked = True Then
            cmd.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            ' An unchecked bound is replaced by a far-off date, so the BETWEEN-style comparison
            ' still works and effectively leaves that side open.
            cmd.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkAte.Checked = True Then
            cmd.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmd.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        Dim cmdex As New OleDbCommand
        cmdex.Connection = cn
        ' Complements the query above by taking parcels with rateioigual='N', using their full
        ' value, and filtering the producer on codprodextra instead of the rateio table.
        cmdex.CommandText = "select data as dtprevista,valor as vlprevisto from com_parcelas where status=0 and rateioigual='N' " & _
                            "and com_parcelas.data >= @pinicio and com_parcelas.data <= @pfinal" & wc_strextra
        cmdex.Parameters.Add("pinicio", OleDbType.Date)
        cmdex.Parameters.Add("pfinal", OleDbType.Date)
        If chkDe.Checked = True Then
            cmdex.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdex.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkAte.Checked = True Then
            cmdex.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdex.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        Dim cmdextra As New OleDbCommand
        cmdextra.Connection = cn
        ' Extra entries use their own data and valor columns. The merge loop for the extras table
        ' reads dr("data") and dr("valor") rather than the aliases used by the commission queries.
        cmdextra.CommandText = "select * from com_extra where status=0 " & _
                            "and com_extra.data >= @pinicio and com_extra.data <= @pfinal" & wc_lojaextra
        cmdextra.Parameters.Add("pinicio", OleDbType.Date)
        cmdextra.Parameters.Add("pfinal", OleDbType.Date)
        If chkDe.Checked = True Then
            cmdextra.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdextra.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkAte.Checked = True Then
            cmdextra.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdextra.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        'Lojas centros de custo
        If chkLoja.Checked Then
            'busca cada item selecionados
            For wn_item As Integer = 0 To cmbLoja.Properties.Items.Count - 1
                If cmbLoja.Properties.Items(wn_item).CheckState = CheckState.Checked Then
                    If wc_acharloja = "" Then
                        wc_acharloja = ("cabpagar.chavecusto=" & ds.Tables("lojas").Rows(wn_item)("chave"))
                    Else
                        wc_acharloja = wc_acharloja & " or cabpagar.chavecusto=" & ds.Tables("lojas").Rows(wn_item)("chave")
                    End If
                End If
            Next

            If wc_acharloja <> "" Then
                wc_acharloja = " and (" & wc_acharloja & ")"
            End If
        End If

        Dim cmdpagar As New OleDbCommand
        cmdpagar.Connection = cn
        ' Selects only installments with status 'A', with due dates in the range. The cost-centre
        ' chain is ANDed after the date clause.
        cmdpagar.CommandText = "select detpagar.dtvenc,detpagar.valord from detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar " & _
                               "where detpagar.status = 'A' and detpagar.dtvenc >= @pinicio and detpagar.dtvenc <= @pfinal" & wc_acharloja
        cmdpagar.Parameters.Add("pinicio", OleDbType.Date)
        cmdpagar.Parameters.Add("pfinal", OleDbType.Date)
        If chkDe.Checked = True Then
            cmdpagar.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdpagar.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkAte.Checked = True Then
            cmdpagar.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdpagar.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        'Limpa os datatables
        ds.Tables("comissoes").Clear()
        ds.Tables("comissoesextras").Clear()
        ds.Tables("extras").Clear()
        ds.Tables("cabpagar").Clear()

        abrir_cn()

        'Carrega comissões
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("comissoes"))

        da = New OleDbDataAdapter(cmdex)
        da.Fill(ds.Tables("comissoesextras"))

        da = New OleDbDataAdapter(cmdextra)
        da.Fill(ds.Tables("extras"))

        da = New OleDbDataAdapter(cmdpagar)
        da.Fill(ds.Tables("cabpagar"))

        cn.Close()

        'Limpa o dataset do relatório e o grid
        dbg.Rows.Clear()
        dsFluxo.fluxodecaixa.Rows.Clear()

        'Começa agrupar as datas e valores afinal
        Dim wl_achou As Boolean
        Dim wn_linha As Integer

        ' Merges by exact date match with a linear scan of the rows already built. A matching row
        ' is added to, and a new date appends a row. For example, a parcel of 1000 at 25 percent
        ' adds 250 to receber for its date.
        For wn_item As Integer = 0 To ds.Tables("comissoes").Rows.Count - 1
            Dim dr As DataRow = ds.Tables("comissoes").Rows(wn_item)
            wl_achou = False
            wn_linha = 0
            For wn_linhafluxo As Integer = 0 To dsFluxo.fluxodecaixa.Rows.Count - 1
                If dsFluxo.fluxodecaixa.Rows(wn_linhafluxo)("data") = dr("dtprevista") Then
                    wl_achou = True
                    wn_linha = wn_linhafluxo
                    Exit For
                End If

            Next

            ' A row created here always has receber set. Because the three receivable loops all
            ' run before the payables loop, the += below never finds receber empty.
            If wl_achou = False Then
                dsFluxo.fluxodecaixa.Rows.Add()
                dsFluxo.fluxodecaixa.Rows(dsFluxo.fluxodecaixa.Rows.Count - 1)("data") = dr("dtprevista")
                dsFluxo.fluxodecaixa.Rows(dsFluxo.fluxodecaixa.Rows.Count - 1)("receber") = (dr("vlprevisto") * dr("porcentagem")) / 100
            Else
                dsFluxo.fluxodecaixa.Rows(wn_linha)("receber") += (dr("vlprevisto") * dr("porcentagem")) / 100

            End If

            dr = Nothing
        Next

        For wn_item As Integer = 0 To ds.Tables("comissoesextras").Rows.Count - 1
            Dim dr As DataRow = ds.Tables("comissoesextras").Rows(wn_item)
            wl_achou = False
            wn_linha = 0
            For wn_linhafluxo As Integer = 0 To dsFluxo.fluxodecaixa.Rows.Count - 1
                If dsFluxo.fluxodecaixa.Rows(wn_linhafluxo)("data") = dr("dtprevista") Then
                    wl_achou = True
                    wn_linha = wn_linhafluxo
                    Exit For
                End If

            Next

            ' These parcels are not split by percentage, so their full value is added to receber.
            If wl_achou = False Then
                dsFluxo.fluxodecaixa.Rows.Add()
                dsFluxo.fluxodecaixa.Rows(dsFluxo.fluxodecaixa.Rows.Count - 1)("data") = dr("dtprevista")
                dsFluxo.fluxodecaixa.Rows(dsFluxo.fluxodecaixa.Rows.Count - 1)("receber") = (dr("vlprevisto"))
            Else
                dsFluxo.fluxodecaixa.Rows(wn_linha)("receber") += (dr("vlprevisto"))

            End If

            dr = Nothing
        Next

        For wn_item As Integer = 0 To ds.Tables("extras").Rows.Count - 1
            Dim dr As DataRow = ds.Tables("extras").Rows(wn_item)
            wl_achou = False
            wn_linha = 0
            For wn_linhafluxo As Integer = 0 To dsFluxo.fluxodecaixa.Rows.Count - 1
                If dsFluxo.fluxodecaixa.Rows(wn_linhafluxo)("data") = dr("data") Then
                    wl_achou = True
                    wn_linha = wn_linhafluxo
                    Exit For
                End If

            Next

            If wl_achou = False Then
                dsFluxo.fluxodecaixa.Rows.Add()
                dsFluxo.fluxodecaixa.Rows(dsFluxo.fluxodecaixa.Rows.Count - 1)("data") = dr("data")
                dsFluxo.fluxodecaixa.Rows(dsFluxo.fluxodecaixa.Rows.Count - 1)("receber") = dr("valor")
            Else
                dsFluxo.fluxodecaixa.Rows(wn_linha)("receber") += dr("valor")

            End If

            dr = Nothing
        Next

        For wn_item As Integer = 0 To ds.Tables("cabpagar").Rows.Count - 1
            Dim dr As DataRow = ds.Tables("cabpagar").Rows(wn_item)
            wl_achou = False
            wn_linha = 0
            For wn_linhafluxo As Integer = 0 To dsFluxo.fluxodecaixa.Rows.Count - 1
                If dsFluxo.fluxodecaixa.Rows(wn_linhafluxo)("data") = dr("dtvenc") Then
                    wl_achou = True
                    wn_linha = wn_linhafluxo
                    Exit For
                End If
            Next

            ' Rows created by the payables loop have no receber value. A date first seen here is
            ' also the only case where pagar can still be DBNull on a matched row. The IsDBNull
            ' test below covers a date created by one of the receivable loops.
            If wl_achou = False Then
                dsFluxo.fluxodecaixa.Rows.Add()
                dsFluxo.fluxodecaixa.Rows(dsFluxo.fluxodecaixa.Rows.Count - 1)("data") = dr("dtvenc")
                dsFluxo.fluxodecaixa.Rows(dsFluxo.fluxodecaixa.Rows.Count - 1)("pagar") = dr("valord")
            Else
                If IsDBNull(dsFluxo.fluxodecaixa.Rows(wn_linha)("pagar")) Then
                    dsFluxo.fluxodecaixa.Rows(wn_linha)("pagar") = dr("valord")
                Else
                    dsFluxo.fluxodecaixa.Rows(wn_linha)("pagar") += dr("valord")
                End If
            End If

            dr = Nothing
        Next

        'Agora monta o Dbg

        Dim wn_entrada, wn_saida, wn_saldo_acumulado, wn_totalreceber, wn_totalpagar As Double
        Dim i As Integer

        wn_entrada = 0
        wn_saida = 0
        wn_totalpagar = 0
        wn_totalreceber = 0
        wn_saldo_acumulado = 0

        Dim cellMenos As DataGridViewCellStyle = New DataGridViewCellStyle()
        cellMenos.ForeColor = Color.Red

        ' Grid row i is added in step with table row i, so index i addresses the same row in both
        ' here. The order is still arbitrary until the sort below.
        For i = 0 To dsFluxo.fluxodecaixa.Rows.Count - 1
            Dim dr As DataRow = dsFluxo.fluxodecaixa.Rows(i)

            dbg.Rows.Add()
            dbg.Item("data", i).Value = formatdate(dr("data"))

            If IsDBNull(dr("receber")) Then
                wn_entrada = 0
            Else
                wn_entrada = CDbl(dr("receber"))
            End If

            If IsDBNull(dr("pagar")) Then
                wn_saida = 0
            Else
                wn_saida = CDbl(dr("pagar"))
            End If

            wn_totalreceber += wn_entrada
            wn_totalpagar += wn_saida

            dbg.Item("receber", i).Value = Format(wn_entrada, "###,###,##0.00")
            dbg.Item("pagar", i).Value = Format(wn_saida, "###,###,##0.00")

            dbg.Item("saldodia", i).Value = Format(wn_entrada - wn_saida, "###,###,##0.00")

            ' A day whose payables exceed its receivables is shown in red. The style object is
            ' shared by all such rows.
            If wn_entrada - wn_saida < 0 Then
                dbg.Rows(i).DefaultCellStyle = cellMenos
            End If

            ' The dtos column is the sort key for the grid. The date column holds formatted
            ' display text and is not used for sorting.
            dbg.Item("dtos", i).Value = dtos_data(dr("data"))

            dr = Nothing
        Next

        'Totalização
        If dbg.Rows.Count <> 0 Then
            dbg.Rows.Add()
            dbg.Item("data", dbg.Rows.Count - 1).Value = "TOTAL"
            dbg.Item("receber", dbg.Rows.Count - 1).Value = Format(wn_totalreceber, "###,###,##0.00")
            dbg.Item("pagar", dbg.Rows.Count - 1).Value = Format(wn_totalpagar, "###,###,##0.00")
            dbg.Item("saldodia", dbg.Rows.Count - 1).Value = Format(wn_totalreceber - wn_totalpagar, "###,###,##0.00")
            ' This key is given to the TOTAL row so that the ascending sort places it after the
            ' date rows, provided their dtos values compare lower.
            dbg.Item("dtos", dbg.Rows.Count - 1).Value = "99999999"

            If wn_totalreceber - wn_totalpagar < 0 Then
                dbg.Rows(i).DefaultCellStyle = cellMenos
            End If
        End If

        ' Sorts by the dtos column so that the running balance below accumulates in date order.
        dbg.Sort(dbg.Columns("DTOS"), System.ComponentModel.ListSortDirection.Ascending)

        'Fazer o saldo acumulado
        For i = 0 To dbg.Rows.Count - 1

            ' Skips the TOTAL row so that its sums are not added to the running balance. The
            ' balance is rebuilt from the formatted grid text through valorn. For example, receber
            ' 500 and pagar 200 give 300, and a next day of 0 and 400 gives -100.
            If dbg.Item("dtos", i).Value <> "99999999" Then
                wn_saldo_acumulado = wn_saldo_acumulado + valorn(dbg.Item("receber", i).Value) - valorn(dbg.Item("pagar", i).Value)

                dbg.Item("saldoacumulado", i).Value = Format(wn_saldo_acumulado, "###,###,##0.00")
            End If

            ' Runs on every pass and leaves the first cell current with nothing selected once the
            ' loop ends.
            dbg.CurrentCell = dbg(0, 0)
            dbg.ClearSelection()
        Next


    End Sub

    ''' <summary>
    ''' Returns False after showing a message and focusing the offending control. It checks the
    ''' producer, cost-centre, start-date and end-date filters in that order, and only the filters
    ''' whose checkbox is ticked.
    ''' </summary>
    Function consiste_campos() As Boolean
        'Validar a entrada de dados  

        Dim wn_cont As Integer

        If chkProdutor.Checked Then
            wn_cont = 0

            For wn_item As Integer = 0 To cmbProdutor.Properties.Items.Count - 1
                If cmbProdutor.Properties.Items(wn_item).CheckState = CheckState.Checked Then
                    'Conta os items selecionados
                    wn_cont += 1
                    ' Leaves the loop at the first checked item, so wn_cont is only ever 0 or 1.
                    ' The test asks only whether at least one item is checked.
                    Exit For
                End If
            Next

            If wn_cont = 0 Then
                mensagem("Selecione pelo menos um produtor.")
                cmbProdutor.Focus()
                Return False
            End If
        End If

        If chkLoja.Checked Then
            'Verificar se existe pelo menos um centro de custo selecionado
            wn_cont = 0

            For wn_item As Integer = 0 To cmbLoja.Properties.Items.Count - 1
                If cmbLoja.Properties.Items(wn_item).CheckState = CheckState.Checked Then
                    'Conta os items selecionados
                    wn_cont += 1
                    Exit For
                End If
            Next

            If wn_cont = 0 Then
                mensagem("Selecione pelo menos um centro de custo.")
                cmbLoja.Focus()
                Return False
            End If
        End If

        If chkDe.Checked Then
            ' Only an empty editor is rejected here. Whether the start date falls before the end
            ' date is not compared.
            If dteInicio.EditValue = Nothing Then
                mensagem("Data de início da consulta inválida.")
                dteInicio.Focus()
                Return False
            End If
        End If

        If chkAte.Checked Then
            If dteFinal.EditValue = Nothing Then
                mensagem("Data de final da consulta inválida.")
                dteFinal.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        'Gera o ds do relatorio
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dsrel As New dsRelatorios

        ' Copies the grid in its sorted order, including the TOTAL row. That row has no
        ' saldoacumulado value because the running-balance loop skips it.
        For i As Integer = 0 To dbg.Rows.Count - 1
            dsrel.fluxodecaixarel.Rows.Add()

            dsrel.fluxodecaixarel.Rows(i)("data") = dbg.Item("data", i).Value
            dsrel.fluxodecaixarel.Rows(i)("receber") = dbg.Item("receber", i).Value
            dsrel.fluxodecaixarel.Rows(i)("pagar") = dbg.Item("pagar", i).Value
            dsrel.fluxodecaixarel.Rows(i)("saldodia") = dbg.Item("saldodia", i).Value
            dsrel.fluxodecaixarel.Rows(i)("saldoacumulado") = dbg.Item("saldoacumulado", i).Value
        Next

        Dim rpt As New rptFluxodeCaixa
        rpt.DataSource = dsrel
        rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' Reads row 0 of parametros, so the header needs at least one parameter row to have been
        ' loaded.
        rpt.lblCorretora.Text = CStr(ds.Tables("parametros").Rows(0)("nome"))
        ' The title is appended with the period built from the two date editors.
        rpt.lblTitulo.Text = rpt.lblTitulo.Text & periodo_relatorio(dteInicio, dteFinal)
        rpt.ShowPreview()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name to the help form through wc_formhelp before showing it.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
