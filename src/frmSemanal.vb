' Shows the open payable installments (status 'A') for seven days from a chosen start date, summed
' per account group and optionally per account, with optional store and supplier filters, and can
' print the result. The Load handler creates the named tables in the shared DataSet and fills the
' filter combos. The filter button then runs these steps in order: validation, header naming, the
' query, the grid rows, the amount distribution, the totals, and the final formatting. Grid rows
' carry hidden codgrupo and codconta values, and an empty codconta marks a group or total row, a
' rule that the amount, total and print steps all rely on. Amounts live in the grid as formatted
' strings and are parsed back whenever a later step needs them.
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmSemanal
    ''' <summary>
    ''' Shared by every method of the form: holds the lookup tables, the query result and the groups
    ''' and accounts, each reached through ds.Tables(name).
    ''' </summary>
    Public ds As New DataSet

    ''' <summary>
    ''' The six tables are created by name before anything loads, because carrega_combos, the query
    ''' and the report all fill or read them through ds.Tables(name).
    ''' </summary>
    Private Sub frmSemanal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iniciar_form()
        criar_tabela("lojas", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("parametros", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        carrega_combos()

        wl_primeira = False
        trava_grid(dbg)
    End Sub
    ''' <summary>
    ''' Turns both filters off with their combos disabled, sets the start date to today and empties
    ''' the grid.
    ''' </summary>
    Function iniciar_form()
        chkLoja.Checked = False
        cmbLoja.Enabled = False
        chkFornecedor.Checked = False
        cmbFornecedor.Enabled = False

        dteInicio.DateTime = Today
        dbg.Rows.Clear()
        Return True

    End Function
    ''' <summary>
    ''' Opens the shared connection, loads stores, suppliers ordered by trade name and parameters,
    ''' closes it, then binds the two combos from those tables, so each combo position matches a row
    ''' index in its table.
    ''' </summary>
    Function carrega_combos()
        abrir_cn()

        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        cn.Close()

        preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)

        ' Leaves no supplier selected, so switching on the supplier filter without picking one is
        ' stopped by consiste_filtros.
        cmbFornecedor.SelectedIndex = -1

        Return True

    End Function

    Private Sub chkLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    Private Sub chkFornecedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub

    ''' <summary>
    ''' The steps run in a fixed order and each reads what the previous one wrote into the grid:
    ''' headers, query, one row per group or account, amounts into day cells, totals rows, then
    ''' display formatting.
    ''' </summary>
    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        If consiste_filtros() = False Then
            Exit Sub
        End If
        nome_colunas()
        carrega_dataset_filtro()
        carrega_grid_grupos()
        carrega_grid_filtro()
        acerta_totais()
        formata_celulas()
        dbg.ClearSelection()

    End Sub


    ''' <summary>
    ''' Reformats every non-empty cell of the seven day columns and TOTAL (columns 1 to 8),
    ''' including the two total rows, with thousands grouping; it runs last so the summing steps
    ''' before it work on the plain two-decimal strings.
    ''' </summary>
    Function formata_celulas()
        For w_r As Integer = 0 To dbg.Rows.Count - 1
            For w_c As Byte = 1 To 8
                If dbg.Item(w_c, w_r).Value <> Nothing Then
                    If Trim(dbg.Item(w_c, w_r).Value) <> "" Then
                        dbg.Item(w_c, w_r).Value = Format(valorn(dbg.Item(w_c, w_r).Value), "###,###,##0.00")
                    End If
                End If
            Next
        Next
        Return True
    End Function
    Function nome_colunas()

        If optGrupos.Checked Then
            dbg.Columns(0).HeaderText = "GRUPO"
        Else
            ' In account mode the first column holds both group and account rows, so its header
            ' names both on two lines.
            dbg.Columns(0).HeaderText = "GRUPO" & vbNewLine & "CONTA"
        End If

        ' Each day header is the weekday name plus the date, built from the start date plus 0 to 6
        ' days, so column 1 is always the start date.
        dbg.Columns(1).HeaderText = nome_semana(dteInicio.DateTime, 0)
        dbg.Columns(2).HeaderText = nome_semana(dteInicio.DateTime, 1)
        dbg.Columns(3).HeaderText = nome_semana(dteInicio.DateTime, 2)
        dbg.Columns(4).HeaderText = nome_semana(dteInicio.DateTime, 3)
        dbg.Columns(5).HeaderText = nome_semana(dteInicio.DateTime, 4)
        dbg.Columns(6).HeaderText = nome_semana(dteInicio.DateTime, 5)
        dbg.Columns(7).HeaderText = nome_semana(dteInicio.DateTime, 6)

        Return True
    End Function

    ''' <summary>
    ''' Weekday numbers days from 1 for Sunday to 7 for Saturday; for example a start date that is a
    ''' Wednesday with wn_soma 2 lands on a Friday and returns SEXTA, a line break, then the date.
    ''' All seven values have a case, so the final empty return is not reached.
    ''' </summary>
    Function nome_semana(ByVal wd_data As Date, ByVal wn_soma As Byte) As String
        Dim wd_dia As Date
        wd_dia = wd_data.AddDays(wn_soma)
        Select Case Weekday(wd_dia)
            Case 1
                Return "DOMINGO" & vbNewLine & wd_dia
            Case 2
                Return "SEGUNDA" & vbNewLine & wd_dia
            Case 3
                Return "TERÇA" & vbNewLine & wd_dia
            Case 4
                Return "QUARTA" & vbNewLine & wd_dia
            Case 5
                Return "QUINTA" & vbNewLine & wd_dia
            Case 6
                Return "SEXTA" & vbNewLine & wd_dia
            Case 7
                Return "SÁBADO" & vbNewLine & wd_dia
        End Select
        Return ""

    End Function
    ''' <summary>
    ''' Fills the cabpagar table with the open installments due from the start date through six days
    ''' later, joined to their header, cost center, group, account and supplier, ordered by due
    ''' date.
    ''' </summary>
    Function carrega_dataset_filtro()
        If consiste_filtros() = False Then
            Return False
        End If
        Dim wc_where As String = "detpagar.status = 'A'"
        Dim wc_campos As String
        ' Each filter is appended as an extra condition only when its checkbox is on, in the same
        ' order the matching parameters are added below.
        If chkLoja.Checked Then
            wc_where = wc_where & " and cabpagar.chavecusto=@pcusto"
        End If
        If chkFornecedor.Checked Then
            wc_where = wc_where & " and cabpagar.codfor=@pcodfor"
        End If

        wc_campos = "detpagar.dtvenc,detpagar.valord,grupoconta.nomegrupo,conta.descrconta,grupoconta.chavegrupo,conta.chaveconta"

        Dim oCmd As New OleDb.OleDbCommand
        Dim oDa As New OleDb.OleDbDataAdapter

        oCmd.Connection = cn
        oCmd.CommandText = "select " & wc_campos & " from ((((detpagar " & _
                                                              "inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) " & _
                                                              "inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) " & _
                                                              "inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo) " & _
                                                              "inner join conta on cabpagar.chaveconta=conta.chaveconta) " & _
                                                              "inner join fornecedor on cabpagar.codfor=fornecedor.codfor " & _
                                                               "where detpagar.dtvenc >= @pinicio" & _
                                                               " and detpagar.dtvenc <= @pfinal" & _
                                                               " and " & wc_where & _
                                                               " order by detpagar.dtvenc"
        ' OleDb matches parameters by position, not by the @ names, so they are added in the order
        ' their placeholders appear: start, end, then store, then supplier.
        oCmd.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        oCmd.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        oCmd.Parameters("pinicio").Value = dteInicio.DateTime
        ' The end bound is the start plus 6 days, giving seven days inclusive to match the seven
        ' day columns.
        oCmd.Parameters("pfinal").Value = dteInicio.DateTime.AddDays(6)
        If chkLoja.Checked Then
            ' The combo's SelectedIndex is used as a row index into the lojas table, which holds
            ' because the combo was filled from that table; consiste_filtros has already rejected
            ' index -1.
            oCmd.Parameters.AddWithValue("pcusto", ds.Tables("lojas").Rows(cmbLoja.SelectedIndex).Item("chave"))
        End If
        If chkFornecedor.Checked Then
            oCmd.Parameters.AddWithValue("pcodfor", ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex).Item("codfor"))
        End If

        ' Clearing before the query means a failed load leaves no rows from an earlier search.
        ds.Tables("cabpagar").Clear()
        Try
            abrir_cn()
            ' Groups are reloaded on each search, and accounts only when the account option is
            ' chosen, since only then does carrega_grid_grupos read them.
            carrega_tabela("grupos", "grupoconta", "ordem", ds)
            If optContas.Checked Then
                carrega_tabela("contas", "conta", "descrconta", ds)
            End If
            oDa = New OleDb.OleDbDataAdapter(oCmd)
            oDa.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            cn.Close()
            erro_comum()
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Rebuilds the grid rows: one colored row per group, in the order the grupos table was loaded,
    ''' with an empty codconta. In account mode the group's accounts follow beneath it, each
    ''' carrying both its group key and its account key.
    ''' </summary>
    Function carrega_grid_grupos()
        dbg.Rows.Clear()

        Dim w_style_grupo As New DataGridViewCellStyle
        With w_style_grupo
            .BackColor = Color.CadetBlue
            .Font = New Font("Tahoma", 8)
            .ForeColor = Color.White
        End With

        For w_grupo As Integer = 0 To ds.Tables("grupos").Rows.Count - 1
            With ds.Tables("grupos").Rows(w_grupo)
                dbg.Rows.Add()
                dbg.Item("grupo", dbg.Rows.Count - 1).Value = .Item("nomegrupo")
                dbg.Item("codgrupo", dbg.Rows.Count - 1).Value = .Item("chavegrupo")
                dbg.Item("codconta", dbg.Rows.Count - 1).Value = ""
                ' Columns 0 to 8 are styled by moving the current cell onto each one in turn; the
                ' same style object is shared by all group rows.
                For w_c As Integer = 0 To 8
                    dbg.CurrentCell = dbg.Item(w_c, dbg.Rows.Count - 1)
                    dbg.CurrentCell.Style = w_style_grupo
                Next
                If optContas.Checked Then
                    For w_conta As Integer = 0 To ds.Tables("contas").Rows.Count - 1
                        ' Accounts are matched to their group by chavegrupo in a full scan of the
                        ' contas table for each group, so an account whose group is not in grupos
                        ' gets no row.
                        If ds.Tables("grupos").Rows(w_grupo).Item("chavegrupo") = ds.Tables("contas").Rows(w_conta).Item("chavegrupo") Then
                            dbg.Rows.Add()
                            dbg.Item("grupo", dbg.Rows.Count - 1).Value = ds.Tables("contas").Rows(w_conta).Item("descrconta")
                            dbg.Item("codgrupo", dbg.Rows.Count - 1).Value = .Item("chavegrupo")
                            dbg.Item("codconta", dbg.Rows.Count - 1).Value = ds.Tables("contas").Rows(w_conta).Item("chaveconta")
                        End If

                    Next
                End If
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Spreads each loaded installment into the day column for its due date, adding its amount to
    ''' the matching group row and, in account mode, also to the matching account row.
    ''' </summary>
    Function carrega_grid_filtro()
        For w_row As Integer = 0 To ds.Tables("cabpagar").Rows.Count - 1
            With ds.Tables("cabpagar").Rows(w_row)
                Dim wn_col As Byte
                wn_col = qual_coluna(.Item("dtvenc"))
                For w_r As Integer = 0 To dbg.Rows.Count - 1
                    ' A row with an empty codconta is a group row, matched on the installment's
                    ' group key.
                    If Trim(dbg.Item("codconta", w_r).Value) = "" Then
                        If .Item("chavegrupo") = CInt(dbg.Item("codgrupo", w_r).Value) Then
                            ' The running sum is kept as a two-decimal string; for example, two
                            ' installments of 100 and 50.5 due on the second day for the same
                            ' group leave that group's COL2 at 150.50.
                            dbg.Item(wn_col, w_r).Value = Format(valorc(dbg.Item(wn_col, w_r).Value) + .Item("valord"), "##0.00")
                        End If
                    End If
                    ' Account rows are matched on the account key alone, so an installment is
                    ' counted once in its group row and once more in its account row.
                    If optContas.Checked Then
                        If Trim(dbg.Item("codconta", w_r).Value) <> "" Then
                            If .Item("chaveconta") = CInt(dbg.Item("codconta", w_r).Value) Then
                                dbg.Item(wn_col, w_r).Value = Format(valorc(dbg.Item(wn_col, w_r).Value) + .Item("valord"), "##0.00")
                            End If
                        End If
                    End If
                Next
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Fills each row's TOTAL with the sum of its seven day cells, then appends a day-total row and
    ''' a running-total row.
    ''' </summary>
    Function acerta_totais()
        Dim w_style As DataGridViewCellStyle
        Dim w_total_col1 As Double = 0
        Dim w_total_col2 As Double = 0
        Dim w_total_col3 As Double = 0
        Dim w_total_col4 As Double = 0
        Dim w_total_col5 As Double = 0
        Dim w_total_col6 As Double = 0
        Dim w_total_col7 As Double = 0
        Dim w_total_total As Double = 0
        Dim wn_tot As Double

        For w_r As Integer = 0 To dbg.Rows.Count - 1
            wn_tot = valorn(dbg.Item("COL1", w_r).Value) + _
                     valorn(dbg.Item("COL2", w_r).Value) + _
                     valorn(dbg.Item("COL3", w_r).Value) + _
                     valorn(dbg.Item("COL4", w_r).Value) + _
                     valorn(dbg.Item("COL5", w_r).Value) + _
                     valorn(dbg.Item("COL6", w_r).Value) + _
                     valorn(dbg.Item("COL7", w_r).Value)
            dbg.Item("TOTAL", w_r).Value = Format(wn_tot, "##0.00")
            ' Only group rows feed the day totals, because in account mode the account rows repeat
            ' amounts already counted in their group row.
            If Trim(dbg.Item("codconta", w_r).Value) = "" Then
                ' Cells that never received an amount are still Nothing here, and CDbl turns
                ' Nothing into 0.
                w_total_col1 = w_total_col1 + CDbl(dbg.Item("COL1", w_r).Value)
                w_total_col2 = w_total_col2 + CDbl(dbg.Item("COL2", w_r).Value)
                w_total_col3 = w_total_col3 + CDbl(dbg.Item("COL3", w_r).Value)
                w_total_col4 = w_total_col4 + CDbl(dbg.Item("COL4", w_r).Value)
                w_total_col5 = w_total_col5 + CDbl(dbg.Item("COL5", w_r).Value)
                w_total_col6 = w_total_col6 + CDbl(dbg.Item("COL6", w_r).Value)
                w_total_col7 = w_total_col7 + CDbl(dbg.Item("COL7", w_r).Value)
                w_total_total = w_total_total + CDbl(dbg.Item("TOTAL", w_r).Value)
            End If
        Next

        w_style = New DataGridViewCellStyle
        With w_style
            .BackColor = Color.Teal
            .Font = New Font("Tahoma", 8)
            .ForeColor = Color.White
        End With

        ' The two rows added here have no codconta value, so later steps and the print routine
        ' treat them like group rows.
        dbg.Rows.Add()
        dbg.Item("GRUPO", dbg.Rows.Count - 1).Value = "TOTAL DO DIA"
        dbg.Item("COL1", dbg.Rows.Count - 1).Value = Format(w_total_col1, "##0.00")
        dbg.Item("COL2", dbg.Rows.Count - 1).Value = Format(w_total_col2, "##0.00")
        dbg.Item("COL3", dbg.Rows.Count - 1).Value = Format(w_total_col3, "##0.00")
        dbg.Item("COL4", dbg.Rows.Count - 1).Value = Format(w_total_col4, "##0.00")
        dbg.Item("COL5", dbg.Rows.Count - 1).Value = Format(w_total_col5, "##0.00")
        dbg.Item("COL6", dbg.Rows.Count - 1).Value = Format(w_total_col6, "##0.00")
        dbg.Item("COL7", dbg.Rows.Count - 1).Value = Format(w_total_col7, "##0.00")
        dbg.Item("TOTAL", dbg.Rows.Count - 1).Value = Format(w_total_total, "##0.00")

        dbg.Rows.Add()
        dbg.Item("GRUPO", dbg.Rows.Count - 1).Value = "TOTAL ACUMULADO"
        dbg.Item("COL1", dbg.Rows.Count - 1).Value = Format(w_total_col1, "##0.00")
        ' Each accumulated cell is the sum of the day totals up to that day; for day totals 100, 0
        ' and 50, the first three cells read 100.00, 100.00 and 150.00.
        dbg.Item("COL2", dbg.Rows.Count - 1).Value = Format(w_total_col1 + w_total_col2, "##0.00")
        dbg.Item("COL3", dbg.Rows.Count - 1).Value = Format(w_total_col1 + w_total_col2 + w_total_col3, "##0.00")
        dbg.Item("COL4", dbg.Rows.Count - 1).Value = Format(w_total_col1 + w_total_col2 + w_total_col3 + w_total_col4, "##0.00")
        dbg.Item("COL5", dbg.Rows.Count - 1).Value = Format(w_total_col1 + w_total_col2 + w_total_col3 + w_total_col4 + w_total_col5, "##0.00")
        dbg.Item("COL6", dbg.Rows.Count - 1).Value = Format(w_total_col1 + w_total_col2 + w_total_col3 + w_total_col4 + w_total_col5 + w_total_col6, "##0.00")
        dbg.Item("COL7", dbg.Rows.Count - 1).Value = Format(w_total_col1 + w_total_col2 + w_total_col3 + w_total_col4 + w_total_col5 + w_total_col6 + w_total_col7, "##0.00")
        ' The accumulated TOTAL equals the day-total row's TOTAL, since the last running sum
        ' covers all seven days.
        dbg.Item("TOTAL", dbg.Rows.Count - 1).Value = Format(w_total_total, "##0.00")
        For w_c As Integer = 0 To 8
            ' Rows.Count - 2 is the day-total row, styled here; the loop below styles the
            ' accumulated row.
            dbg.CurrentCell = dbg.Item(w_c, dbg.Rows.Count - 2)
            dbg.CurrentCell.Style = w_style
        Next


        For w_c As Integer = 0 To 8
            dbg.CurrentCell = dbg.Item(w_c, dbg.Rows.Count - 1)
            dbg.CurrentCell.Style = w_style
        Next

        ' Moves the current cell back to the top after the styling loops left it on the last row;
        ' two total rows are always added, so cell (0,0) exists even when there are no groups.
        dbg.CurrentCell = dbg.Item(0, 0)
        Return True
    End Function
    ''' <summary>
    ''' Maps a due date to grid column 1 to 7 by exact comparison with the start date plus 0 to 6
    ''' days; a date three days after the start returns 4.
    ''' </summary>
    Function qual_coluna(ByVal wd_data As Date) As Byte
        If wd_data = dteInicio.DateTime Then
            Return 1
        End If
        If wd_data = dteInicio.DateTime.AddDays(1) Then
            Return 2
        End If
        If wd_data = dteInicio.DateTime.AddDays(2) Then
            Return 3
        End If
        If wd_data = dteInicio.DateTime.AddDays(3) Then
            Return 4
        End If
        If wd_data = dteInicio.DateTime.AddDays(4) Then
            Return 5
        End If
        If wd_data = dteInicio.DateTime.AddDays(5) Then
            Return 6
        End If
        If wd_data = dteInicio.DateTime.AddDays(6) Then
            Return 7
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Stops the search when a filter is switched on but its combo has no selection, showing a
    ''' message and focusing that combo; both checks come before any query.
    ''' </summary>
    Function consiste_filtros() As Boolean

        If chkLoja.Checked Then
            If cmbLoja.SelectedIndex = -1 Then
                mensagem("Selecione a Loja/Centro de Custo para a consulta.")
                cmbLoja.Focus()
                Return False
            End If
        End If
        If chkFornecedor.Checked Then
            If cmbFornecedor.SelectedIndex = -1 Then
                mensagem("Selecione o fornecedor para a consulta.")
                cmbFornecedor.Focus()
                Return False
            End If
        End If
        Return True

    End Function
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Nothing is printed while the grid is empty, which is the case after Load until a search
    ''' runs.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Each grid row becomes one report row in the same order. The tipo field is S for group
        ' and total rows (empty codconta) and N for account rows, so the report can tell them
        ' apart.
        Dim wds As New dsRelatorios
        For w_r As Integer = 0 To dbg.Rows.Count - 1
            wds.semanal.Rows.Add()
            wds.semanal.Rows(w_r).Item("grupo") = dbg.Item("grupo", w_r).Value
            wds.semanal.Rows(w_r).Item("col1") = dbg.Item("col1", w_r).Value
            wds.semanal.Rows(w_r).Item("col2") = dbg.Item("col2", w_r).Value
            wds.semanal.Rows(w_r).Item("col3") = dbg.Item("col3", w_r).Value
            wds.semanal.Rows(w_r).Item("col4") = dbg.Item("col4", w_r).Value
            wds.semanal.Rows(w_r).Item("col5") = dbg.Item("col5", w_r).Value
            wds.semanal.Rows(w_r).Item("col6") = dbg.Item("col6", w_r).Value
            wds.semanal.Rows(w_r).Item("col7") = dbg.Item("col7", w_r).Value
            wds.semanal.Rows(w_r).Item("total") = dbg.Item("total", w_r).Value
            If Trim(dbg.Item("codconta", w_r).Value) = "" Then
                wds.semanal.Rows(w_r).Item("tipo") = "S"
            Else
                wds.semanal.Rows(w_r).Item("tipo") = "N"
            End If
        Next

        Dim rpt As New rptSemanal
        rpt.DataSource = wds
        rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' The report title comes from the first parameters row, so that table needs at least one
        ' row.
        rpt.lblNome.Text = ds.Tables("parametros").Rows(0).Item("nome")
        ' Header texts are copied from the grid, so the report shows the same weekday and date
        ' labels that nome_colunas set.
        rpt.cellGrupo.Text = dbg.Columns(0).HeaderText
        rpt.cellCol1.Text = dbg.Columns(1).HeaderText
        rpt.cellCol2.Text = dbg.Columns(2).HeaderText
        rpt.cellCol3.Text = dbg.Columns(3).HeaderText
        rpt.cellCol4.Text = dbg.Columns(4).HeaderText
        rpt.cellCol5.Text = dbg.Columns(5).HeaderText
        rpt.cellCol6.Text = dbg.Columns(6).HeaderText
        rpt.cellCol7.Text = dbg.Columns(7).HeaderText
        rpt.ShowPreview()

    End Sub

    ''' <summary>
    ''' Passes this form's name through the shared wc_formhelp variable before showing the help
    ''' form.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

#Region "VARIAVEIS PRIVADAS"
    Dim wl_primeira As Boolean = True
    ''' <summary>
    ''' acerta_totais declares its own Double wn_tot, which hides this field inside that method.
    ''' </summary>
    Dim wn_tot As Single

#End Region
End Class
