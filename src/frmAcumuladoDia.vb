''' <summary>
''' Lists open payable installments (detpagar rows with status 'A', joined to their cabpagar
''' headers) grouped by due date, with a daily total and a running accumulated total, and can print
''' the grid as a report. Load sets default filter states, then fills the lookup combos from tables
''' held in the shared ds. The filter button validates the checked filters, runs one parameterized
''' OleDb query into ds.Tables("cabpagar"), and then rebuilds the grid from that table. Printing
''' reads the grid rather than the query result, so it reflects the last successful filter.
''' </summary>
Public Class frmAcumuladoDia
    ''' <summary>
    ''' Holds the lookup tables and the query result; combo SelectedIndex values are used directly
    ''' as row indexes into these tables.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Stays True until carrega_combos succeeds, so cmbGrupo_SelectedIndexChanged ignores index
    ''' changes raised while the combos are first filled.
    ''' </summary>
    Dim wl_primeira As Boolean = True
    ''' <summary>
    ''' Running total used while building the grid; reset to zero on every rebuild.
    ''' </summary>
    Dim wn_tot As Decimal
 
    Private Sub frmAcumuladoDia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iniciar_form()
        criar_tabela("tipolanca", ds)
        criar_tabela("lojas", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("parametros", ds)

        ' A False result from carrega_combos means falta_cadastro stopped the load, and the form
        ' closes instead of opening half-filled.
        If carrega_combos() Then
            wl_primeira = False
            trava_grid(dbg)
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Default state: no start bound, an end bound one week ahead, and every other filter off with
    ''' its control disabled. Always returns True.
    ''' </summary>
    Function iniciar_form()

        chkDe.Checked = False
        chkAte.Checked = True
        dteInicio.Enabled = False
        dteFinal.Enabled = True
        dteFinal.DateTime = Today.AddDays(7)

        chkTipo.Checked = False
        cmbTipo.Enabled = False

        chkLoja.Checked = False
        cmbLoja.Enabled = False

        chkGrupo.Checked = False
        cmbGrupo.Enabled = False

        chkConta.Checked = False
        ' Account filtering is only reachable after the group filter is on, because the accounts
        ' table is loaded per group.
        chkConta.Enabled = False
        cmbConta.Enabled = False

        chkFornecedor.Checked = False
        cmbFornecedor.Enabled = False

        cmbTipo.SelectedIndex = 0

        chkUltimos.Checked = False
        cmbUltimos.Enabled = False
        ' Index 0 is the "up to today" choice in carrega_dataset_filtro.
        cmbUltimos.SelectedIndex = 0

        dbg.Rows.Clear()

        Return True
    End Function
    ''' <summary>
    ''' Opens the connection, loads every lookup table, closes it, and only then fills the combos.
    ''' Accounts are loaded for the first group only; cmbGrupo_SelectedIndexChanged reloads them
    ''' later.
    ''' </summary>
    Function carrega_combos() As Boolean
        abrir_cn()

        carrega_tabela("tipolanca", "tipolanca", "codigo", ds)
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        ' Without any group rows there is no row 0 to read, so contas is not loaded here.
        If ds.Tables("grupos").Rows.Count <> 0 Then
            carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(0)("chavegrupo"))
        End If
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()
        If falta_cadastro(ds) Then
            Return False
        End If

        preenche_combo_dev(cmbTipo, "tipolanca", "descr", ds)
        preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        preenche_combo_dev(cmbGrupo, "grupos", "nomegrupo", ds)
        ' An empty contas table clears the combo so entries from an earlier load do not remain.
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If

        preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)
        ' No supplier is preselected, so checking chkFornecedor without choosing one is rejected
        ' by consiste_filtros.
        cmbFornecedor.SelectedIndex = -1


        Return True
    End Function

    Private Sub chkDe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDe.CheckedChanged
        dteInicio.Enabled = chkDe.Checked
    End Sub

    Private Sub chkAte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAte.CheckedChanged
        dteFinal.Enabled = chkAte.Checked
    End Sub

    Private Sub chkTipo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTipo.CheckedChanged
        cmbTipo.Enabled = chkTipo.Checked
    End Sub

    Private Sub chkLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    ''' <summary>
    ''' Unchecking the group also unchecks and disables the account filter, so an account is never
    ''' filtered without its group.
    ''' </summary>
    Private Sub chkGrupo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrupo.CheckedChanged
        If chkGrupo.Checked Then
            cmbGrupo.Enabled = True
            chkConta.Enabled = True
        Else
            cmbGrupo.Enabled = False
            chkConta.Checked = False
            chkConta.Enabled = False
        End If

    End Sub

    Private Sub chkConta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkConta.CheckedChanged
        cmbConta.Enabled = chkConta.Checked
    End Sub

    Private Sub chkFornecedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub

    Private Sub chkUltimos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUltimos.CheckedChanged
        cmbUltimos.Enabled = chkUltimos.Checked
    End Sub

    ''' <summary>
    ''' If validation fails, the dataset step returns before clearing cabpagar, and the grid is
    ''' rebuilt from the previous result.
    ''' </summary>
    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        carrega_dataset_filtro()
        carrega_grid_filtro()
    End Sub
    Function carrega_dataset_filtro()

        Dim cm As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter
        Dim wc_str As String
        Dim wc_ord As String
        Dim wc_sel As String = ""
        Dim wc_fil_ord As String
        Dim lst_valores As New List(Of Object)
        wc_ord = "asc"

        If Not consiste_filtros() Then
            Return False
        End If

        ' Each checked filter appends a "?" and pushes its value in the same order. OleDb binds by
        ' position, so the two date parameters added first must match @pinicio and @pfinal, which
        ' come first in the WHERE clause.
        wc_fil_ord = "detpagar.status = 'A'"

        If chkTipo.Checked Then
            wc_fil_ord = wc_fil_ord & " and cabpagar.tipolanca=?"
            ' The selected index reads the same-numbered table row, which assumes the combo lists
            ' rows in table order.
            lst_valores.Add(ds.Tables("tipolanca").Rows(cmbTipo.SelectedIndex)("codigo"))
        End If

        If chkLoja.Checked Then
            wc_fil_ord = wc_fil_ord & " and cabpagar.chavecusto=?"
            lst_valores.Add(ds.Tables("lojas").Rows(cmbLoja.SelectedIndex)("chave"))
        End If


        If chkGrupo.Checked Then
            wc_fil_ord = wc_fil_ord & " and cabpagar.chavegrupo=?"
            lst_valores.Add(ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex)("chavegrupo"))
        End If


        If chkConta.Checked Then
            wc_fil_ord = wc_fil_ord & " and cabpagar.chaveconta=?"
            lst_valores.Add(ds.Tables("contas").Rows(cmbConta.SelectedIndex)("chaveconta"))
        End If

        If chkFornecedor.Checked Then
            wc_fil_ord = wc_fil_ord & " and cabpagar.codfor=?"
            lst_valores.Add(ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex)("codfor"))
        End If

        ' Produces one row per due date, with the sum of valord for that day as totaldia.
        wc_str = "detpagar.dtvenc,sum(detpagar.valord) as totaldia"
        
        cm = New OleDb.OleDbCommand
        da = New OleDb.OleDbDataAdapter

        cm.Connection = cn

        cm.CommandText = "select " & wc_sel & wc_str & " from detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar where detpagar.dtvenc >= @pinicio and detpagar.dtvenc <= @pfinal and " _
                            & wc_fil_ord & " group by detpagar.dtvenc order by detpagar.dtvenc " & wc_ord

        cm.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cm.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        For Each wo_valor As Object In lst_valores
            ' The names only need to be distinct. Because Count is already 2, they become
            ' pfiltro2, pfiltro3 and so on.
            cm.Parameters.AddWithValue("pfiltro" & cm.Parameters.Count, wo_valor)
        Next

        ' The "next days" choice uses a fixed early start so that overdue open items are included.
        ' The end is today plus 0, 3, 7, 15 or 30 days.
        If chkUltimos.Checked Then
            cm.Parameters("pinicio").Value = CDate("01/01/1800")
            Select Case cmbUltimos.SelectedIndex
                Case 0 '// Até hoje
                    cm.Parameters("pfinal").Value = Today
                Case 1 '// Próximos 3 dias
                    cm.Parameters("pfinal").Value = Today.AddDays(3)
                Case 2 '// Próximos 7 dias
                    cm.Parameters("pfinal").Value = Today.AddDays(7)
                Case 3 '// Próximos 15 dias
                    cm.Parameters("pfinal").Value = Today.AddDays(15)
                Case 4 '// Próximos 30 dias
                    cm.Parameters("pfinal").Value = Today.AddDays(30)
            End Select
            ' This jump is required. Validation forbids chkDe and chkAte here, so their Else
            ' branches would otherwise overwrite pfinal with the far-future bound.
            GoTo consulta
        End If

        ' An unchecked bound becomes an extreme date, so the same SQL with both date conditions
        ' always applies.
        If chkDe.Checked Then
            cm.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cm.Parameters("pinicio").Value = CDate("01/01/1800")
        End If
        If chkAte.Checked Then
            cm.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cm.Parameters("pfinal").Value = CDate("01/01/2900")
        End If
consulta:
        ' Clearing first stops rows from earlier queries from piling up. If the fill fails,
        ' erro_comum runs, the table stays empty, and the function still returns True.
        ds.Tables("cabpagar").Clear()
        Try
            abrir_cn()
            da = New OleDb.OleDbDataAdapter(cm)
            da.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
    ''' <summary>
    ''' The grid is cleared first, so i indexes both the table row and the grid row. For example,
    ''' daily totals of 100 and 250 give accumulated values of 100.00 and 350.00.
    ''' </summary>
    Function carrega_grid_filtro()
        Dim dr As DataRow
        Dim i As Integer

        dbg.Rows.Clear()
        
        wn_tot = 0


        For i = 0 To ds.Tables("cabpagar").Rows.Count - 1
            dr = ds.Tables("cabpagar").Rows(i)
            dbg.Rows.Add()
            dbg.Item("valor", i).Value = Format(dr("totaldia"), "###,##0.00")
            dbg.Item("vencimento", i).Value = formatdate(CDate(dr("dtvenc")))
            ' dr("totaldia") is an Object, so this addition is late-bound.
            wn_tot = wn_tot + dr("totaldia")
            dbg.Item("acumulado", i).Value = Format(wn_tot, "###,##0.00")
            dr = Nothing
        Next

        Return True
    End Function
    ''' <summary>
    ''' Checks the filters in a fixed order, focuses the first failing control, and stops at that
    ''' first problem.
    ''' </summary>
    Function consiste_filtros() As Boolean

        If chkDe.Checked Then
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

        If chkTipo.Checked Then
            If cmbTipo.SelectedIndex = -1 Then
                mensagem("Selecione o tipo de lançamento para a consulta.")
                cmbTipo.Focus()
                Return False
            End If
        End If

        If chkLoja.Checked Then
            If cmbLoja.SelectedIndex = -1 Then
                mensagem("Selecione a Loja/Centro de Custo para a consulta.")
                cmbLoja.Focus()
                Return False

            End If
        End If

        If chkGrupo.Checked Then
            If cmbGrupo.SelectedIndex = -1 Then
                mensagem("Selecione o grupo de conta para a consulta.")
                cmbGrupo.Focus()
                Return False

            End If
        End If

        If chkConta.Checked Then
            If cmbConta.SelectedIndex = -1 Then
                mensagem("Selecione a conta para a consulta.")
                cmbConta.Focus()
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

        If chkUltimos.Checked Then
            If cmbUltimos.SelectedIndex = -1 Then
                mensagem("Selecione o filtro de últimos.")
                cmbUltimos.Focus()
                Return False
            End If
        End If

        ' The relative "next days" window replaces both date bounds, so mixing it with either date
        ' checkbox is refused.
        If chkUltimos.Checked And (chkDe.Checked Or chkAte.Checked) Then
            mensagem("Filtro de período não pode ser combinado com o filtro de 'próximos'.")
            Return False
        End If
        
       
        Return True
    End Function

    ''' <summary>
    ''' Reloads the accounts for the newly chosen group, using the selected index as the row in the
    ''' grupos table.
    ''' </summary>
    Private Sub cmbGrupo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGrupo.SelectedIndexChanged
        If wl_primeira Then Exit Sub
        abrir_cn()
        carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex)("chavegrupo"))
        cn.Close()
        ' Clears the account combo when the group has no accounts, so accounts from the previous
        ' group cannot stay selectable.
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If


    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' An empty grid means there is nothing to print.
        If dbg.Rows.Count = 0 Then Exit Sub

        Dim dsRel As New dsRelatorios
        Dim i As Integer

        ' Copies the grid's already formatted strings into the report dataset, so the report shows
        ' exactly what the grid shows.
        For i = 0 To dbg.Rows.Count - 1
            dsRel.acumulado.Rows.Add()
            dsRel.acumulado.Rows(i)("vencimento") = dbg.Item("vencimento", i).Value
            dsRel.acumulado.Rows(i)("valor") = dbg.Item("valor", i).Value
            dsRel.acumulado.Rows(i)("acumulado") = dbg.Item("acumulado", i).Value
        Next i

        Dim rpt As New rptAcumulado
        rpt.DataSource = dsRel

        rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' The header uses the nome from the first parametros row.
        rpt.lblNome.Text = ds.Tables("parametros").Rows(0)("nome")
        ' The title period is built from the two date pickers as they currently stand.
        rpt.lblTitulo.Text = rpt.lblTitulo.Text & periodo_relatorio(dteInicio, dteFinal)

        rpt.ShowPreview()


    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Set before showing frmHelp so the help form knows which form called it.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
