' Lets the proposal form keep extra fields for the proposal cover and for each insured item, and
' attach coverages and clauses to the item focused in GridView1. Edits in GridView4 and GridView11
' are copied into campos_capa and camposseguroitemRE by deleting the stored answer for that field
' and adding a fresh one. exibe_campos_do_item copies stored item answers back into
' apoiocamposseguroitem for display. The buttons that create fields, coverages or clauses reset
' the shared wl_confirmanivel2, open a maintenance dialog, and reload from the database only when
' the flag comes back True. Table rows are located through wn_linhadev, whose result is used as
' the row index into the table behind each grid.
Imports System.text
Imports CydeVel.Rotinas
Imports CydeVel.VariaveisPublicas
Imports CydeVel.dsetCadastroTableAdapters
Partial Public Class frmPropostaRE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after a row of GridView4 is committed and rewrites the stored answer for that cover
    ''' field. Every campos_capa row with the field's code is marked deleted, then a new row is
    ''' added only when the edited value is usable. Clearing the cell therefore removes the saved
    ''' answer instead of storing an empty one.
    ''' </summary>
    Private Sub GridView4_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView4.RowUpdated
        Dim wn_codcampo As Integer
        ' chavecampo of the edited support row is the field code matched against codcampo in
        ' campos_capa; the same index expression is repeated below, so every read targets this one
        ' row.
        wn_codcampo = DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4)).Item("chavecampo")
        ' Only codcampo is compared, so an entry for this field is removed whatever its codorigem.
        For Each row As DataRow In DsetPropostas.campos_capa.Rows
            If row.Item("codcampo") = wn_codcampo Then
                row.Delete()
            End If
        Next
        ' With tipodado "T" the answer is read from unb_descricao and stored in descricao; any
        ' other tipodado is handled as a date read from unb_data and stored in data. Example:
        ' unb_descricao of "   " trims to "", so nothing is added and the field is left with no
        ' answer.
        If DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4)).Item("tipodado") = "T" Then
            If Not IsDBNull(DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4)).Item("unb_descricao")) Then
                If Trim(DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4)).Item("unb_descricao")) <> "" Then
                    With DsetPropostas.campos_capa
                        .Rows.Add()
                        ' codorigem ties the answer to the proposal key held in the shared
                        ' wn_auxchaveproposta.
                        .Rows(.Rows.Count - 1).Item("codorigem") = wn_auxchaveproposta
                        .Rows(.Rows.Count - 1).Item("codcampo") = wn_codcampo
                        .Rows(.Rows.Count - 1).Item("descricao") = DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4)).Item("unb_descricao")
                    End With
                End If
            End If
        Else
            If Not IsDBNull(DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4)).Item("unb_data")) Then
                ' A value IsDate rejects adds nothing, so after the delete above the field has no
                ' stored date.
                If IsDate(DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4)).Item("unb_data")) Then
                    With DsetPropostas.campos_capa
                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Item("codorigem") = wn_auxchaveproposta
                        .Rows(.Rows.Count - 1).Item("codcampo") = wn_codcampo
                        .Rows(.Rows.Count - 1).Item("data") = DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4)).Item("unb_data")
                    End With
                End If
            End If
        End If
        ' Drops the rows marked deleted above and sets the rest to Unchanged, so RowState of
        ' campos_capa keeps no record of this edit.
        DsetPropostas.campos_capa.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Opens the field maintenance dialog in cover mode and, when it confirms, merges the branch's
    ''' cover fields from the database into apoiocamposseguroitem's cover counterpart,
    ''' apoiocampossegurocapa.
    ''' </summary>
    Private Sub cmdNovoCampoCapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovoCampoCapa.Click

        Dim wDs As New DataSet
        Dim sqlDa As New OleDb.OleDbDataAdapter
        Dim comm As New OleDb.OleDbCommand
        Dim li_i As Integer
        Dim li_x As Integer
        Dim wl_gravar As Boolean
        Dim wrw As DataRow

        ' wc_tipocampoextra and wl_confirmanivel2 are shared with the dialog: "C" selects cover
        ' fields, and the flag is reset first so only a confirmation made during this ShowDialog
        ' triggers the reload.
        wc_tipocampoextra = "C"
        wl_confirmanivel2 = False
        frmCamposSeguroManutencao.ShowDialog()
        If wl_confirmanivel2 Then
            comm.Connection = cn
            ' The branch code comes from the first row of ramos, so ramos must hold at least one
            ' row before this runs; fields come back ordered by ordem.
            comm.CommandText = "select * from apoiocampossegurocapa where codramo=@pcodramo order by ordem"
            comm.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            comm.Parameters.Item("pcodramo").Value = DsetCadastro.ramos.Rows(0).Item("codramo")
            abrir_cn()
            sqlDa = New OleDb.OleDbDataAdapter(comm)
            sqlDa.Fill(wDs)
            cn.Close()
            ' Merge by chavecampo: a database row is appended only when no row already in
            ' apoiocampossegurocapa has the same key, so existing rows keep what the user typed.
            ' Example: database keys 1, 2, 3 against loaded keys 1, 2 add only key 3. New rows go
            ' to the end of the table whatever their ordem.
            For li_i = 0 To wDs.Tables(0).Rows.Count - 1
                With wDs.Tables(0)
                    wl_gravar = True
                    For li_x = 0 To DsetPropostas.apoiocampossegurocapa.Rows.Count - 1
                        If .Rows(li_i).Item("chavecampo") = DsetPropostas.apoiocampossegurocapa.Rows(li_x).Item("chavecampo") Then
                            wl_gravar = False
                            Exit For
                        End If
                    Next
                    If wl_gravar Then
                        wrw = DsetPropostas.apoiocampossegurocapa.NewRow
                        wrw.Item("chavecampo") = wDs.Tables(0).Rows(li_i).Item("chavecampo")
                        wrw.Item("codramo") = wDs.Tables(0).Rows(li_i).Item("codramo")
                        wrw.Item("descricao") = wDs.Tables(0).Rows(li_i).Item("descricao")
                        wrw.Item("tipodado") = wDs.Tables(0).Rows(li_i).Item("tipodado")
                        wrw.Item("ordem") = wDs.Tables(0).Rows(li_i).Item("ordem")
                        DsetPropostas.apoiocampossegurocapa.Rows.Add(wrw)
                    End If
                End With
            Next
            ' The appended rows are left Unchanged rather than Added.
            DsetPropostas.apoiocampossegurocapa.AcceptChanges()
        End If
    End Sub

    Private Sub cmdIncluiCobertura_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIncluiCobertura.Click
        incluir_cobertura()
    End Sub

    ''' <summary>
    ''' Double-clicking the coverage list does the same as the include button; neither caller uses
    ''' the return value.
    ''' </summary>
    Private Sub GridControl3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl3.DoubleClick
        incluir_cobertura()
    End Sub

    ''' <summary>
    ''' Adds the coverage focused in GridView3 to the item focused in GridView1 and returns True. It
    ''' returns False when the list is empty, no data row is focused, consiste_selecao_de_item
    ''' rejects the selection, or the pair already exists. A coverage may appear once per item but
    ''' on any number of items.
    ''' </summary>
    Public Function incluir_cobertura()
        If GridView3.RowCount = 0 Then
            Return False
        End If
        ' A negative handle means the focus is not on a data row, so there is nothing to include.
        If GridView3.FocusedRowHandle < 0 Then
            Return False
        End If
        If Not consiste_selecao_de_item() Then
            Return False
        End If

        Dim wL_possoincluir As Boolean = True

        ' Duplicate test on the pair (chavecobertura, chaveitem); And evaluates both sides, so
        ' both lookups run on every row until a match stops the loop.
        For li_i = 0 To DsetRE.seg_itenscobertura.Rows.Count - 1
            With DsetRE.seg_itenscobertura.Rows(li_i)
                If .Item("chavecobertura") = DsetCadastro.coberturas.Rows(wn_linhadev(GridView3)).Item("chavecobertura") And .Item("chaveitem") = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)).Item("chaveitem") Then
                    wL_possoincluir = False
                    Exit For
                End If
            End With
        Next
        If Not wL_possoincluir Then
            mensagem("Esta cobertura já foi incluida na relação de coberturas contratadas.")
            Return False
        Else
            DsetRE.seg_itenscobertura.Rows.Add()
            With DsetRE.seg_itenscobertura.Rows(DsetRE.seg_itenscobertura.Rows.Count - 1)
                .Item("chaveitem") = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)).Item("chaveitem")
                .Item("chavecobertura") = DsetCadastro.coberturas.Rows(wn_linhadev(GridView3)).Item("chavecobertura")
                ' valorsegurado starts as the coverage's vlpadrao.
                .Item("valorsegurado") = DsetCadastro.coberturas.Rows(wn_linhadev(GridView3)).Item("vlpadrao")
                .Item("descr") = DsetCadastro.coberturas.Rows(wn_linhadev(GridView3)).Item("descr")
            End With
            ' The new row is left Unchanged rather than Added.
            DsetRE.seg_itenscobertura.AcceptChanges()
            Return True
        End If
    End Function

    ''' <summary>
    ''' Removes from seg_itenscobertura the first row whose coverage key equals the one focused in
    ''' GridView2 and whose item key equals the item focused in GridView1; if none matches, nothing
    ''' changes.
    ''' </summary>
    Private Sub cmdExcluirCobertura_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExcluirCobertura.Click
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Dim li_no_array As Integer = -1

        For li_i = 0 To DsetRE.seg_itenscobertura.Rows.Count - 1
            With DsetRE.seg_itenscobertura.Rows(li_i)
                If .Item("chavecobertura") = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "chavecobertura") And .Item("chaveitem") = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)).Item("chaveitem") Then
                    li_no_array = li_i
                    Exit For
                End If
            End With
        Next
        If li_no_array <> -1 Then
            ' Rows.Remove takes the row out of the collection at once, so no AcceptChanges call is
            ' needed afterwards.
            DsetRE.seg_itenscobertura.Rows.Remove(DsetRE.seg_itenscobertura.Rows(li_no_array))
        End If
    End Sub

    ''' <summary>
    ''' Opens the coverage maintenance dialog with wc_auxoperacao "I" and, only on confirmation,
    ''' refills coberturas for the branch of the first ramos row so the new coverage shows in
    ''' GridView3.
    ''' </summary>
    Private Sub cmdNovaCobertura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovaCobertura.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        frmCoberturasManutencao.ShowDialog()
        If wl_confirmanivel2 Then
            CoberturasTableAdapter.Connection = cn
            CoberturasTableAdapter.Fill(DsetCadastro.coberturas, DsetCadastro.ramos.Rows(0).Item("codramo"))
        End If
    End Sub

    Private Sub cmdIncluiClausula_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIncluiClausula.Click
        incluir_clausula()
    End Sub

    Private Sub GridControl6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl6.DoubleClick
        incluir_clausula()
    End Sub

    ''' <summary>
    ''' Clause counterpart of incluir_cobertura: same guards and same per-item duplicate test, using
    ''' GridView6, clausulas and seg_itensclausula; no insured value is set.
    ''' </summary>
    Public Function incluir_clausula()
        If GridView6.RowCount = 0 Then
            Return False
        End If
        If GridView6.FocusedRowHandle < 0 Then
            Return False
        End If
        If Not consiste_selecao_de_item() Then
            Return False
        End If

        Dim wL_possoincluir As Boolean = True
        For li_i = 0 To DsetRE.seg_itensclausula.Rows.Count - 1
            With DsetRE.seg_itensclausula.Rows(li_i)
                If .Item("chaveclausula") = DsetCadastro.clausulas.Rows(wn_linhadev(GridView6)).Item("chaveclausula") And .Item("chaveitem") = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)).Item("chaveitem") Then
                    wL_possoincluir = False
                    Exit For
                End If
            End With
        Next
        If Not wL_possoincluir Then
            mensagem("Esta cláusula já foi incluida na relação de cláusulas contratadas.")
            Return False
        Else
            DsetRE.seg_itensclausula.Rows.Add()
            With DsetRE.seg_itensclausula.Rows(DsetRE.seg_itensclausula.Rows.Count - 1)
                .Item("chaveitem") = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)).Item("chaveitem")
                .Item("chaveclausula") = DsetCadastro.clausulas.Rows(wn_linhadev(GridView6)).Item("chaveclausula")
                .Item("descr") = DsetCadastro.clausulas.Rows(wn_linhadev(GridView6)).Item("descr")
            End With
            DsetRE.seg_itensclausula.AcceptChanges()
            Return True
        End If
    End Function

    ''' <summary>
    ''' Removes the clause focused in GridView5 from the current item, matching on chaveclausula and
    ''' the item's chaveitem; only the first match is removed.
    ''' </summary>
    Private Sub cmdExcluirClausula_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExcluirClausula.Click
        If GridView5.RowCount = 0 Then
            Exit Sub
        End If
        If GridView5.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim li_no_array As Integer = -1

        For li_i = 0 To DsetRE.seg_itensclausula.Rows.Count - 1
            With DsetRE.seg_itensclausula.Rows(li_i)
                If .Item("chaveclausula") = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, "chaveclausula") And .Item("chaveitem") = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)).Item("chaveitem") Then
                    li_no_array = li_i
                    Exit For
                End If
            End With
        Next
        If li_no_array <> -1 Then
            DsetRE.seg_itensclausula.Rows.Remove(DsetRE.seg_itensclausula.Rows(li_no_array))
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as cmdNovaCobertura_Click for clauses: reset the flag, show the dialog, and
    ''' refill clausulas for the branch only on confirmation.
    ''' </summary>
    Private Sub cmdNovaClausula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovaClausula.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        frmClausulasManutencao.ShowDialog()
        If wl_confirmanivel2 Then
            ClausulasTableAdapter.Connection = cn
            ClausulasTableAdapter.Fill(DsetCadastro.clausulas, DsetCadastro.ramos.Rows(0).Item("codramo"))
        End If
    End Sub
    ''' <summary>
    ''' Loads the stored extra-field answers of the item at index wn_linha of seg_itensre into the
    ''' display columns of apoiocamposseguroitem. Every row is blanked first, so fields with no
    ''' stored answer show empty instead of keeping another item's values.
    ''' </summary>
    Public Function exibe_campos_do_item(ByVal wn_linha As Integer) As Boolean
        Dim wL_retorno As Boolean
        Dim li_x As Integer

        For li_i = 0 To DsetPropostas.apoiocamposseguroitem.Rows.Count - 1
            With DsetPropostas.apoiocamposseguroitem.Rows(li_i)
                ' Text is blanked to "" while the date becomes DBNull; no AcceptChanges follows,
                ' so rows changed here stay Modified.
                .Item("unb_descricao") = ""
                .Item("unb_data") = DBNull.Value
            End With
        Next
        For li_i = 0 To DsetPropostas.apoiocamposseguroitem.Rows.Count - 1
            With DsetPropostas.apoiocamposseguroitem.Rows(li_i)
                For li_x = 0 To DsetPropostas.camposseguroitemRE.Rows.Count - 1
                    ' A stored row applies when its codcampo equals the field key and its
                    ' codorigem equals the item's chaveitem. All stored rows are scanned, so if
                    ' two match the later one wins. Example: answers for item 7 under fields 3 and
                    ' 5 fill only the rows with chavecampo 3 and 5; the rest stay blank.
                    If .Item("chavecampo") = DsetPropostas.camposseguroitemRE.Rows(li_x).Item("codcampo") And DsetPropostas.camposseguroitemRE.Rows(li_x).Item("codorigem") = DsetRE.seg_itensre.Rows(wn_linha).Item("chaveitem") Then
                        If .Item("tipodado") = "T" Then
                            .Item("unb_descricao") = DsetPropostas.camposseguroitemRE.Rows(li_x).Item("descricao")
                        Else
                            .Item("unb_data") = DsetPropostas.camposseguroitemRE.Rows(li_x).Item("data")
                        End If
                    End If
                Next
            End With
        Next
        Return wL_retorno
    End Function
    ''' <summary>
    ''' Switches which column of GridView11 is editable for the focused field: text fields edit
    ''' unb_descricao, date fields edit unb_data. For text fields the combo editor's list is rebuilt
    ''' from campos_resposta_item for this branch and field.
    ''' </summary>
    Private Sub GridView11_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView11.FocusedRowChanged
        If GridView11.RowCount = 0 Then
            Exit Sub
        End If
        If DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("tipodado") = "T" Then
            GridView11.Columns("unb_descricao").OptionsColumn.AllowFocus = True
            GridView11.Columns("unb_descricao").OptionsColumn.AllowEdit = True
            GridView11.Columns("unb_data").OptionsColumn.AllowFocus = False
            GridView11.Columns("unb_data").OptionsColumn.AllowEdit = False
            Campos_resposta_itemTableAdapter.Connection = cn
            Campos_resposta_itemTableAdapter.Fill(DsetPropostas.campos_resposta_item, DsetCadastro.ramos.Rows(0).Item("codramo"), DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("chavecampo"))
            With RepositoryItemComboBox2.Items
                ' Cleared first so entries from the previously focused text field don't remain;
                ' date fields leave the list as it was.
                .Clear()
                For li_i = 0 To DsetPropostas.campos_resposta_item.Rows.Count - 1
                    With DsetPropostas.campos_resposta_item.Rows(li_i)
                        RepositoryItemComboBox2.Items.Add(.Item("descricao"))
                    End With
                Next
            End With
        Else
            GridView11.Columns("unb_descricao").OptionsColumn.AllowFocus = False
            GridView11.Columns("unb_descricao").OptionsColumn.AllowEdit = False
            GridView11.Columns("unb_data").OptionsColumn.AllowFocus = True
            GridView11.Columns("unb_data").OptionsColumn.AllowEdit = True
        End If
    End Sub

    ''' <summary>
    ''' Item-level version of GridView4_RowUpdated: the stored answer is keyed by the focused item's
    ''' chaveitem and the field key, so only that pair is replaced and other items keep theirs. Rows
    ''' added here also carry codramo from the first ramos row.
    ''' </summary>
    Private Sub GridView11_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView11.RowUpdated
        Dim wn_chaveitem As Integer = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        Dim wn_codcampo As Integer = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("chavecampo")
        For Each row As DataRow In DsetPropostas.camposseguroitemRE.Rows
            ' Both codorigem and codcampo must match; marked rows leave the table at the
            ' AcceptChanges below.
            If row.Item("codorigem") = wn_chaveitem And row.Item("codcampo") = wn_codcampo Then
                row.Delete()
            End If
        Next
        If DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("tipodado") = "T" Then
            If Not IsDBNull(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")) Then
                If Trim(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")) <> "" Then
                    With DsetPropostas.camposseguroitemRE
                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Item("codorigem") = wn_chaveitem
                        .Rows(.Rows.Count - 1).Item("codramo") = DsetCadastro.ramos.Rows(0).Item("codramo")
                        .Rows(.Rows.Count - 1).Item("codcampo") = wn_codcampo
                        .Rows(.Rows.Count - 1).Item("descricao") = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")
                    End With
                End If
            End If
        Else
            If Not IsDBNull(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")) Then
                If IsDate(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")) Then
                    With DsetPropostas.camposseguroitemRE
                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Item("codorigem") = wn_chaveitem
                        .Rows(.Rows.Count - 1).Item("codramo") = DsetCadastro.ramos.Rows(0).Item("codramo")
                        .Rows(.Rows.Count - 1).Item("codcampo") = wn_codcampo
                        .Rows(.Rows.Count - 1).Item("data") = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")
                    End With
                End If
            End If
        End If
        DsetPropostas.camposseguroitemRE.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Clears the focused field's answer for the current item both in the grid row and in
    ''' camposseguroitemRE. consiste_selecao_de_item is checked before the grid, so nothing is
    ''' touched without a valid item selection.
    ''' </summary>
    Private Sub cmdLimparCampoItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLimparCampoItem.Click
        Dim wn_chaveitem As Integer
        Dim wn_codcampo As Integer

        If Not consiste_selecao_de_item() Then
            Exit Sub
        End If
        If GridView11.RowCount = 0 Then
            Exit Sub
        End If
        ' The grid values are reset the same way exibe_campos_do_item blanks them.
        DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao") = ""
        DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data") = DBNull.Value
        wn_chaveitem = DsetRE.seg_itensre.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        wn_codcampo = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("chavecampo")
        For Each row As DataRow In DsetPropostas.camposseguroitemRE.Rows
            If row.Item("codorigem") = wn_chaveitem And row.Item("codcampo") = wn_codcampo Then
                row.Delete()
            End If
        Next
        ' Only camposseguroitemRE is accepted; the two cells reset above stay Modified in
        ' apoiocamposseguroitem.
        DsetPropostas.camposseguroitemRE.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Item-mode twin of cmdNovoCampoCapa_Click: wc_tipocampoextra "I" puts the dialog on item
    ''' fields, and confirmed results are merged into apoiocamposseguroitem by chavecampo without
    ''' overwriting rows already loaded.
    ''' </summary>
    Private Sub cmdNovoCampoItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovoCampoItem.Click

        Dim wDs As New DataSet
        Dim sqlDa As New OleDb.OleDbDataAdapter
        Dim comm As New OleDb.OleDbCommand
        Dim li_i As Integer
        Dim li_x As Integer
        Dim wl_gravar As Boolean
        Dim wrw As DataRow

        wc_tipocampoextra = "I"
        wl_confirmanivel2 = False
        frmCamposSeguroManutencao.ShowDialog()
        If wl_confirmanivel2 Then
            comm.Connection = cn
            comm.CommandText = "select * from apoiocamposseguroitem where codramo=@pcodramo order by ordem"
            comm.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            comm.Parameters.Item("pcodramo").Value = DsetCadastro.ramos.Rows(0).Item("codramo")
            abrir_cn()
            sqlDa = New OleDb.OleDbDataAdapter(comm)
            sqlDa.Fill(wDs)
            cn.Close()
            For li_i = 0 To wDs.Tables(0).Rows.Count - 1
                With wDs.Tables(0)
                    wl_gravar = True
                    For li_x = 0 To DsetPropostas.apoiocamposseguroitem.Rows.Count - 1
                        If .Rows(li_i).Item("chavecampo") = DsetPropostas.apoiocamposseguroitem.Rows(li_x).Item("chavecampo") Then
                            wl_gravar = False
                            Exit For
                        End If
                    Next
                    If wl_gravar Then
                        wrw = DsetPropostas.apoiocamposseguroitem.NewRow
                        wrw.Item("chavecampo") = wDs.Tables(0).Rows(li_i).Item("chavecampo")
                        wrw.Item("codramo") = wDs.Tables(0).Rows(li_i).Item("codramo")
                        wrw.Item("descricao") = wDs.Tables(0).Rows(li_i).Item("descricao")
                        wrw.Item("tipodado") = wDs.Tables(0).Rows(li_i).Item("tipodado")
                        wrw.Item("ordem") = wDs.Tables(0).Rows(li_i).Item("ordem")
                        DsetPropostas.apoiocamposseguroitem.Rows.Add(wrw)
                    End If
                End With
            Next
            DsetPropostas.apoiocamposseguroitem.AcceptChanges()
        End If
    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        ' Type 2 with wc_consultaproposta "S" closes at once, without confirmation. Every other
        ' case asks before discarding what was typed.
        If wn_auxtipoproposta = 2 And wc_consultaproposta = "S" Then
            Me.Dispose()
            Exit Sub
        End If
        ' Answering No leaves the form open with everything typed intact; Yes disposes the form
        ' without saving.
        If MsgBox("Tem certeza que deseja cancelar a digitação e sair sem salvar ?", MsgBoxStyle.YesNo, "Sair sem Salvar") = MsgBoxResult.Yes Then
            Me.Dispose()
        End If
    End Sub


End Class
