' Loads the lookup tables, the proposal, its items and its extra cover fields into the form's
' datasets, then keeps those in-memory tables in step as the user adds or removes items and edits
' endorsement data. Everything opens through carrega_combos on the shared connection cn. For a new
' proposal (chaveproposta 0) it also builds a default proposal row, a first item and that item's
' default coverages and clauses. Item rows are tied to their coverage, clause and characteristic
' rows only by chaveitem (codorigem for characteristics), so adding and deleting must touch all of
' these tables together. Each change is followed by AcceptChanges, and the keys of deleted items
' are kept apart in itens_excluir.
Imports Microsoft.Office.Interop
Imports CydeVel.frmCalc
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports CydeVel.Mensagens
Partial Public Class frmPropostaRE
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills every table in a fixed order that later steps rely on. The ramo row must come first,
    ''' since its codramo and tiporamoitem drive the filters and frames below. The insurer, type and
    ''' group lookups must be filled before criar_nova_proposta, and the coverage and clause
    ''' catalogs before any default item is created. Only in-memory tables are read after the
    ''' connection closes. It returns True when no exception escapes.
    ''' </summary>
    Function carrega_combos()
        '-------------------------------
        'Conecta nas tabelas de apoio
        '-------------------------------
        cn.Open()
        Try

        ApoiooperacaopropostaTableAdapter.Connection = cn
        ApoiooperacaopropostaTableAdapter.Fill(DsetApoio.apoiooperacaoproposta, wn_auxtipoproposta)
        ' The lookup filtered by wn_auxtipoproposta is expected to return a row; if it returns
        ' none, Rows(0) throws and the Finally still closes cn.
        lblOperacao.Text = DsetApoio.apoiooperacaoproposta.Rows(0)("descricao")

        RamosTableAdapter.Connection = cn
        RamosTableAdapter.Fill(DsetCadastro.ramos, stRamo.codramo)
        lblRamo.Text = DsetCadastro.ramos.Rows(0)("nomeramo")

        ' A ramo whose tiporamoitem is "L" shows the address frame and hides the description
        ' frame; any other value does the opposite. criar_novo_item later reads this visibility to
        ' choose where to put focus.
        If DsetCadastro.ramos.Rows(0)("tiporamoitem") = "L" Then
            fraDescricao.Visible = False
            fraEndereco.Visible = True
        Else
            fraDescricao.Visible = True
            fraEndereco.Visible = False
        End If

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' Reads the type already stored for the proposal being opened. For a new proposal no row
        ' matches, and the Nothing from ExecuteScalar converts to 0.
        cmd.CommandText = "select tipoproposta from seg_proposta where chaveproposta=@pchaveproposta"
        cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        Dim wn_tipopropostaexistente As Integer = cmd.ExecuteScalar

        ApoiotipopropostaTableAdapter.Connection = cn
        ' The choice of type list: mode 2 with a stored type 4 loads the cancellation types; mode
        ' 2 with any other stored type loads the non-cancellation types; mode 6 loads
        ' cancellation; any other mode loads non-cancellation. For example, mode 2 with stored
        ' type 1 gives the non-cancellation list.
        If wn_auxtipoproposta = 2 Then
            If wn_tipopropostaexistente = 4 Then
                'edição de um endosso de cancelamento
                ApoiotipopropostaTableAdapter.Fill_Cancelamento(DsetApoio.apoiotipoproposta)
            Else
                'edição de endosso
                ApoiotipopropostaTableAdapter.Fill_SemCancelamento(DsetApoio.apoiotipoproposta)
            End If
        ElseIf wn_auxtipoproposta = 6 Then
            'novo endosso de cancelamento
            ApoiotipopropostaTableAdapter.Fill_Cancelamento(DsetApoio.apoiotipoproposta)
        Else
            ApoiotipopropostaTableAdapter.Fill_SemCancelamento(DsetApoio.apoiotipoproposta)
        End If

        SeguradorasTableAdapter.Connection = cn
        SeguradorasTableAdapter.Fill(DsetCadastro.seguradoras)

        ProdutoresTableAdapter.Connection = cn
        ProdutoresTableAdapter.Fill(DsetCadastro.produtores)

        GrupospropostaTableAdapter.Connection = cn
        GrupospropostaTableAdapter.Fill(DsetCadastro.gruposproposta)

        ApoioestadoTableAdapter.Connection = cn
        ApoioestadoTableAdapter.Fill(DsetApoio.apoioestado)

        ApoiotipologradouroTableAdapter.Connection = cn
        ApoiotipologradouroTableAdapter.Fill(DsetApoio.apoiotipologradouro)

        'carregar combo de tipos de logradouro
        cmbTipoLogradouro.Properties.Items.Clear()
        ' The combo receives the description text of each row in table order, not a code, so the
        ' chosen value is stored as text.
        For i = 0 To DsetApoio.apoiotipologradouro.Rows.Count - 1
            cmbTipoLogradouro.Properties.Items.Add(DsetApoio.apoiotipologradouro.Rows(i)("descricao"))
        Next

        '----------------------------
        'carrega a proposta
        '----------------------------
        PropostaTableAdapter.Connection = cn
        ' With key 0 this fill yields no stored proposal, and the block below appends the working
        ' row.
        PropostaTableAdapter.Fill(DsetPropostas.proposta, wn_auxchaveproposta)

        'se for inclusão de nova proposta, então vai inserir os dados padrão
        If wn_auxchaveproposta = 0 Then
            ' Must run after the insurer, type and group fills above, because it copies the first
            ' row of each into the new proposal.
            criar_nova_proposta()
        End If

        '---------------------------------------------
        'carrega os respectivos campos do STP capa
        '---------------------------------------------

        ApoiocampossegurocapaTableAdapter.Connection = cn
        ' Loads the field definitions for this ramo; the stored answers come next, and
        ' carrega_conteudo_extra_capa merges the two at the end of this method.
        ApoiocampossegurocapaTableAdapter.Fill(DsetPropostas.apoiocampossegurocapa, DsetCadastro.ramos.Rows(0)("codramo"))

        Campos_capaTableAdapter.Connection = cn
        Campos_capaTableAdapter.Fill(DsetPropostas.campos_capa, wn_auxchaveproposta)

        '----------------------
        'Carrega as coberturas
        '----------------------
        CoberturasTableAdapter.Connection = cn
        ' The coverage catalog, with its usopadrao flag and vlpadrao value, is what
        ' incluir_coberturas_clausulas_padrao copies from.
        CoberturasTableAdapter.Fill(DsetCadastro.coberturas, DsetCadastro.ramos.Rows(0)("codramo"))

        'carrega as cláusulas
        ClausulasTableAdapter.Connection = cn
        ClausulasTableAdapter.Fill(DsetCadastro.clausulas, DsetCadastro.ramos.Rows(0)("codramo"))

        '-------------------------
        'CARREGA OS ITENS (RE)
        '------------------------

        Seg_itensreTableAdapter.Connection = cn
        ' For a new proposal this fill returns no stored items, so the list is empty until
        ' criar_novo_item adds one.
        Seg_itensreTableAdapter.Fill(DsetRE.seg_itensre, wn_auxchaveproposta)

        'cria um item (proposta nova)
        If wn_auxchaveproposta = 0 Then
            ' False keeps focus where it is while the form is still loading.
            criar_novo_item(False)
        End If

        'carrega as coberturas dos itens
        Seg_itenscoberturaTableAdapter.Connection = cn
        ' Coverage rows are filtered by both proposal and ramo and linked back to items through
        ' chaveitem.
        Seg_itenscoberturaTableAdapter.Fill(DsetRE.seg_itenscobertura, wn_auxchaveproposta, DsetCadastro.ramos.Rows(0)("codramo"))

        'carrega as cláusulas dos itens
        Seg_itensclausulaTableAdapter.Connection = cn
        Seg_itensclausulaTableAdapter.Fill(DsetRE.seg_itensclausula, wn_auxchaveproposta, DsetCadastro.ramos.Rows(0)("codramo"))


        'inclui coberturas e cláusulas padrão se uma nova proposta esta sendo criada
        If wn_auxchaveproposta = 0 Then 'nova proposta
            ' Runs after the item coverage and clause tables are filled, so the defaults are
            ' appended to what those fills left in the tables. They attach to the last item row.
            incluir_coberturas_clausulas_padrao()
        End If

        ApoiocamposseguroitemTableAdapter.Connection = cn
        ApoiocamposseguroitemTableAdapter.Fill(DsetPropostas.apoiocamposseguroitem, DsetCadastro.ramos.Rows(0)("codramo"))

        'carrega as caracteristicas dos itens
        CamposseguroitemRETableAdapter.Connection = cn
        ' These characteristic rows point to their item through codorigem, the column that
        ' cmdExcluirItem_Click filters on when an item is removed.
        CamposseguroitemRETableAdapter.Fill(DsetPropostas.camposseguroitemRE, wn_auxchaveproposta, DsetCadastro.ramos.Rows(0)("codramo"))
        '==========================================================================

        'verifica se no interface comercial deve ter o combo produtor
        If confere_parametros_opcoes(30, False) = "N" Then
            cmbProdutor.Enabled = False
        Else
            cmbProdutor.Enabled = True
        End If

        Finally
            ' Closes cn even when a fill throws, so the next call can open it again.
            cn.Close()
        End Try

        If wn_auxtipoproposta = 2 Then
            ' Only in mode 2 does the stored emitido column set the box, and only the value 1
            ' checks it; every other mode starts unchecked.
            chkEmitido.Checked = (DsetPropostas.proposta.Rows(0)("emitido") = 1)
        Else
            chkEmitido.Checked = False
        End If

        ' Forcing Individual first and disabling the item buttons gives a known starting state.
        ' Selecting Frota below raises optFrota_CheckedChanged, which enables the buttons again.
        optIndividual.Checked = True
        pnlBotoesItem.Enabled = False

        If DsetPropostas.proposta.Rows(0)("frota") = "S" Then
            optFrota.Checked = True
        Else
            optIndividual.Checked = True
        End If

        ' Must run after both capa tables are filled, since it copies stored answers into the
        ' definition rows.
        carrega_conteudo_extra_capa()

        Return True
    End Function

    ''' <summary>
    ''' Appends a blank proposal row with defaults taken from the first row of the insurer,
    ''' proposal-type and group tables. The producer comes from the client row that wn_linhadev
    ''' picks in frmInicial.GridView1. Each of these tables must already hold at least one row.
    ''' </summary>
    Function criar_nova_proposta()
        DsetPropostas.proposta.Rows.Add()
        With DsetPropostas.proposta.Rows(DsetPropostas.proposta.Rows.Count - 1)
            .Item("codseg") = DsetCadastro.seguradoras.Rows(0)("codseg")
            .Item("codprod") = frmInicial.DsDevClientes.clientes.Rows(wn_linhadev(frmInicial.GridView1))("produtor")
            .Item("tipoproposta") = DsetApoio.apoiotipoproposta.Rows(0)("codtipoproposta")
            .Item("codigogrupo") = DsetCadastro.gruposproposta.Rows(0)("codigogrupo")
        End With
        Return True
    End Function

    ''' <summary>
    ''' Returns early for an empty grid or a negative handle, so exibe_campos_do_item only gets a
    ''' real data row.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        exibe_campos_do_item(wn_linhadev(GridView1))

        If GridView1.FocusedRowHandle < 0 Then
            GridControl11.Enabled = False
        Else
            GridControl11.Enabled = True
        End If
    End Sub

    Private Sub cmdIncluirItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirItem.Click
        criar_novo_item(True)
    End Sub

    ''' <summary>
    ''' Refuses to add an item while any existing item has a blank logradouro, and returns False
    ''' after showing a message. Otherwise it appends a row numbered one past the highest nitem,
    ''' attaches the default coverages and clauses, selects the last grid row and moves focus to the
    ''' CEP or description box when wl_focus is True. On success it ends without a Return statement,
    ''' so the result is the default False.
    ''' </summary>
    Function criar_novo_item(ByVal wl_focus As Boolean) As Boolean

        '------------------------------------------------------------
        'calcula próximo valor de nitem e verifica se todos os itens estão preenchidos
        Dim wn_maxnitem As Integer = 0
        Dim wl_itensok As Boolean = True
        Dim wn_maxchave As Integer = 0
        For i = 0 To DsetRE.seg_itensre.Rows.Count - 1
            With DsetRE.seg_itensre.Rows(i)
                ' One blank row anywhere blocks the addition, not just the last one; the scan
                ' still finishes so both maximums are known.
                If Trim(.Item("logradouro")) = "" Then
                    wl_itensok = False
                End If
                ' nitem is the highest number plus one, not the count: with items numbered 1, 2
                ' and 5 the new item gets 6.
                If .Item("nitem") > wn_maxnitem Then
                    wn_maxnitem = .Item("nitem")
                End If
                If .Item("chaveitem") > wn_maxchave Then
                    wn_maxchave = .Item("chaveitem")
                End If
            End With
        Next
        If wl_itensok = False Then
            mensagem("Antes de incluir um novo item, informe o logradouro/descrição do item anterior.")
            Return False
        End If
        '-----------------------------------------------------------

        '-----------------------------------------------
        'cria o novo item
        '------------------------------------
        DsetRE.seg_itensre.Rows.Add()
        With DsetRE.seg_itensre.Rows(DsetRE.seg_itensre.Rows.Count - 1)
            ' Temporary key for a new item, taken from the row count after the Add, or one above
            ' the highest existing key when that is larger. With two rows
            ' already present, the new row makes three, so the key is 100000000 + 3 - 1 =
            ' 100000002. Rows loaded from the database keep their own chaveitem.
            .Item("chaveitem") = Math.Max(100000000 + DsetRE.seg_itensre.Rows.Count - 1, wn_maxchave + 1)
            .Item("chaveproposta") = wn_auxchaveproposta
            .Item("nitem") = wn_maxnitem + 1
        End With
        ' Marks the new row as unchanged, so the table's change tracking does not list it as
        ' added.
        DsetRE.seg_itensre.AcceptChanges()


        'inclui coberturas e cláusulas padrão
        incluir_coberturas_clausulas_padrao()

        ' Moving focus to the last grid row raises GridView1_FocusedRowChanged, which shows the
        ' new item's fields.
        GridView1.FocusedRowHandle = GridView1.RowCount - 1

        '------------------------------------------
        ' se o quadro de endereço estiver visível, dá foco no CEP; senão, no descrição
        '-------------------------------------------
        tabItens.SelectedTabPageIndex = 0
        ' Focus goes to CEP when the address frame is visible, which carrega_combos decides from
        ' the ramo's tiporamoitem.
        If wl_focus Then
            If fraEndereco.Visible Then
                txtCEP.Focus()
            Else
                txtDescricao.Focus()
            End If
        End If

    End Function

    ''' <summary>
    ''' Copies every catalog coverage and clause marked usopadrao "S" into the item tables under the
    ''' last item's key. Coverages take the catalog's vlpadrao as their insured value and its descr.
    ''' Clauses take only the key and descr. Both tables are then accepted. It always returns True.
    ''' </summary>
    Function incluir_coberturas_clausulas_padrao() As Boolean

        For i = 0 To DsetCadastro.coberturas.Rows.Count - 1
            If DsetCadastro.coberturas.Rows(i)("usopadrao") = "S" Then
                DsetRE.seg_itenscobertura.Rows.Add()
                With DsetRE.seg_itenscobertura.Rows(DsetRE.seg_itenscobertura.Rows.Count - 1)
                    ' Takes the key of the last item row, so default coverages attach to the
                    ' item just added. Call this right after adding an item row, before any other
                    ' item row is added or removed.
                    .Item("chaveitem") = DsetRE.seg_itensre.Rows(DsetRE.seg_itensre.Rows.Count - 1)("chaveitem")
                    .Item("chavecobertura") = DsetCadastro.coberturas.Rows(i)("chavecobertura")
                    .Item("valorsegurado") = DsetCadastro.coberturas.Rows(i)("vlpadrao")
                    .Item("descr") = DsetCadastro.coberturas.Rows(i)("descr")
                End With
            End If
        Next
        DsetRE.seg_itenscobertura.AcceptChanges()

        'inclui cláusulas padrão
        For i = 0 To DsetCadastro.clausulas.Rows.Count - 1
            If DsetCadastro.clausulas.Rows(i)("usopadrao") = "S" Then
                DsetRE.seg_itensclausula.Rows.Add()
                With DsetRE.seg_itensclausula.Rows(DsetRE.seg_itensclausula.Rows.Count - 1)
                    ' Uses the same last-item key as the coverages above, so both sets land on the
                    ' same item.
                    .Item("chaveitem") = DsetRE.seg_itensre.Rows(DsetRE.seg_itensre.Rows.Count - 1)("chaveitem")
                    .Item("chaveclausula") = DsetCadastro.clausulas.Rows(i)("chaveclausula")
                    .Item("descr") = DsetCadastro.clausulas.Rows(i)("descr")
                End With
            End If
        Next
        DsetRE.seg_itensclausula.AcceptChanges()


        Return True
    End Function

    ''' <summary>
    ''' The item buttons are enabled only while Individual is not checked.
    ''' </summary>
    Private Sub optIndividual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIndividual.CheckedChanged

        pnlBotoesItem.Enabled = (Not optIndividual.Checked)

    End Sub

    ''' <summary>
    ''' Mirrors the Individual handler: the buttons follow the Frota option.
    ''' </summary>
    Private Sub optFrota_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFrota.CheckedChanged
        If optFrota.Checked Then
            pnlBotoesItem.Enabled = True
        Else
            pnlBotoesItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' With no rows the item tabs are hidden and the buttons disabled. The auto-filter row is
    ''' hidden when the item table holds exactly one row; it counts the table, not the grid's
    ''' visible rows.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        If GridView1.RowCount = 0 Then
            tabItens.Visible = False
            pnlBotoesItem.Enabled = False
        Else
            tabItens.Visible = True
            pnlBotoesItem.Enabled = True
        End If
        'desabilita o filtro de itens quando tiver somente um item
        If DsetRE.seg_itensre.Rows.Count = 1 Then
            GridView1.OptionsView.ShowAutoFilterRow = False
        Else
            GridView1.OptionsView.ShowAutoFilterRow = True
        End If

    End Sub

    ''' <summary>
    ''' GridControl11 stays disabled while no data row is focused in the item grid.
    ''' </summary>
    Private Sub RepositoryItemMemoEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemMemoEdit1.Click
        If GridView1.FocusedRowHandle < 0 Then
            GridControl11.Enabled = False
        Else
            GridControl11.Enabled = True
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridView1.FocusedRowHandle < 0 Then
            GridControl11.Enabled = False
        Else
            GridControl11.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Commits the pending edit of SegitensreBindingSource when the box loses focus, so the bound
    ''' row holds the typed value before other code reads it.
    ''' </summary>
    Private Sub txtLogradouro_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLogradouro.LostFocus
        SegitensreBindingSource.EndEdit()
    End Sub

    Private Sub txtDescricao_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescricao.LostFocus
        SegitensreBindingSource.EndEdit()
    End Sub

    Private Sub cmbItem_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItem.LostFocus
        SegitensreBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Only the tab with index 1 resets the item buttons, from whether Frota is checked.
    ''' </summary>
    Private Sub XtraTabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles XtraTabControl1.Click
        If XtraTabControl1.SelectedTabPageIndex = 1 Then
            If optFrota.Checked Then
                pnlBotoesItem.Enabled = True
            Else
                pnlBotoesItem.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused item after the guards and a Yes/No prompt. It removes the item's
    ''' coverages, clauses and characteristics, records the key in itens_excluir, removes the row
    ''' itself and accepts all changes in DsetRE. The last remaining item can never be deleted.
    ''' </summary>
    Private Sub cmdExcluirItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirItem.Click
        '---------------------------------------------------------------------------------
        'Verifica se existem itens
        '-------------------------------------------------------------------------------
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        '-----------------------------------------------------------
        'Verifica se tem algum item selecionado
        '-------------------------------------------------------------
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' Counts the table rather than the grid, so a filtered grid does not change the one-item
        ' rule.
        If DsetRE.seg_itensre.Rows.Count <= 1 Then
            mensagem("A proposta deve conter pelo menos um item. Para excluir este item, primeiro inclua um novo item.")
            Exit Sub
        End If

        If MsgBox("Confirma a exclusão do item " & DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("nitem") & " ?", MsgBoxStyle.YesNo, "Excluir Item") = MsgBoxResult.No Then
            Exit Sub
        End If

        '---------------------------------------------
        'deleta as características do item
        '------------------------------------------
        Dim wn_chaveitem As Integer = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1))("chaveitem")

        deletar_item_datasets(wn_chaveitem)
        deletar_item_dataset(DsetPropostas.camposseguroitemRE, "codorigem", wn_chaveitem)

        '-----------------------------------------------------------------------
        'inclui a linha em cada um dos itens a excluir
        '---------------------------------------------------------------------
        DsetPropostas.itens_excluir.Rows.Add()
        ' This table is where the key of a removed item remains once the item row is gone from
        ' seg_itensre.
        DsetPropostas.itens_excluir.Rows(DsetPropostas.itens_excluir.Rows.Count - 1)("chaveitem") = wn_chaveitem
        '-----------------------------------------------

        '-------------------------
        'exclui o item
        '------------------------
        DsetRE.seg_itensre.Rows.Remove(DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)))
        ' Accepts pending changes in every table of DsetRE, not only the item table.
        DsetRE.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Deletes each coverage and each clause row whose chaveitem equals wn_var, then accepts each
    ''' table so the deleted rows leave it. It returns True.
    ''' </summary>
    Function deletar_item_datasets(ByVal wn_var As Integer)

        For Each wfDR As DataRow In DsetRE.seg_itenscobertura
            If wfDR("chaveitem") = wn_var Then
                wfDR.Delete()
            End If
        Next
        DsetRE.seg_itenscobertura.AcceptChanges()

        For Each wfDR As DataRow In DsetRE.seg_itensclausula.Select()
            If wfDR("chaveitem") = wn_var Then
                wfDR.Delete()
            End If
        Next
        DsetRE.seg_itensclausula.AcceptChanges()

        Return True
    End Function

    ''' <summary>
    ''' Same delete-then-accept pattern for any table, matching the column named by wc_campo against
    ''' wn_var. It has no Return statement, so it yields False; the caller here ignores the result.
    ''' </summary>
    Function deletar_item_dataset(ByVal dsTabela As DataTable, ByVal wc_campo As String, ByVal wn_var As Integer) As Boolean

        For Each wfDR As DataRow In dsTabela.Rows
            If wfDR(wc_campo) = wn_var Then
                wfDR.Delete()
            End If
        Next
        dsTabela.AcceptChanges()

    End Function

    ''' <summary>
    ''' Returns False and shows a message when no data row is focused in the item grid, otherwise
    ''' True.
    ''' </summary>
    Function consiste_selecao_de_item() As Boolean
        '-----------------------------------------------------------
        'Verifica se tem algum item selecionado
        '-------------------------------------------------------------
        If GridView1.FocusedRowHandle < 0 Then
            mensagem("Selecione um item na relação de itens.")
            Return False
        End If
        Return True
    End Function

    Private Sub chkEmitido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkEmitido.KeyPress
        ' Enter on the checkbox moves focus to the insurer combo instead of toggling the box.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            cmbSeguradora.Focus()
        End If
    End Sub

    Private Sub cmbTipoProposta_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoProposta.EditValueChanged
        carrega_tipos_endosso()
    End Sub

    ''' <summary>
    ''' Uses the endosso column of the proposal type at the combo's position; with nothing selected
    ''' it falls back to the first row. "N" clears the endorsement types and fields and disables the
    ''' frame. "E" loads the types with flag "N", and "C" loads them with flag "S", each for this
    ''' ramo. Any other value changes nothing. This relies on the combo's item order matching the
    ''' table's row order.
    ''' </summary>
    Function carrega_tipos_endosso()
        ApoiotipoendossoTableAdapter.Connection = cn
        Dim wn_tipocombo As Integer
        If cmbTipoProposta.ItemIndex = -1 Then
            wn_tipocombo = 0
        Else
            wn_tipocombo = cmbTipoProposta.ItemIndex
        End If
        Select Case DsetApoio.apoiotipoproposta.Rows(wn_tipocombo)("endosso")
            Case "N"
                DsetApoio.apoiotipoendosso.Rows.Clear()
                txtComplemento.Text = ""
                txtEndosso.Text = ""
                fraEndosso.Enabled = False
            Case "E"
                ApoiotipoendossoTableAdapter.Fill(DsetApoio.apoiotipoendosso, DsetCadastro.ramos.Rows(0)("codramo"), "N")
                ' Preselects the first reason so the enabled frame never starts empty.
                cmbMotivoEndosso.ItemIndex = 0
                fraEndosso.Enabled = True
            Case "C"
                ApoiotipoendossoTableAdapter.Fill(DsetApoio.apoiotipoendosso, DsetCadastro.ramos.Rows(0)("codramo"), "S")
                cmbMotivoEndosso.ItemIndex = 0
                fraEndosso.Enabled = True
        End Select

        Return True
    End Function

    Private Sub dteInicio_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dteInicio.LostFocus
        ' Only in mode 1, with a valid start date and the end date editable, the end becomes the
        ' same day one year later. AddYears turns 29 February into 28 February of the next year.
        If myisdate(dteInicio.Text) And dteFinal.Enabled AndAlso wn_auxtipoproposta = 1 Then
            dteFinal.DateTime = dteInicio.DateTime.AddYears(1)
        End If
    End Sub

    Private Sub txtApolice_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApolice.EditValueChanged
        ' Checked when a policy number is present and the selected type position is neither 2 nor
        ' 3.
        chkEmitido.Checked = Not txtApolice.Text = "" And Not cmbTipoProposta.ItemIndex = 2 And Not cmbTipoProposta.ItemIndex = 3
    End Sub

    Private Sub txtEndosso_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEndosso.EditValueChanged
        ' The counterpart for endorsements: checked when an endorsement number is present and the
        ' type position is 2 or 3.
        chkEmitido.Checked = Not txtEndosso.Text = "" And (cmbTipoProposta.ItemIndex = 2 Or cmbTipoProposta.ItemIndex = 3)
    End Sub

    Private Sub GridView4_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView4.FocusedRowChanged
        If GridView4.RowCount = 0 Then
            Exit Sub
        End If

        ' Fields of tipodado "T" allow editing only the text column, and their answer combo is
        ' reloaded from campos_resposta for this field's chavecampo. Any other type allows editing
        ' only the date column.
        If DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("tipodado") = "T" Then
            GridView4.Columns.Item("unb_descricao").OptionsColumn.AllowFocus = True
            GridView4.Columns.Item("unb_descricao").OptionsColumn.AllowEdit = True
            GridView4.Columns.Item("unb_data").OptionsColumn.AllowFocus = False
            GridView4.Columns.Item("unb_data").OptionsColumn.AllowEdit = False

            Campos_respostaTableAdapter.Connection = cn
            Campos_respostaTableAdapter.Fill(DsetPropostas.campos_resposta, DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("chavecampo"))

            ' The shared editor is cleared first so it lists only the answers of the focused
            ' field.
            RepositoryItemComboBox1.Items.Clear()
            For i = 0 To DsetPropostas.campos_resposta.Rows.Count - 1
                With DsetPropostas.campos_resposta.Rows(i)
                    RepositoryItemComboBox1.Items.Add(.Item("descricao"))
                End With
            Next

        Else
            GridView4.Columns.Item("unb_descricao").OptionsColumn.AllowFocus = False
            GridView4.Columns.Item("unb_descricao").OptionsColumn.AllowEdit = False
            GridView4.Columns.Item("unb_data").OptionsColumn.AllowFocus = True
            GridView4.Columns.Item("unb_data").OptionsColumn.AllowEdit = True
        End If

    End Sub

    ''' <summary>
    ''' Blanks both unbound values of the focused field and deletes every stored campos_capa row
    ''' with that field's key, so no answer remains for it.
    ''' </summary>
    Private Sub cmdLimparCampoCapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimparCampoCapa.Click
        If GridView4.RowCount = 0 Then
            Exit Sub
        End If

        DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_descricao") = ""
        DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_data") = System.DBNull.Value

        '-----------------------------------------------------------------------------------------
        'deleta o registro do DsetPropostas.campos_capa que seria gravado no banco de dados
        Dim wn_codcampo As Integer = DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("chavecampo")
        For Each wfDR As DataRow In DsetPropostas.campos_capa.Rows
            If wfDR("codcampo") = wn_codcampo Then
                wfDR.Delete()
            End If
        Next
        DsetPropostas.campos_capa.AcceptChanges()
        '--------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' For each field definition, looks for stored rows with the same key and copies their
    ''' descricao (type "T") or data (any other type) into the unbound columns. If two stored rows
    ''' match one field, the later one wins. For example, a definition with chavecampo 7 and type
    ''' "T" takes the descricao of the stored row whose codcampo is 7. It returns True.
    ''' </summary>
    Function carrega_conteudo_extra_capa()
        '---------------------------------------------------------------------------
        'preenche o DsetPropostas.apoiocampossegurocapa com os valores que já estão gravados
        'em DsetPropostas.campos_capa
        For i = 0 To DsetPropostas.apoiocampossegurocapa.Rows.Count - 1
            With DsetPropostas.apoiocampossegurocapa.Rows(i)
                For j = 0 To DsetPropostas.campos_capa.Rows.Count - 1
                    If .Item("chavecampo") = DsetPropostas.campos_capa.Rows(j)("codcampo") Then
                        If .Item("tipodado") = "T" Then
                            .Item("unb_descricao") = DsetPropostas.campos_capa.Rows(j)("descricao")
                        Else
                            .Item("unb_data") = DsetPropostas.campos_capa.Rows(j)("data")
                        End If
                    End If
                Next
            End With
        Next

        Return True
    End Function

End Class
