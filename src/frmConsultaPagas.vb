''' <summary>
''' Lists paid payable installments (detpagar rows with status 'P', joined to their cabpagar header
''' and lookup tables), filtered by payment date and optional criteria. From the list the user can
''' reverse or complement a payment, attach digital files, see totals and print the result. Load
''' creates the DataSet tables, fills the lookup combos and closes the form if required records are
''' missing; Filtrar then runs consiste_filtros, carrega_dataset_filtro and carrega_grid_filtro in
''' that order. The query result lives in the DataSet table cabpagar, and grid row i is built from
''' table row i, so the button handlers read the selected record through dbg.CurrentRow.Index. Other
''' dialogs receive keys through shared module variables such as wn_auxchavedpagar and report back
''' through wl_confirma, after which the query and grid are reloaded.
''' </summary>
Public Class frmConsultaPagas
    ''' <summary>
    ''' Shared store for the lookup tables (tipolanca, lojas, grupos, contas, fornecedores,
    ''' parametros), for the query result table cabpagar and, once a reversal is requested, for
    ''' pagpagar.
    ''' </summary>
    Public ds As DataSet = New DataSet
    ''' <summary>
    ''' True only while Load is still running; cmbGrupo_SelectedIndexChanged ignores selection
    ''' changes until this turns False after the combos are filled.
    ''' </summary>
    Private wl_primeira As Boolean = True
    Private wn_tot As Decimal
    Private wn_totpago As Decimal

    Private Sub frmConsultaPagas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        ' Editar and Complementar are shown only when the shared wn_auxvarint is 1; for any other
        ' value the user can only query, total and print.
        If wn_auxvarint = 1 Then
            cmdEditar.Visible = True
            cmdComplementar.Visible = True
        Else
            cmdEditar.Visible = False
            cmdComplementar.Visible = False
        End If
        iniciar_form()
        ' Every table must exist in ds before carrega_combos loads the lookups and before the
        ' filter fills cabpagar.
        criar_tabela("tipolanca", ds)
        criar_tabela("lojas", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("parametros", ds)
        ' If carrega_combos reports missing records, the form is closed during Load and never
        ' shown.
        If carrega_combos() = True Then
            ' Clearing the flag only after the combos are filled lets later group changes reload
            ' the account list.
            wl_primeira = False
            trava_grid(dbg)
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Puts the filter panel in its default state: only the start and end date filters are active,
    ''' every other criterion is unchecked with its input disabled, the account checkbox stays
    ''' locked until a group is chosen, and the grid is emptied.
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
        dbg.Rows.Clear()
        ' These headers hold a line break because each of these cells shows two values stacked, as
        ' carrega_grid_filtro writes them.
        dbg.Columns(3).HeaderText = "Loja/Centro Custo" & vbCrLf & "Tipo de Lançamento"
        dbg.Columns(5).HeaderText = "Fornecedor" & vbCrLf & "Nº Documento"
        Return True
    End Function

    ''' <summary>
    ''' Loads the lookup tables over the shared connection cn and then fills the filter combos from
    ''' them. Returns False, without filling any combo, when falta_cadastro reports a gap in ds.
    ''' Each combo's item index is later used as a row index into its table, so the combos must be
    ''' filled from these tables in their loaded order.
    ''' </summary>
    Function carrega_combos() As Boolean
        abrir_cn()
        carrega_tabela("tipolanca", "tipolanca", "codigo", ds)
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        ' Accounts are loaded for the first group only; with no groups the contas table is left
        ' empty and the account combo is cleared below.
        If ds.Tables("grupos").Rows.Count <> 0 Then
            carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(0).Item("chavegrupo"))
        End If
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        cn.Close()
        If falta_cadastro(ds) = True Then
            Return False
        End If
        preenche_combo_dev(cmbTipo, "tipolanca", "descr", ds)
        preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        preenche_combo_dev(cmbGrupo, "grupos", "nomegrupo", ds)
        ' An empty contas table clears the account combo instead of filling it, so no accounts
        ' from an earlier list remain.
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If
        preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)
        ' No supplier starts selected, so checking the supplier filter without choosing one fails
        ' consiste_filtros.
        cmbFornecedor.SelectedIndex = -1
        Return True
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

    ''' <summary>
    ''' Account filtering depends on the group because contas holds only the selected group's
    ''' accounts, so unchecking the group also unchecks and locks the account filter.
    ''' </summary>
    Private Sub chkGrupo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrupo.CheckedChanged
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
    ''' carrega_grid_filtro always runs afterwards and rebuilds the grid and totals from the current
    ''' contents of cabpagar.
    ''' </summary>
    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        carrega_dataset_filtro()
        carrega_grid_filtro()
    End Sub

    ''' <summary>
    ''' Builds and runs the SELECT that fills cabpagar: paid detail rows in the payment-date range,
    ''' joined to header, type, cost centre, group, account and supplier, ordered by payment date.
    ''' Returns False only when consiste_filtros rejects the input; a query failure is reported by
    ''' erro_comum and still returns True.
    ''' </summary>
    Function carrega_dataset_filtro()
        Dim cmd As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter
        Dim c_campos As String
        Dim c_filtro As String = ""
        Dim wc_ordem As String = "asc"
        Dim wl_doc As Boolean = False
        If consiste_filtros() = False Then
            Return False
        End If
        ' Only status 'P' rows are listed; a reversal sets status 'A', which drops the row from
        ' the next reload.
        c_filtro = "detpagar.status = 'P'"
        ' The number filter replaces every other optional criterion, including the 'últimos'
        ' limit, and only the date range still applies alongside it.
        If chkNumero.Checked = True Then
            c_filtro = c_filtro & " and cabpagar.chavecpagar=" & calNumero.Value
        Else
            If chkTipo.Checked = True Then
                ' Key values are read from the lookup row at the combo's SelectedIndex and inlined
                ' as numbers into the SQL text.
                c_filtro = c_filtro & " and cabpagar.tipolanca=" & ds.Tables("tipolanca").Rows(cmbTipo.SelectedIndex).Item("codigo")
            End If
            If chkLoja.Checked = True Then
                c_filtro = c_filtro & " and cabpagar.chavecusto=" & ds.Tables("lojas").Rows(cmbLoja.SelectedIndex).Item("chave")
            End If
            If chkGrupo.Checked = True Then
                c_filtro = c_filtro & " and cabpagar.chavegrupo=" & ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex).Item("chavegrupo")
            End If
            If chkConta.Checked = True Then
                c_filtro = c_filtro & " and cabpagar.chaveconta=" & ds.Tables("contas").Rows(cmbConta.SelectedIndex).Item("chaveconta")
            End If
            If chkFornecedor.Checked = True Then
                c_filtro = c_filtro & " and cabpagar.codfor=" & ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex).Item("codfor")
            End If
            If chkValor.Checked = True Then
                c_filtro = c_filtro & " and detpagar.vlpago=" & valor_sql(calValor.Value, ".")
            End If
            ' The document number is the one free-text criterion, so it is bound as a parameter
            ' rather than concatenated.
            If chkDoc.Checked = True Then
                c_filtro = c_filtro & " and detpagar.ndocd=@pndocd"
                wl_doc = True
            End If
            ' Últimos switches to descending order and a TOP prefix. For example, index 2 gives
            ' "top 20 ", which returns the 20 most recent payment dates. consiste_filtros forbids
            ' combining it with the date checkboxes.
            If chkUltimos.Checked = True Then
                wc_ordem = "desc"
                Select Case cmbUltimos.SelectedIndex
                    Case 0
                        c_campos = "top 5 "
                    Case 1
                        c_campos = "top 10 "
                    Case 2
                        c_campos = "top 20 "
                    Case 3
                        c_campos = "top 50 "
                End Select
            End If
        End If
        ' c_campos holds the optional TOP prefix followed by the column list; the unqualified
        ' columns come from cabpagar.
        c_campos = c_campos & "detpagar.chavedpagar,detpagar.vlpago,detpagar.dtpagto,detpagar.ndocd,detpagar.dtvenc,detpagar.valord,detpagar.nparcela,cabpagar.chavecpagar,tipolanca.descr,centrocusto.nome,grupoconta.nomegrupo,conta.descrconta,fornecedor.fantasia,ndocc,dtemissao,valorc,qtdparcelas,ultimaparcela,cabpagar.tipolanca,ultimaparcelaextra,pextra"
        cmd = New OleDb.OleDbCommand
        da = New OleDb.OleDbDataAdapter
        cmd.Connection = cn
        cmd.CommandText = "select " & c_campos & " from (((((detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) inner join tipolanca on cabpagar.tipolanca=tipolanca.codigo) inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo) inner join conta on cabpagar.chaveconta=conta.chaveconta) inner join fornecedor on cabpagar.codfor=fornecedor.codfor where detpagar.dtpagto >= @pinicio and detpagar.dtpagto <= @pfinal and " & c_filtro & " order by detpagar.dtpagto " & wc_ordem
        ' OleDb binds parameters by position, not name, so they are added in the order their
        ' placeholders appear: @pinicio, @pfinal, then @pndocd inside c_filtro.
        cmd.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmd.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        If wl_doc = True Then
            cmd.Parameters.Add("pndocd", OleDb.OleDbType.VarChar).Value = Trim(txtDoc.Text)
        End If
        ' An unchecked bound becomes a far-off date, 1800 or 2900, so the range test does not
        ' narrow the result.
        If chkDe.Checked = True Then
            cmd.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmd.Parameters("pinicio").Value = CDate("01/01/1800")
        End If
        If chkAte.Checked = True Then
            cmd.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmd.Parameters("pfinal").Value = CDate("01/01/2900")
        End If
        ' Clearing before Fill keeps earlier results from piling up; if the query fails, the table
        ' stays empty.
        ds.Tables("cabpagar").Clear()
        Try
            abrir_cn()
            da = New OleDb.OleDbDataAdapter(cmd)
            da.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the grid with one row per cabpagar row in table order, so the grid row index equals
    ''' the table row index, and recomputes both totals. Paired values go into one cell, separated
    ''' by a line break.
    ''' </summary>
    Function carrega_grid_filtro()
        Dim dtrow As DataRow
        dbg.Rows.Clear()
        wn_tot = 0
        wn_totpago = 0
        For Each dtrow In ds.Tables("cabpagar").Rows
            dbg.Rows.Add()
            dbg.Item("chavecpagar", dtrow.Table.Rows.IndexOf(dtrow)).Value = dtrow.Item("chavecpagar")
            dbg.Item("loja", dtrow.Table.Rows.IndexOf(dtrow)).Value = dtrow.Item("nome") & vbCrLf & dtrow.Item("descr")
            dbg.Item("conta", dtrow.Table.Rows.IndexOf(dtrow)).Value = dtrow.Item("nomegrupo") & vbCrLf & dtrow.Item("descrconta")
            dbg.Item("fornecedor", dtrow.Table.Rows.IndexOf(dtrow)).Value = dtrow.Item("fantasia") & vbCrLf & dtrow.Item("ndocd")
            dbg.Item("emissao", dtrow.Table.Rows.IndexOf(dtrow)).Value = formatdate(dtrow.Item("dtemissao"))
            dbg.Item("valor", dtrow.Table.Rows.IndexOf(dtrow)).Value = Format(dtrow.Item("valord"), "###,##0.00")
            dbg.Item("vencimento", dtrow.Table.Rows.IndexOf(dtrow)).Value = formatdate(dtrow.Item("dtvenc"))
            ' Extra installments show their count from ultimaparcelaextra plus a trailing
            ' asterisk. For example, nparcela 2 with ultimaparcelaextra 4 gives "2/4*", while a
            ' regular row with nparcela 3 and ultimaparcela 10 gives "3/10".
            If dtrow.Item("pextra") = "S" Then
                dbg.Item("parcela", dtrow.Table.Rows.IndexOf(dtrow)).Value = dtrow.Item("nparcela") & "/" & dtrow.Item("ultimaparcelaextra") & "*"
            Else
                dbg.Item("parcela", dtrow.Table.Rows.IndexOf(dtrow)).Value = dtrow.Item("nparcela") & "/" & dtrow.Item("ultimaparcela")
            End If
            dbg.Item("vlpago", dtrow.Table.Rows.IndexOf(dtrow)).Value = Format(dtrow.Item("vlpago"), "###,##0.00")
            dbg.Item("pagamento", dtrow.Table.Rows.IndexOf(dtrow)).Value = formatdate(dtrow.Item("dtpagto"))
            ' wn_tot sums the amount due and wn_totpago the amount paid. Both are reset on each load
            ' and are read by Total and Print.
            wn_tot = wn_tot + CDec(dtrow.Item("valord"))
            wn_totpago = wn_totpago + CDec(dtrow.Item("vlpago"))
        Next
        Return True
    End Function

    ''' <summary>
    ''' Checks each enabled criterion in screen order and stops at the first problem, showing a
    ''' message and focusing the control at fault. A zero number or value counts as not entered, and
    ''' an unselected combo has SelectedIndex -1.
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

        If chkNumero.Checked = True Then
            If calNumero.Value = 0 Then
                mensagem("Informe o número do lançamento para a consulta.")
                calNumero.Focus()
                Return False
            End If
        End If

        If chkTipo.Checked = True Then
            If cmbTipo.SelectedIndex = -1 Then
                mensagem("Selecione o tipo de lançamento para a consulta.")
                cmbTipo.Focus()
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

        If chkGrupo.Checked = True Then
            If cmbGrupo.SelectedIndex = -1 Then
                mensagem("Selecione o grupo de conta para a consulta.")
                cmbGrupo.Focus()
                Return False
            End If
        End If

        If chkConta.Checked = True Then
            If cmbConta.SelectedIndex = -1 Then
                mensagem("Selecione a conta para a consulta.")
                cmbConta.Focus()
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

        If chkValor.Checked = True Then
            If calValor.Value = 0 Then
                mensagem("Informe o valor para a consulta.")
                calValor.Focus()
                Return False
            End If
        End If

        If chkUltimos.Checked = True Then
            If cmbUltimos.SelectedIndex = -1 Then
                mensagem("Selecione o filtro de últimos.")
                cmbUltimos.Focus()
                Return False
            End If
        End If

        If chkDoc.Checked = True Then
            If txtDoc.Text = "" Then
                mensagem("Informe o número do documento para consulta.")
                txtDoc.Focus()
                Return False
            End If
        End If

        ' Exit Function leaves the Boolean result at its default, False, so this combination is
        ' rejected like the checks above, but without moving focus.
        If chkUltimos.Checked And (chkDe.Checked Or chkAte.Checked) Then
            mensagem("Filtro de período não pode ser combinado com o filtro de 'próximos'.")
            Exit Function
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reloads the account list for the newly chosen group, using the group row at
    ''' cmbGrupo.SelectedIndex, and then refills or clears cmbConta.
    ''' </summary>
    Private Sub cmbGrupo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGrupo.SelectedIndexChanged
        If wl_primeira = True Then
            Exit Sub
        End If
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
    ''' Reverses the payment of the selected row. If any pagpagar row is marked multiplo "S", the
    ''' case goes to frmEstornoMultiplo. Otherwise, after confirmation, a single transaction resets
    ''' the detail row and then either flags or deletes its pagpagar rows.
    ''' </summary>
    Private Sub cmdEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditar.Click
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim wl_multiplo As Boolean = False
        criar_tabela("pagpagar", ds)
        abrir_cn()
        ' pagpagar holds the payment records for the selected detail key; here it is read only to
        ' decide whether any of them is marked multiplo.
        carrega_tabela_pint("pagpagar", "pagpagar", "chaveppagar", ds, "chavedpagar", ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavedpagar"))
        Dim dtrow As DataRow
        For Each dtrow In ds.Tables("pagpagar").Rows
            If dtrow.Item("multiplo") = "S" Then
                wl_multiplo = True
            End If
        Next
        cn.Close()
        ' Cleared before the dialog so that only a confirmation made inside it triggers the
        ' reload.
        wl_confirma = False
        If wl_multiplo = True Then
            frmEstornoMultiplo.ShowDialog()
            If wl_confirma = True Then
                carrega_dataset_filtro()
                carrega_grid_filtro()
            End If
            Exit Sub
        End If
        Dim cmd_lim_pagar As OleDb.OleDbCommand
        Dim cmd_lim_pag As OleDb.OleDbCommand
        Dim cmd_del_pag As OleDb.OleDbCommand
        Dim sl_tran As OleDb.OleDbTransaction
        cmd_lim_pagar = New OleDb.OleDbCommand
        cmd_lim_pagar.Connection = cn
        ' Setting status to 'A' with a null date and amount returns the installment to its unpaid
        ' state, which also removes it from this form's status 'P' query.
        cmd_lim_pagar.CommandText = "update detpagar set dtpagto=@pdtpagto,vlpago=@pvlpago,status='A' where chavedpagar=@pchavedpagar"
        cmd_lim_pagar.Parameters.Add("pdtpagto", OleDb.OleDbType.Date)
        cmd_lim_pagar.Parameters.Add("pvlpago", OleDb.OleDbType.Double)
        cmd_lim_pagar.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)
        cmd_lim_pagar.Parameters("pdtpagto").Value = DBNull.Value
        cmd_lim_pagar.Parameters("pvlpago").Value = DBNull.Value
        cmd_lim_pagar.Parameters("pchavedpagar").Value = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavedpagar")
        cmd_lim_pag = New OleDb.OleDbCommand
        cmd_lim_pag.Connection = cn
        cmd_lim_pag.CommandText = "update pagpagar set chequecompensado='N' where chavedpagar=@pchavedpagar"
        cmd_lim_pag.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)
        cmd_lim_pag.Parameters("pchavedpagar").Value = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavedpagar")
        cmd_del_pag = New OleDb.OleDbCommand
        cmd_del_pag.Connection = cn
        cmd_del_pag.CommandText = "delete from pagpagar where chavedpagar=@pchavedpagar"
        cmd_del_pag.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)
        cmd_del_pag.Parameters("pchavedpagar").Value = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavedpagar")
        ' Declining here exits before any connection or transaction is opened.
        If MsgBox("Confirma o estorno do pagamento da conta " & Trim(ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("descrconta")) & " no valor de " & Format(ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("valord"), "###,##0.00") & " ?", MsgBoxStyle.YesNo, "Estornar Baixa") = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        sl_tran = cn.BeginTransaction
        cmd_lim_pagar.Transaction = sl_tran
        cmd_lim_pag.Transaction = sl_tran
        cmd_del_pag.Transaction = sl_tran
        Try
            cmd_lim_pagar.ExecuteNonQuery()
            ' Rows whose header tipolanca is 2 keep their pagpagar records, which only get
            ' chequecompensado set to 'N'; every other type has them deleted.
            If ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("tipolanca") = 2 Then
                cmd_lim_pag.ExecuteNonQuery()
            Else
                cmd_del_pag.ExecuteNonQuery()
            End If
            ' The grid reloads only after Commit. On any error the transaction is rolled back and
            ' the grid keeps its old rows.
            sl_tran.Commit()
            cn.Close()
            carrega_dataset_filtro()
            carrega_grid_filtro()
        Catch ex As Exception
            sl_tran.Rollback()
            erro_comum()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Shows the totals computed by the last carrega_grid_filtro, so they match the rows on screen.
    ''' </summary>
    Private Sub cmdTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTotal.Click
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim c_msg As String = "Total da consulta:" & vbCrLf & vbCrLf
        c_msg = c_msg & "A pagar: " & Format(wn_tot, "###,###,##0.00") & vbCrLf
        c_msg = c_msg & "Pago: " & Format(wn_totpago, "###,###,##0.00")
        mensagem(c_msg)
    End Sub

    ''' <summary>
    ''' Dispose closes and releases the form rather than hiding it.
    ''' </summary>
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the grid's already formatted text into the report's lancamentos table, then appends a
    ''' total row and fills the header labels.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim nrgrid As Integer
        Dim ds_rel As dsRelatorios = New dsRelatorios
        For nrgrid = 0 To dbg.Rows.Count - 1
            ds_rel.lancamentos.Rows.Add()
            ds_rel.lancamentos.Rows(nrgrid).Item("chavecpagar") = dbg.Item("chavecpagar", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("loja") = dbg.Item("loja", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("conta") = dbg.Item("conta", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("fornecedor") = dbg.Item("fornecedor", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("emissao") = dbg.Item("emissao", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("parcelas") = dbg.Item("parcela", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("vencimento") = dbg.Item("vencimento", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("valor") = dbg.Item("valor", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("pagamento") = dbg.Item("pagamento", nrgrid).Value
            ds_rel.lancamentos.Rows(nrgrid).Item("vlpago") = dbg.Item("vlpago", nrgrid).Value
        Next
        ' After the For loop, nrgrid is one past the last index, which is exactly the index of the
        ' row just added. For example, 3 grid rows fill rows 0 to 2, and the total goes into row
        ' 3.
        If ds_rel.lancamentos.Rows.Count <> 0 Then
            ds_rel.lancamentos.Rows.Add()
            ds_rel.lancamentos.Rows(nrgrid).Item("emissao") = "TOTAL"
            ds_rel.lancamentos.Rows(nrgrid).Item("valor") = Format(wn_tot, "###,###,##0.00")
            ds_rel.lancamentos.Rows(nrgrid).Item("vlpago") = Format(wn_totpago, "###,###,##0.00")
        End If
        Dim rpt As rptPagas = New rptPagas
        rpt.DataSource = ds_rel
        rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' The report heading takes nome from the first parametros row loaded at Load.
        rpt.lblNome.Text = ds.Tables("parametros").Rows(0).Item("nome")
        rpt.tbcellLoja.Text = "Loja/Centro de Custo" & vbCrLf & "Tipo de Lançamento"
        rpt.tbcellFornecedor.Text = "Fornecedor" & vbCrLf & "Nº Documento"
        rpt.lblTitulo.Text = rpt.lblTitulo.Text & periodo_relatorio(dteInicio, dteFinal)
        rpt.ShowPreview()
    End Sub

    ''' <summary>
    ''' Column 0 opens the payment detail and column 1 the digital file dialog, with the row's keys
    ''' and captions passed through shared variables. Header clicks, which have RowIndex -1, are
    ''' ignored.
    ''' </summary>
    Private Sub dbg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellClick
        If dbg.Rows.Count = 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        Select Case e.ColumnIndex
            Case 0
                wn_auxchavedpagar = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavedpagar")
                frmDetalhePagamento.ShowDialog()
            Case 1
                ' Origin code 7 and the header key chavecpagar go to frmArqDigital through shared
                ' variables, along with a title and subtitle built from the grid's formatted
                ' conta, fornecedor and value cells.
                wn_digitalorigem = 7
                wn_digitalcodorigem = CInt(ds.Tables("cabpagar").Rows(e.RowIndex).Item("chavecpagar"))
                wc_tituloarqdigital = Trim(CStr(dbg.Item("CONTA", e.RowIndex).Value))
                wc_formdigital = Me.Name
                wc_subarqdigital = "FORNECEDOR: " & Trim(CStr(dbg.Item("FORNECEDOR", e.RowIndex).Value)) & " - VALOR: R$ " & Trim(CStr(dbg.Item("VALOR", e.RowIndex).Value)) & " - VALOR PAGO: R$ " & Trim(CStr(dbg.Item("VLPAGO", e.RowIndex).Value))
                frmArqDigital.ShowDialog()
        End Select
    End Sub

    ''' <summary>
    ''' Opens frmComplementar for the selected detail, passing its key through wn_auxchavedpagar,
    ''' and reloads when the dialog sets wl_confirma. Headers with tipolanca 2 are refused before
    ''' the dialog opens.
    ''' </summary>
    Private Sub cmdComplementar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComplementar.Click
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If
        If ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("tipolanca") = 2 Then
            mensagem("Não pode haver complemento para compras com emissão de cheques.")
            Exit Sub
        End If
        wn_auxchavedpagar = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavedpagar")
        wl_confirma = False
        frmComplementar.ShowDialog()
        If wl_confirma = True Then
            carrega_dataset_filtro()
            carrega_grid_filtro()
        End If
    End Sub

    ''' <summary>
    ''' The form's name is passed to frmHelp through wc_formhelp, and the help window opens without
    ''' blocking this form.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
