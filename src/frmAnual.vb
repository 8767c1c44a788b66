' Builds a yearly report of paid bills, with one row per account group and, optionally, one per
' account under it, a column for each month and a yearly total. On load, the form creates its
' tables in the shared DataSet ds, fills the store, supplier and year combos, and passes the grid
' to trava_grid. Pressing cmdFiltro runs a fixed chain: check the filters, query the year's
' payments, lay out the group and account rows, add each payment into its month cell, append the
' total rows, then format the amounts. cmdImprimir copies the finished grid into a report dataset
' and previews it, so it prints whatever the grid shows.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors

Public Class frmAnual
    ''' <summary>
    ''' Holds every table this form uses (stores, suppliers, payments, parameters, groups,
    ''' accounts), created on load and refilled by the load methods.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Stays True until frmAnual_Load has finished creating and filling the tables.
    ''' </summary>
    Private wl_primeira As Boolean = True
    Private wn_tot As Single

    Private Sub frmAnual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        Me.iniciar_form()
        ' The tables must exist in ds before carrega_combos loads rows into them, so creation
        ' comes first.
        Call criar_tabela("lojas", ds)
        Call criar_tabela("fornecedores", ds)
        Call criar_tabela("cabpagar", ds)
        Call criar_tabela("parametros", ds)
        Call criar_tabela("grupos", ds)
        Call criar_tabela("contas", ds)
        Call carrega_combos()
        wl_primeira = False
        Call trava_grid(dbg)
    End Sub
    Public Function iniciar_form()
        ' Both filters start off, so a query on a fresh form covers all stores and all suppliers.
        chkLoja.Checked = False
        cmbLoja.Enabled = False
        chkFornecedor.Checked = False
        cmbFornecedor.Enabled = False
        dbg.Rows.Clear()
        Return True
    End Function
    Public Function carrega_combos()
        ' The connection is opened once for the three table loads and closed right after.
        Call abrir_cn()
        Call carrega_tabela("lojas", "centrocusto", "codigo", ds)
        Call carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        Call carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        cn.Close()
        Dim w_anoatual As Integer = Year(Today())
        cmbAno.Properties.Items.Clear()
        ' Lists sixteen years, from ten before the current year to five after, each padded to four
        ' digits; the current year is preselected.
        For i As Integer = w_anoatual - 10 To w_anoatual + 5
            cmbAno.Properties.Items.Add(strzeron(i, 4))
        Next
        cmbAno.Text = strzeron(Year(Today()), 4)
        Call preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        Call preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)
        ' Leaves no supplier chosen, so ticking chkFornecedor forces a pick before
        ' consiste_filtros lets a query run.
        cmbFornecedor.SelectedIndex = -1
        Return True
    End Function
    Private Sub chkLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub
    Private Sub chkFornecedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub
    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        If consiste_filtros() = False Then Exit Sub
        Call carrega_dataset_filtro()
        Call carrega_grid_grupos()
        Call carrega_grid_filtro()
        Call acerta_totais()
        Call formata_celulas()
        ' acerta_totais always appends two total rows, so row 0 exists here even when no group
        ' rows were loaded.
        dbg.CurrentCell = dbg.Item(1, 0)
        dbg.ClearSelection()
    End Sub
    ''' <summary>
    ''' Rewrites columns 1 to 13 (the twelve months and the total) with thousands separators and
    ''' skips empty cells. It runs after acerta_totais, so the total rows are formatted too.
    ''' </summary>
    Public Function formata_celulas()
        Dim i As Integer
        Dim j As Byte

        For i = 0 To dbg.Rows.Count - 1
            For j = 1 To 13
                If dbg.Item(j, i).Value <> Nothing Then
                    If Trim(dbg.Item(j, i).Value) <> "" Then
                        dbg.Item(j, i).Value = Format(valorn(dbg.Item(j, i).Value), "###,###,##0.00")
                    End If
                End If
            Next
        Next
        Return True
    End Function
    Public Function carrega_dataset_filtro()
        Dim w_campos As String
        Dim w_cmd As OleDb.OleDbCommand
        Dim w_da As OleDb.OleDbDataAdapter
        Dim w_where As String
        ' The selected year becomes a day/month/year range from 1 January to 31 December, matched
        ' against the payment date.
        Dim w_inicio As Date = "01/01/" & cmbAno.Text
        Dim w_final As Date = "31/12/" & cmbAno.Text
        If consiste_filtros() = False Then Return False
        ' Only instalments with status 'P' are counted; the store and supplier conditions are
        ' added only when their boxes are ticked.
        w_where = "detpagar.status = 'P'"
        If chkLoja.Checked = True Then
            w_where = w_where & " and cabpagar.chavecusto=@pchave"
        End If
        If chkFornecedor.Checked = True Then
            w_where = w_where & " and cabpagar.codfor=@pcodfor"
        End If
        w_campos = "detpagar.dtvenc,detpagar.vlpago,grupoconta.nomegrupo,conta.descrconta,grupoconta.chavegrupo,conta.chaveconta,detpagar.dtpagto"
        w_cmd = New OleDb.OleDbCommand
        w_da = New OleDb.OleDbDataAdapter
        With w_cmd
            .Connection = cn
            ' The inner joins keep only instalments whose header has a matching cost centre,
            ' group, account and supplier; rows are ordered by due date, but the month is taken
            ' from the payment date.
            .CommandText = "select " & w_campos & " from ((((detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo) inner join conta on cabpagar.chaveconta=conta.chaveconta) inner join fornecedor on cabpagar.codfor=fornecedor.codfor" & _
            " where detpagar.dtpagto >= @pinicio and detpagar.dtpagto <= @pfinal and " & w_where & " order by detpagar.dtvenc"
            ' Parameters are added in the same order as their placeholders appear in the SQL
            ' (start, end, store, supplier), because OleDb binds them by position.
            .Parameters.Add("pinicio", OleDb.OleDbType.Date)
            .Parameters.Add("pfinal", OleDb.OleDbType.Date)
            .Parameters("pinicio").Value = w_inicio
            .Parameters("pfinal").Value = w_final
            If chkLoja.Checked = True Then
                ' The combo index is used as a row index into the lojas table, so the combo items
                ' must stay in the table's row order; the supplier lookup below follows the same
                ' rule.
                .Parameters.AddWithValue("pchave", ds.Tables("lojas").Rows(cmbLoja.SelectedIndex)("chave"))
            End If
            If chkFornecedor.Checked = True Then
                .Parameters.AddWithValue("pcodfor", ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex)("codfor"))
            End If
        End With
        ' Emptied first so that running the filter again replaces the payments rather than adding
        ' to them.
        ds.Tables("cabpagar").Clear()
        Try
            Call abrir_cn()
            ' Groups are reloaded on each run, in their ordem order, which sets the order of the
            ' grid rows; accounts are loaded only when the per-account view is chosen.
            Call carrega_tabela("grupos", "grupoconta", "ordem", ds)
            If optContas.Checked = True Then
                Call carrega_tabela("contas", "conta", "descrconta", ds)
            End If
            w_da = New OleDb.OleDbDataAdapter(w_cmd)
            w_da.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            ' Even after an error the function returns True, and cmdFiltro_Click goes on to build
            ' the grid from whatever the tables hold.
            Call erro_comum()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Rebuilds the grid's row layout: each group gets a highlighted row with an empty codconta,
    ''' and when optContas is checked its accounts follow it, each carrying the group key and its
    ''' own account key. Later methods tell group rows from account rows by that empty codconta.
    ''' </summary>
    Public Function carrega_grid_grupos()
        Dim w_estilogrupo As DataGridViewCellStyle
        Dim w_row As DataRow
        Dim i, j, k As Integer

        dbg.Rows.Clear()

        w_estilogrupo = New DataGridViewCellStyle
        With w_estilogrupo
            .BackColor = Color.CadetBlue
            .Font = New Font("Tahoma", 8)
            .ForeColor = Color.White
        End With
        For j = 0 To ds.Tables("grupos").Rows.Count - 1
            w_row = ds.Tables("grupos").Rows(j)
            dbg.Rows.Add()
            dbg.Item("grupo", dbg.Rows.Count - 1).Value = w_row("nomegrupo")
            dbg.Item("codgrupo", dbg.Rows.Count - 1).Value = w_row("chavegrupo")
            dbg.Item("codconta", dbg.Rows.Count - 1).Value = ""

            ' Columns 0 to 13 are the name, the twelve months and the total; each cell is made
            ' current so that its style can be set.
            For i = 0 To 13
                dbg.CurrentCell = dbg.Item(i, dbg.Rows.Count - 1)
                dbg.CurrentCell.Style = w_estilogrupo
            Next
            If optContas.Checked = True Then
                For k = 0 To ds.Tables("contas").Rows.Count - 1
                    If ds.Tables("grupos").Rows(j)("chavegrupo") = ds.Tables("contas").Rows(k)("chavegrupo") Then
                        dbg.Rows.Add()
                        dbg.Item("grupo", dbg.Rows.Count - 1).Value = ds.Tables("contas").Rows(k)("descrconta")
                        dbg.Item("codgrupo", dbg.Rows.Count - 1).Value = w_row("chavegrupo")
                        dbg.Item("codconta", dbg.Rows.Count - 1).Value = ds.Tables("contas").Rows(k)("chaveconta")
                    End If
                Next
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Adds every payment into the month cell of its group row and, in the per-account view, of its
    ''' account row too. A payment of 150.00 made in March for group 3 and account 12 adds 150.00 to
    ''' column 3 of group 3's row and to column 3 of account 12's row.
    ''' </summary>
    Public Function carrega_grid_filtro()
        Dim w_row As DataRow
        Dim i, j As Integer
        Dim w_col As Byte
        For j = 0 To ds.Tables("cabpagar").Rows.Count - 1
            w_row = ds.Tables("cabpagar").Rows(j)
            ' The month number (1 to 12) is used directly as the column index, since column 0
            ' holds the name.
            w_col = qual_coluna(w_row("dtpagto"))
            For i = 0 To dbg.Rows.Count - 1
                If Trim(dbg.Item("codconta", i).Value) = "" Then
                    If w_row("chavegrupo") = CInt(dbg.Item("codgrupo", i).Value) Then
                        ' The cell's current text is read back through valorc, the payment is
                        ' added, and the sum is stored as text with two decimals.
                        dbg.Item(w_col, i).Value = Format(valorc(dbg.Item(w_col, i).Value) + w_row("vlpago"), "##0.00")
                    End If
                End If
                If optContas.Checked = True Then
                    If Trim(dbg.Item("codconta", i).Value) <> "" Then
                        If w_row("chaveconta") = CInt(dbg.Item("codconta", i).Value) Then
                            dbg.Item(w_col, i).Value = Format(valorc(dbg.Item(w_col, i).Value) + w_row("vlpago"), "##0.00")
                        End If
                    End If
                End If
            Next
        Next
        Return True
    End Function
    ''' <summary>
    ''' Fills each row's TOTAL with the sum of its twelve months, then appends a TOTAL row and a
    ''' TOTAL ACUMULADO row.
    ''' </summary>
    Public Function acerta_totais()
        Dim w_estilo As DataGridViewCellStyle
        Dim i As Integer
        ' Decimal holds the cents exactly at any amount this report can reach.
        Dim w_tot As Decimal
        Dim w_jan, w_fev, w_mar, w_abr, w_mai, w_jun, w_jul, w_ago, w_set, w_out, w_nov, w_dez, w_tudo As Decimal
        w_jan = 0
        w_fev = 0
        w_mar = 0
        w_abr = 0
        w_mai = 0
        w_jun = 0
        w_jul = 0
        w_ago = 0
        w_set = 0
        w_out = 0
        w_nov = 0
        w_dez = 0
        w_tudo = 0
        For i = 0 To dbg.Rows.Count - 1
            w_tot = 0
            w_tot = w_tot + valorn(dbg.Item("JAN", i).Value)
            w_tot = w_tot + valorn(dbg.Item("FEV", i).Value)
            w_tot = w_tot + valorn(dbg.Item("MAR", i).Value)
            w_tot = w_tot + valorn(dbg.Item("ABR", i).Value)
            w_tot = w_tot + valorn(dbg.Item("MAI", i).Value)
            w_tot = w_tot + valorn(dbg.Item("JUN", i).Value)
            w_tot = w_tot + valorn(dbg.Item("JUL", i).Value)
            w_tot = w_tot + valorn(dbg.Item("AGO", i).Value)
            w_tot = w_tot + valorn(dbg.Item("SETE", i).Value)
            w_tot = w_tot + valorn(dbg.Item("OUT", i).Value)
            w_tot = w_tot + valorn(dbg.Item("NOV", i).Value)
            w_tot = w_tot + valorn(dbg.Item("DEZ", i).Value)
            dbg.Item("TOTAL", i).Value = Format(w_tot, "##0.00")
            ' Only group rows feed the column totals, because account amounts are already included
            ' in their group's row and would otherwise be counted twice.
            If Trim(dbg.Item("codconta", i).Value) = "" Then
                ' CDec of an empty (Nothing) cell gives 0, so months with no payment add nothing.
                w_jan = w_jan + CDec(dbg.Item("JAN", i).Value)
                w_fev = w_fev + CDec(dbg.Item("FEV", i).Value)
                w_mar = w_mar + CDec(dbg.Item("MAR", i).Value)
                w_abr = w_abr + CDec(dbg.Item("ABR", i).Value)
                w_mai = w_mai + CDec(dbg.Item("MAI", i).Value)
                w_jun = w_jun + CDec(dbg.Item("JUN", i).Value)
                w_jul = w_jul + CDec(dbg.Item("JUL", i).Value)
                w_ago = w_ago + CDec(dbg.Item("AGO", i).Value)
                w_set = w_set + CDec(dbg.Item("SETE", i).Value)
                w_out = w_out + CDec(dbg.Item("OUT", i).Value)
                w_nov = w_nov + CDec(dbg.Item("NOV", i).Value)
                w_dez = w_dez + CDec(dbg.Item("DEZ", i).Value)
                w_tudo = w_tudo + CDec(dbg.Item("TOTAL", i).Value)
            End If
        Next
        w_estilo = New DataGridViewCellStyle
        With w_estilo
            .BackColor = Color.Teal
            .Font = New Font("Tahoma", 8)
            .ForeColor = Color.White
        End With
        dbg.Rows.Add()
        dbg.Item("GRUPO", dbg.Rows.Count - 1).Value = "TOTAL"
        dbg.Item("JAN", dbg.Rows.Count - 1).Value = Format(w_jan, "##0.00")
        dbg.Item("FEV", dbg.Rows.Count - 1).Value = Format(w_fev, "##0.00")
        dbg.Item("MAR", dbg.Rows.Count - 1).Value = Format(w_mar, "##0.00")
        dbg.Item("ABR", dbg.Rows.Count - 1).Value = Format(w_abr, "##0.00")
        dbg.Item("MAI", dbg.Rows.Count - 1).Value = Format(w_mai, "##0.00")
        dbg.Item("JUN", dbg.Rows.Count - 1).Value = Format(w_jun, "##0.00")
        dbg.Item("JUL", dbg.Rows.Count - 1).Value = Format(w_jul, "##0.00")
        dbg.Item("AGO", dbg.Rows.Count - 1).Value = Format(w_ago, "##0.00")
        dbg.Item("SETE", dbg.Rows.Count - 1).Value = Format(w_set, "##0.00")
        dbg.Item("OUT", dbg.Rows.Count - 1).Value = Format(w_out, "##0.00")
        dbg.Item("NOV", dbg.Rows.Count - 1).Value = Format(w_nov, "##0.00")
        dbg.Item("DEZ", dbg.Rows.Count - 1).Value = Format(w_dez, "##0.00")
        dbg.Item("TOTAL", dbg.Rows.Count - 1).Value = Format(w_tudo, "##0.00")


        ' Each month shows the running sum from January; for example, January 100.00 and February
        ' 50.00 give 150.00 under FEV. The TOTAL cell equals the full year.
        dbg.Rows.Add()
        dbg.Item("GRUPO", dbg.Rows.Count - 1).Value = "TOTAL ACUMULADO"
        dbg.Item("JAN", dbg.Rows.Count - 1).Value = Format(w_jan, "##0.00")
        dbg.Item("FEV", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev, "##0.00")
        dbg.Item("MAR", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar, "##0.00")
        dbg.Item("ABR", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr, "##0.00")
        dbg.Item("MAI", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr + w_mai, "##0.00")
        dbg.Item("JUN", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr + w_mai + w_jun, "##0.00")
        dbg.Item("JUL", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr + w_mai + w_jun + w_jul, "##0.00")
        dbg.Item("AGO", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr + w_mai + w_jun + w_jul + w_ago, "##0.00")
        dbg.Item("SETE", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr + w_mai + w_jun + w_jul + w_ago + w_set, "##0.00")
        dbg.Item("OUT", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr + w_mai + w_jun + w_jul + w_ago + w_set + w_out, "##0.00")
        dbg.Item("NOV", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr + w_mai + w_jun + w_jul + w_ago + w_set + w_out + w_nov, "##0.00")
        dbg.Item("DEZ", dbg.Rows.Count - 1).Value = Format(w_jan + w_fev + w_mar + w_abr + w_mai + w_jun + w_jul + w_ago + w_set + w_out + w_nov + w_dez, "##0.00")
        dbg.Item("TOTAL", dbg.Rows.Count - 1).Value = Format(w_tudo, "##0.00")

        For i = 0 To 13
            ' Rows.Count - 2 is the TOTAL row just added and Rows.Count - 1 is TOTAL ACUMULADO;
            ' both get the teal style.
            dbg.CurrentCell = dbg.Item(i, dbg.Rows.Count - 2)
            dbg.CurrentCell.Style = w_estilo
        Next

        For i = 0 To 13
            dbg.CurrentCell = dbg.Item(i, dbg.Rows.Count - 1)
            dbg.CurrentCell.Style = w_estilo
        Next
        dbg.CurrentCell = dbg.Item(0, 0)
        Return True

    End Function
    ''' <summary>
    ''' Returns the month of the date, 1 to 12, which is also the grid column of that month.
    ''' </summary>
    Public Function qual_coluna(ByVal wd_data As Date) As Byte
        Dim wn_retorno As Byte
        wn_retorno = Month(wd_data)
        Return wn_retorno
    End Function
    ''' <summary>
    ''' Blocks the query when a filter box is ticked but its combo has no selection, and moves focus
    ''' to that combo.
    ''' </summary>
    Public Function consiste_filtros() As Boolean
        If chkLoja.Checked = True Then
            If cmbLoja.SelectedIndex = -1 Then
                Call mensagem("Selecione a Loja/Centro de Custo para a consulta.")
                cmbLoja.Focus()
                Return False
            End If
        End If
        If chkFornecedor.Checked = True Then
            If cmbFornecedor.SelectedIndex = -1 Then
                Call mensagem("Selecione o fornecedor para a consulta.")
                cmbFornecedor.Focus()
                Return False
            End If
        End If
        Return True
    End Function
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If dbg.Rows.Count = 0 Then Exit Sub
        ' Each grid row becomes the row with the same index in the semanal table, so grid and
        ' report rows line up one to one.
        Dim w_rel As New dsRelatorios
        Dim w_rpt As rptAnual
        Dim i As Integer
        For i = 0 To dbg.Rows.Count - 1
            w_rel.semanal.Rows.Add()
            w_rel.semanal.Rows(i)("grupo") = dbg.Item("grupo", i).Value
            w_rel.semanal.Rows(i)("col1") = dbg.Item("JAN", i).Value
            w_rel.semanal.Rows(i)("col2") = dbg.Item("FEV", i).Value
            w_rel.semanal.Rows(i)("col3") = dbg.Item("MAR", i).Value
            w_rel.semanal.Rows(i)("col4") = dbg.Item("ABR", i).Value
            w_rel.semanal.Rows(i)("col5") = dbg.Item("MAI", i).Value
            w_rel.semanal.Rows(i)("col6") = dbg.Item("JUN", i).Value
            w_rel.semanal.Rows(i)("col7") = dbg.Item("JUL", i).Value
            w_rel.semanal.Rows(i)("col8") = dbg.Item("AGO", i).Value
            w_rel.semanal.Rows(i)("col9") = dbg.Item("SETE", i).Value
            w_rel.semanal.Rows(i)("col10") = dbg.Item("OUT", i).Value
            w_rel.semanal.Rows(i)("col11") = dbg.Item("NOV", i).Value
            w_rel.semanal.Rows(i)("col12") = dbg.Item("DEZ", i).Value
            w_rel.semanal.Rows(i)("total") = dbg.Item("total", i).Value
            ' Rows with an empty codconta (groups and the two total rows) are marked "S" and
            ' account rows "N", which lets the report tell them apart.
            If Trim(dbg.Item("codconta", i).Value) = "" Then
                w_rel.semanal.Rows(i)("tipo") = "S"
            Else
                w_rel.semanal.Rows(i)("tipo") = "N"
            End If
        Next
        w_rpt = New rptAnual
        w_rpt.DataSource = w_rel
        w_rpt.lblDataHora.Text = formatdate(Today()) & " - " & hora_atual() & " - Página:"
        ' The header name comes from the first row of the parametros table loaded in
        ' carrega_combos.
        w_rpt.lblNome.Text = ds.Tables("parametros").Rows(0)("nome")
        w_rpt.cellGrupo.Text = dbg.Columns(0).HeaderText
        w_rpt.ShowPreview()
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Stores this form's name in wc_formhelp before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub

End Class
