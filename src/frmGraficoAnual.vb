''' <summary>
''' Shows total paid bills per month for a chosen year, with optional store, supplier, account-group
''' and account filters. On load, the form creates the tables in ds, fills the combos from the
''' database and closes itself if required records are missing. The filter button runs an aggregate
''' query into the "cabpagar" table, then copies the rows into both the grid and DsRelatorios.pizza
''' at matching indices. The print button builds the chart report from those two sources. The
''' wl_primeira flag stops the group combo handler from reloading accounts while the form is still
''' being set up.
''' </summary>
Public Class frmGraficoAnual
    Public ds As New DataSet
    Dim wl_primeira As Boolean = True

    Private Sub frmGraficoAnual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        iniciar_form()
        criar_tabela("lojas", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("parametros", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        ' The flag is cleared before carrega_combos runs, so group selection changes raised while
        ' the combos are being filled already reload the account table.
        wl_primeira = False
        trava_grid(dbg)

        If Not carrega_combos() Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Puts every filter in its unchecked, disabled state. The account checkbox is also disabled
    ''' because it is only enabled once a group is chosen.
    ''' </summary>
    Function iniciar_form()
        '---------------------------------------------------
        ' Inicia algumas propriedades para o carregamento do form
        '---------------------------------------------------
        chkLoja.Checked = False
        cmbLoja.Enabled = False
        chkFornecedor.Checked = False
        cmbFornecedor.Enabled = False
        chkGrupo.Checked = False
        cmbGrupo.Enabled = False
        chkConta.Checked = False
        chkConta.Enabled = False
        cmbConta.Enabled = False

        ' Limpar dbg e dataset
        dbg.Rows.Clear()
        DsRelatorios.pizza.Rows.Clear()
        Return True
    End Function

    Function carrega_combos() As Boolean
        '---------------------------------------------------
        ' Carrega os combos
        '---------------------------------------------------
        Dim II As Integer

        abrir_cn()
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        If ds.Tables("grupos").Rows.Count <> 0 Then
            ' Accounts are loaded only for the first group's key. If there are no groups, the
            ' account table stays empty and the account combo is cleared further down.
            carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(0).Item("chavegrupo"))
        End If
        cn.Close()

        ' If falta_cadastro reports missing records, the False result makes the Load handler close
        ' the form.
        If falta_cadastro(ds) Then
            Return False
        End If

        Dim wn_ano_atual As Integer = Year(Today)
        cmbAno.Properties.Items.Clear()
        ' If the current year is Y, the items run from Y-10 through Y+5, which is 16 entries. Each
        ' is zero-padded to four digits, and the current year is preselected.
        For II = wn_ano_atual - 10 To wn_ano_atual + 5
            cmbAno.Properties.Items.Add(strzeron(II, 4))
        Next
        cmbAno.Text = strzeron(Year(Today), 4)

        '--------------------- cmbloja
        preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        '--------------------- cmbfornecedor
        preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)
        cmbFornecedor.SelectedIndex = -1
        '--------------------- cmbGrupo
        preenche_combo_dev(cmbGrupo, "grupos", "nomegrupo", ds)


        '--------------------- cmbConta
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If

        Return True
    End Function

    Private Sub chkLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    Private Sub chkFornecedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub

    Private Sub chkGrupo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrupo.CheckedChanged
        ' Unchecking the group also unchecks the account box, and its own handler then disables
        ' the account combo. An account filter is never active without a group because accounts
        ' are loaded per group.
        If chkGrupo.Checked = True Then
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

    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        If Not carrega_dataset_filtro() Then
            Exit Sub
        End If
        carrega_grid_filtro()
    End Sub


    ''' <summary>
    ''' Builds the query from the checked filters and fills ds "cabpagar" with one row per month
    ''' that has paid entries (status 'P') inside the selected year. Months with no payments produce
    ''' no row.
    ''' </summary>
    Function carrega_dataset_filtro()
        ' The year's bounds come from day/month/year strings built from the year combo's text.
        Dim ld_ini As Date = CDate("01/01/" + cmbAno.Text)
        Dim ld_fim As Date = CDate("31/12/" + cmbAno.Text)
        Dim wc_query As String
        Dim wc_where As String

        If Not consiste_filtros() Then
            Return False
        End If

        ' Monta o where para as condicoes geraçs
        wc_where = "detpagar.status = 'P'"
        If chkLoja.Checked Then
            wc_where = wc_where + " and cabpagar.chavecusto=@pcusto"
        End If

        If chkFornecedor.Checked Then
            wc_where = wc_where + " and cabpagar.codfor=@pcodfor"
        End If

        If chkGrupo.Checked Then
            wc_where = wc_where + " and cabpagar.chavegrupo=@pgrupo"
        End If

        If chkConta.Checked Then
            wc_where = wc_where + " and cabpagar.chaveconta=@pconta"
        End If

        wc_query = "month(dtpagto) as mes,sum(vlpago) as totalpago"

        Dim cmm As New OleDb.OleDbCommand
        Dim da As New OleDb.OleDbDataAdapter

        cmm.Connection = cn
        cmm.CommandText = "select " + _
        wc_query + _
        " from (((detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) " + _
        "inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) " + _
        "inner join conta on cabpagar.chaveconta=conta.chaveconta) " + _
        "inner join fornecedor on cabpagar.codfor=fornecedor.codfor where detpagar.dtpagto >= @pinicio" + _
        " and detpagar.dtpagto <= @pfinal and " + _
        wc_where + " group by month(dtpagto)"
        ' OleDb binds parameters by position, so they are added in the order their placeholders
        ' appear in the SQL. The two dates come first, then store, supplier, group and account,
        ' matching the order of the where clauses above.
        cmm.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmm.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmm.Parameters("pinicio").Value = ld_ini
        cmm.Parameters("pfinal").Value = ld_fim
        If chkLoja.Checked Then
            ' Each key is read from the table row at the combo's SelectedIndex. This relies on the
            ' combo listing that table's rows in the same order; consiste_filtros has already
            ' rejected an index of -1.
            cmm.Parameters.AddWithValue("pcusto", ds.Tables("lojas").Rows(cmbLoja.SelectedIndex).Item("chave"))
        End If
        If chkFornecedor.Checked Then
            cmm.Parameters.AddWithValue("pcodfor", ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex).Item("codfor"))
        End If
        If chkGrupo.Checked Then
            cmm.Parameters.AddWithValue("pgrupo", ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex).Item("chavegrupo"))
        End If
        If chkConta.Checked Then
            cmm.Parameters.AddWithValue("pconta", ds.Tables("contas").Rows(cmbConta.SelectedIndex).Item("chaveconta"))
        End If

        ' The previous result is cleared so a new query never appends to old months.
        ds.Tables("cabpagar").Clear()

        Try
            abrir_cn()
            da = New OleDb.OleDbDataAdapter(cmm)
            da.Fill(ds.Tables("cabpagar"))
            cn.Close()

        Catch ex As Exception

            cn.Close()
            erro_comum()

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Takes two passes because each month's percentage needs the year total first. For example,
    ''' months of 100 and 300 give a total of 400, so the first label reads "R$ 100.00 | 25.00%".
    ''' Grid row i and pizza row i always describe the same month.
    ''' </summary>
    Function carrega_grid_filtro()
        Dim wn_posarray As Integer
        Dim wn_tot As Single

        dbg.Rows.Clear()
        DsRelatorios.pizza.Rows.Clear()
        wn_tot = 0

        For wn_posarray = 0 To ds.Tables("cabpagar").Rows.Count - 1
            With ds.Tables("cabpagar").Rows(wn_posarray)

                dbg.Rows.Add()
                ' Grid and pizza rows are appended in step, so index wn_posarray addresses the row
                ' just added in each.
                dbg.Item("valorpago", wn_posarray).Value = .Item("totalpago")

                DsRelatorios.pizza.Rows.Add()
                DsRelatorios.pizza.Rows(wn_posarray).Item("valor") = .Item("totalpago")

                wn_tot = wn_tot + .Item("totalpago")

            End With

        Next

        For wn_posarray = 0 To ds.Tables("cabpagar").Rows.Count - 1
            With ds.Tables("cabpagar").Rows(wn_posarray)
                ' The label is the month name, a line break, the formatted amount and its share of
                ' the total. The same text goes to the grid's "grupo" column so printing can read
                ' it back.
                DsRelatorios.pizza.Rows(wn_posarray).Item("descricao") = mes_extenso(.Item("mes")) + _
                Chr(13) + Chr(10) + "R$ " + _
                Format(DsRelatorios.pizza.Rows(wn_posarray).Item("valor"), "###,###,##0.00") + " | " + _
                Format((DsRelatorios.pizza.Rows(wn_posarray).Item("valor") * 100) / wn_tot, "##0.00") + "%"
                dbg.Item("grupo", wn_posarray).Value = DsRelatorios.pizza.Rows(wn_posarray).Item("descricao")
            End With
        Next

        Return True
    End Function

    ''' <summary>
    ''' Writes a single month directly at index x, with x zero-based, so x=0 is labelled as month 1.
    ''' It assumes the grid and pizza table each hold exactly x rows beforehand, so that the
    ''' appended row lands at index x.
    ''' </summary>
    Function quebra_galho(ByVal x As Integer, ByVal valor As Single, ByVal wn_tot As Single)

        dbg.Rows.Add()
        dbg.Item("valorpago", x).Value = valor

        DsRelatorios.pizza.Rows.Add()
        DsRelatorios.pizza.Rows(x).Item("valor") = valor

        With DsRelatorios.pizza.Rows(x)
            .Item("descricao") = mes_extenso(x + 1) + _
            Chr(13) + Chr(10) + "R$ " + _
            Format(DsRelatorios.pizza.Rows(x).Item("valor"), "###,###,##0.00") + " | " + _
            Format((DsRelatorios.pizza.Rows(x).Item("valor") * 100) / wn_tot, "##0.00") + "%"
        End With
        dbg.Item("grupo", x).Value = DsRelatorios.pizza.Rows(x).Item("descricao")

        Return True

    End Function

    Private Sub cmbGrupo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGrupo.SelectedIndexChanged
        ' Ignored during form setup; afterwards, each group change reloads that group's accounts
        ' into the account table and combo.
        If wl_primeira Then Exit Sub
        '-- combo conta quando muda o grupo
        abrir_cn()
        carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex).Item("chavegrupo"))
        cn.Close()
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If
    End Sub

    ''' <summary>
    ''' Every checked filter must have a selection. The first one missing shows a message, takes
    ''' focus and stops the query.
    ''' </summary>
    Function consiste_filtros() As Boolean
        '---------------------------------------------------
        ' consiste campos obrigatorios
        '---------------------------------------------------
        If chkLoja.Checked AndAlso cmbLoja.SelectedIndex = -1 Then
            mensagem("Selecione a Loja/Centro de Custo para a consulta.")
            cmbLoja.Focus()
            Return False
        End If
        If chkFornecedor.Checked AndAlso cmbFornecedor.SelectedIndex = -1 Then
            mensagem("Selecione o fornecedor para a consulta.")
            cmbFornecedor.Focus()
            Return False
        End If
        If chkGrupo.Checked AndAlso cmbGrupo.SelectedIndex = -1 Then
            mensagem("Selecione o grupo de conta para a consulta.")
            cmbGrupo.Focus()
            Return False
        End If
        If chkConta.Checked AndAlso cmbConta.SelectedIndex = -1 Then
            mensagem("Selecione a conta para a consulta.")
            cmbConta.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' Disposing closes the form.
        Me.Dispose()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        If dbg.Rows.Count = 0 Then Exit Sub

        ' The report gets its own dsRelatorios copy. Descriptions are taken from the grid and
        ' values from the form's pizza table, pairing them by the same row index.
        Dim XdsRelatorios As New dsRelatorios

        Dim II As Integer
        For II = 0 To dbg.Rows.Count - 1
            XdsRelatorios.pizza.Rows.Add()
            XdsRelatorios.pizza.Rows(II).Item("descricao") = dbg.Item("grupo", II).Value
            XdsRelatorios.pizza.Rows(II).Item("valor") = DsRelatorios.pizza.Rows(II).Item("valor")
        Next

        Dim xrpt As New rptGraficoAnual

        xrpt.XrChart1.DataSource = XdsRelatorios

        xrpt.lblDataHora.Text = formatdate(Today) + " - " + hora_atual()
        ' The company name comes from the first parametros row.
        xrpt.lblNome.Text = ds.Tables("parametros").Rows(0).Item("nome")
        Dim wc_titulo As String = Trim(xrpt.lblTitulo.Text) + " " + cmbAno.Text
        ' The account is appended to the title only inside the group branch, consistent with the
        ' account filter depending on the group.
        If chkGrupo.Checked Then
            wc_titulo = wc_titulo + " - Grupo: " + cmbGrupo.Text
            If chkConta.Checked Then
                wc_titulo = wc_titulo + " - Conta: " + cmbConta.Text
            End If
        End If
        xrpt.lblTitulo.Text = wc_titulo
        xrpt.ShowPreview()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The shared wc_formhelp value tells the help form which form asked for help.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
