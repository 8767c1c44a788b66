' Sums the amounts paid per account within one account group, with optional payment-date bounds,
' store and supplier filters, and shows each account's total and its share of the whole. Load
' prepares the tables in the shared DataSet and fills the combos. The filter button validates the
' filters, runs one grouped OleDb query into the "cabpagar" table, then fills the grid dbg and the
' pie table DsRelatorios.pizza row by row with matching indexes. Printing copies those rows into a
' new dsRelatorios for the chart report, so it relies on the grid and pie rows staying aligned.
Imports System.Data.OleDb

Public Class frmGraficoConta
    ''' <summary>
    ''' Holds the lookup tables and the query result; later code reads the row at a combo's
    ''' SelectedIndex, so each combo must list rows in the same order as its table.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmGraficoConta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Size = New System.Drawing.Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        Call iniciar_form()
        ' Every table read later is set up here, including "cabpagar", which receives the query
        ' result.
        Call criar_tabela("lojas", ds)
        Call criar_tabela("grupos", ds)
        Call criar_tabela("fornecedores", ds)
        Call criar_tabela("cabpagar", ds)
        Call criar_tabela("parametros", ds)
        Call trava_grid(dbg)
        ' If required lookup data is missing, the form closes itself during Load.
        If Not carrega_combos() Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Resets to both date bounds on and store and supplier off, and empties the grid and pie
    ''' table; it always returns True.
    ''' </summary>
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

        ' One connection serves all four loads and is closed before the lookup check and the combo
        ' fill.
        abrir_cn()
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        cn.Close()

        If falta_cadastro(ds) Then
            Return False
        End If

        preenche_combo_dev(cmbGrupo, "grupos", "nomegrupo", ds)
        preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)
        ' Leaves the supplier unselected, so enabling the supplier filter forces a choice that
        ' consiste_filtros checks.
        cmbFornecedor.SelectedIndex = -1

        Return True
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

        ' The grid is rebuilt only after the query step returns True; if Fill fails, the error is
        ' reported and the grid is rebuilt from the emptied table.
        If Not carrega_dataset_filtro() Then
            Exit Sub
        End If
        Call carrega_grid_filtro()
    End Sub
    Function carrega_dataset_filtro()

        Dim filtro_user As String
        Dim campos As String
        Dim cmdselect As OleDbCommand
        Dim da As OleDbDataAdapter

        If Not consiste_filtros() Then
            Return False
        End If

        ' This condition is always present, so each optional clause can simply start with " and ".
        filtro_user = "detpagar.status = 'P'"

        If chkLoja.Checked = True Then
            filtro_user = filtro_user & " and cabpagar.chavecusto=@pchavecusto"
        End If
        If chkFornecedor.Checked = True Then
            filtro_user = filtro_user & " and cabpagar.codfor=@pcodfor"
        End If

        campos = "conta.chaveconta,conta.descrconta," & _
                          "sum(detpagar.vlpago) as totalpago"

        cmdselect = New OleDbCommand
        da = New OleDbDataAdapter

        cmdselect.Connection = cn
        ' OleDb binds parameters by position, not name, so values must be added in the order they
        ' appear here: pinicio, pfinal, pchavegrupo, then pchavecusto and pcodfor when used.
        cmdselect.CommandText = "select " & campos & " from " & _
                                 "(((detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) " & _
                                 "inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) " & _
                                 "inner join conta on cabpagar.chaveconta=conta.chaveconta) " & _
                                 "inner join fornecedor on cabpagar.codfor=fornecedor.codfor " & _
                                 "where detpagar.dtpagto >= @pinicio " & _
        "and detpagar.dtpagto <= @pfinal and cabpagar.chavegrupo=@pchavegrupo" & _
                                 " and " & filtro_user & _
                                 " group by conta.chaveconta,conta.descrconta"
        cmdselect.Parameters.Add("pinicio", OleDbType.Date)
        cmdselect.Parameters.Add("pfinal", OleDbType.Date)
        cmdselect.Parameters.Add("pchavegrupo", OleDbType.Integer)
        If chkDe.Checked = True Then
            cmdselect.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            ' An unchecked bound gets a far date instead, so the WHERE clause keeps the same shape
            ' and parameter order.
            cmdselect.Parameters("pinicio").Value = CDate("01/01/1800")
        End If
        If chkAte.Checked = True Then
            cmdselect.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdselect.Parameters("pfinal").Value = CDate("01/01/2900")
        End If
        ' The group has no checkbox and is always applied; its key comes from the "grupos" row at
        ' the combo's index.
        cmdselect.Parameters("pchavegrupo").Value = ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex)("chavegrupo")
        If chkLoja.Checked = True Then
            cmdselect.Parameters.AddWithValue("pchavecusto", ds.Tables("lojas").Rows(cmbLoja.SelectedIndex)("chave"))
        End If
        If chkFornecedor.Checked = True Then
            cmdselect.Parameters.AddWithValue("pcodfor", ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex)("codfor"))
        End If

        ' Fill adds to existing rows, so the previous result is cleared first.
        ds.Tables("cabpagar").Clear()

        Try
            abrir_cn()
            da = New OleDbDataAdapter(cmdselect)
            da.Fill(ds.Tables("cabpagar"))
        Catch ex As Exception
            Call erro_comum()
        Finally
            cn.Close()
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Two passes are needed because each percentage needs the grand total. For example, totals 300
    ''' and 100 give a total of 400, so the rows show 75.00% and 25.00%.
    ''' </summary>
    Function carrega_grid_filtro()

        Dim dr As DataRow
        Dim i As Integer
        Dim total As Single

        dbg.Rows.Clear()
        DsRelatorios.pizza.Rows.Clear()

        For i = 0 To ds.Tables("cabpagar").Rows.Count - 1

            dr = ds.Tables("cabpagar").Rows(i)
            ' Grid row i and pie row i are created together, so both use the same index as the
            ' result row.
            dbg.Rows.Add()
            dbg("valorpago", i).Value = dr("totalpago")
            DsRelatorios.pizza.Rows.Add()
            DsRelatorios.pizza.Rows(i).Item("valor") = dr("totalpago")

            total = total + dr("totalpago")


            dr = Nothing
        Next

        For i = 0 To ds.Tables("cabpagar").Rows.Count - 1
            dr = ds.Tables("cabpagar").Rows(i)
            ' Builds the account name, a line break, the amount with "R$ ", then the percentage of
            ' the total; the grid shows the same text.
            DsRelatorios.pizza.Rows(i).Item("descricao") = dr("descrconta") & Chr(13) & Chr(10) & _
                "R$ " & Format((DsRelatorios.pizza.Rows(i).Item("valor")), "###,###,##0.00") & " | " & _
                Format((DsRelatorios.pizza.Rows(i).Item("valor") * 100 / total), "##0.00") & "%"

            dbg("grupo", i).Value = DsRelatorios.pizza.Rows(i).Item("descricao")

            dr = Nothing

        Next

        Return True
    End Function
    ''' <summary>
    ''' Only checked filters are tested; the first missing value shows a message, focuses that
    ''' control and stops the query.
    ''' </summary>
    Function consiste_filtros() As Boolean

        If chkDe.Checked = True Then
            If dteInicio.EditValue = Nothing Then
                mensagem("Data de início da consulta inválida.")
                dteInicio.Focus()
                Return False
            End If
        End If

        If chkAte.Checked = True Then
            If dteFinal.EditValue = Nothing Then
                mensagem("Data de final da consulta inválida.")
                dteFinal.Focus()
                Return False
            End If
        End If

        If chkLoja.Checked = True Then
            If cmbLoja.SelectedIndex = -1 Then
                mensagem("Selecione a Loja/Centro de Custo para a consulta.")
                cmbLoja.Focus()
                Return False
            End If
        End If

        If chkFornecedor.Checked = True Then
            If cmbFornecedor.SelectedIndex = -1 Then
                mensagem("Selecione o fornecedor para a consulta.")
                cmbFornecedor.Focus()
                Return False
            End If
        End If

        Return True
    End Function
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click

        ' Disposing the form closes it.
        Call Me.Dispose()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        ' Nothing prints until a filter run has filled the grid.
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If
        ' The report gets its own dataset, filled with descriptions from the grid and values from
        ' the pie table at the same index.
        Dim dsPizza As New dsRelatorios

        Dim i As Integer
        For i = 0 To dbg.Rows.Count - 1
            dsPizza.pizza.Rows.Add()
            dsPizza.pizza.Rows(i).Item("descricao") = dbg("grupo", i).Value
            dsPizza.pizza.Rows(i).Item("valor") = DsRelatorios.pizza.Rows(i).Item("valor")
        Next
        Dim rpt As New rptGraficoGrupo

        rpt.XrChart1.DataSource = dsPizza
        rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual()
        ' The header name is taken from the first "parametros" row.
        rpt.lblNome.Text = ds.Tables("parametros").Rows(0)("nome")
        ' Both date editors are passed to periodo_relatorio whether or not their checkboxes are
        ' set.
        rpt.lblTitulo.Text = rpt.lblTitulo.Text & " - Contas do Grupo: " & Trim(cmbGrupo.Text) & periodo_relatorio(dteInicio, dteFinal)

        rpt.ShowPreview()

    End Sub
    Private Sub pctHelp_Click(sender As Object, e As EventArgs) Handles pctHelp.Click
        ' The help form receives the current form's name through wc_formhelp, which is set before
        ' it is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
