' Handles the cover, coverage, clause and dependent parts of the proposal form: it sets up
' endorsement controls from the selected proposal type, keeps the issued checkbox in step with the
' policy and endorsement numbers, and edits extra cover fields. Extra field values are shown in
' the unb_descricao and unb_data columns of apoiocampossegurocapa, and they are kept in
' campos_capa by codcampo. carrega_conteudo_extra_capa copies stored values into the grid, and
' GridView4_RowUpdated writes edits back. Coverages, clauses and dependents are always tied to the
' chaveitem of the row focused in GridView1. The maintenance dialogs report confirmation through
' the shared wl_confirmanivel2 flag, and lookups are reloaded for the codramo in the first ramos
' row.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports Vintasoft.Twain

Partial Public Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the endorsement setup from the "endosso" flag of the selected proposal type. "N"
    ''' clears the endorsement type list and both text fields and disables the frame. "E" and "C"
    ''' load the endorsement types for the current branch, passing "N" or "S" as the second filter,
    ''' then select the first reason. Any other flag value leaves the controls as they were. Always
    ''' returns True.
    ''' </summary>
    Function carrega_tipos_endosso()
        ApoiotipoendossoTableAdapter.Connection = cn

        Dim wn_tipoproposta As Integer

        ' With no selection (ItemIndex -1) the first proposal type row is read, so the
        ' apoiotipoproposta table must have at least one row.
        If cmbTipoProposta.ItemIndex = -1 Then
            wn_tipoproposta = 0
        Else
            wn_tipoproposta = cmbTipoProposta.ItemIndex
        End If

        Dim styp_auxtipoproposta As Object
        styp_auxtipoproposta = DsetApoio.apoiotipoproposta.Rows(wn_tipoproposta)("endosso")

        ' The flag is held as Object, so these comparisons with strings are late-bound.
        If styp_auxtipoproposta = "N" Then
            DsetApoio.apoiotipoendosso.Rows.Clear()
            txtComplemento.Text = ""
            txtEndosso.Text = ""
            fraEndosso.Enabled = False
        ElseIf styp_auxtipoproposta = "E" Then
            ' Sets ItemIndex 0 right after the fill, which assumes the filtered list has at least
            ' one row.
            ApoiotipoendossoTableAdapter.Fill(DsetApoio.apoiotipoendosso, DsetCadastro.ramos.Rows(0)("codramo"), "N")
            cmbMotivoEndosso.ItemIndex = 0
            fraEndosso.Enabled = True
        ElseIf styp_auxtipoproposta = "C" Then
            ApoiotipoendossoTableAdapter.Fill(DsetApoio.apoiotipoendosso, DsetCadastro.ramos.Rows(0)("codramo"), "S")
            cmbMotivoEndosso.ItemIndex = 0
            fraEndosso.Enabled = True
        End If

        Return True

    End Function

    ''' <summary>
    ''' Proposes an end date exactly one year after a valid start date, for example 10/05 of one
    ''' year gives 10/05 of the next. This happens only while the end date is visible and
    ''' wn_auxtipoproposta is 1, so automatic proposals keep their end date untouched.
    ''' </summary>
    Private Sub dteInicio_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteInicio.LostFocus
        If myisdate(dteInicio.Text) And dteFinal.Visible AndAlso wn_auxtipoproposta = 1 Then
            dteFinal.DateTime = dteInicio.DateTime.AddYears(1)
        End If
    End Sub

    Private Sub txtApolice_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApolice.EditValueChanged
        ' Marks the proposal as issued when a policy number is present and the type index is
        ' neither 2 nor 3. The endorsement handler below covers types 2 and 3, so whichever field
        ' was edited last sets the checkbox.
        chkEmitido.Checked = txtApolice.Text <> "" And cmbTipoProposta.ItemIndex <> 2 And cmbTipoProposta.ItemIndex <> 3
    End Sub

    Private Sub txtEndosso_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEndosso.EditValueChanged
        ' Mirror of the policy rule: an endorsement number counts as issued only for type index 2
        ' or 3.
        chkEmitido.Checked = txtEndosso.Text <> "" And (cmbTipoProposta.ItemIndex = 2 Or cmbTipoProposta.ItemIndex = 3)
    End Sub

    ''' <summary>
    ''' Hiding the end date also turns off the one-year default in dteInicio_LostFocus, because that
    ''' handler checks dteFinal.Visible.
    ''' </summary>
    Private Sub chkAutomatica_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAutomatica.CheckedChanged
        If chkAutomatica.Checked Then
            dteFinal.Visible = False
            lblFinal.Visible = False
        Else
            dteFinal.Visible = True
            lblFinal.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Switches editing between the text column and the date column, based on the tipodado of the
    ''' focused field. Exactly one of the two columns is editable at a time. Text fields also reload
    ''' the combo list of allowed answers.
    ''' </summary>
    Private Sub GridView4_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView4.FocusedRowChanged
        If GridView4.RowCount = 0 Then
            Exit Sub
        End If

        If DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("tipodado") = "T" Then
            GridView4.Columns("unb_descricao").OptionsColumn.AllowFocus = True
            GridView4.Columns("unb_descricao").OptionsColumn.AllowEdit = True
            GridView4.Columns("unb_data").OptionsColumn.AllowFocus = False
            GridView4.Columns("unb_data").OptionsColumn.AllowEdit = False
            Campos_respostaTableAdapter.Connection = cn
            ' Answers are fetched by the field's chavecampo each time focus lands on a text field,
            ' and the combo is rebuilt from scratch, so it never holds options from an earlier
            ' field.
            Campos_respostaTableAdapter.Fill(DsetPropostas.campos_resposta, DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("chavecampo"))
            RepositoryItemComboBox1.Items.Clear()
            Dim wn_linha As Integer
            For wn_linha = 0 To DsetPropostas.campos_resposta.Rows.Count - 1
                With DsetPropostas.campos_resposta.Rows(wn_linha)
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
    ''' Blanks both display values for the focused field and deletes every campos_capa row with the
    ''' same key. AcceptChanges then removes the deleted rows from the table for good.
    ''' </summary>
    Private Sub cmdLimparCampoCapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimparCampoCapa.Click
        If GridView4.RowCount = 0 Then
            Exit Sub
        End If

        DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_descricao") = ""
        DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_data") = System.DBNull.Value

        Dim wn_chavecampo As Integer
        wn_chavecampo = DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("chavecampo")

        Dim ls As DataRow
        For Each ls In DsetPropostas.campos_capa.Rows
            If ls("codcampo") = wn_chavecampo Then
                ls.Delete()
            End If
        Next
        DsetPropostas.campos_capa.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Fills the display columns from the stored values: each field row is compared with every
    ''' campos_capa row by key, O(fields × values). Text fields take descricao and all other types
    ''' take data. When several stored rows share a codcampo, the last one wins. Fields with no
    ''' match keep whatever display value they already had. Always returns True.
    ''' </summary>
    Function carrega_conteudo_extra_capa()

        Dim wn_item As Integer
        Dim wn_linha As Integer
        Dim ls_itens As DataRow

        For wn_item = 0 To DsetPropostas.apoiocampossegurocapa.Rows.Count - 1
            ls_itens = DsetPropostas.apoiocampossegurocapa.Rows(wn_item)
            For wn_linha = 0 To DsetPropostas.campos_capa.Rows.Count - 1
                If ls_itens("chavecampo") = DsetPropostas.campos_capa.Rows(wn_linha)("codcampo") Then

                    If ls_itens("tipodado") = "T" Then
                        ls_itens("unb_descricao") = DsetPropostas.campos_capa.Rows(wn_linha)("descricao")
                    Else
                        ls_itens("unb_data") = DsetPropostas.campos_capa.Rows(wn_linha)("data")
                    End If

                End If

            Next

            ls_itens = Nothing

        Next

        Return True

    End Function

    ''' <summary>
    ''' Stores the edited field by replacing, not appending. All campos_capa rows for the field key
    ''' are deleted first, then one new row is added only if the value is usable. So clearing a
    ''' value in the grid also removes its stored entry. The row is found through GridView4's
    ''' focused row, not through e.
    ''' </summary>
    Private Sub GridView4_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView4.RowUpdated

        Dim wn_chavecampo As Integer
        wn_chavecampo = DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("chavecampo")

        Dim ls As DataRow
        For Each ls In DsetPropostas.campos_capa.Rows
            If ls("codcampo") = wn_chavecampo Then
                ls.Delete()
            End If
        Next

        If DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("tipodado") = "T" Then
            If Not IsDBNull(DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_descricao")) Then
                ' Trim makes a description of only spaces count as empty, so no row is stored for
                ' it.
                If Trim(DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_descricao")) <> "" Then
                    With DsetPropostas.campos_capa
                        .Rows.Add()
                        ' codorigem links the stored value to the current proposal key held in
                        ' wn_auxchaveproposta.
                        .Rows(.Rows.Count - 1)("codorigem") = wn_auxchaveproposta
                        .Rows(.Rows.Count - 1)("codcampo") = wn_chavecampo
                        .Rows(.Rows.Count - 1)("descricao") = DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_descricao")
                    End With
                End If
            End If
        Else
            If Not IsDBNull(DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_data")) Then
                ' A date is stored only if IsDate accepts it; otherwise the field ends up with no
                ' stored row after the delete above.
                If IsDate(DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_data")) Then
                    With DsetPropostas.campos_capa
                        .Rows.Add()
                        .Rows(.Rows.Count - 1)("codorigem") = wn_auxchaveproposta
                        .Rows(.Rows.Count - 1)("codcampo") = wn_chavecampo
                        .Rows(.Rows.Count - 1)("data") = DsetPropostas.apoiocampossegurocapa.Rows(wn_linhadev(GridView4))("unb_data")
                    End With
                End If
            End If
        End If
        ' Commits both the deletions and the new row, leaving campos_capa with no pending row
        ' states.
        DsetPropostas.campos_capa.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Opens the field maintenance dialog in mode "C" and continues only if the dialog set
    ''' wl_confirmanivel2 to True. It then re-reads all fields of the branch and appends only those
    ''' whose chavecampo is not yet in the grid table. Values already typed into existing rows are
    ''' kept, and new rows start with no display values.
    ''' </summary>
    Private Sub cmdNovoCampoCapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovoCampoCapa.Click
        wc_tipocampoextra = "C"
        wl_confirmanivel2 = False
        frmCamposSeguroManutencao.ShowDialog()

        If Not wl_confirmanivel2 Then
            Exit Sub
        End If

        Dim scm As OleDbCommand
        Dim dsApoiocampossegurocapa As New DataSet
        Dim daApoiocampossegurocapa As New OleDbDataAdapter
        scm = New OleDbCommand
        scm.Connection = cn
        ' The single parameter is bound by its position in the command; ordering by ordem sets the
        ' order in which new fields are appended.
        scm.CommandText = "select * from apoiocampossegurocapa where codramo=@pcodramo order by ordem"
        scm.Parameters.Add("pcodramo", OleDbType.Integer)
        scm.Parameters("pcodramo").Value = DsetCadastro.ramos(0)("codramo")

        abrir_cn()
        daApoiocampossegurocapa = New System.Data.OleDb.OleDbDataAdapter(scm)
        daApoiocampossegurocapa.Fill(dsApoiocampossegurocapa)
        ' The connection is closed right after the fill.
        cn.Close()

        Dim wn_linha As Integer
        Dim wl_condicao As Boolean
        Dim wln_linha As Integer
        Dim linha As DataRow
        For wn_linha = 0 To dsApoiocampossegurocapa.Tables(0).Rows.Count - 1

            wl_condicao = True
            For wln_linha = 0 To DsetPropostas.apoiocampossegurocapa.Rows.Count - 1
                ' Linear search, so each field fetched is checked against every field already
                ' loaded; a match stops the search and skips that field.
                If dsApoiocampossegurocapa.Tables(0).Rows(wn_linha)("chavecampo") = DsetPropostas.apoiocampossegurocapa.Rows(wln_linha)("chavecampo") Then
                    wl_condicao = False
                    Exit For
                End If
            Next

            If wl_condicao Then
                linha = DsetPropostas.apoiocampossegurocapa.NewRow
                linha("chavecampo") = dsApoiocampossegurocapa.Tables(0).Rows(wn_linha)("chavecampo")
                linha("codramo") = dsApoiocampossegurocapa.Tables(0).Rows(wn_linha)("codramo")
                linha("descricao") = dsApoiocampossegurocapa.Tables(0).Rows(wn_linha)("descricao")
                linha("tipodado") = dsApoiocampossegurocapa.Tables(0).Rows(wn_linha)("tipodado")
                linha("ordem") = dsApoiocampossegurocapa.Tables(0).Rows(wn_linha)("ordem")
                DsetPropostas.apoiocampossegurocapa.Rows.Add(linha)
            End If
            linha = Nothing

        Next
        DsetPropostas.apoiocampossegurocapa.AcceptChanges()

    End Sub

    Private Sub cmdIncluiCobertura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluiCobertura.Click
        incluir_cobertura()
    End Sub

    Private Sub GridControl3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl3.DoubleClick
        incluir_cobertura()
    End Sub

    ''' <summary>
    ''' Adds the coverage focused in GridView3 to the item focused in GridView1. It needs a focused
    ''' row and a passing consiste_selecao_de_item. The pair (chavecobertura, chaveitem) must be
    ''' unique; a repeat shows a message and returns False. The insured value starts at the
    ''' coverage's vlpadrao. The button and double-click callers ignore the result.
    ''' </summary>
    Function incluir_cobertura()

        If GridView3.RowCount = 0 Then
            Return False
        End If

        If GridView3.FocusedRowHandle < 0 Then
            Return False
        End If

        If Not consiste_selecao_de_item() Then
            Return False
        End If

        Dim wl_condicao As Boolean
        wl_condicao = True
        Dim wln_linha As Integer
        Dim resultRow As DataRow
        For wln_linha = 0 To DsetPessoas.seg_itenscobertura.Rows.Count - 1
            resultRow = DsetPessoas.seg_itenscobertura.Rows(wln_linha)
            If resultRow("chavecobertura") = DsetCadastro.coberturas.Rows(wn_linhadev(GridView3))("chavecobertura") And resultRow("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wl_condicao = False
                Exit For
            End If
            resultRow = Nothing
        Next

        If Not wl_condicao Then
            mensagem("Esta cobertura já foi incluida na relação de coberturas contratadas.")
            Return False
        End If

        ' Rows.Add with no values appends an empty row, which is then filled through the last
        ' index.
        DsetPessoas.seg_itenscobertura.Rows.Add()
        With DsetPessoas.seg_itenscobertura.Rows(DsetPessoas.seg_itenscobertura.Rows.Count - 1)
            .Item("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem")
            .Item("chavecobertura") = DsetCadastro.coberturas.Rows(wn_linhadev(GridView3))("chavecobertura")
            .Item("valorsegurado") = DsetCadastro.coberturas.Rows(wn_linhadev(GridView3))("vlpadrao")
            .Item("descr") = DsetCadastro.coberturas.Rows(wn_linhadev(GridView3))("descr")
        End With
        DsetPessoas.seg_itenscobertura.AcceptChanges()
        Return True

    End Function

    ''' <summary>
    ''' Removes the coverage focused in GridView2 for the current item. Only the first row matching
    ''' both the coverage key and chaveitem is removed; if none matches, nothing changes. Remove
    ''' takes the row out at once instead of marking it deleted.
    ''' </summary>
    Private Sub cmdExcluirCobertura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirCobertura.Click
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If

        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If Not consiste_selecao_de_item() Then
            Exit Sub
        End If

        Dim wln_linhaexclusao As Integer
        wln_linhaexclusao = -1
        Dim wln_linha As Integer
        Dim resultRow As DataRow
        For wln_linha = 0 To DsetPessoas.seg_itenscobertura.Rows.Count - 1
            resultRow = DsetPessoas.seg_itenscobertura.Rows(wln_linha)
            If resultRow("chavecobertura") = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "chavecobertura") And resultRow("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wln_linhaexclusao = wln_linha
                Exit For
            End If
            resultRow = Nothing
        Next
        If wln_linhaexclusao <> -1 Then
            DsetPessoas.seg_itenscobertura.Rows.Remove(DsetPessoas.seg_itenscobertura.Rows(wln_linhaexclusao))
        End If

    End Sub

    ''' <summary>
    ''' After a confirmed insertion in the coverage dialog, reloads the branch's coverages so the
    ''' new one appears in the choice grid.
    ''' </summary>
    Private Sub cmdNovaCobertura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovaCobertura.Click

        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        frmCoberturasManutencao.ShowDialog()

        If Not wl_confirmanivel2 Then
            Exit Sub
        End If

        CoberturasTableAdapter.Connection = cn
        CoberturasTableAdapter.Fill(DsetCadastro.coberturas, DsetCadastro.ramos.Rows(0)("codramo"))

    End Sub

    Private Sub cmdIncluiClausula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluiClausula.Click
        incluir_clausula()
    End Sub

    Private Sub GridControl6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl6.DoubleClick
        incluir_clausula()
    End Sub

    ''' <summary>
    ''' Same flow as incluir_cobertura, but for clauses: it checks the focused row and the selected
    ''' item, rejects a repeated (chaveclausula, chaveitem) pair with a message, and copies only the
    ''' key and description.
    ''' </summary>
    Function incluir_clausula()

        If GridView6.RowCount = 0 Then
            Return False
        End If

        If GridView6.FocusedRowHandle < 0 Then
            Return False
        End If

        If Not consiste_selecao_de_item() Then
            Return False
        End If

        Dim wl_condicao As Boolean
        wl_condicao = True
        Dim wln_linha As Integer
        Dim resultRow As DataRow
        For wln_linha = 0 To DsetPessoas.seg_itensclausula.Rows.Count - 1
            resultRow = DsetPessoas.seg_itensclausula.Rows(wln_linha)
            If resultRow("chaveclausula") = DsetCadastro.clausulas.Rows(wn_linhadev(GridView6))("chaveclausula") And resultRow("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wl_condicao = False
                Exit For
            End If
            resultRow = Nothing
        Next

        If Not wl_condicao Then
            mensagem("Esta cláusula já foi incluida na relação de cláusulas contratadas.")
            Return False
        End If

        DsetPessoas.seg_itensclausula.Rows.Add()
        With DsetPessoas.seg_itensclausula.Rows(DsetPessoas.seg_itensclausula.Rows.Count - 1)
            .Item("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem")
            .Item("chaveclausula") = DsetCadastro.clausulas.Rows(wn_linhadev(GridView6))("chaveclausula")
            .Item("descr") = DsetCadastro.clausulas.Rows(wn_linhadev(GridView6))("descr")
        End With
        DsetPessoas.seg_itensclausula.AcceptChanges()
        Return True

    End Function

    ''' <summary>
    ''' Removes the first clause row matching the clause focused in GridView5 and the current item's
    ''' chaveitem. This path does not call consiste_selecao_de_item before the search.
    ''' </summary>
    Private Sub cmdExcluirClausula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirClausula.Click
        If GridView5.RowCount = 0 Then
            Exit Sub
        End If

        If GridView5.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim wln_linhaexclusao As Integer
        wln_linhaexclusao = -1
        Dim wln_linha As Integer
        Dim resultRow As DataRow
        For wln_linha = 0 To DsetPessoas.seg_itensclausula.Rows.Count - 1
            resultRow = DsetPessoas.seg_itensclausula.Rows(wln_linha)
            If resultRow("chaveclausula") = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, "chaveclausula") And resultRow("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wln_linhaexclusao = wln_linha
                Exit For
            End If
            resultRow = Nothing
        Next
        If wln_linhaexclusao <> -1 Then
            DsetPessoas.seg_itensclausula.Rows.Remove(DsetPessoas.seg_itensclausula.Rows(wln_linhaexclusao))
        End If

    End Sub

    ''' <summary>
    ''' Reloads the branch's clauses only when the clause dialog confirmed through
    ''' wl_confirmanivel2.
    ''' </summary>
    Private Sub cmdNovaClausula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovaClausula.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        frmClausulasManutencao.ShowDialog()

        If Not wl_confirmanivel2 Then
            Exit Sub
        End If

        ClausulasTableAdapter.Connection = cn
        ClausulasTableAdapter.Fill(DsetCadastro.clausulas, DsetCadastro.ramos.Rows(0)("codramo"))
    End Sub

    ''' <summary>
    ''' Opens the dependent dialog in insert mode "I" once an item is focused. wl_confirma is reset
    ''' beforehand, and the dialog is left to use it and the focused item.
    ''' </summary>
    Private Sub cmdIncluirDep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirDep.Click
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        wl_confirma = False
        wc_auxoperacao = "I"
        frmDependentes.ShowDialog()
    End Sub

    ''' <summary>
    ''' Edit mode "A" needs both a focused dependent in GridView7 and a focused item in GridView1.
    ''' </summary>
    Private Sub cmdAlterarDep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarDep.Click

        If GridView7.RowCount = 0 Then
            Exit Sub
        End If

        If GridView7.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        wl_confirma = False
        wc_auxoperacao = "A"
        frmDependentes.ShowDialog()
    End Sub


    ''' <summary>
    ''' Deletes the focused dependent after a Yes/No prompt that shows the trimmed dependent name.
    ''' The row is matched by its ordem together with the current item's chaveitem, and only the
    ''' first match is removed.
    ''' </summary>
    Private Sub cmdExcluirDep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirDep.Click

        If GridView7.RowCount = 0 Then
            Exit Sub
        End If

        If GridView7.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If Not consiste_selecao_de_item() Then
            Exit Sub
        End If

        ' Answering No leaves seg_dependentes unchanged.
        If MsgBox("Pode excluir o dependente " & Trim(GridView7.GetRowCellValue(GridView7.FocusedRowHandle, "dependente")) & " ?", MsgBoxStyle.YesNo, "Excluir Dependente") = vbNo Then
            Exit Sub
        End If

        Dim wln_linhaexclusao As Integer
        wln_linhaexclusao = -1
        Dim wln_linha As Integer
        Dim resultRow As DataRow
        For wln_linha = 0 To DsetPessoas.seg_dependentes.Rows.Count - 1
            resultRow = DsetPessoas.seg_dependentes.Rows(wln_linha)
            If resultRow("ordem") = GridView7.GetRowCellValue(GridView7.FocusedRowHandle, "ordem") And resultRow("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wln_linhaexclusao = wln_linha
                Exit For
            End If
            resultRow = Nothing
        Next
        If wln_linhaexclusao <> -1 Then
            DsetPessoas.seg_dependentes.Rows.Remove(DsetPessoas.seg_dependentes.Rows(wln_linhaexclusao))
        End If

    End Sub
End Class
