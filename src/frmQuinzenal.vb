' Builds a fifteen-day grid of open payable installments, with one row per account group and, in
' account mode, one row per account under its group. The load handler creates the shared DataSet
' tables and fills the store and supplier combos. The filter button then runs a fixed chain: set
' the column headers, query the installments, build the group and account rows, spread each amount
' into its day column, add the row totals and summary rows, and finally reformat the numbers.
' Printing copies the finished grid, including its headers, into a report dataset.
Imports DevExpress

Public Class frmQuinzenal
    ''' <summary>
    ''' Holds every table this form uses, looked up by name: lookup lists, the parameters row,
    ''' groups, accounts, and the query result stored under the name "cabpagar".
    ''' </summary>
    Public ds As New DataSet
    Dim wl_primeira As Boolean = True
    Dim wn_tot As Single

    Private Sub frmQuinzenal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        iniciar_form()
        ' These named tables must exist in ds before carrega_combos and carrega_dataset_filtro
        ' read or fill them by name.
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
    Public Function iniciar_form()
        chkLoja.Checked = False
        cmbLoja.Enabled = False
        chkFornecedor.Checked = False
        cmbFornecedor.Enabled = False
        dteInicio.DateTime = Today
        dbg.Rows.Clear()

        Return True
    End Function
    ''' <summary>
    ''' Fills the lookup tables while the connection is open and closes it before binding the
    ''' combos. The combos are bound to the same tables, so a combo's SelectedIndex is later used
    ''' directly as a row index into its table.
    ''' </summary>
    Public Function carrega_combos()
        abrir_cn()
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()
        preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)
        ' Leaves no supplier selected. If the supplier filter is then checked without a choice,
        ' consiste_filtros stops the query.
        cmbFornecedor.SelectedIndex = -1
        Return True
    End Function

    Private Sub chkLoja_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    Private Sub chkFornecedor_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub

    ''' <summary>
    ''' The order matters: headers depend on the start date, rows must exist before amounts are
    ''' placed, and totals are summed from the plain "##0.00" text before formata_celulas applies
    ''' the grouped display format.
    ''' </summary>
    Private Sub cmdFiltro_Click(sender As System.Object, e As System.EventArgs) Handles cmdFiltro.Click
        If Not consiste_filtros() Then
            Exit Sub
        End If
        nome_colunas()

        carrega_dataset_filtro()

        carrega_grid_grupos()

        carrega_grid_filtro()

        acerta_totais()

        formata_celulas()

        ' acerta_totais always appends two summary rows, so row 0 exists here even when no group
        ' or installment was found.
        dbg.CurrentCell = dbg.Item(1, 0)
        dbg.ClearSelection()

    End Sub
    ''' <summary>
    ''' Reformats columns 1 to 16 (the fifteen days plus TOTAL) on every row and skips empty cells;
    ''' for example, 1234.5 is shown as 1,234.50 under a culture that uses comma grouping.
    ''' </summary>
    Public Function formata_celulas()
        Dim vi_li As Integer
        Dim wi_col As Byte


        For vi_li = 0 To dbg.Rows.Count - 1
            For wi_col = 1 To 16
                If dbg.Item(wi_col, vi_li).Value <> Nothing Then
                    If Trim(dbg.Item(wi_col, vi_li).Value) <> "" Then
                        dbg.Item(wi_col, vi_li).Value = Format(valorn(dbg.Item(wi_col, vi_li).Value), "###,###,##0.00")
                    End If
                End If
            Next
        Next
        Return True
    End Function
    Public Function nome_colunas()
        Dim wi_col As Byte

        ' Column 0 holds group names, and in account mode it also holds account descriptions, so
        ' its header names both.
        If optGrupos.Checked Then
            dbg.Columns(0).HeaderText = "GRUPO"
        Else
            dbg.Columns(0).HeaderText = "GRUPO" & vbCrLf & "CONTA"
        End If


        ' Column k+1 is headed with the start date plus k days. The fifteen headers run from the
        ' start date to start+14, which matches both the query range and qual_coluna.
        For wi_col = 0 To 14
            dbg.Columns(wi_col + 1).HeaderText = CStr(dteInicio.DateTime.AddDays(wi_col))
        Next
        Return True
    End Function
    Public Function carrega_dataset_filtro()
        Dim wc_consiste As String
        Dim wc_filtros As String
        Dim cm As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter
        Dim wc_sql As String

        ' Only installments with status 'A' are ever selected; the store and supplier conditions
        ' are appended to this.
        wc_consiste = "detpagar.status = 'A'"
        If Not consiste_filtros() Then
            Return False
        End If
        wc_filtros = wc_consiste

        If chkLoja.Checked = True Then
            wc_filtros = wc_filtros & " and cabpagar.chavecusto=@pcusto"
        End If


        If chkFornecedor.Checked Then
            wc_filtros = wc_filtros & " and cabpagar.codfor=@pcodfor"
        End If

        wc_sql = "detpagar.dtvenc,detpagar.valord,grupoconta.nomegrupo,conta.descrconta,grupoconta.chavegrupo,conta.chaveconta"


        cm = New OleDb.OleDbCommand
        da = New OleDb.OleDbDataAdapter


        cm.Connection = cn


        ' The joins tie each installment to its header, cost center, group, account and supplier.
        ' Date bounds are inclusive, and rows come back sorted by due date.
        cm.CommandText = "select " & wc_sql & " from ((((detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo) inner join conta on cabpagar.chaveconta=conta.chaveconta) inner join fornecedor on cabpagar.codfor=fornecedor.codfor where detpagar.dtvenc >= @pinicio and detpagar.dtvenc <= @pfinal and " & wc_filtros & " order by detpagar.dtvenc"
        ' OleDb binds parameters by position, so they are added in the order their placeholders
        ' appear: start, end, then store and supplier only when those conditions were appended.
        cm.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cm.Parameters.Add("pfinal", OleDb.OleDbType.Date)

        cm.Parameters.Item("pinicio").Value = dteInicio.DateTime
        ' Start+14 inclusive gives exactly fifteen days, one for each day column.
        cm.Parameters.Item("pfinal").Value = dteInicio.DateTime.AddDays(14)

        If chkLoja.Checked = True Then
            ' The selected combo index picks the matching row of the table the combo was filled
            ' from, and its key becomes the filter value.
            cm.Parameters.AddWithValue("pcusto", ds.Tables("lojas").Rows(cmbLoja.SelectedIndex).Item("chave"))
        End If
        If chkFornecedor.Checked Then
            cm.Parameters.AddWithValue("pcodfor", ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex).Item("codfor"))
        End If

        ' Clears the previous result so a repeated filter does not add its rows on top of the last
        ' run.
        ds.Tables("cabpagar").Clear()
        Try
            abrir_cn()
            carrega_tabela("grupos", "grupoconta", "ordem", ds)
            ' Accounts are loaded only in account mode, which is the only mode where
            ' carrega_grid_grupos and carrega_grid_filtro read them.
            If optContas.Checked Then
                carrega_tabela("contas", "conta", "descrconta", ds)
            End If
            da = New OleDb.OleDbDataAdapter(cm)
            da.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            cn.Close()
            erro_comum()
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Each group gets one styled row with an empty codconta, and that empty value marks it as a
    ''' group row for the later steps. In account mode, every account whose chavegrupo matches
    ''' follows directly below its group, carrying its own key in codconta.
    ''' </summary>
    Public Function carrega_grid_grupos()
        Dim wi_lin As Integer
        Dim wi_linconta As Integer
        Dim wi_col As Integer

        dbg.Rows.Clear()
        Dim wstst_grupo As New DataGridViewCellStyle 'Total dos grupo
        wstst_grupo.BackColor = Color.CadetBlue
        wstst_grupo.Font = New Font("Tahoma", 8)
        wstst_grupo.ForeColor = Color.White

        For wi_lin = 0 To ds.Tables("grupos").Rows.Count - 1
            Dim wr_grupo As DataRow = ds.Tables("grupos").Rows(wi_lin)
            dbg.Rows.Add()
            dbg.Item("grupo", dbg.Rows.Count - 1).Value = wr_grupo.Item("nomegrupo")
            dbg.Item("codgrupo", dbg.Rows.Count - 1).Value = wr_grupo.Item("chavegrupo")
            dbg.Item("codconta", dbg.Rows.Count - 1).Value = ""
            For wi_col = 0 To 16
                ' The style is applied one cell at a time by moving CurrentCell across columns 0
                ' to 16 of the new row.
                dbg.CurrentCell = dbg.Item(wi_col, dbg.Rows.Count - 1)
                dbg.CurrentCell.Style = wstst_grupo
            Next
            If optContas.Checked Then
                For wi_linconta = 0 To ds.Tables("contas").Rows.Count - 1
                    If ds.Tables("grupos").Rows(wi_lin).Item("chavegrupo") = ds.Tables("contas").Rows(wi_linconta).Item("chavegrupo") Then
                        dbg.Rows.Add()
                        dbg.Item("grupo", dbg.Rows.Count - 1).Value = ds.Tables("contas").Rows(wi_linconta).Item("descrconta")
                        dbg.Item("codgrupo", dbg.Rows.Count - 1).Value = wr_grupo.Item("chavegrupo")
                        dbg.Item("codconta", dbg.Rows.Count - 1).Value = ds.Tables("contas").Rows(wi_linconta).Item("chaveconta")
                    End If
                Next

            End If



        Next

        Return True
    End Function
    ''' <summary>
    ''' Each installment is added into its day column on every row that matches it. That means the
    ''' group row matching chavegrupo, plus, in account mode, the account row matching chaveconta.
    ''' For example, 100.00 due at start+2 for group 5 and account 12 lands in column 3 of both the
    ''' group 5 row and the account 12 row.
    ''' </summary>
    Public Function carrega_grid_filtro()
        Dim wb_coluna As Byte
        Dim wi_li As Integer
        Dim wi_lichave As Integer

        For wi_li = 0 To ds.Tables("cabpagar").Rows.Count - 1
            Dim wr_parcela As DataRow = ds.Tables("cabpagar").Rows(wi_li)

            wb_coluna = qual_coluna(wr_parcela.Item("dtvenc"))

            For wi_lichave = 0 To dbg.Rows.Count - 1
                ' The empty-codconta check keeps the CInt conversion of the account key from
                ' running on group rows.
                If Trim(dbg.Item("codconta", wi_lichave).Value) = "" Then
                    If wr_parcela.Item("chavegrupo") = CInt(dbg.Item("codgrupo", wi_lichave).Value) Then
                        dbg.Item(wb_coluna, wi_lichave).Value = Format(valorc(dbg.Item(wb_coluna, wi_lichave).Value) + wr_parcela.Item("valord"), "##0.00")
                    End If
                End If
                If optContas.Checked Then
                    If Trim(dbg.Item("codconta", wi_lichave).Value) <> "" Then
                        If wr_parcela.Item("chaveconta") = CInt(dbg.Item("codconta", wi_lichave).Value) Then
                            dbg.Item(wb_coluna, wi_lichave).Value = Format(valorc(dbg.Item(wb_coluna, wi_lichave).Value) + wr_parcela.Item("valord"), "##0.00")
                        End If
                    End If
                End If
            Next
        Next

        Return True
    End Function
    ''' <summary>
    ''' Fills the TOTAL column of each row with the sum of its fifteen day cells. It then appends a
    ''' daily total row and a running total row.
    ''' </summary>
    Public Function acerta_totais()
        Dim wstst_tot As DataGridViewCellStyle
        Dim wn_tot As Double
        Dim vi_li As Integer
        Dim wi_col As Byte
        Dim wval(16) As Double
        Dim vn_val As Double

        For wi_col = 1 To 16
            wval(wi_col) = 0
        Next
        For vi_li = 0 To dbg.Rows.Count - 1

            vn_val = 0
            For wi_col = 1 To 15
                vn_val = vn_val + valorn(dbg.Item(wi_col, vi_li).Value)
            Next
            dbg.Item("TOTAL", vi_li).Value = Format(vn_val, "##0.00")
            ' Only group rows feed the daily totals. Account amounts are already included in their
            ' group row, so adding account rows would count them twice.
            If Trim(dbg.Item("codconta", vi_li).Value) = "" Then
                For wi_col = 1 To 16
                    wval(wi_col) = wval(wi_col) + CDbl(dbg.Item(wi_col, vi_li).Value)
                Next
            End If
        Next

        wstst_tot = New DataGridViewCellStyle
        wstst_tot.BackColor = Color.Teal
        wstst_tot.Font = New Font("Tahoma", 8)
        wstst_tot.ForeColor = Color.White


        dbg.Rows.Add()
        dbg.Item("GRUPO", dbg.Rows.Count - 1).Value = "TOTAL DO DIA"

        For wi_col = 1 To 16
            dbg.Item(wi_col, dbg.Rows.Count - 1).Value = Format(wval(wi_col), "##0.00")
        Next
        wn_tot = 0
        dbg.Rows.Add()
        dbg.Item("GRUPO", dbg.Rows.Count - 1).Value = "TOTAL ACUMULADO"
        ' The running total adds each day's total to all previous days. For example, daily totals
        ' 10, 20 and 5 become 10, 30 and 35, and column 16 receives the final sum.
        For wi_col = 1 To 15
            wn_tot = wn_tot + wval(wi_col)
            dbg.Item(wi_col, dbg.Rows.Count - 1).Value = Format(wn_tot, "##0.00")
        Next
        dbg.Item(16, dbg.Rows.Count - 1).Value = Format(wn_tot, "##0.00")
        ' Styles the daily total row (second to last) and the running total row (last), again by
        ' moving CurrentCell across each cell.
        For vi_li = 0 To 16
            dbg.CurrentCell = dbg.Item(vi_li, dbg.Rows.Count - 2)
            dbg.CurrentCell.Style = wstst_tot
        Next
        For vi_li = 0 To 16
            dbg.CurrentCell = dbg.Item(vi_li, dbg.Rows.Count - 1)
            dbg.CurrentCell.Style = wstst_tot
        Next
        dbg.CurrentCell = dbg.Item(0, 0)
        Return True
    End Function
    ''' <summary>
    ''' Maps a due date to its grid column by exact comparison with the start date plus offsets 0 to
    ''' 14, so an offset of k returns column k+1.
    ''' </summary>
    Public Function qual_coluna(ByVal wd_data As Date) As Byte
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
        If wd_data = dteInicio.DateTime.AddDays(7) Then
            Return 8
        End If
        If wd_data = dteInicio.DateTime.AddDays(8) Then
            Return 9
        End If
        If wd_data = dteInicio.DateTime.AddDays(9) Then
            Return 10
        End If
        If wd_data = dteInicio.DateTime.AddDays(10) Then
            Return 11
        End If
        If wd_data = dteInicio.DateTime.AddDays(11) Then
            Return 12
        End If
        If wd_data = dteInicio.DateTime.AddDays(12) Then
            Return 13
        End If
        If wd_data = dteInicio.DateTime.AddDays(13) Then
            Return 14
        End If
        If wd_data = dteInicio.DateTime.AddDays(14) Then
            Return 15
        End If

    End Function
    ''' <summary>
    ''' Each checked filter must have a combo selection. If one is missing, the user is told, the
    ''' combo gets focus, and False stops the query.
    ''' </summary>
    Public Function consiste_filtros() As Boolean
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

    Private Sub cmdVoltar_Click(sender As System.Object, e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each grid row becomes one row of dsRel.semanal, in the same order. Rows with an empty
    ''' codconta (group rows and both total rows) get tipo "S", and account rows get "N".
    ''' </summary>
    Private Sub cmdImprimir_Click(sender As System.Object, e As System.EventArgs) Handles cmdImprimir.Click
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dsRel As New dsRelatorios
        Dim i As Integer
        Dim rptQuinzenal As rptQuinzenal

        For i = 0 To dbg.Rows.Count - 1
            dsRel.semanal.Rows.Add()
            dsRel.semanal.Rows(i).Item("grupo") = dbg.Item("grupo", i).Value
            dsRel.semanal.Rows(i).Item("col1") = dbg.Item("col1", i).Value
            dsRel.semanal.Rows(i).Item("col2") = dbg.Item("col2", i).Value
            dsRel.semanal.Rows(i).Item("col3") = dbg.Item("col3", i).Value
            dsRel.semanal.Rows(i).Item("col4") = dbg.Item("col4", i).Value
            dsRel.semanal.Rows(i).Item("col5") = dbg.Item("col5", i).Value
            dsRel.semanal.Rows(i).Item("col6") = dbg.Item("col6", i).Value
            dsRel.semanal.Rows(i).Item("col7") = dbg.Item("col7", i).Value
            dsRel.semanal.Rows(i).Item("col8") = dbg.Item("col8", i).Value
            dsRel.semanal.Rows(i).Item("col9") = dbg.Item("col9", i).Value
            dsRel.semanal.Rows(i).Item("col10") = dbg.Item("col10", i).Value
            dsRel.semanal.Rows(i).Item("col11") = dbg.Item("col11", i).Value
            dsRel.semanal.Rows(i).Item("col12") = dbg.Item("col12", i).Value
            dsRel.semanal.Rows(i).Item("col13") = dbg.Item("col13", i).Value
            dsRel.semanal.Rows(i).Item("col14") = dbg.Item("col14", i).Value
            dsRel.semanal.Rows(i).Item("col15") = dbg.Item("col15", i).Value
            dsRel.semanal.Rows(i).Item("total") = dbg.Item("total", i).Value
            If Trim(dbg.Item("codconta", i).Value) = "" Then
                dsRel.semanal.Rows(i).Item("tipo") = "S"
            Else
                dsRel.semanal.Rows(i).Item("tipo") = "N"
            End If
        Next

        rptQuinzenal = New rptQuinzenal
        rptQuinzenal.DataSource = dsRel
        rptQuinzenal.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() + " - Página:"
        ' Reads the first row of the parameters table, so that table must hold at least one row
        ' for printing to work.
        rptQuinzenal.lblNome.Text = ds.Tables("parametros").Rows(0).Item("nome")

        ' The report headers reuse the grid's current headers, so they show the dates from the
        ' last filter run.
        rptQuinzenal.cellGrupo.Text = dbg.Columns(0).HeaderText
        rptQuinzenal.C01.Text = dbg.Columns(1).HeaderText
        rptQuinzenal.C02.Text = dbg.Columns(2).HeaderText
        rptQuinzenal.C03.Text = dbg.Columns(3).HeaderText
        rptQuinzenal.C04.Text = dbg.Columns(4).HeaderText
        rptQuinzenal.C05.Text = dbg.Columns(5).HeaderText
        rptQuinzenal.C06.Text = dbg.Columns(6).HeaderText
        rptQuinzenal.C07.Text = dbg.Columns(7).HeaderText
        rptQuinzenal.C08.Text = dbg.Columns(8).HeaderText
        rptQuinzenal.C09.Text = dbg.Columns(9).HeaderText
        rptQuinzenal.C10.Text = dbg.Columns(10).HeaderText
        rptQuinzenal.C11.Text = dbg.Columns(11).HeaderText
        rptQuinzenal.C12.Text = dbg.Columns(12).HeaderText
        rptQuinzenal.C13.Text = dbg.Columns(13).HeaderText
        rptQuinzenal.C14.Text = dbg.Columns(14).HeaderText
        rptQuinzenal.C15.Text = dbg.Columns(15).HeaderText

        rptQuinzenal.ShowPreview()
    End Sub

    Private Sub pctHelp_Click(sender As System.Object, e As System.EventArgs) Handles pctHelp.Click
        ' Stores this form's name in the shared help key before the help window opens.
        wc_formhelp = Trim(Me.Name)

        frmHelp.Show()
    End Sub
End Class
