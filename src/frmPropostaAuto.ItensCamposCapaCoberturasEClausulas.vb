' Runs the vehicle-item part of the auto proposal form: the item grid, the coverages and clauses
' attached to each item, the extra cover fields, loading endorsement types and the vehicle search.
' Child tables (coverages, clauses, profile, drivers, accessories, extra item fields) are linked
' to an item through its chaveitem. Item-specific actions read the focused GridView1 row, so an
' item must be selected before coverages or clauses are added or removed. Dialogs report
' confirmation through the shared flag wl_confirmanivel2, which each caller resets to False before
' ShowDialog and reads afterwards. Most edits end with AcceptChanges, so pending rows are
' committed in memory rather than left as Added or Deleted.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Partial Public Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the item tabs and disables the item buttons while the grid has no rows. The
    ''' auto-filter row depends on the underlying table's count instead: it is hidden only when
    ''' exactly one item exists, and shown for zero or two or more.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged

        If GridView1.RowCount = 0 Then
            tabItens.Visible = False
            pnlBotoesItem.Enabled = False
        Else
            tabItens.Visible = True
            pnlBotoesItem.Enabled = True
        End If
        If DsetAuto.seg_itensauto.Rows.Count = 1 Then
            GridView1.OptionsView.ShowAutoFilterRow = False
        Else
            GridView1.OptionsView.ShowAutoFilterRow = True
        End If

    End Sub

    ''' <summary>
    ''' Enables the accessories grid only when a real data row is focused; negative handles, such as
    ''' the invalid handle or the auto-filter row, disable it. GridView1_Click below applies the
    ''' same rule.
    ''' </summary>
    Private Sub RepositoryItemMemoEdit1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemMemoEdit1.Click
        'item acessorios
        If GridView1.FocusedRowHandle < 0 Then
            GridControl11.Enabled = False
        Else
            GridControl11.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shared guard for incluir_cobertura, cmdExcluirCobertura_Click and incluir_clausula, which
    ''' all index seg_itensauto through the focused GridView1 row; it shows a prompt and returns
    ''' False when no data row is focused.
    ''' </summary>
    Function consiste_selecao_de_item() As Boolean
        If GridView1.FocusedRowHandle < 0 Then
            mensagem("Selecione um item na relação de itens.")
            Return False
        End If
        Return True
    End Function

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        'item acessorios
        If GridView1.FocusedRowHandle < 0 Then
            GridControl11.Enabled = False
        Else
            GridControl11.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each of these LostFocus handlers commits the pending edit of the bound item row, so the
    ''' value reaches seg_itensauto as soon as the user leaves the field instead of waiting for a
    ''' row change.
    ''' </summary>
    Private Sub txtVeiculo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVeiculo.LostFocus
        Me.SegitensautoBindingSource.EndEdit()

    End Sub
    Private Sub txtPlaca_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPlaca.LostFocus
        Me.SegitensautoBindingSource.EndEdit()
    End Sub
    Private Sub cmbItem_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbItem.LostFocus
        Me.SegitensautoBindingSource.EndEdit()
    End Sub
    Private Sub cmbFab_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFab.LostFocus
        Me.SegitensautoBindingSource.EndEdit()
    End Sub
    Private Sub cmbMod_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMod.LostFocus
        Me.SegitensautoBindingSource.EndEdit()
    End Sub
    Private Sub txtChassi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChassi.LostFocus
        Me.SegitensautoBindingSource.EndEdit()
    End Sub

    Private Sub XtraTabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XtraTabControl1.Click
        ' On tab page index 1 the item buttons follow the fleet option: enabled only when optFrota
        ' is checked. GridView1_RowCountChanged also writes pnlBotoesItem.Enabled, so whichever
        ' event fires last sets the panel.
        If XtraTabControl1.SelectedTabPageIndex = 1 Then
            If optFrota.Checked = True Then
                pnlBotoesItem.Enabled = True
            Else
                pnlBotoesItem.Enabled = False
            End If
        End If
    End Sub

    Private Sub cmdExcluirItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirItem.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' A proposal must keep at least one item, so deletion is refused when one or zero rows
        ' remain; the user has to add a new item first.
        If DsetAuto.seg_itensauto.Rows.Count <= 1 Then 'não permite excluir item
            mensagem("A proposta deve conter pelo menos um item. Para excluir este item, primeiro inclua um novo item.")
            Exit Sub
        End If
        If MsgBox("Confirma a exclusão do item " & DsetAuto.seg_itensauto.Rows.Item(wn_linhadev(GridView1)).Item("nitem") & " ?", MsgBoxStyle.YesNo, "Excluir Item") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The key is read before anything is removed, because the focused row position is needed
        ' both here and for the final Remove. Child rows are deleted by this key first, so none is
        ' left pointing at a missing item.
        Dim wn_chaveitem As Integer = DsetAuto.seg_itensauto.Rows.Item(wn_linhadev(GridView1)).Item("chaveitem")

        deletar_item_datasets(wn_chaveitem)
        deletar_item_dataset(DsetAuto.perfil, "chaveitem", wn_chaveitem)

        deletar_item_dataset(DsetAuto.seg_itenscondutor, "chaveitem", wn_chaveitem)
        deletar_item_dataset(DsetAuto.acessorios, "chaveitem", wn_chaveitem)
        deletar_item_dataset(DsetPropostas.camposseguroitem, "codorigem", wn_chaveitem)

        ' The deleted key is queued in itens_excluir so it can be handled later; no AcceptChanges
        ' is called on that table here.
        DsetPropostas.itens_excluir.Rows.Add()
        DsetPropostas.itens_excluir.Rows.Item(DsetPropostas.itens_excluir.Rows.Count - 1).Item("chaveitem") = wn_chaveitem

        ' Rows.Remove takes the item row out of the table at once, and DsetAuto.AcceptChanges then
        ' commits every pending change in that dataset, including the child deletions above.
        DsetAuto.seg_itensauto.Rows.Remove(DsetAuto.seg_itensauto.Rows.Item(wn_linhadev(GridView1)))
        DsetAuto.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Deletes all coverage and clause rows whose chaveitem equals wn_var, then accepts changes on
    ''' each table so the deleted rows leave the collections. It always returns True.
    ''' </summary>
    Function deletar_item_datasets(ByVal wn_var As Integer)
        For Each linha As DataRow In DsetAuto.seg_itenscobertura
            If linha.Item("chaveitem") = wn_var Then
                linha.Delete()
            End If
        Next
        DsetAuto.seg_itenscobertura.AcceptChanges()

        ' Select() returns a separate array of rows, so rows can be marked Deleted while the loop
        ' walks that array.
        For Each linha_clausula As DataRow In DsetAuto.seg_itensclausula.Select()
            If linha_clausula.Item("chaveitem") = wn_var Then
                linha_clausula.Delete()
            End If
        Next
        DsetAuto.seg_itensclausula.AcceptChanges()
        Return True
    End Function
    ''' <summary>
    ''' Generic delete-by-key for any table and column. It compares the column value with the
    ''' integer through late binding, then AcceptChanges commits both these deletions and any other
    ''' pending change already in that table.
    ''' </summary>
    Function deletar_item_dataset(ByVal dsTabela As DataTable, ByVal wc_campo As String, ByVal wn_var As Integer) As Boolean
        For Each linha As DataRow In dsTabela.Select()
            If linha.Item(wc_campo) = wn_var Then
                linha.Delete()
            End If
        Next
        dsTabela.AcceptChanges()
    End Function

    Private Sub chkEmitido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkEmitido.KeyPress
        ' Enter on the "emitido" check box moves focus to the insurer combo, giving keyboard flow
        ' between these two fields.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            cmbSeguradora.Focus()
        End If
    End Sub

    Private Sub cmbTipoProposta_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoProposta.EditValueChanged
        carrega_tipos_endosso()

    End Sub

    ''' <summary>
    ''' The proposal type combo's position indexes apoiotipoproposta; with no selection (ItemIndex
    ''' -1) row 0 is used. The row's endosso flag selects the case: "N" clears the endorsement list
    ''' and fields and disables the frame, "E" loads types with the "N" filter, "C" with "S". Both
    ''' load paths use the first ramos row's codramo and select the first reason. Any other flag
    ''' value changes nothing. It always returns True.
    ''' </summary>
    Function carrega_tipos_endosso()

        Me.ApoiotipoendossoTableAdapter.Connection = cn
        Dim wn_tipocombo As Integer
        If cmbTipoProposta.ItemIndex = -1 Then
            wn_tipocombo = 0
        Else
            wn_tipocombo = cmbTipoProposta.ItemIndex
        End If
        Select Case DsetApoio.apoiotipoproposta.Rows(wn_tipocombo).Item("endosso")
            Case "N"
                DsetApoio.apoiotipoendosso.Rows.Clear()
                txtComplemento.Text = ""
                txtEndosso.Text = ""
                fraEndosso.Enabled = False
            Case "E"
                Me.ApoiotipoendossoTableAdapter.Fill(DsetApoio.apoiotipoendosso, DsetCadastro.ramos.Rows.Item(0).Item("codramo"), "N")
                cmbMotivoEndosso.ItemIndex = 0
                fraEndosso.Enabled = True
            Case "C"
                Me.ApoiotipoendossoTableAdapter.Fill(DsetApoio.apoiotipoendosso, DsetCadastro.ramos.Rows.Item(0).Item("codramo"), "S")
                cmbMotivoEndosso.ItemIndex = 0
                fraEndosso.Enabled = True
        End Select
        Return True
    End Function

    Private Sub dteInicio_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteInicio.LostFocus
        ' When the start date is valid, the end date editable and wn_auxtipoproposta equals 1, the
        ' end date becomes exactly one calendar year after the start. DateTime.AddYears turns a 29
        ' February start into 28 February of the next year.
        If myisdate(dteInicio.Text) And dteFinal.Enabled = True Then
            If wn_auxtipoproposta = 1 Then
                dteFinal.DateTime = dteInicio.DateTime.AddYears(1)
            End If
        End If

    End Sub

    Private Sub txtApolice_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApolice.EditValueChanged
        ' A policy number marks the proposal as issued only for types other than indexes 2 and 3.
        ' For example, a filled apolice with type index 0 checks the box; the same text with index
        ' 2 unchecks it.
        chkEmitido.Checked = (txtApolice.Text <> "") And (cmbTipoProposta.ItemIndex <> 2) And (cmbTipoProposta.ItemIndex <> 3)
    End Sub

    Private Sub txtEndosso_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEndosso.EditValueChanged
        ' Mirror rule for endorsement numbers: the box is checked only when txtEndosso has text
        ' and the type index is 2 or 3. Whichever of these two fields changed last decides the
        ' box.
        chkEmitido.Checked = (txtEndosso.Text <> "") And (cmbTipoProposta.ItemIndex = 2 Or cmbTipoProposta.ItemIndex = 3)
    End Sub

    Private Sub GridView4_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView4.FocusedRowChanged
        If GridView4.RowCount = 0 Then Exit Sub
        ' Text fields ("T") unlock the description column and lock the date column. They also
        ' reload the field's predefined answers into the combo editor, so the drop-down lists only
        ' this field's options. Every other tipodado does the reverse.
        If DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("tipodado") = "T" Then 'se for campo texto libera a coluna descricao para o grid e proibe o preenchimento da data
            GridView4.Columns("unb_descricao").OptionsColumn.AllowFocus = True
            GridView4.Columns("unb_descricao").OptionsColumn.AllowEdit = True

            GridView4.Columns("unb_data").OptionsColumn.AllowFocus = False
            GridView4.Columns("unb_data").OptionsColumn.AllowEdit = False
            Campos_respostaTableAdapter.Connection = cn
            Campos_respostaTableAdapter.Fill(DsetPropostas.campos_resposta, DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("chavecampo"))
            RepositoryItemComboBox1.Items.Clear()
            For n As Integer = 0 To DsetPropostas.campos_resposta.Rows.Count - 1
                With DsetPropostas.campos_resposta.Rows.Item(n)
                    RepositoryItemComboBox1.Items.Add(.Item("descricao"))
                End With
            Next
        Else
            GridView4.Columns("unb_descricao").OptionsColumn.AllowFocus = False
            GridView4.Columns("unb_descricao").OptionsColumn.AllowEdit = False

            GridView4.Columns("unb_data").OptionsColumn.AllowFocus = True
            GridView4.Columns("unb_data").OptionsColumn.AllowEdit = True
        End If
    End Sub

    ''' <summary>
    ''' Blanks both unbound value columns of the focused extra field and deletes every stored
    ''' campos_capa row whose codcampo equals the field's chavecampo.
    ''' </summary>
    Private Sub cmdLimparCampoCapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimparCampoCapa.Click
        Dim wn_chave As Integer

        If GridView4.RowCount = 0 Then Exit Sub
        DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("unb_descricao") = ""
        DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("unb_data") = DBNull.Value

        wn_chave = DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("chavecampo")
        For Each linha As DataRow In DsetPropostas.campos_capa.Rows
            If linha.Item("codcampo") = wn_chave Then
                linha.Delete()
            End If
        Next
        DsetPropostas.campos_capa.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Copies saved values from campos_capa into the unbound columns of each field definition by
    ''' matching codcampo to chavecampo. Text fields take descricao and all others take data. If
    ''' several stored rows match one field, the last one wins. It always returns True.
    ''' </summary>
    Function carrega_conteudo_extra_capa()
        'os capos data estão sendo carregados nos campos unbound
        For m As Integer = 0 To DsetPropostas.apoiocampossegurocapa.Rows.Count - 1
            With DsetPropostas.apoiocampossegurocapa.Rows.Item(m)
                For n As Integer = 0 To DsetPropostas.campos_capa.Rows.Count - 1
                    If .Item("chavecampo") = DsetPropostas.campos_capa.Rows.Item(n).Item("codcampo") Then
                        If .Item("tipodado") = "T" Then
                            .Item("unb_descricao") = DsetPropostas.campos_capa.Rows.Item(n).Item("descricao")
                        Else
                            .Item("unb_data") = DsetPropostas.campos_capa.Rows.Item(n).Item("data")
                        End If
                    End If
                Next
            End With
        Next
        Return True
    End Function
    ''' <summary>
    ''' Saving a cover field replaces rather than updates: all stored rows for this chavecampo are
    ''' deleted, then one is added only if the value is usable. Saving a blank text or an empty date
    ''' therefore just removes the stored value.
    ''' </summary>
    Private Sub GridView4_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView4.RowUpdated
        Dim wn_chave As Integer = DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("chavecampo")
        For Each linha As DataRow In DsetPropostas.campos_capa.Rows
            If linha.Item("codcampo") = wn_chave Then
                linha.Delete()
            End If
        Next

        If DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("tipodado") = "T" Then
            If Not IsDBNull(DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("unb_descricao")) Then
                ' Text values count only when non-blank after trimming, so a field holding only
                ' spaces stores nothing.
                If Trim(DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("unb_descricao")) <> "" Then
                    With DsetPropostas.campos_capa
                        .Rows.Add()
                        ' codorigem ties the stored value to the current proposal key held in
                        ' wn_auxchaveproposta.
                        .Rows.Item(.Rows.Count - 1).Item("codorigem") = wn_auxchaveproposta
                        .Rows.Item(.Rows.Count - 1).Item("codcampo") = wn_chave
                        .Rows.Item(.Rows.Count - 1).Item("descricao") = DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("unb_descricao")
                    End With
                End If
            End If
        Else
            If Not IsDBNull(DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("unb_data")) Then
                If IsDate(DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("unb_data")) Then
                    With DsetPropostas.campos_capa
                        .Rows.Add()
                        .Rows.Item(.Rows.Count - 1).Item("codorigem") = wn_auxchaveproposta
                        .Rows.Item(.Rows.Count - 1).Item("codcampo") = wn_chave
                        .Rows.Item(.Rows.Count - 1).Item("data") = DsetPropostas.apoiocampossegurocapa.Rows.Item(wn_linhadev(GridView4)).Item("unb_data")
                    End With
                End If
            End If
        End If
        DsetPropostas.campos_capa.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Opens the field maintenance dialog in cover mode ("C"). If confirmed, it re-reads this
    ''' branch's field definitions, using the first ramos row, ordered by ordem.
    ''' </summary>
    Private Sub cmdNovoCampoCapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovoCampoCapa.Click
        wc_tipocampoextra = "C"
        wl_confirmanivel2 = False
        frmCamposSeguroManutencao.ShowDialog()

        If wl_confirmanivel2 = True Then

            Dim dset As DataSet = New DataSet
            Dim da As New OleDb.OleDbDataAdapter
            Dim comm As OleDb.OleDbCommand
            comm = New OleDb.OleDbCommand
            comm.Connection = cn
            comm.CommandText = "select * from apoiocampossegurocapa where codramo=@pcodramo order by ordem"
            comm.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            comm.Parameters.Item("pcodramo").Value = DsetCadastro.ramos.Rows.Item(0).Item("codramo")
            abrir_cn()
            da = New OleDb.OleDbDataAdapter(comm)
            da.Fill(dset)
            cn.Close()

            ' Merges by chavecampo: only definitions not already in the table are added. Existing
            ' rows, and the values the user typed into their unbound columns, are kept. New rows
            ' are appended at the end regardless of their ordem.
            For n As Integer = 0 To dset.Tables(0).Rows.Count - 1
                With dset.Tables(0).Rows.Item(n)
                    Dim FLfound As Boolean = True
                    For m As Integer = 0 To DsetPropostas.apoiocampossegurocapa.Rows.Count - 1
                        If .Item("chavecampo") = DsetPropostas.apoiocampossegurocapa.Rows.Item(m).Item("chavecampo") Then
                            FLfound = False
                            Exit For
                        End If
                    Next
                    If FLfound = True Then
                        Dim newRow As DataRow
                        newRow = DsetPropostas.apoiocampossegurocapa.NewRow
                        newRow.Item("chavecampo") = .Item("chavecampo")
                        newRow.Item("codramo") = .Item("codramo")
                        newRow.Item("descricao") = .Item("descricao")
                        newRow.Item("tipodado") = .Item("tipodado")
                        newRow.Item("ordem") = .Item("ordem")

                        ' Add the row to the DataRowCollection.
                        DsetPropostas.apoiocampossegurocapa.Rows.Add(newRow)
                    End If
                End With
            Next
            DsetPropostas.apoiocampossegurocapa.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' The FIPE check returns True unconditionally.
    ''' </summary>
    Function verifica_tabela_FIPE() As Boolean

        Return True

    End Function

    Private Sub txtVeiculo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtVeiculo.ButtonClick
        busca_veiculo()
    End Sub

    Private Sub txtVeiculo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVeiculo.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            busca_veiculo()
        End If
    End Sub

    ''' <summary>
    ''' The search is blocked when wl_tabela_nova is False. Otherwise the trimmed text needs at
    ''' least three characters, except for exactly "KA": "FI" is rejected, while "KA" and "GOL"
    ''' pass. Focus moves to the doors combo only if the dialog set the confirmation flag.
    ''' </summary>
    Function busca_veiculo()
        If wl_tabela_nova = False Then
            mensagem("Sua Tabela FIPE está desatualizada. Acesso nosso site e faça a atualização para a Tabela FIPE mais recente.")
            Return False
        End If
        If Trim(txtVeiculo.Text) <> "KA" And Len(Trim(txtVeiculo.Text)) < 3 Then
            mensagem("Digite pelo menos 3 letras da descrição do veículo para fazer a busca.")
            Return False
        End If
        wl_confirmanivel2 = False
        frmBuscarVeiculo.ShowDialog()
        If wl_confirmanivel2 Then
            cmbPortas.Focus()
        End If
        Return True
    End Function


    Private Sub cmdIncluiCobertura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluiCobertura.Click
        incluir_cobertura()

    End Sub

    Private Sub GridControl3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl3.DoubleClick
        incluir_cobertura()
    End Sub

    ''' <summary>
    ''' Adds the coverage focused in GridView3 to the item focused in GridView1. Each coverage may
    ''' appear once per item: the pair of chavecobertura and chaveitem is checked against every
    ''' existing row first.
    ''' </summary>
    Function incluir_cobertura()
        If GridView3.RowCount = 0 Then Return False
        If GridView3.FocusedRowHandle < 0 Then Return False
        If consiste_selecao_de_item() = False Then Return False

        Dim FLFound As Boolean = True
        For n As Integer = 0 To DsetAuto.seg_itenscobertura.Rows.Count - 1
            With DsetAuto.seg_itenscobertura.Rows.Item(n)
                If .Item("chavecobertura") = DsetCadastro.coberturas.Rows.Item(wn_linhadev(GridView3)).Item("chavecobertura") And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows.Item(wn_linhadev(GridView1)).Item("chaveitem") Then
                    FLFound = False
                    Exit For
                End If
            End With
        Next
        If FLFound = False Then
            mensagem("Esta cobertura já foi incluida na relação de coberturas contratadas.")
            Return False
        End If

        DsetAuto.seg_itenscobertura.Rows.Add()
        With DsetAuto.seg_itenscobertura.Rows.Item(DsetAuto.seg_itenscobertura.Rows.Count - 1)
            .Item("chaveitem") = DsetAuto.seg_itensauto.Rows.Item(wn_linhadev(GridView1)).Item("chaveitem")
            .Item("chavecobertura") = DsetCadastro.coberturas.Rows.Item(wn_linhadev(GridView3)).Item("chavecobertura")
            ' The insured value starts at the catalogue's vlpadrao default and can be edited
            ' later; id_importacao is copied along with the description.
            .Item("valorsegurado") = DsetCadastro.coberturas.Rows.Item(wn_linhadev(GridView3)).Item("vlpadrao")
            .Item("descr") = DsetCadastro.coberturas.Rows.Item(wn_linhadev(GridView3)).Item("descr")
            .Item("id_importacao") = DsetCadastro.coberturas.Rows.Item(wn_linhadev(GridView3)).Item("id_importacao")
        End With
        ' Accepting changes leaves the new coverage row Unchanged rather than Added.
        DsetAuto.seg_itenscobertura.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Finds the first coverage row matching the key of the focused GridView2 row and the current
    ''' item's chaveitem. Because incluir_cobertura prevents duplicates, at most one row should
    ''' match. If none matches, nothing happens.
    ''' </summary>
    Private Sub cmdExcluirCobertura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirCobertura.Click
        If GridView2.RowCount = 0 Then Exit Sub
        If GridView2.FocusedRowHandle < 0 Then Exit Sub
        If consiste_selecao_de_item() = False Then Exit Sub

        Dim wn_linha As Integer = -1
        For n As Integer = 0 To DsetAuto.seg_itenscobertura.Rows.Count - 1
            With DsetAuto.seg_itenscobertura.Rows.Item(n)
                If .Item("chavecobertura") = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "chavecobertura") And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows.Item(wn_linhadev(GridView1)).Item("chaveitem") Then
                    wn_linha = n
                    Exit For
                End If
            End With
        Next
        If wn_linha <> -1 Then
            ' Remove drops the row from the table immediately, so no Deleted row is left for
            ' AcceptChanges.
            DsetAuto.seg_itenscobertura.Rows.Remove(DsetAuto.seg_itenscobertura.Rows.Item(wn_linha))
        End If
    End Sub

    ''' <summary>
    ''' Opens the coverage dialog in insert mode ("I"). After confirmation it refills the catalogue
    ''' for the first ramos row's codramo, so the new coverage shows up in GridView3.
    ''' </summary>
    Private Sub cmdNovaCobertura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovaCobertura.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        frmCoberturasManutencao.ShowDialog()
        If wl_confirmanivel2 = True Then
            Me.CoberturasTableAdapter.Connection = cn
            Me.CoberturasTableAdapter.Fill(DsetCadastro.coberturas, DsetCadastro.ramos.Rows.Item(0).Item("codramo"))
        End If
    End Sub

    Private Sub cmdIncluiClausula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluiClausula.Click
        incluir_clausula()

    End Sub
    Private Sub GridControl6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl6.DoubleClick
        incluir_clausula()
    End Sub

    ''' <summary>
    ''' Same flow as incluir_cobertura for clauses: guards, then a duplicate check on the pair of
    ''' chaveclausula and chaveitem, then a new row copying the key and description. No
    ''' AcceptChanges follows here, so the new clause row stays in the Added state.
    ''' </summary>
    Function incluir_clausula()
        If GridView6.RowCount = 0 Then Return False
        If GridView6.FocusedRowHandle < 0 Then Return False
        If consiste_selecao_de_item() = False Then Return False

        Dim FLFound As Boolean = True
        For n As Integer = 0 To DsetAuto.seg_itensclausula.Rows.Count - 1
            With DsetAuto.seg_itensclausula.Rows.Item(n)
                If .Item("chaveclausula") = DsetCadastro.clausulas.Rows.Item(wn_linhadev(GridView6)).Item("chaveclausula") And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows.Item(wn_linhadev(GridView1)).Item("chaveitem") Then
                    FLFound = False
                    Exit For
                End If
            End With
        Next
        If FLFound = False Then
            mensagem("Esta cláusula já foi incluida na relação de cláusulas contratadas.")
            Return False
        End If

        DsetAuto.seg_itensclausula.Rows.Add()
        With DsetAuto.seg_itensclausula.Rows.Item(DsetAuto.seg_itensclausula.Rows.Count - 1)
            .Item("chaveitem") = DsetAuto.seg_itensauto.Rows.Item(wn_linhadev(GridView1)).Item("chaveitem")
            .Item("chaveclausula") = DsetCadastro.clausulas.Rows.Item(wn_linhadev(GridView6)).Item("chaveclausula")
            .Item("descr") = DsetCadastro.clausulas.Rows.Item(wn_linhadev(GridView6)).Item("descr")
        End With
        Return True
    End Function

End Class
