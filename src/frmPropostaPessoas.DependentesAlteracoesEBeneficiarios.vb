' Handles the buttons that reorder, add, edit and remove rows of seg_dependentes, seg_movimento
' and seg_beneficiarios for the insured person focused in GridView1, all inside DsetPessoas. Every
' table lookup pairs a child value (ordem or chavemovimento) read from a grid with that person's
' chaveitem, taken from seg_itenspessoas at the index wn_linhadev(GridView1) returns. Reordering
' exchanges the column values of two table rows through a scratch typed table and then calls
' AcceptChanges. Deletions remove the matched row from its table. Add and edit only set
' wl_confirma and wc_auxoperacao and then open a modal form.
Partial Public Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the focused dependent up one place by exchanging its data with the row shown just
    ''' above it in GridView7. Both table rows are found by the ordem values read from the grid, so
    ''' the grid's visible order, not the table's row order, decides which two records trade places.
    ''' </summary>
    Private Sub cmdCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCima.Click

        ' Nothing to move when the grid is empty, when nothing is focused (negative handle), or
        ' when the focused row is already the first.
        If GridView7.RowCount = 0 Then Exit Sub
        If GridView7.FocusedRowHandle < 0 Then Exit Sub
        If GridView7.FocusedRowHandle = 0 Then Exit Sub

        Dim dt As dsetPessoas.seg_dependentesDataTable
        Dim wn_linhaAtu, wn_linhaDest As Integer
        ' GetRowCellValue returns Object, and the implicit conversion to Integer needs ordem to
        ' hold a number; a DBNull there throws InvalidCastException.
        Dim wn_ordemAtu As Integer = GridView7.GetRowCellValue(GridView7.FocusedRowHandle, "ordem")
        ' Handle minus one is the row displayed directly above; the guard against handle 0 keeps
        ' it valid.
        Dim wn_ordemDest As Integer = GridView7.GetRowCellValue(GridView7.FocusedRowHandle - 1, "ordem")
        Dim w As Int32
        Dim dr As DataRow

        ' The search covers the rows whose chaveitem is that of the insured person focused in
        ' GridView1. If an ordem appears more than once, the last match wins. If none matches,
        ' the index keeps its default of 0.
        For w = 0 To DsetPessoas.seg_dependentes.Rows.Count - 1
            dr = DsetPessoas.seg_dependentes.Rows(w)
            ' And does not short-circuit, so both comparisons run for every row and
            ' wn_linhadev(GridView1) is evaluated again on each test.
            If dr("ordem") = wn_ordemAtu And _
                dr("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wn_linhaAtu = w
            End If

            If dr("ordem") = wn_ordemDest And _
                dr("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wn_linhaDest = w
            End If

            dr = Nothing
        Next
        ' The new typed table is only scratch space: both originals are copied into it before
        ' either is overwritten, so writing the neighbour's values into wn_linhaAtu cannot destroy
        ' the values that must then go to wn_linhaDest.
        dt = New dsetPessoas.seg_dependentesDataTable

        ' Rows.Add with no arguments appends a row filled with the table's defaults, which the
        ' With block then overwrites; index 0 holds the focused record's snapshot and index 1,
        ' added below, the neighbour's.
        dt.Rows.Add()
        With DsetPessoas.seg_dependentes.Rows(wn_linhaAtu)
            dt.Rows(0).Item("dependente") = .Item("dependente")
            dt.Rows(0).Item("nascimento") = .Item("nascimento")
            dt.Rows(0).Item("ecivil") = .Item("ecivil")
            dt.Rows(0).Item("sexo") = .Item("sexo")
            dt.Rows(0).Item("dtinclusao") = .Item("dtinclusao")
            dt.Rows(0).Item("dtiniciovig") = .Item("dtiniciovig")
            dt.Rows(0).Item("dtexclusao") = .Item("dtexclusao")
            dt.Rows(0).Item("dtfinalvig") = .Item("dtfinalvig")
            dt.Rows(0).Item("status") = .Item("status")
            dt.Rows(0).Item("relacao") = .Item("relacao")
            dt.Rows(0).Item("nomemae") = .Item("nomemae")
            dt.Rows(0).Item("valor") = .Item("valor")
            ' ordem is copied and exchanged as well, so each record takes its own ordem with it to
            ' the other table row. Columns not listed, such as chaveitem, stay with their table
            ' row, and both rows carry the same chaveitem. Example: A (ordem 1, table row 4) above
            ' B (ordem 2, table row 7); focusing B and clicking leaves B's data, ordem 2 included,
            ' in row 4 and A's, ordem 1, in row 7.
            dt.Rows(0).Item("ordem") = .Item("ordem")
        End With

        dt.Rows.Add()
        With DsetPessoas.seg_dependentes.Rows(wn_linhaDest)
            dt.Rows(1).Item("dependente") = .Item("dependente")
            dt.Rows(1).Item("nascimento") = .Item("nascimento")
            dt.Rows(1).Item("ecivil") = .Item("ecivil")
            dt.Rows(1).Item("sexo") = .Item("sexo")
            dt.Rows(1).Item("dtinclusao") = .Item("dtinclusao")
            dt.Rows(1).Item("dtiniciovig") = .Item("dtiniciovig")
            dt.Rows(1).Item("dtexclusao") = .Item("dtexclusao")
            dt.Rows(1).Item("dtfinalvig") = .Item("dtfinalvig")
            dt.Rows(1).Item("status") = .Item("status")
            dt.Rows(1).Item("relacao") = .Item("relacao")
            dt.Rows(1).Item("nomemae") = .Item("nomemae")
            dt.Rows(1).Item("valor") = .Item("valor")
            dt.Rows(1).Item("ordem") = .Item("ordem")
        End With

        ' The focused record's table row now receives the neighbour's snapshot.
        With DsetPessoas.seg_dependentes.Rows(wn_linhaAtu)
            .Item("dependente") = dt.Rows(1).Item("dependente")
            .Item("nascimento") = dt.Rows(1).Item("nascimento")
            .Item("ecivil") = dt.Rows(1).Item("ecivil")
            .Item("sexo") = dt.Rows(1).Item("sexo")
            .Item("dtinclusao") = dt.Rows(1).Item("dtinclusao")
            .Item("dtiniciovig") = dt.Rows(1).Item("dtiniciovig")
            .Item("dtexclusao") = dt.Rows(1).Item("dtexclusao")
            .Item("dtfinalvig") = dt.Rows(1).Item("dtfinalvig")
            .Item("status") = dt.Rows(1).Item("status")
            .Item("relacao") = dt.Rows(1).Item("relacao")
            .Item("nomemae") = dt.Rows(1).Item("nomemae")
            .Item("valor") = dt.Rows(1).Item("valor")
            .Item("ordem") = dt.Rows(1).Item("ordem")
        End With

        ' The neighbour's table row receives the focused record's snapshot, which completes the
        ' exchange.
        With DsetPessoas.seg_dependentes.Rows(wn_linhaDest)
            .Item("dependente") = dt.Rows(0).Item("dependente")
            .Item("nascimento") = dt.Rows(0).Item("nascimento")
            .Item("ecivil") = dt.Rows(0).Item("ecivil")
            .Item("sexo") = dt.Rows(0).Item("sexo")
            .Item("dtinclusao") = dt.Rows(0).Item("dtinclusao")
            .Item("dtiniciovig") = dt.Rows(0).Item("dtiniciovig")
            .Item("dtexclusao") = dt.Rows(0).Item("dtexclusao")
            .Item("dtfinalvig") = dt.Rows(0).Item("dtfinalvig")
            .Item("status") = dt.Rows(0).Item("status")
            .Item("relacao") = dt.Rows(0).Item("relacao")
            .Item("nomemae") = dt.Rows(0).Item("nomemae")
            .Item("valor") = dt.Rows(0).Item("valor")
            .Item("ordem") = dt.Rows(0).Item("ordem")
        End With
        ' AcceptChanges covers every row of seg_dependentes, not only the two exchanged, so all
        ' pending added, modified or deleted states in that table are committed: deleted rows are
        ' dropped and original values are replaced by current ones.
        DsetPessoas.seg_dependentes.AcceptChanges()

        ' Shifts focus up by one, onto the handle of the neighbour that took part in the exchange.
        GridView7.FocusedRowHandle -= 1

    End Sub

    ''' <summary>
    ''' Downward counterpart of cmdCima_Click: exchanges the focused dependent with the row shown
    ''' just below it, and does nothing when the focused row is already the last.
    ''' </summary>
    Private Sub cmdBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click

        If GridView7.RowCount = 0 Then Exit Sub
        If GridView7.FocusedRowHandle < 0 Then Exit Sub
        If GridView7.FocusedRowHandle = GridView7.RowCount - 1 Then Exit Sub

        Dim dt As dsetPessoas.seg_dependentesDataTable
        Dim wn_linhaAtu, wn_linhaDest As Integer
        Dim wn_ordemAtu As Integer = GridView7.GetRowCellValue(GridView7.FocusedRowHandle, "ordem")
        ' Handle plus one is the row shown directly below; the guard against the last handle keeps
        ' it in range.
        Dim wn_ordemDest As Integer = GridView7.GetRowCellValue(GridView7.FocusedRowHandle + 1, "ordem")
        Dim w As Int32
        Dim dr As DataRow

        ' Same search as the upward move: for each ordem the last match within the person's
        ' chaveitem wins, and an ordem with no match leaves its index at 0, the table's first row.
        For w = 0 To DsetPessoas.seg_dependentes.Rows.Count - 1
            dr = DsetPessoas.seg_dependentes.Rows(w)
            If dr("ordem") = wn_ordemAtu And _
                dr("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wn_linhaAtu = w
            End If

            If dr("ordem") = wn_ordemDest And _
                dr("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wn_linhaDest = w
            End If

            dr = Nothing
        Next

        ' The scratch-table exchange matches cmdCima_Click; only the neighbour's direction and the
        ' focus change differ.
        dt = New dsetPessoas.seg_dependentesDataTable

        dt.Rows.Add()
        With DsetPessoas.seg_dependentes.Rows(wn_linhaAtu)
            dt.Rows(0).Item("dependente") = .Item("dependente")
            dt.Rows(0).Item("nascimento") = .Item("nascimento")
            dt.Rows(0).Item("ecivil") = .Item("ecivil")
            dt.Rows(0).Item("sexo") = .Item("sexo")
            dt.Rows(0).Item("dtinclusao") = .Item("dtinclusao")
            dt.Rows(0).Item("dtiniciovig") = .Item("dtiniciovig")
            dt.Rows(0).Item("dtexclusao") = .Item("dtexclusao")
            dt.Rows(0).Item("dtfinalvig") = .Item("dtfinalvig")
            dt.Rows(0).Item("status") = .Item("status")
            dt.Rows(0).Item("relacao") = .Item("relacao")
            dt.Rows(0).Item("nomemae") = .Item("nomemae")
            dt.Rows(0).Item("valor") = .Item("valor")
            dt.Rows(0).Item("ordem") = .Item("ordem")
        End With

        dt.Rows.Add()
        With DsetPessoas.seg_dependentes.Rows(wn_linhaDest)
            dt.Rows(1).Item("dependente") = .Item("dependente")
            dt.Rows(1).Item("nascimento") = .Item("nascimento")
            dt.Rows(1).Item("ecivil") = .Item("ecivil")
            dt.Rows(1).Item("sexo") = .Item("sexo")
            dt.Rows(1).Item("dtinclusao") = .Item("dtinclusao")
            dt.Rows(1).Item("dtiniciovig") = .Item("dtiniciovig")
            dt.Rows(1).Item("dtexclusao") = .Item("dtexclusao")
            dt.Rows(1).Item("dtfinalvig") = .Item("dtfinalvig")
            dt.Rows(1).Item("status") = .Item("status")
            dt.Rows(1).Item("relacao") = .Item("relacao")
            dt.Rows(1).Item("nomemae") = .Item("nomemae")
            dt.Rows(1).Item("valor") = .Item("valor")
            dt.Rows(1).Item("ordem") = .Item("ordem")
        End With

        With DsetPessoas.seg_dependentes.Rows(wn_linhaAtu)
            .Item("dependente") = dt.Rows(1).Item("dependente")
            .Item("nascimento") = dt.Rows(1).Item("nascimento")
            .Item("ecivil") = dt.Rows(1).Item("ecivil")
            .Item("sexo") = dt.Rows(1).Item("sexo")
            .Item("dtinclusao") = dt.Rows(1).Item("dtinclusao")
            .Item("dtiniciovig") = dt.Rows(1).Item("dtiniciovig")
            .Item("dtexclusao") = dt.Rows(1).Item("dtexclusao")
            .Item("dtfinalvig") = dt.Rows(1).Item("dtfinalvig")
            .Item("status") = dt.Rows(1).Item("status")
            .Item("relacao") = dt.Rows(1).Item("relacao")
            .Item("nomemae") = dt.Rows(1).Item("nomemae")
            .Item("valor") = dt.Rows(1).Item("valor")
            .Item("ordem") = dt.Rows(1).Item("ordem")
        End With

        With DsetPessoas.seg_dependentes.Rows(wn_linhaDest)
            .Item("dependente") = dt.Rows(0).Item("dependente")
            .Item("nascimento") = dt.Rows(0).Item("nascimento")
            .Item("ecivil") = dt.Rows(0).Item("ecivil")
            .Item("sexo") = dt.Rows(0).Item("sexo")
            .Item("dtinclusao") = dt.Rows(0).Item("dtinclusao")
            .Item("dtiniciovig") = dt.Rows(0).Item("dtiniciovig")
            .Item("dtexclusao") = dt.Rows(0).Item("dtexclusao")
            .Item("dtfinalvig") = dt.Rows(0).Item("dtfinalvig")
            .Item("status") = dt.Rows(0).Item("status")
            .Item("relacao") = dt.Rows(0).Item("relacao")
            .Item("nomemae") = dt.Rows(0).Item("nomemae")
            .Item("valor") = dt.Rows(0).Item("valor")
            .Item("ordem") = dt.Rows(0).Item("ordem")
        End With
        ' Commits every pending change in seg_dependentes, as in the upward move.
        DsetPessoas.seg_dependentes.AcceptChanges()

        GridView7.FocusedRowHandle += 1

    End Sub

    ''' <summary>
    ''' Requires a focused insured person in GridView1 but no selection in GridView8. wl_confirma is
    ''' cleared and wc_auxoperacao set to "I" before the modal ShowDialog call, so both shared
    ''' fields hold those values while the dialog is open; this handler reads neither afterwards.
    ''' </summary>
    Private Sub cmdIncluirAlteracao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirAlteracao.Click

        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        wl_confirma = False
        wc_auxoperacao = "I"

        frmAlteracoesPessoas.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same as the insert button, except that wc_auxoperacao becomes "A" and a row must be focused
    ''' in GridView8 as well as in GridView1.
    ''' </summary>
    Private Sub cmdAlteraAlteracao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlteraAlteracao.Click

        If GridView8.RowCount = 0 Then Exit Sub
        If GridView8.FocusedRowHandle < 0 Then Exit Sub

        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        wl_confirma = False
        wc_auxoperacao = "A"

        frmAlteracoesPessoas.ShowDialog()

    End Sub

    Private Sub cmdExcluiAlteracao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluiAlteracao.Click

        If GridView8.RowCount = 0 Then Exit Sub
        If GridView8.FocusedRowHandle < 0 Then Exit Sub
        ' consiste_selecao_de_item must return True for the delete to go on; it runs before the
        ' prompt, so a False result ends the click without asking.
        If Not consiste_selecao_de_item() Then Exit Sub

        ' Trim turns the cell's Object value into text for the prompt; answering No leaves the
        ' table untouched.
        If MsgBox("Pode excluir alteração do dia " & Trim(GridView8.GetRowCellValue(GridView8.FocusedRowHandle, "datamovimento")) & " ?", MsgBoxStyle.YesNo, "Excluir Alteração") = vbNo Then
            Exit Sub
        End If

        ' -1 marks "not found". Unlike the reorder searches, this loop stops at the first match,
        ' so at most one row is removed even if keys repeat.
        Dim wn_linha As Integer = -1
        Dim w As Int32
        Dim dr As DataRow

        For w = 0 To DsetPessoas.seg_movimento.Rows.Count - 1
            dr = DsetPessoas.seg_movimento.Rows(w)
            ' The movement is matched by the chavemovimento focused in GridView8 together with the
            ' person's chaveitem, so a row of another person with the same chavemovimento is not
            ' touched.
            If dr("chavemovimento") = GridView8.GetRowCellValue(GridView8.FocusedRowHandle, "chavemovimento") And _
                dr("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wn_linha = w
                Exit For
            End If
            dr = Nothing
        Next

        If wn_linha <> -1 Then
            ' Rows.Remove takes the row out of the collection at once rather than marking it
            ' Deleted, so the table keeps no Deleted row for it.
            DsetPessoas.seg_movimento.Rows.Remove(DsetPessoas.seg_movimento.Rows(wn_linha))
        End If

    End Sub

    ''' <summary>
    ''' Mirrors cmdIncluirAlteracao_Click for beneficiaries: needs a focused person in GridView1,
    ''' sets wl_confirma to False and wc_auxoperacao to "I", then opens frmBeneficiarios modally.
    ''' </summary>
    Private Sub cmdIncluirBenef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirBenef.Click

        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        wl_confirma = False
        wc_auxoperacao = "I"

        frmBeneficiarios.ShowDialog()

    End Sub

    ''' <summary>
    ''' Edit counterpart for beneficiaries: needs focused rows in both GridView9 and GridView1 and
    ''' sets wc_auxoperacao to "A" before opening frmBeneficiarios.
    ''' </summary>
    Private Sub cmdAlterarBenef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarBenef.Click

        If GridView9.RowCount = 0 Then Exit Sub
        If GridView9.FocusedRowHandle < 0 Then Exit Sub

        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        wl_confirma = False
        wc_auxoperacao = "A"

        frmBeneficiarios.ShowDialog()

    End Sub

    Private Sub cmdExcluirBenef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirBenef.Click

        If GridView9.RowCount = 0 Then Exit Sub
        If GridView9.FocusedRowHandle < 0 Then Exit Sub
        ' As with movements, the selection check and the confirmation both come before any table
        ' access.
        If Not consiste_selecao_de_item() Then Exit Sub

        If MsgBox("Pode excluir o beneficiário " & Trim(GridView9.GetRowCellValue(GridView9.FocusedRowHandle, "beneficiario")) & " ?", MsgBoxStyle.YesNo, "Excluir Beneficiário") = vbNo Then
            Exit Sub
        End If

        Dim wn_linha As Integer = -1
        Dim w As Int32
        Dim dr As DataRow

        For w = 0 To DsetPessoas.seg_beneficiarios.Rows.Count - 1
            dr = DsetPessoas.seg_beneficiarios.Rows(w)
            ' Beneficiaries have no separate key here, so the row is found by ordem plus the
            ' person's chaveitem, and the search stops at the first match.
            If dr("ordem") = GridView9.GetRowCellValue(GridView9.FocusedRowHandle, "ordem") And _
                dr("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wn_linha = w
                Exit For
            End If
            dr = Nothing
        Next

        If wn_linha <> -1 Then
            ' The remaining beneficiaries keep their ordem values; nothing renumbers them, so the
            ' sequence can have a gap after a delete.
            DsetPessoas.seg_beneficiarios.Rows.Remove(DsetPessoas.seg_beneficiarios.Rows(wn_linha))
        End If

    End Sub

    ''' <summary>
    ''' Upward move for beneficiaries, built like cmdCima_Click over GridView9 and
    ''' seg_beneficiarios, but exchanging only five columns: beneficiario, nascimento, relacao,
    ''' percentual and ordem.
    ''' </summary>
    Private Sub cmdCimaBenef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCimaBenef.Click

        If GridView9.RowCount = 0 Then Exit Sub
        If GridView9.FocusedRowHandle < 0 Then Exit Sub
        If GridView9.FocusedRowHandle = 0 Then Exit Sub

        Dim dt As dsetPessoas.seg_beneficiariosDataTable
        Dim wn_linhaAtu, wn_linhaDest As Integer
        Dim wn_ordemAtu As Integer = GridView9.GetRowCellValue(GridView9.FocusedRowHandle, "ordem")
        ' The row shown directly above in GridView9; the guard against handle 0 keeps it in range.
        Dim wn_ordemDest As Integer = GridView9.GetRowCellValue(GridView9.FocusedRowHandle - 1, "ordem")
        Dim w As Int32
        Dim dr As DataRow

        ' Like the delete above, this lookup matches on ordem together with the focused insured
        ' person's chaveitem.
        For w = 0 To DsetPessoas.seg_beneficiarios.Rows.Count - 1
            dr = DsetPessoas.seg_beneficiarios.Rows(w)
            If dr("ordem") = wn_ordemAtu And _
                dr("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wn_linhaAtu = w
            End If

            If dr("ordem") = wn_ordemDest And _
                dr("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                wn_linhaDest = w
            End If

            dr = Nothing
        Next

        ' Scratch table that snapshots both beneficiary rows before either is overwritten, exactly
        ' as in the dependents exchange.
        dt = New dsetPessoas.seg_beneficiariosDataTable

        dt.Rows.Add()
        With DsetPessoas.seg_beneficiarios.Rows(wn_linhaAtu)
            dt.Rows(0).Item("beneficiario") = .Item("beneficiario")
            dt.Rows(0).Item("nascimento") = .Item("nascimento")
            dt.Rows(0).Item("relacao") = .Item("relacao")
            dt.Rows(0).Item("percentual") = .Item("percentual")
            ' ordem travels with the record's data, so each beneficiary keeps its own ordem in its
            ' new table row.
            dt.Rows(0).Item("ordem") = .Item("ordem")
        End With

        dt.Rows.Add()
        With DsetPessoas.seg_beneficiarios.Rows(wn_linhaDest)
            dt.Rows(1).Item("beneficiario") = .Item("beneficiario")
            dt.Rows(1).Item("nascimento") = .Item("nascimento")
            dt.Rows(1).Item("relacao") = .Item("relacao")
            dt.Rows(1).Item("percentual") = .Item("percentual")
            dt.Rows(1).Item("ordem") = .Item("ordem")
        End With

        With DsetPessoas.seg_beneficiarios.Rows(wn_linhaAtu)
            .Item("beneficiario") = dt.Rows(1).Item("beneficiario")
            .Item("nascimento") = dt.Rows(1).Item("nascimento")
            .Item("relacao") = dt.Rows(1).Item("relacao")
            .Item("percentual") = dt.Rows(1).Item("percentual")
            .Item("ordem") = dt.Rows(1).Item("ordem")
        End With

        With DsetPessoas.seg_beneficiarios.Rows(wn_linhaDest)
            .Item("beneficiario") = dt.Rows(0).Item("beneficiario")
            .Item("nascimento") = dt.Rows(0).Item("nascimento")
            .Item("relacao") = dt.Rows(0).Item("relacao")
            .Item("percentual") = dt.Rows(0).Item("percentual")
            .Item("ordem") = dt.Rows(0).Item("ordem")
        End With
        ' Commits every pending change in seg_beneficiarios, including rows other than the two
        ' exchanged.
        DsetPessoas.seg_beneficiarios.AcceptChanges()

        ' Focus follows to the row above, the neighbour that took part in the exchange.
        GridView9.FocusedRowHandle -= 1

    End Sub

End Class
