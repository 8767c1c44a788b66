''' <summary>
''' Queries payable-entry headers (cabpagar joined to type, cost center, group, account and
''' supplier) by optional filters, shows them in the grid dbg, and lets the user total, print, edit
''' or delete them. On load the form creates the dataset tables, resets the filter controls and
''' fills the combos; if carrega_combos returns False the form closes. Each checkbox only enables
''' its own input, and cmdFiltro runs carrega_dataset_filtro (which calls consiste_filtros first)
''' and then carrega_grid_filtro, which copies rows into dbg and sums wn_tot. Combo SelectedIndex
''' values are used directly as row indexes into the ds lookup tables, and grid row indexes as row
''' indexes into ds cabpagar, so edit, delete, print and cell click all depend on those orders
''' matching.
''' </summary>
Public Class frmConsultaLancamento
    ''' <summary>
    ''' Shared store for every lookup table and the query result; each combo is filled from its
    ''' table in row order, which is what lets SelectedIndex pick the matching row.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Stays True until carrega_combos succeeds, so the group combo handler does not reload
    ''' accounts while combos are being filled during load.
    ''' </summary>
    Dim wl_primeira As Boolean = True
    ''' <summary>
    ''' Sum of valorc over the rows last placed in the grid; rebuilt by carrega_grid_filtro and read
    ''' by the total and print buttons.
    ''' </summary>
    Dim wn_tot As Decimal

    Private Sub frmConsultaLancamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'tamanho do form
        Size = New Point(wn_widthform, wn_heightform)
        CenterToParent()

        'se for programador, visualiza botões editar/excluir
        If wn_auxvarint = 1 Then
            cmdEditar.Visible = True
            cmdExcluir.Visible = True
            ' Only the X position of the help icon changes between the two cases; Y is kept.
            pctHelp.Location = New Point(241, pctHelp.Location.Y)
        Else
            cmdEditar.Visible = False
            cmdExcluir.Visible = False
            pctHelp.Location = New Point(123, pctHelp.Location.Y)
        End If

        ' Filter controls are reset before the lookup tables exist; the combos are filled
        ' afterwards by carrega_combos.
        iniciar_form()

        ' Tables are created under these names, and every later lookup indexes ds by the same
        ' names.
        criar_tabela("tipolanca", ds)
        criar_tabela("lojas", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("parametros", ds)

        If carrega_combos() = True Then
            wl_primeira = False
            ' wl_primeira is cleared only after the combos are filled, so index changes raised
            ' while filling do not trigger an account reload.
            trava_grid(dbg)
        Else
            Close()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Default state: both date bounds on and every other filter off; chkConta is also disabled
    ''' because it is only usable with the group filter.
    ''' </summary>
    Function iniciar_form()
        chkDe.Checked = True
        chkAte.Checked = True
        dteInicio.Enabled = True
        dteFinal.Enabled = True

        chkNumero.Checked = False
        calNumero.Enabled = False

        chkTipo.Checked = False
        cmbTipo.Enabled = False

        chkLoja.Checked = False
        cmbLoja.Enabled = False

        chkGrupo.Checked = False
        cmbGrupo.Enabled = False

        chkConta.Checked = False
        chkConta.Enabled = False
        cmbConta.Enabled = False

        chkFornecedor.Checked = False
        cmbFornecedor.Enabled = False

        chkValor.Checked = False
        calValor.Enabled = False

        cmbTipo.SelectedIndex = 0

        chkUltimos.Checked = False
        cmbUltimos.Enabled = False
        cmbUltimos.SelectedIndex = 0
        chkDoc.Checked = False
        txtDoc.Text = ""
        txtDoc.Enabled = False
        ' Only the grid rows are cleared here; ds cabpagar and wn_tot keep their values.
        dbg.Rows.Clear()

        Return (True)
    End Function

    ''' <summary>
    ''' Loads all lookup tables on one opened connection, closes it, then fills the combos; returns
    ''' False when falta_cadastro reports missing data, which makes the load handler close the form.
    ''' </summary>
    Function carrega_combos() As Boolean
        abrir_cn()
        carrega_tabela("tipolanca", "tipolanca", "codigo", ds)
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        ' Accounts are loaded only for the first group row, matching the group combo's initial
        ' item; with no groups, no accounts are loaded here.
        If ds.Tables("grupos").Rows.Count <> 0 Then
            carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(0).Item("chavegrupo"))
        End If
        ' Suppliers are ordered by fantasia, the same order used for the combo, so SelectedIndex
        ' maps to the right codfor.
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        cn.Close()

        If falta_cadastro(ds) = True Then Return (False)

        preenche_combo_dev(cmbTipo, "tipolanca", "descr", ds)
        preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        preenche_combo_dev(cmbGrupo, "grupos", "nomegrupo", ds)
        ' With no accounts the combo is emptied instead of filled, so its SelectedIndex stays -1
        ' and consiste_filtros rejects a checked account filter.
        If ds.Tables("contas").Rows.Count = 0 Then
            'se não existir conta
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If
        preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)
        ' No supplier starts selected; a checked supplier filter with index -1 is rejected by
        ' consiste_filtros.
        cmbFornecedor.SelectedIndex = -1

        Return (True)
    End Function

    Private Sub chkDe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDe.CheckedChanged
        dteInicio.Enabled = chkDe.Checked
    End Sub

    Private Sub chkAte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAte.CheckedChanged
        dteFinal.Enabled = chkAte.Checked
    End Sub

    Private Sub chkNumero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNumero.CheckedChanged
        calNumero.Enabled = chkNumero.Checked
    End Sub

    Private Sub chkTipo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTipo.CheckedChanged
        cmbTipo.Enabled = chkTipo.Checked
    End Sub

    Private Sub chkLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    Private Sub chkGrupo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrupo.CheckedChanged
        ' The account filter depends on the group filter: unchecking the group also unchecks and
        ' disables the account, so an account key is never sent without its group key.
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

    Private Sub chkFornecedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub

    Private Sub chkValor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkValor.CheckedChanged
        calValor.Enabled = chkValor.Checked
    End Sub

    Private Sub chkUltimos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUltimos.CheckedChanged
        cmbUltimos.Enabled = chkUltimos.Checked
    End Sub

    Private Sub chkDoc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDoc.CheckedChanged
        txtDoc.Enabled = chkDoc.Checked
    End Sub

    ''' <summary>
    ''' Validation happens inside carrega_dataset_filtro; when it fails, the grid is still rebuilt
    ''' from the current cabpagar contents.
    ''' </summary>
    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        carrega_dataset_filtro()
        carrega_grid_filtro()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Builds the WHERE clause from the checked filters, runs the query and fills ds cabpagar;
    ''' returns False only when validation fails.
    ''' </summary>
    Function carrega_dataset_filtro()
        Dim wc_auxfiltro, wc_campos, wc_ordem As String
        Dim wcmd As OleDb.OleDbCommand
        Dim wdap As OleDb.OleDbDataAdapter
        Dim wc_top As String = ""

        wc_ordem = "asc"
        If consiste_filtros() = False Then Return (False)

        ' Always-present base condition, so each optional filter can simply be appended with " and
        ' ".
        wc_auxfiltro = "cabpagar.chavecpagar <> 0"

        ' A launch number filter replaces all other filters; only the date range still applies
        ' with it.
        If chkNumero.Checked = True Then
            wc_auxfiltro += " and cabpagar.chavecpagar=" & calNumero.Value
        Else
            If chkTipo.Checked = True Then
                ' The combo index is used as the row index of the lookup table, and the key from
                ' that row goes into the SQL text.
                wc_auxfiltro += " and cabpagar.tipolanca=" & ds.Tables("tipolanca").Rows(cmbTipo.SelectedIndex).Item("codigo")
            End If

            If chkLoja.Checked = True Then
                wc_auxfiltro += " and cabpagar.chavecusto=" & ds.Tables("lojas").Rows(cmbLoja.SelectedIndex).Item("chave")
            End If

            If chkGrupo.Checked = True Then
                wc_auxfiltro += " and cabpagar.chavegrupo=" & ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex).Item("chavegrupo")
            End If

            If chkConta.Checked = True Then
                wc_auxfiltro += " and cabpagar.chaveconta=" & ds.Tables("contas").Rows(cmbConta.SelectedIndex).Item("chaveconta")
            End If

            If chkFornecedor.Checked = True Then
                wc_auxfiltro += " and cabpagar.codfor=" & ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex).Item("codfor")
            End If

            If chkValor.Checked = True Then
                ' valor_sql formats the amount with "." as decimal separator for an exact match on
                ' valorc.
                wc_auxfiltro += " and cabpagar.valorc=" & valor_sql(calValor.Value, ".")
            End If

            ' "Últimos" switches ordering to descending and adds TOP N, returning the N highest
            ' keys; e.g. index 2 gives "top 20 " and "order by chavecpagar desc". An index outside
            ' 0 to 3 keeps descending order with no limit.
            If chkUltimos.Checked = True Then
                wc_ordem = "desc"
                Select Case cmbUltimos.SelectedIndex
                    Case 0
                        wc_top = "top 5 "
                    Case 1
                        wc_top = "top 10 "
                    Case 2
                        wc_top = "top 20 "
                    Case 3
                        wc_top = "top 50 "
                End Select
            End If

            ' The document number goes through the pdoc parameter rather than into the SQL text.
            If chkDoc.Checked = True Then
                wc_auxfiltro += " and cabpagar.ndocc=@pdoc"
            End If

        End If

        ' cabpagar.tipolanca is fetched so the edit button can choose which form to open.
        wc_campos = "cabpagar.chavecpagar,tipolanca.descr,centrocusto.nome,grupoconta.nomegrupo,conta.descrconta,fornecedor.fantasia,ndocc,dtemissao,valorc,qtdparcelas,cabpagar.tipolanca"

        wcmd = New OleDb.OleDbCommand
        wdap = New OleDb.OleDbDataAdapter
        wcmd.Connection = cn
        ' Inner joins leave out any header whose type, cost center, group, account or supplier has
        ' no matching row.
        wcmd.CommandText = "select " & wc_top & wc_campos & _
            " from ((((cabpagar inner join tipolanca on cabpagar.tipolanca=tipolanca.codigo) " & _
                "inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) " & _
                "inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo) " & _
                "inner join conta on cabpagar.chaveconta=conta.chaveconta) " & _
                    "inner join fornecedor on cabpagar.codfor=fornecedor.codfor " & _
            "where dtemissao >= @pinicio and dtemissao <= @pfinal and " & wc_auxfiltro & _
            " order by chavecpagar " & wc_ordem
        ' Parameters are added in the order their placeholders appear (pinicio, pfinal, then pdoc
        ' inside the filter), which matters for OLE DB providers that bind by position.
        wcmd.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        wcmd.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        If chkDe.Checked = True Then
            wcmd.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            ' An unchecked bound is replaced by a far-past or far-future constant, so the date
            ' clause always stays in the SQL but does not restrict.
            wcmd.Parameters("pinicio").Value = CDate("01/01/1800")
        End If
        If chkAte.Checked = True Then
            wcmd.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            wcmd.Parameters("pfinal").Value = CDate("01/01/2900")
        End If
        ' pdoc is added only when its placeholder was appended, which happens only outside the
        ' launch number branch.
        If chkNumero.Checked = False And chkDoc.Checked = True Then
            wcmd.Parameters.Add("pdoc", OleDb.OleDbType.VarChar)
            wcmd.Parameters("pdoc").Value = Trim(txtDoc.Text)
        End If

        ' Cleared before Fill so rows do not accumulate across queries; if Fill fails the table
        ' stays empty.
        ds.Tables("cabpagar").Clear()

        Try
            abrir_cn()
            wdap = New OleDb.OleDbDataAdapter(wcmd)
            wdap.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            ' After the error message the function still returns True, so the caller shows an
            ' empty grid.
            erro_comum()
        End Try
        Return (True)

    End Function

    ''' <summary>
    ''' Rebuilds the grid one row per cabpagar row in the same order, so grid row i always
    ''' corresponds to table row i.
    ''' </summary>
    Function carrega_grid_filtro()
        dbg.Rows.Clear()
        wn_tot = 0

        For wi As Integer = 0 To ds.Tables("cabpagar").Rows.Count - 1
            With ds.Tables("cabpagar").Rows(wi)
                dbg.Rows.Add()
                dbg.Item("chavecpagar", wi).Value = .Item("chavecpagar")
                dbg.Item("tipo", wi).Value = .Item("descr")
                dbg.Item("loja", wi).Value = .Item("nome")
                ' Group and account share one cell on two lines.
                dbg.Item("conta", wi).Value = .Item("nomegrupo") & vbCrLf & .Item("descrconta")
                dbg.Item("fornecedor", wi).Value = .Item("fantasia")
                dbg.Item("documento", wi).Value = .Item("ndocc")
                dbg.Item("emissao", wi).Value = formatdate(.Item("dtemissao"))
                ' The grid holds formatted text; printing copies these strings, not the raw
                ' values.
                dbg.Item("valor", wi).Value = Format(.Item("valorc"), "###,##0.00")
                dbg.Item("parcelas", wi).Value = .Item("qtdparcelas")

                ' The total uses the raw decimal, not the formatted text; e.g. 10.50 and 2.25 give
                ' wn_tot 12.75.
                wn_tot += CDec(.Item("valorc"))
            End With
        Next
        Return (True)
    End Function

    ''' <summary>
    ''' Checks that each checked filter has a value, stopping at the first problem with a message
    ''' and focus on that control; zero counts as missing for the number and amount, so an amount of
    ''' 0 cannot be searched.
    ''' </summary>
    Function consiste_filtros() As Boolean
        If chkDe.Checked = True Then
            If dteInicio.EditValue = Nothing Then
                mensagem("Data de início da consulta inválida.")
                dteInicio.Focus()
                Return (False)
            End If
        End If

        If chkAte.Checked = True Then
            If dteFinal.EditValue = Nothing Then
                mensagem("Data de final da consulta inválida.")
                dteFinal.Focus()
                Return (False)
            End If
        End If

        If chkNumero.Checked = True Then
            If calNumero.Value = 0 Then
                mensagem("Informe o número do lançamento para a consulta.")
                calNumero.Focus()
                Return (False)
            End If
        End If

        If chkTipo.Checked = True Then
            If cmbTipo.SelectedIndex = -1 Then
                mensagem("Selecione o tipo de lançamento para a consulta.")
                cmbTipo.Focus()
                Return (False)
            End If
        End If

        If chkLoja.Checked = True Then
            If cmbLoja.SelectedIndex = -1 Then
                mensagem("Selecione a Loja/Centro de Custo para a consulta.")
                cmbLoja.Focus()
                Return (False)
            End If
        End If

        If chkGrupo.Checked = True Then
            If cmbGrupo.SelectedIndex = -1 Then
                mensagem("Selecione o grupo de conta para a consulta.")
                cmbGrupo.Focus()
                Return (False)
            End If
        End If

        If chkConta.Checked = True Then
            If cmbConta.SelectedIndex = -1 Then
                mensagem("Selecione a conta para a consulta.")
                cmbConta.Focus()
                Return (False)
            End If
        End If

        If chkFornecedor.Checked = True Then
            If cmbFornecedor.SelectedIndex = -1 Then
                mensagem("Selecione o fornecedor para a consulta.")
                cmbFornecedor.Focus()
                Return (False)
            End If
        End If

        If chkValor.Checked = True Then
            If calValor.Value = 0 Then
                mensagem("Informe o valor para a consulta.")
                calValor.Focus()
                Return (False)
            End If
        End If

        If chkUltimos.Checked = True Then
            If cmbUltimos.SelectedIndex = -1 Then
                mensagem("Selecione o filtro de últimos.")
                cmbUltimos.Focus()
                Return (False)
            End If
        End If

        If chkDoc.Checked = True Then
            If txtDoc.Text = "" Then
                mensagem("Informe o número do documento para consulta.")
                txtDoc.Focus()
                Return (False)
            End If
        End If

        Return (True)
    End Function

    Private Sub cmbGrupo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGrupo.SelectedIndexChanged
        ' Skipped during load; afterwards each group change reloads the accounts of the selected
        ' group.
        If wl_primeira = True Then Exit Sub
        abrir_cn()
        carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex).Item("chavegrupo"))
        cn.Close()

        If ds.Tables("contas").Rows.Count = 0 Then
            'se não existir conta
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If
    End Sub

    ''' <summary>
    ''' Opens the entry form matching tipolanca 1, 2 or 3 in edit mode ("A"); any other type opens
    ''' nothing. wl_confirma is reset first and the grid is reloaded only if the dialog sets it
    ''' True.
    ''' </summary>
    Private Sub cmdEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditar.Click
        If dbg.Rows.Count = 0 Then Exit Sub

        wc_auxoperacao = "A"
        ' The current grid row index is used directly as the cabpagar row index.
        wn_auxchavecpagar = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavecpagar")
        wn_tipolanca = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("tipolanca")
        wl_confirma = False
        Select Case wn_tipolanca
            Case 1
                frmLancarConta.ShowDialog()
            Case 2
                frmLancarCheque.ShowDialog()
            Case 3
                frmLancarSimples.ShowDialog()
        End Select

        If wl_confirma = True Then
            'recarregar grid
            carrega_dataset_filtro()
            carrega_grid_filtro()
        End If
    End Sub

    Private Sub cmdTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTotal.Click
        If dbg.Rows.Count = 0 Then Exit Sub
        ' Shows the total of the last grid build, not of the current filter settings.
        mensagem("Total da consulta: " & Format(wn_tot, "###,###,##0.00"))
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Builds the report from the grid cell texts, then appends one TOTAL row with wn_tot.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If dbg.Rows.Count = 0 Then Exit Sub

        Dim wds_rel As New dsRelatorios
        Dim wrel As rptLancamentos
        Dim wi As Integer

        For wi = 0 To dbg.Rows.Count - 1
            wds_rel.lancamentos.Rows.Add()
            wds_rel.lancamentos.Rows(wi).Item("chavecpagar") = dbg.Item("chavecpagar", wi).Value
            wds_rel.lancamentos.Rows(wi).Item("tipo") = dbg.Item("tipo", wi).Value
            wds_rel.lancamentos.Rows(wi).Item("loja") = dbg.Item("loja", wi).Value
            wds_rel.lancamentos.Rows(wi).Item("conta") = dbg.Item("conta", wi).Value
            wds_rel.lancamentos.Rows(wi).Item("fornecedor") = dbg.Item("fornecedor", wi).Value
            wds_rel.lancamentos.Rows(wi).Item("documento") = dbg.Item("documento", wi).Value
            wds_rel.lancamentos.Rows(wi).Item("emissao") = dbg.Item("emissao", wi).Value
            wds_rel.lancamentos.Rows(wi).Item("valor") = dbg.Item("valor", wi).Value
            wds_rel.lancamentos.Rows(wi).Item("parcelas") = dbg.Item("parcelas", wi).Value
        Next

        ' After the loop wi equals the row count, so Rows(wi) is the row just added; e.g. 3 data
        ' rows leave wi = 3, the index of the total row.
        If wds_rel.lancamentos.Rows.Count <> 0 Then
            wds_rel.lancamentos.Rows.Add()
            wds_rel.lancamentos.Rows(wi).Item("emissao") = "TOTAL"
            wds_rel.lancamentos.Rows(wi).Item("valor") = Format(wn_tot, "###,###,##0.00")
        End If

        wrel = New rptLancamentos
        wrel.DataSource = wds_rel
        wrel.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' Company name comes from the first parametros row.
        wrel.lblNome.Text = ds.Tables("parametros").Rows(0).Item("nome")
        ' The period in the title is taken from both date pickers whether or not their checkboxes
        ' are on.
        wrel.lblTitulo.Text = wrel.lblTitulo.Text & periodo_relatorio(dteInicio, dteFinal)
        wrel.ShowPreview()

    End Sub

    ''' <summary>
    ''' Deletes the selected header: blocks it if any installment is paid, loads its detail rows,
    ''' asks for confirmation, then deletes header, details and payments in one transaction.
    ''' </summary>
    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        Dim wcmdd, wcmdp, wcmdo As OleDb.OleDbCommand
        Dim wdrd As OleDb.OleDbDataReader
        Dim wtran As OleDb.OleDbTransaction
        Dim wn_i As Integer
        Dim wl_pago As Boolean = False

        If dbg.Rows.Count = 0 Then Exit Sub
        'consiste parcela paga

        wcmdo = New OleDb.OleDbCommand
        wcmdo.Connection = cn
        ' Any detpagar row of this header with status 'P' blocks the deletion.
        wcmdo.CommandText = "select top 1 chavedpagar from detpagar where chavecpagar=@pchavecpagar and status='P'"
        wcmdo.Parameters.Add("pchavecpagar", OleDb.OleDbType.Integer)
        wcmdo.Parameters("pchavecpagar").Value = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavecpagar")

        ' Detail rows are loaded into ds now because payment rows are deleted by chavedpagar after
        ' the detail rows are already gone from the database.
        criar_tabela("detpagar", ds)

        abrir_cn()

        carrega_tabela_pint("detpagar", "detpagar", "chavedpagar", ds, "chavecpagar", ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavecpagar"))

        wdrd = wcmdo.ExecuteReader
        If wdrd.Read = True Then
            wl_pago = True
        End If
        wdrd.Close()
        cn.Close()

        If wl_pago = True Then
            mensagem("Este lançamento não pode ser excluído pois possui parcela(s) paga(s). Antes de excluir, estorne o(s) pagamento(s).")
            Exit Sub
        End If

        wcmdd = New OleDb.OleDbCommand
        wcmdd.Connection = cn
        wcmdd.CommandText = "delete from cabpagar where chavecpagar=@Pchavecpagar"
        wcmdd.Parameters.Add("pchavecpagar", OleDb.OleDbType.Integer)
        wcmdd.Parameters("pchavecpagar").Value = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavecpagar")

        wcmdp = New OleDb.OleDbCommand
        wcmdp.Connection = cn
        wcmdp.CommandText = "delete from detpagar where chavecpagar=@Pchavecpagar"
        wcmdp.Parameters.Add("pchavecpagar", OleDb.OleDbType.Integer)
        wcmdp.Parameters("pchavecpagar").Value = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavecpagar")

        ' wcmdo is reused for payment deletes; its parameter value is set per detail row inside
        ' the loop.
        wcmdo = New OleDb.OleDbCommand
        wcmdo.Connection = cn
        wcmdo.CommandText = "delete from pagpagar where chavedpagar=@Pchavedpagar"
        wcmdo.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)

        ' Declining the confirmation leaves the database untouched.
        If MsgBox("Pode excluir o lançamento a conta " & dbg.Item("CONTA", dbg.CurrentRow.Index).Value & ", valor R$ " & dbg.Item("VALOR", dbg.CurrentRow.Index).Value & " ?", MsgBoxStyle.YesNo, "Excluir Lançamento") = vbNo Then Exit Sub

        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        ' All three commands share one transaction, so a failure in any delete rolls back the
        ' others.
        wtran = cn.BeginTransaction()
        wcmdd.Transaction = wtran
        wcmdp.Transaction = wtran
        wcmdo.Transaction = wtran

        Try
            ' Header first, then its details, then payments using the detail keys kept in ds.
            wcmdd.ExecuteNonQuery()
            wcmdp.ExecuteNonQuery()

            For wn_i = 0 To ds.Tables("detpagar").Rows.Count - 1
                With ds.Tables("detpagar").Rows(wn_i)
                    wcmdo.Parameters("pchavedpagar").Value = .Item("chavedpagar")
                    wcmdo.ExecuteNonQuery()
                End With
            Next

            wtran.Commit()
            cn.Close()

            ' The refresh reruns the query with whatever filters are currently set.
            carrega_dataset_filtro()
            carrega_grid_filtro()

        Catch ex As Exception
            ' Rollback undoes every delete in this attempt; the grid is not reloaded.
            wtran.Rollback()
            erro_comum()
        End Try
    End Sub

    ''' <summary>
    ''' Column 0 opens the detail form; column 1 opens the digital file form, passing origin 7, the
    ''' header key, a title and a subtitle through globals.
    ''' </summary>
    Private Sub dbg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellClick
        If dbg.Rows.Count = 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub

        Select Case e.ColumnIndex
            Case 0
                frmDetalheLancamento.ShowDialog()
            Case 1
                wn_digitalorigem = 7
                ' The header key is read from cabpagar using the grid row index.
                wn_digitalcodorigem = ds.Tables("cabpagar").Rows(e.RowIndex).Item("chavecpagar")
                wc_tituloarqdigital = Trim(dbg.Item("CONTA", e.RowIndex).Value)
                wc_formdigital = Me.Name
                wc_subarqdigital = "FORNECEDOR: " & Trim(dbg.Item("FORNECEDOR", e.RowIndex).Value) & " - VALOR TOTAL: R$ " & Trim(dbg.Item("VALOR", e.RowIndex).Value)
                frmArqDigital.ShowDialog()
        End Select
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is told which form called it by this form's name.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
