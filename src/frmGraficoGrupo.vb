' Sums paid payable installments by account group, shows the totals in a grid and prints them as a
' pie chart report. The data can be filtered by an optional date range, store/cost centre and
' supplier. On load, lookup tables are created in the shared DataSet and filled; the form closes
' if falta_cadastro reports missing registrations. The filter button checks the inputs, runs one
' grouped query into the "cabpagar" table, then fills grid rows and DsRelatorios.pizza rows in the
' same order. Because of that, row index i refers to the same group in the query result, the grid
' and the pizza table, and printing depends on this.
Option Explicit On

Public Class frmGraficoGrupo
    ''' <summary>
    ''' Shared by all methods, holding lookups, parameters and the query result; the combos'
    ''' SelectedIndex is used directly as a row index into "lojas" and "fornecedores".
    ''' </summary>
    Public ds As New DataSet
    Private Sub frmGraficoGrupo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()

        iniciar_form()

        ' Tables must exist before carrega_combos fills them and before carrega_dataset_filtro
        ' clears "cabpagar".
        criar_tabela("lojas", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("parametros", ds)

        trava_grid(dbg)

        If carrega_combos() = False Then
            Me.Close()
        End If
    End Sub

    Function iniciar_form()
        chkDe.Checked = True
        chkAte.Checked = True

        dteInicio.Enabled = True
        dteFinal.Enabled = True

        chkLoja.Checked = False
        cmbLoja.Enabled = False

        chkFornecedor.Checked = False
        cmbFornecedor.Enabled = False

        dbg.Rows.Clear()

        DsRelatorios.pizza.Rows.Clear()

        Return True
    End Function
    Function carrega_combos() As Boolean
        abrir_cn()

        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()

        If falta_cadastro(ds) Then
            Return False
        Else
            preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
            preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)

            ' Starts with no supplier selected; consiste_filtros rejects index -1 if the supplier
            ' filter is checked.
            cmbFornecedor.SelectedIndex = -1

            Return True
        End If
    End Function

    Private Sub chkDe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDe.CheckedChanged
        dteInicio.Enabled = chkDe.Checked
    End Sub

    Private Sub chkAte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAte.CheckedChanged
        dteFinal.Enabled = chkAte.Checked
    End Sub

    Private Sub chkLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    Private Sub chkFornecedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub

    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        If Not carrega_dataset_filtro() Then
            Exit Sub
        End If
        carrega_grid_filtro()
    End Sub

    Function carrega_dataset_filtro()
        Dim cm As OleDb.OleDbCommand, da As OleDb.OleDbDataAdapter
        Dim strwhere As String, strCampo As String
        Dim ex As Exception

        If consiste_filtros() = False Then
            Return False
        End If

        ' Only detail rows with status 'P' enter the sums.
        strwhere = "detpagar.status = 'P'"

        ' Optional filters are appended after the fixed date placeholders, and their parameters
        ' are added below in the same order, which OleDb relies on when binding.
        If chkLoja.Checked Then strwhere = strwhere & " and cabpagar.chavecusto=@pchave"
        If chkFornecedor.Checked Then strwhere = strwhere & " and cabpagar.codfor=@pcodfor"

        ' Grouping includes ordem so the result can be sorted by it, which sets the grid and chart
        ' order.
        strCampo = "grupoconta.chavegrupo,grupoconta.nomegrupo,grupoconta.ordem,sum(detpagar.vlpago) as totalpago"

        cm = New OleDb.OleDbCommand
        da = New OleDb.OleDbDataAdapter

        cm.Connection = cn
        ' Inner joins drop any payable whose cost centre, group or supplier has no matching row.
        cm.CommandText = "select " + _
                         strCampo + _
                         " from (((detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar)" + _
                         " inner join centrocusto on cabpagar.chavecusto=centrocusto.chave)" + _
                         " inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo)" + _
                         " inner join fornecedor on cabpagar.codfor=fornecedor.codfor" + _
                         " where detpagar.dtpagto >= @pinicio and detpagar.dtpagto <= @pfinal and " + _
                         strwhere + _
                         " group by grupoconta.chavegrupo,grupoconta.nomegrupo,grupoconta.ordem order by grupoconta.ordem"

        cm.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cm.Parameters.Add("pfinal", OleDb.OleDbType.Date)

        ' An unchecked bound becomes a far-off date, so one SQL text serves both open and closed
        ' ranges.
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

        If chkLoja.Checked Then cm.Parameters.AddWithValue("pchave", ds.Tables("lojas").Rows(cmbLoja.SelectedIndex).Item("chave"))
        If chkFornecedor.Checked Then cm.Parameters.AddWithValue("pcodfor", ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex).Item("codfor"))

        ' Fill appends rows, so earlier results are cleared first.
        ds.Tables("cabpagar").Clear()

        Try
            abrir_cn()
            da = New OleDb.OleDbDataAdapter(cm)
            da.Fill(ds.Tables("cabpagar"))
        Catch ex
            erro_comum()
        Finally
            cn.Close()
        End Try

        Return True
    End Function
    Function carrega_grid_filtro()
        ' total is accumulated in the first loop because the percentages in the second loop need
        ' the final sum.
        Dim i As Integer, drcab As DataRow, total As Single = 0

        dbg.Rows.Clear()
        DsRelatorios.pizza.Rows.Clear()

        For i = 0 To ds.Tables("cabpagar").Rows.Count - 1
            drcab = ds.Tables("cabpagar").Rows(i)
            dbg.Rows.Add()
            dbg("valorpago", i).Value = drcab("totalpago")

            ' Pizza rows are added in step with grid rows, so Rows(i) matches dbg row i.
            DsRelatorios.pizza.Rows.Add()
            DsRelatorios.pizza.Rows(i)("valor") = drcab("totalpago")
            total += drcab("totalpago")

            drcab = Nothing
        Next

        For i = 0 To ds.Tables("cabpagar").Rows.Count - 1
            Dim dr As DataRow

            dr = ds.Tables("cabpagar").Rows(i)
            ' Example: groups paying 300 and 100 give total 400, so the first label reads the
            ' group name, a line break, then "R$ 300.00 | 75.00%" (separators follow the current
            ' culture).
            DsRelatorios.pizza.Rows(i)("descricao") = dr("nomegrupo") & vbCrLf & "R$ " & Format(DsRelatorios.pizza.Rows(i)("valor"), "###,###,##0.00") & " | " & Format(DsRelatorios.pizza.Rows(i)("valor") * 100 / total, "##0.00") & "%"
            dbg("grupo", i).Value = DsRelatorios.pizza.Rows(i)("descricao")

            dr = Nothing
        Next

        Return True
    End Function

    Function consiste_filtros() As Boolean
        ' An empty date editor counts as invalid only when its checkbox is on.
        If chkDe.Checked AndAlso dteInicio.EditValue = Nothing Then
            mensagem("Data de início da consulta inválida.")
            dteInicio.Focus()
            Return False
        End If
        If chkAte.Checked AndAlso dteFinal.EditValue = Nothing Then
            mensagem("Data de final da consulta inválida.")
            dteFinal.Focus()
            Return False
        End If
        If chkLoja.Checked AndAlso cmbLoja.SelectedIndex = -1 Then
            mensagem("Selecione a Loja/Centro de Custo para a consulta.")
            cmbLoja.Focus()
            Return False
        End If
        ' Checks run in order and stop at the first failure, focusing the offending control; True
        ' comes only when every check passed.
        If chkFornecedor.Checked AndAlso cmbFornecedor.SelectedIndex = -1 Then
            mensagem("Selecione o fornecedor para a consulta.")
            cmbFornecedor.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        Dim i As Integer, r As rptGraficoGrupo

        ' Nothing to print until a filter has filled the grid.
        If dbg.Rows.Count = 0 Then Exit Sub

        ' A fresh dataset instance becomes the chart's source; descriptions come from the grid and
        ' values from the pizza table by the same row index.
        Dim dsr As New dsRelatorios

        For i = 0 To dbg.Rows.Count - 1
            dsr.pizza.Rows.Add()
            dsr.pizza.Rows(i)("descricao") = dbg("grupo", i).Value
            dsr.pizza.Rows(i)("valor") = DsRelatorios.pizza.Rows(i)("valor")
        Next

        r = New rptGraficoGrupo

        r.XrChart1.DataSource = dsr
        r.lblDataHora.Text = formatdate(Today) + " - " + hora_atual()
        ' The header name is taken from the first row of "parametros", loaded in carrega_combos.
        r.lblNome.Text = ds.Tables("parametros").Rows(0)("nome")
        ' Appends to the title already set in the report, adding the period text built from both
        ' date editors.
        r.lblTitulo.Text += " - Grupos" + periodo_relatorio(dteInicio, dteFinal)
        r.ShowPreview()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
