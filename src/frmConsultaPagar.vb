''' <summary>
''' Lists open payable installments (detpagar rows with status 'A') joined to their header, type,
''' cost-centre, group, account and supplier tables, and lets the user filter, total, print and open
''' related dialogs for them. Load creates empty tables in the shared DataSet, resets the filter
''' controls, then fills the lookup combos, and closes the form if carrega_combos reports missing
''' registrations. The filter button runs carrega_dataset_filtro, which validates and queries into
''' the "cabpagar" table, and then carrega_grid_filtro, which copies those rows into the grid and
''' sums wn_tot. Handlers read ds.Tables("cabpagar") by grid row index, so grid rows and table rows
''' must stay aligned. Dialogs are fed and answered through shared variables such as
''' wn_auxchavecpagar and wl_confirma.
''' </summary>
Public Class frmConsultaPagar

    ''' <summary>
    ''' Holds the lookup tables and the query result; each combo's SelectedIndex is used directly as
    ''' a row index into the matching table here.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' Stays True while the combos are first filled, so cmbGrupo_SelectedIndexChanged does not
    ''' reload accounts during Load; cleared only after carrega_combos succeeds.
    ''' </summary>
    Private wl_primeira As Boolean = True
    ''' <summary>
    ''' Sum of valord over the rows last loaded into the grid, shown by cmdTotal and printed as the
    ''' report's total row.
    ''' </summary>
    Private wn_tot As Decimal

    Private Sub frmConsultaPagar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' wn_auxvarint is set before this form opens; only the value 1 shows both edit buttons.
        If wn_auxvarint = 1 Then
            cmdEditar.Visible = True
            cmdEditarLancamento.Visible = True
        Else
            cmdEditar.Visible = False
            cmdEditarLancamento.Visible = False
        End If

        iniciar_form()

        ' These tables must exist before carrega_combos fills them and before
        ' carrega_dataset_filtro clears "cabpagar".
        criar_tabela("tipolanca", ds)
        criar_tabela("lojas", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("parametros", ds)


        ' wl_primeira is cleared only here, after every combo has been filled, so later group
        ' changes reload the account list.
        If carrega_combos() = True Then
            wl_primeira = False
            trava_grid(dbg)
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Default state: only the "until" date is on and set to today, so a search without changes
    ''' lists installments due up to today. chkConta starts disabled because the account filter
    ''' depends on a chosen group.
    ''' </summary>
    Public Function iniciar_form()

        chkDe.Checked = False
        chkAte.Checked = True
        dteInicio.Enabled = False
        dteFinal.Enabled = True
        dteFinal.DateTime = Today()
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
        ' Index 0 matches Case 0 in carrega_dataset_filtro, an end date of today.
        cmbUltimos.SelectedIndex = 0

        chkDoc.Checked = False
        txtDoc.Text = ""
        txtDoc.Enabled = False

        dbg.Rows.Clear()

        ' Two-line headers match the two values joined with vbCrLf in carrega_grid_filtro.
        dbg.Columns(2).HeaderText = "Loja/Centro Custo" & vbCrLf & "Tipo de Lançamento"

        dbg.Columns(4).HeaderText = "Fornecedor" & vbCrLf & "Nº Documento"

        Return True

    End Function

    Public Function carrega_combos() As Boolean

        abrir_cn()

        carrega_tabela("tipolanca", "tipolanca", "codigo", ds)
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        If ds.Tables("grupos").Rows.Count <> 0 Then
            ' Accounts are loaded only for the first group's key; with no groups the contas table
            ' stays empty and the account combo is cleared below.
            carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(0)("chavegrupo"))
        End If
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        cn.Close()

        ' The connection is already closed here, so returning False leaves nothing open and makes
        ' Load close the form.
        If falta_cadastro(ds) Then
            Return False
        End If

        preenche_combo_dev(Me.cmbTipo, "tipolanca", "descr", ds)
        preenche_combo_dev(Me.cmbLoja, "lojas", "nome", ds)
        preenche_combo_dev(Me.cmbGrupo, "grupos", "nomegrupo", ds)
        If ds.Tables("contas").Rows.Count = 0 Then
            Me.cmbConta.Properties.Items.Clear()
            Me.cmbConta.Text = ""
        Else
            preenche_combo_dev(Me.cmbConta, "contas", "descrconta", ds)
        End If
        preenche_combo_dev(Me.cmbFornecedor, "fornecedores", "fantasia", ds)
        ' No supplier is preselected, so consiste_filtros rejects a checked supplier filter until
        ' one is chosen.
        Me.cmbFornecedor.SelectedIndex = -1


        Return True

    End Function

    Private Sub chkDe_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDe.CheckedChanged
        dteInicio.Enabled = chkDe.Checked
    End Sub

    Private Sub chkAte_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAte.CheckedChanged
        dteFinal.Enabled = chkAte.Checked
    End Sub

    Private Sub chkNumero_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNumero.CheckedChanged
        calNumero.Enabled = chkNumero.Checked
    End Sub

    Private Sub chkTipo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTipo.CheckedChanged
        cmbTipo.Enabled = chkTipo.Checked
    End Sub

    Private Sub chkLoja_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    ''' <summary>
    ''' Unchecking the group also unchecks and disables the account filter, so an account condition
    ''' is never sent without its group.
    ''' </summary>
    Private Sub chkGrupo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGrupo.CheckedChanged
        If chkGrupo.Checked Then
            cmbGrupo.Enabled = True
            chkConta.Enabled = True
        Else
            cmbGrupo.Enabled = False
            chkConta.Checked = False
            chkConta.Enabled = False
        End If
    End Sub

    Private Sub chkConta_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkConta.CheckedChanged
        cmbConta.Enabled = chkConta.Checked
    End Sub

    Private Sub chkFornecedor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub

    Private Sub chkValor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkValor.CheckedChanged
        calValor.Enabled = chkValor.Checked
    End Sub

    Private Sub chkUltimos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUltimos.CheckedChanged
        cmbUltimos.Enabled = chkUltimos.Checked
    End Sub

    Private Sub chkDoc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDoc.CheckedChanged
        txtDoc.Enabled = chkDoc.Checked
    End Sub

    Private Sub cmdFiltro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click

        carrega_dataset_filtro()

        carrega_grid_filtro()

    End Sub

    ''' <summary>
    ''' Builds the WHERE clause from the checked filters, sets the date parameters and refills the
    ''' "cabpagar" table; returns False only when validation fails.
    ''' </summary>
    Public Function carrega_dataset_filtro()

        Dim da As OleDb.OleDbDataAdapter
        Dim cm As OleDb.OleDbCommand
        Dim wc_sql As String
        Dim wc_campos As String
        Dim wc_extra As String = ""
        Dim wc_ordem As String = "asc"

        If consiste_filtros() = False Then
            Return False
        End If

        wc_sql = "detpagar.status = 'A'"

        ' A launch number overrides every other attribute filter; the date range still applies.
        If chkNumero.Checked Then
            wc_sql = wc_sql & " and cabpagar.chavecpagar=" & calNumero.Value
        Else

            If chkTipo.Checked Then
                ' The combo index selects the lookup row whose key goes into the SQL, so combo
                ' order must equal table row order.
                wc_sql = wc_sql & " and cabpagar.tipolanca=" & ds.Tables("tipolanca").Rows(cmbTipo.SelectedIndex)("codigo")
            End If
            If chkLoja.Checked Then
                wc_sql = wc_sql & " and cabpagar.chavecusto=" & ds.Tables("lojas").Rows(cmbLoja.SelectedIndex)("chave")
            End If
            If chkGrupo.Checked Then
                wc_sql = wc_sql & " and cabpagar.chavegrupo=" & ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex)("chavegrupo")
            End If
            If chkConta.Checked Then
                wc_sql = wc_sql & " and cabpagar.chaveconta=" & ds.Tables("contas").Rows(cmbConta.SelectedIndex)("chaveconta")
            End If
            If chkFornecedor.Checked Then
                wc_sql = wc_sql & " and cabpagar.codfor=" & ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex)("codfor")
            End If
            If chkValor.Checked Then
                ' valor_sql is given "." as the separator used in the SQL literal.
                wc_sql = wc_sql & " and detpagar.valord=" & valor_sql(calValor.Value, ".")
            End If
            If chkDoc.Checked = True Then
                ' The document number goes through the @pdoc parameter, which is added below under
                ' the same condition that places this placeholder.
                wc_sql = wc_sql & " and detpagar.ndocd=@pdoc"
            End If

        End If

        wc_campos = "detpagar.chavedpagar,detpagar.ndocd,detpagar.dtvenc,detpagar.valord,detpagar.nparcela,cabpagar.chavecpagar,tipolanca.descr,centrocusto.nome,grupoconta.nomegrupo,conta.descrconta,fornecedor.fantasia,ndocc,dtemissao,valorc,qtdparcelas,ultimaparcela,cabpagar.tipolanca,ultimaparcelaextra,pextra"

        cm = New OleDb.OleDbCommand
        da = New OleDb.OleDbDataAdapter

        cm.Connection = cn

        ' OleDb parameters bind by position, so they are added in the order @pinicio, @pfinal,
        ' @pdoc appear in this text; changing the text order requires matching the Add order.
        cm.CommandText = "select " & wc_extra & wc_campos & " from (((((detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) inner join tipolanca on cabpagar.tipolanca=tipolanca.codigo) inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo) inner join conta on cabpagar.chaveconta=conta.chaveconta) inner join fornecedor on cabpagar.codfor=fornecedor.codfor where detpagar.dtvenc >= @pinicio and detpagar.dtvenc <= @pfinal and " & wc_sql & " order by detpagar.dtvenc " & wc_ordem

        cm.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cm.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        If chkDoc.Checked And Not chkNumero.Checked Then
            cm.Parameters.Add("pdoc", OleDb.OleDbType.VarChar).Value = Trim(txtDoc.Text)
        End If

        ' "Next" mode: start is fixed far in the past so overdue installments are included, and
        ' end is today plus 0, 3, 7, 15 or 30 days by index; index 2 gives today plus 7.
        If chkUltimos.Checked Then
            cm.Parameters("pinicio").Value = CDate("01/01/1800")
            Select Case cmbUltimos.SelectedIndex
                Case 0
                    cm.Parameters("pfinal").Value = Today()
                Case 1
                    cm.Parameters("pfinal").Value = Today().AddDays(3)
                Case 2
                    cm.Parameters("pfinal").Value = Today().AddDays(7)
                Case 3
                    cm.Parameters("pfinal").Value = Today().AddDays(15)
                Case 4
                    cm.Parameters("pfinal").Value = Today().AddDays(30)
            End Select
        Else
            ' An unchecked bound becomes a distant date (1800 or 2900), so both parameters always
            ' have values and the range condition stays in the SQL.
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
        End If

        ' Clearing first stops Fill from appending to the previous result.
        ds.Tables("cabpagar").Clear()

        Try
            abrir_cn()
            da = New OleDb.OleDbDataAdapter(cm)
            da.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            ' On a failure the table stays empty and the function still returns True, so the grid
            ' is rebuilt empty.
            erro_comum()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Rebuilds the grid from "cabpagar" so grid row wnx shows table row wnx, the alignment the
    ''' edit, print and click handlers rely on.
    ''' </summary>
    Public Function carrega_grid_filtro()

        dbg.Rows.Clear()

        ' Reset so the total covers only the rows loaded now.
        wn_tot = 0

        For wnx As Integer = 0 To ds.Tables("cabpagar").Rows.Count - 1
            With ds.Tables("cabpagar").Rows(wnx)

                dbg.Rows.Add()

                dbg.Item("chavecpagar", wnx).Value = .Item("chavecpagar")

                dbg.Item("loja", wnx).Value = .Item("nome") & vbCrLf & .Item("descr")

                dbg.Item("conta", wnx).Value = .Item("nomegrupo") & vbCrLf & .Item("descrconta")

                dbg.Item("fornecedor", wnx).Value = .Item("fantasia") & vbCrLf & .Item("ndocd")

                dbg.Item("emissao", wnx).Value = formatdate(.Item("dtemissao"))

                ' Grouped thousands and two decimals, so 1234.5 displays with a group separator
                ' and ".50".
                dbg.Item("valor", wnx).Value = Format(.Item("valord"), "###,##0.00")

                dbg.Item("vencimento", wnx).Value = formatdate(.Item("dtvenc"))

                ' Rows flagged "S" in pextra show the extra last installment and an asterisk, such
                ' as "2/5*"; others show "2/5".
                If .Item("pextra") = "S" Then
                    dbg.Item("parcela", wnx).Value = .Item("nparcela") & "/" & .Item("ultimaparcelaextra") & "*"
                Else
                    dbg.Item("parcela", wnx).Value = .Item("nparcela") & "/" & .Item("ultimaparcela")
                End If


                wn_tot = wn_tot + CDec(.Item("valord"))

            End With
        Next

        Return True

    End Function

    ''' <summary>
    ''' Checks each enabled filter in a fixed order, shows a message, focuses the offending control
    ''' and stops at the first failure; zero counts as missing for the number and the value.
    ''' </summary>
    Public Function consiste_filtros() As Boolean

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

        If chkNumero.Checked Then
            If calNumero.Value = 0 Then
                mensagem("Informe o número do lançamento para a consulta.")
                calNumero.Focus()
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

        If chkValor.Checked Then
            If calValor.Value = 0 Then
                mensagem("Informe o valor para a consulta.")
                calValor.Focus()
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

        If chkDoc.Checked Then
            If txtDoc.Text = "" Then
                mensagem("Informe o número do documento para consulta.")
                txtDoc.Focus()
                Return False
            End If
        End If


        ' Because chkAte starts checked, the user must uncheck it before the "next" filter can be
        ' used.
        If chkUltimos.Checked And (chkDe.Checked Or chkAte.Checked) Then
            mensagem("Filtro de período não pode ser combinado com o filtro de 'próximos'.")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Reloads the account list for the chosen group; skipped while Load is still filling the
    ''' combos.
    ''' </summary>
    Private Sub cmbGrupo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbGrupo.SelectedIndexChanged

        If wl_primeira Then
            Exit Sub
        End If

        abrir_cn()
        carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex)("chavegrupo"))
        cn.Close()
        If ds.Tables("contas").Rows.Count = 0 Then
            Me.cmbConta.Properties.Items.Clear()
            Me.cmbConta.Text = ""
        Else
            preenche_combo_dev(Me.cmbConta, "contas", "descrconta", ds)
        End If

    End Sub

    ''' <summary>
    ''' Passes the current row's chavedpagar to frmBaixarConta through wn_auxchavecpagar, and
    ''' requeries only when the dialog sets wl_confirma to True.
    ''' </summary>
    Private Sub cmdEditar_Click(sender As System.Object, e As System.EventArgs) Handles cmdEditar.Click

        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        wn_auxchavecpagar = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index)("chavedpagar")
        wl_confirma = False
        frmBaixarConta.ShowDialog()
        If wl_confirma = True Then
            carrega_dataset_filtro()
            carrega_grid_filtro()
        End If

    End Sub

    Private Sub cmdTotal_Click(sender As System.Object, e As System.EventArgs) Handles cmdTotal.Click

        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        ' wn_tot is whatever the last grid load summed, not recomputed from the grid.
        mensagem("Total da consulta: " & Format(wn_tot, "###,###,##0.00"))

    End Sub

    Private Sub cmdVoltar_Click(sender As System.Object, e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the grid's formatted display strings, not the raw values, so the report shows the
    ''' same text as the screen.
    ''' </summary>
    Private Sub cmdImprimir_Click(sender As System.Object, e As System.EventArgs) Handles cmdImprimir.Click

        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim ds_rel As New dsRelatorios
        Dim wnx As Integer

        For wnx = 0 To dbg.Rows.Count - 1
            ds_rel.lancamentos.Rows.Add()
            ds_rel.lancamentos.Rows(wnx)("chavecpagar") = dbg.Item("chavecpagar", wnx).Value
            ds_rel.lancamentos.Rows(wnx)("loja") = dbg.Item("loja", wnx).Value
            ds_rel.lancamentos.Rows(wnx)("conta") = dbg.Item("conta", wnx).Value
            ds_rel.lancamentos.Rows(wnx)("fornecedor") = dbg.Item("fornecedor", wnx).Value
            ds_rel.lancamentos.Rows(wnx)("emissao") = dbg.Item("emissao", wnx).Value
            ds_rel.lancamentos.Rows(wnx)("valor") = dbg.Item("valor", wnx).Value
            ds_rel.lancamentos.Rows(wnx)("parcelas") = dbg.Item("parcela", wnx).Value
            ds_rel.lancamentos.Rows(wnx)("vencimento") = dbg.Item("vencimento", wnx).Value
        Next


        ' After the loop wnx equals the row count, so Rows(wnx) is the row just added; with 3 grid
        ' rows the loop ends at wnx = 3 and the total lands in row 3.
        If ds_rel.lancamentos.Rows.Count <> 0 Then
            ds_rel.lancamentos.Rows.Add()
            ds_rel.lancamentos.Rows(wnx)("vencimento") = "TOTAL"
            ds_rel.lancamentos.Rows(wnx)("valor") = Format(wn_tot, "###,###,##0.00")
        End If

        Dim rpt As New rptPagar
        rpt.DataSource = ds_rel
        rpt.lblDataHora.Text = formatdate(Today()) & " - " & hora_atual() & " - Página:"
        ' The report header uses the first parameters row's nome.
        rpt.lblNome.Text = ds.Tables("parametros").Rows(0)("nome")
        rpt.tbcellLoja.Text = "Loja/Centro de Custo" & vbCrLf & "Tipo de Lançamento"
        rpt.tbcellFornecedor.Text = "Fornecedor" & vbCrLf & "Nº Documento"
        ' The title gets the period taken from the two date editors.
        rpt.lblTitulo.Text = rpt.lblTitulo.Text & periodo_relatorio(dteInicio, dteFinal)
        rpt.ShowPreview()

    End Sub


    ''' <summary>
    ''' Only clicks on column 0 of a data row act; they open frmArqDigital for the clicked header
    ''' record.
    ''' </summary>
    Private Sub dbg_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellClick

        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        If e.RowIndex < 0 Then
            Exit Sub
        End If

        Select Case e.ColumnIndex

            Case 0
                ' Origin 7, the header key and caption texts reach frmArqDigital through shared
                ' variables set before ShowDialog.
                wn_digitalorigem = 7
                wn_digitalcodorigem = ds.Tables("cabpagar").Rows(e.RowIndex)("chavecpagar")
                ' DataGridView resolves column names without regard to case, so "CONTA" finds the
                ' "conta" column.
                wc_tituloarqdigital = Trim(dbg.Item("CONTA", e.RowIndex).Value)
                wc_formdigital = Me.Name
                wc_subarqdigital = "FORNECEDOR: " & Trim(dbg.Item("FORNECEDOR", e.RowIndex).Value) & " - VALOR: R$ " & Trim(dbg.Item("VALOR", e.RowIndex).Value)
                frmArqDigital.ShowDialog()

        End Select

    End Sub

    ''' <summary>
    ''' Opens the edit dialog matching the current row's launch type after the Libera_Acesso check,
    ''' and requeries when the dialog confirms.
    ''' </summary>
    Private Sub cmdEditarLancamento_Click(sender As System.Object, e As System.EventArgs) Handles cmdEditarLancamento.Click

        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        If Libera_Acesso(20, 315) = False Then
            Exit Sub
        End If

        wc_auxoperacao = "A"

        wn_auxchavecpagar = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index)("chavecpagar")

        wn_tipolanca = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index)("tipolanca")

        wl_confirma = False

        ' Only types 1, 2 and 3 open a dialog; any other value opens nothing, leaving wl_confirma
        ' False, so no requery follows.
        Select Case wn_tipolanca
            Case 1
                frmLancarConta.ShowDialog()
            Case 2
                frmLancarCheque.ShowDialog()
            Case 3
                frmLancarSimples.ShowDialog()
        End Select

        If wl_confirma = True Then
            carrega_dataset_filtro()
            carrega_grid_filtro()
        End If


    End Sub

    ''' <summary>
    ''' The form name in wc_formhelp is what frmHelp receives; it opens modeless, so this form stays
    ''' usable.
    ''' </summary>
    Private Sub pctHelp_Click(sender As System.Object, e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub


End Class
