' Event handlers and helpers of the proposal form that edit the clauses and drivers attached to
' the vehicle item selected in GridView1, and load that item's questionnaire. Each edit finds its
' target in the DsetAuto tables by pairing a key from the focused grid row (chaveclausula in
' GridView5, ordem in GridView7) with the chaveitem of the seg_itensauto row that
' Rotinas.wn_linhadev resolves from GridView1. Inclusion and alteration go through modal dialogs,
' with the operation code left in the shared field wc_auxoperacao before ShowDialog is called. The
' up and down buttons exchange the column values of two adjacent driver rows and then commit them
' with AcceptChanges. exibe_perfil_do_item loads the questionnaire and its questions first, and
' loads answers only when that step succeeds.
Imports DevExpress.Utils
Imports System.Data.OleDb
Imports System.Math
Imports System.Convert
Partial Public Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the link between the clause focused in GridView5 and the current item, without
    ''' asking for confirmation. It does nothing when the grid is empty, no data row is focused, or
    ''' consiste_selecao_de_item returns False.
    ''' </summary>
    Private Sub cmdExcluirClausula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirClausula.Click

        Dim wk As Integer
        Dim wn_loc As Integer

        If GridView5.RowCount = 0 Then Exit Sub
        If GridView5.FocusedRowHandle < 0 Then Exit Sub

        If Me.consiste_selecao_de_item = False Then Exit Sub

        ' -1 means "not found". The scan stops at the first row where both chaveclausula and
        ' chaveitem match, so only one row is ever removed. VB's And is not short-circuit, so both
        ' comparisons run on every row.
        wn_loc = -1
        For wk = 0 To DsetAuto.seg_itensclausula.Rows.Count - 1
            With DsetAuto.seg_itensclausula.Rows(wk)
                If .Item("chaveclausula") = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, "chaveclausula") And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(Rotinas.wn_linhadev(Me.GridView1))("chaveitem") Then
                    wn_loc = wk
                    Exit For
                End If
            End With
        Next
        If wn_loc <> -1 Then
            ' Rows.Remove takes the row out of the table rather than marking it Deleted, so no
            ' pending delete stays in the table's change tracking.
            DsetAuto.seg_itensclausula.Rows.Remove(DsetAuto.seg_itensclausula.Rows(wn_loc))
        End If

    End Sub
    ''' <summary>
    ''' Opens the clause maintenance dialog in insert mode and refreshes the clause list only if the
    ''' dialog confirmed.
    ''' </summary>
    Private Sub cmdNovaClausula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovaClausula.Click

        wc_auxoperacao = "I"
        ' The flag is reset before the modal dialog opens, so a True left over from an earlier
        ' dialog cannot trigger the reload. Only a True set while this dialog was open counts.
        wl_confirmanivel2 = False
        frmClausulasManutencao.ShowDialog()
        If wl_confirmanivel2 = True Then
            ' Reloads DsetCadastro.clausulas for the codramo of the first ramos row so that the
            ' new clause shows up. The adapter is pointed at the shared connection cn before the
            ' fill.
            ClausulasTableAdapter.Connection = cn
            ClausulasTableAdapter.Fill(DsetCadastro.clausulas, DsetCadastro.ramos.Rows(0)("codramo"))
        End If

    End Sub
    ''' <summary>
    ''' Insert mode for the driver dialog. Unlike alteration, it does not need a focused GridView7
    ''' row, only a valid item selection.
    ''' </summary>
    Private Sub cmdIncluirCondutor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirCondutor.Click

        If Me.consiste_selecao_de_item = False Then Exit Sub
        wc_auxoperacao = "I"
        frmCondutores.ShowDialog()

    End Sub
    ''' <summary>
    ''' Alteration mode needs a focused driver row, because the dialog is opened with "A" while a
    ''' row of GridView7 is current.
    ''' </summary>
    Private Sub cmdAlterarCondutor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarCondutor.Click

        If Me.GridView7.RowCount = 0 Then Exit Sub
        If Me.GridView7.FocusedRowHandle < 0 Then Exit Sub

        If Me.consiste_selecao_de_item = False Then Exit Sub

        wc_auxoperacao = "A"
        frmCondutores.ShowDialog()

    End Sub
    ''' <summary>
    ''' Removes the focused driver of the current item after the user confirms with Yes.
    ''' </summary>
    Private Sub cmdExcluirCondutor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirCondutor.Click

        Dim wn_loc As Integer
        Dim wk As Integer

        If Me.GridView7.RowCount = 0 Then Exit Sub
        If Me.GridView7.FocusedRowHandle < 0 Then Exit Sub

        If Me.consiste_selecao_de_item = False Then Exit Sub

        ' The prompt shows the trimmed driver name. Answering No leaves the table untouched.
        If MsgBox("Pode excluir o condutor " & Trim(CType(Me.GridView7.GetRowCellValue(Me.GridView7.FocusedRowHandle, "nome"), String)) & " ?", MsgBoxStyle.YesNo, "Excluir Condutor") = MsgBoxResult.No Then Exit Sub

        ' The driver row is found by ordem plus chaveitem, because ordem alone can repeat across
        ' items. The remaining rows keep their ordem values after the removal.
        wn_loc = -1
        For wk = 0 To DsetAuto.seg_itenscondutor.Rows.Count - 1
            With DsetAuto.seg_itenscondutor.Rows(wk)
                If .Item("ordem") = Me.GridView7.GetRowCellValue(Me.GridView7.FocusedRowHandle, "ordem") And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(Rotinas.wn_linhadev(Me.GridView1))("chaveitem") Then
                    wn_loc = wk
                    Exit For
                End If
            End With
        Next
        If wn_loc <> -1 Then
            DsetAuto.seg_itenscondutor.Rows.Remove(DsetAuto.seg_itenscondutor.Rows(wn_loc))
        End If

    End Sub
    ''' <summary>
    ''' Exchanges the focused driver with the one shown just above it in GridView7. Handle 0 is
    ''' already the top row, so it exits there, as it does for an empty grid or a negative handle.
    ''' </summary>
    Private Sub cmdCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCima.Click

        If Me.GridView7.RowCount = 0 Then Exit Sub
        If Me.GridView7.FocusedRowHandle < 0 Then Exit Sub
        If Me.GridView7.FocusedRowHandle = 0 Then Exit Sub

        Dim wdvc_troca As dsetAuto.seg_itenscondutorDataTable
        Dim wn_ordem As Integer
        Dim wn_ordemant As Integer
        Dim wn_linha As Integer
        Dim wn_linhaant As Integer
        Dim wk As Integer

        ' Reads the ordem of the focused row and of the grid row above. These two values, together
        ' with the current chaveitem, identify the two table rows to exchange.
        wn_ordem = CType(Me.GridView7.GetRowCellValue(Me.GridView7.FocusedRowHandle, "ordem"), Integer)
        wn_ordemant = CType(Me.GridView7.GetRowCellValue(Me.GridView7.FocusedRowHandle - 1, "ordem"), Integer)

        ' A single pass finds both table indices. There is no Exit For, so if a key repeated, the
        ' last match would win.
        For wk = 0 To DsetAuto.seg_itenscondutor.Rows.Count - 1
            With DsetAuto.seg_itenscondutor.Rows(wk)
                If .Item("ordem") = wn_ordem And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(Rotinas.wn_linhadev(Me.GridView1))("chaveitem") Then wn_linha = wk
                If .Item("ordem") = wn_ordemant And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(Rotinas.wn_linhadev(Me.GridView1))("chaveitem") Then wn_linhaant = wk
            End With
        Next

        ' A scratch table of the same typed schema holds both rows' values before either row is
        ' overwritten. Writing row wn_linha first without this copy would lose its values before
        ' row wn_linhaant could receive them.
        wdvc_troca = New dsetAuto.seg_itenscondutorDataTable
        wdvc_troca.Rows.Add()
        With DsetAuto.seg_itenscondutor.Rows(wn_linha)
            wdvc_troca.Rows(0)("nome") = .Item("nome")
            wdvc_troca.Rows(0)("nascimento") = .Item("nascimento")
            wdvc_troca.Rows(0)("cpf") = .Item("cpf")
            wdvc_troca.Rows(0)("rg") = .Item("rg")
            wdvc_troca.Rows(0)("sexo") = .Item("sexo")
            wdvc_troca.Rows(0)("ecivil") = .Item("ecivil")
            wdvc_troca.Rows(0)("relacao") = .Item("relacao")
            ' ordem is copied along with the other data, so each driver keeps its own ordem value.
            ' Columns not listed here, such as chaveitem, stay with their table position, and
            ' chaveitem is equal in both rows by the way they were found.
            wdvc_troca.Rows(0)("ordem") = .Item("ordem")
            wdvc_troca.Rows(0)("numerocnh") = .Item("numerocnh")
            wdvc_troca.Rows(0)("validadecnh") = .Item("validadecnh")
            wdvc_troca.Rows(0)("categoriacnh") = .Item("categoriacnh")
            wdvc_troca.Rows(0)("primeiracnh") = .Item("primeiracnh")
            wdvc_troca.Rows(0)("avisoaniv") = .Item("avisoaniv")
            wdvc_troca.Rows(0)("avisocnh") = .Item("avisocnh")
            wdvc_troca.Rows(0)("email") = .Item("email")
            wdvc_troca.Rows(0)("descricao_apoioecivil") = .Item("descricao_apoioecivil")
            wdvc_troca.Rows(0)("descricao_apoiorelacao") = .Item("descricao_apoiorelacao")
        End With

        wdvc_troca.Rows.Add()
        With DsetAuto.seg_itenscondutor.Rows(wn_linhaant)
            wdvc_troca.Rows(1)("nome") = .Item("nome")
            wdvc_troca.Rows(1)("nascimento") = .Item("nascimento")
            wdvc_troca.Rows(1)("cpf") = .Item("cpf")
            wdvc_troca.Rows(1)("rg") = .Item("rg")
            wdvc_troca.Rows(1)("sexo") = .Item("sexo")
            wdvc_troca.Rows(1)("ecivil") = .Item("ecivil")
            wdvc_troca.Rows(1)("relacao") = .Item("relacao")
            wdvc_troca.Rows(1)("ordem") = .Item("ordem")
            wdvc_troca.Rows(1)("numerocnh") = .Item("numerocnh")
            wdvc_troca.Rows(1)("validadecnh") = .Item("validadecnh")
            wdvc_troca.Rows(1)("categoriacnh") = .Item("categoriacnh")
            wdvc_troca.Rows(1)("primeiracnh") = .Item("primeiracnh")
            wdvc_troca.Rows(1)("avisoaniv") = .Item("avisoaniv")
            wdvc_troca.Rows(1)("avisocnh") = .Item("avisocnh")
            wdvc_troca.Rows(1)("email") = .Item("email")
            wdvc_troca.Rows(1)("descricao_apoioecivil") = .Item("descricao_apoioecivil")
            wdvc_troca.Rows(1)("descricao_apoiorelacao") = .Item("descricao_apoiorelacao")
        End With

        ' Crosswise write-back. For example, if index 3 holds nome X with ordem 2 and index 1
        ' holds nome Y with ordem 1, then afterward index 3 holds Y with ordem 1 and index 1 holds
        ' X with ordem 2.
        With DsetAuto.seg_itenscondutor.Rows(wn_linha)
            .Item("nome") = wdvc_troca.Rows(1)("nome")
            .Item("nascimento") = wdvc_troca.Rows(1)("nascimento")
            .Item("cpf") = wdvc_troca.Rows(1)("cpf")
            .Item("rg") = wdvc_troca.Rows(1)("rg")
            .Item("sexo") = wdvc_troca.Rows(1)("sexo")
            .Item("ecivil") = wdvc_troca.Rows(1)("ecivil")
            .Item("relacao") = wdvc_troca.Rows(1)("relacao")
            .Item("ordem") = wdvc_troca.Rows(1)("ordem")
            .Item("numerocnh") = wdvc_troca.Rows(1)("numerocnh")
            .Item("validadecnh") = wdvc_troca.Rows(1)("validadecnh")
            .Item("categoriacnh") = wdvc_troca.Rows(1)("categoriacnh")
            .Item("primeiracnh") = wdvc_troca.Rows(1)("primeiracnh")
            .Item("avisoaniv") = wdvc_troca.Rows(1)("avisoaniv")
            .Item("avisocnh") = wdvc_troca.Rows(1)("avisocnh")
            .Item("email") = wdvc_troca.Rows(1)("email")
            .Item("descricao_apoioecivil") = wdvc_troca.Rows(1)("descricao_apoioecivil")
            .Item("descricao_apoiorelacao") = wdvc_troca.Rows(1)("descricao_apoiorelacao")
        End With

        With DsetAuto.seg_itenscondutor.Rows(wn_linhaant)
            .Item("nome") = wdvc_troca.Rows(0)("nome")
            .Item("nascimento") = wdvc_troca.Rows(0)("nascimento")
            .Item("cpf") = wdvc_troca.Rows(0)("cpf")
            .Item("rg") = wdvc_troca.Rows(0)("rg")
            .Item("sexo") = wdvc_troca.Rows(0)("sexo")
            .Item("ecivil") = wdvc_troca.Rows(0)("ecivil")
            .Item("relacao") = wdvc_troca.Rows(0)("relacao")
            .Item("ordem") = wdvc_troca.Rows(0)("ordem")
            .Item("numerocnh") = wdvc_troca.Rows(0)("numerocnh")
            .Item("validadecnh") = wdvc_troca.Rows(0)("validadecnh")
            .Item("categoriacnh") = wdvc_troca.Rows(0)("categoriacnh")
            .Item("primeiracnh") = wdvc_troca.Rows(0)("primeiracnh")
            .Item("avisoaniv") = wdvc_troca.Rows(0)("avisoaniv")
            .Item("avisocnh") = wdvc_troca.Rows(0)("avisocnh")
            .Item("email") = wdvc_troca.Rows(0)("email")
            .Item("descricao_apoioecivil") = wdvc_troca.Rows(0)("descricao_apoioecivil")
            .Item("descricao_apoiorelacao") = wdvc_troca.Rows(0)("descricao_apoiorelacao")
        End With

        ' Commits the exchanged values, so both rows show as unchanged and the swap leaves no
        ' Modified state in the table.
        DsetAuto.seg_itenscondutor.AcceptChanges()

        ' Focus moves to the grid row above, the one whose ordem was read as wn_ordemant, where
        ' the focused row's values were just written.
        Me.GridView7.FocusedRowHandle = Me.GridView7.FocusedRowHandle - 1

    End Sub
    ''' <summary>
    ''' Mirror of cmdCima_Click: it exchanges the focused driver with the one shown just below it.
    ''' It exits on the last grid row, since nothing lies below.
    ''' </summary>
    Private Sub cmdBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click

        If Me.GridView7.RowCount = 0 Then Exit Sub
        If Me.GridView7.FocusedRowHandle < 0 Then Exit Sub
        If Me.GridView7.FocusedRowHandle = Me.GridView7.RowCount - 1 Then Exit Sub

        Dim wdvc_troca As dsetAuto.seg_itenscondutorDataTable
        Dim wn_ordem As Integer
        Dim wn_ordemant As Integer
        Dim wn_linha As Integer
        Dim wn_linhaant As Integer
        Dim wk As Integer

        wn_ordem = CType(Me.GridView7.GetRowCellValue(Me.GridView7.FocusedRowHandle, "ordem"), Integer)
        ' Here wn_ordemant holds the ordem of the next grid row (handle + 1), not the previous
        ' one. The name is reused from the upward version.
        wn_ordemant = CType(Me.GridView7.GetRowCellValue(Me.GridView7.FocusedRowHandle + 1, "ordem"), Integer)

        ' The same single-pass lookup as in cmdCima_Click: the current chaveitem is paired with
        ' each ordem, and the last match wins.
        For wk = 0 To DsetAuto.seg_itenscondutor.Rows.Count - 1
            With DsetAuto.seg_itenscondutor.Rows(wk)
                If .Item("ordem") = wn_ordem And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(Rotinas.wn_linhadev(Me.GridView1))("chaveitem") Then wn_linha = wk
                If .Item("ordem") = wn_ordemant And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(Rotinas.wn_linhadev(Me.GridView1))("chaveitem") Then wn_linhaant = wk
            End With
        Next

        ' The scratch copy again keeps both rows' original values, so that the crosswise
        ' write-back below never reads a value it has already overwritten.
        wdvc_troca = New dsetAuto.seg_itenscondutorDataTable
        wdvc_troca.Rows.Add()
        With DsetAuto.seg_itenscondutor.Rows(wn_linha)
            wdvc_troca.Rows(0)("nome") = .Item("nome")
            wdvc_troca.Rows(0)("nascimento") = .Item("nascimento")
            wdvc_troca.Rows(0)("cpf") = .Item("cpf")
            wdvc_troca.Rows(0)("rg") = .Item("rg")
            wdvc_troca.Rows(0)("sexo") = .Item("sexo")
            wdvc_troca.Rows(0)("ecivil") = .Item("ecivil")
            wdvc_troca.Rows(0)("relacao") = .Item("relacao")
            wdvc_troca.Rows(0)("ordem") = .Item("ordem")
            wdvc_troca.Rows(0)("numerocnh") = .Item("numerocnh")
            wdvc_troca.Rows(0)("validadecnh") = .Item("validadecnh")
            wdvc_troca.Rows(0)("categoriacnh") = .Item("categoriacnh")
            wdvc_troca.Rows(0)("primeiracnh") = .Item("primeiracnh")
            wdvc_troca.Rows(0)("avisoaniv") = .Item("avisoaniv")
            wdvc_troca.Rows(0)("avisocnh") = .Item("avisocnh")
            wdvc_troca.Rows(0)("email") = .Item("email")
            wdvc_troca.Rows(0)("descricao_apoioecivil") = .Item("descricao_apoioecivil")
            wdvc_troca.Rows(0)("descricao_apoiorelacao") = .Item("descricao_apoiorelacao")
        End With

        wdvc_troca.Rows.Add()
        With DsetAuto.seg_itenscondutor.Rows(wn_linhaant)
            wdvc_troca.Rows(1)("nome") = .Item("nome")
            wdvc_troca.Rows(1)("nascimento") = .Item("nascimento")
            wdvc_troca.Rows(1)("cpf") = .Item("cpf")
            wdvc_troca.Rows(1)("rg") = .Item("rg")
            wdvc_troca.Rows(1)("sexo") = .Item("sexo")
            wdvc_troca.Rows(1)("ecivil") = .Item("ecivil")
            wdvc_troca.Rows(1)("relacao") = .Item("relacao")
            wdvc_troca.Rows(1)("ordem") = .Item("ordem")
            wdvc_troca.Rows(1)("numerocnh") = .Item("numerocnh")
            wdvc_troca.Rows(1)("validadecnh") = .Item("validadecnh")
            wdvc_troca.Rows(1)("categoriacnh") = .Item("categoriacnh")
            wdvc_troca.Rows(1)("primeiracnh") = .Item("primeiracnh")
            wdvc_troca.Rows(1)("avisoaniv") = .Item("avisoaniv")
            wdvc_troca.Rows(1)("avisocnh") = .Item("avisocnh")
            wdvc_troca.Rows(1)("email") = .Item("email")
            wdvc_troca.Rows(1)("descricao_apoioecivil") = .Item("descricao_apoioecivil")
            wdvc_troca.Rows(1)("descricao_apoiorelacao") = .Item("descricao_apoiorelacao")
        End With

        ' The focused row receives the next row's values, ordem included, and the next row
        ' receives the focused row's values.
        With DsetAuto.seg_itenscondutor.Rows(wn_linha)
            .Item("nome") = wdvc_troca.Rows(1)("nome")
            .Item("nascimento") = wdvc_troca.Rows(1)("nascimento")
            .Item("cpf") = wdvc_troca.Rows(1)("cpf")
            .Item("rg") = wdvc_troca.Rows(1)("rg")
            .Item("sexo") = wdvc_troca.Rows(1)("sexo")
            .Item("ecivil") = wdvc_troca.Rows(1)("ecivil")
            .Item("relacao") = wdvc_troca.Rows(1)("relacao")
            .Item("ordem") = wdvc_troca.Rows(1)("ordem")
            .Item("numerocnh") = wdvc_troca.Rows(1)("numerocnh")
            .Item("validadecnh") = wdvc_troca.Rows(1)("validadecnh")
            .Item("categoriacnh") = wdvc_troca.Rows(1)("categoriacnh")
            .Item("primeiracnh") = wdvc_troca.Rows(1)("primeiracnh")
            .Item("avisoaniv") = wdvc_troca.Rows(1)("avisoaniv")
            .Item("avisocnh") = wdvc_troca.Rows(1)("avisocnh")
            .Item("email") = wdvc_troca.Rows(1)("email")
            .Item("descricao_apoioecivil") = wdvc_troca.Rows(1)("descricao_apoioecivil")
            .Item("descricao_apoiorelacao") = wdvc_troca.Rows(1)("descricao_apoiorelacao")
        End With

        With DsetAuto.seg_itenscondutor.Rows(wn_linhaant)
            .Item("nome") = wdvc_troca.Rows(0)("nome")
            .Item("nascimento") = wdvc_troca.Rows(0)("nascimento")
            .Item("cpf") = wdvc_troca.Rows(0)("cpf")
            .Item("rg") = wdvc_troca.Rows(0)("rg")
            .Item("sexo") = wdvc_troca.Rows(0)("sexo")
            .Item("ecivil") = wdvc_troca.Rows(0)("ecivil")
            .Item("relacao") = wdvc_troca.Rows(0)("relacao")
            .Item("ordem") = wdvc_troca.Rows(0)("ordem")
            .Item("numerocnh") = wdvc_troca.Rows(0)("numerocnh")
            .Item("validadecnh") = wdvc_troca.Rows(0)("validadecnh")
            .Item("categoriacnh") = wdvc_troca.Rows(0)("categoriacnh")
            .Item("primeiracnh") = wdvc_troca.Rows(0)("primeiracnh")
            .Item("avisoaniv") = wdvc_troca.Rows(0)("avisoaniv")
            .Item("avisocnh") = wdvc_troca.Rows(0)("avisocnh")
            .Item("email") = wdvc_troca.Rows(0)("email")
            .Item("descricao_apoioecivil") = wdvc_troca.Rows(0)("descricao_apoioecivil")
            .Item("descricao_apoiorelacao") = wdvc_troca.Rows(0)("descricao_apoiorelacao")
        End With

        ' Commits the swap so that neither row is left marked as Modified.
        DsetAuto.seg_itenscondutor.AcceptChanges()

        ' Focus follows the moved values one row down.
        Me.GridView7.FocusedRowHandle = Me.GridView7.FocusedRowHandle + 1

    End Sub
    ''' <summary>
    ''' Shows the questionnaire profile of the seg_itensauto row at wn_linha. Declared without As,
    ''' so it returns a boxed Boolean as Object. It returns False when the item has no
    ''' questionnaire, and in that case exibe_perfil_respostas is not called.
    ''' </summary>
    Function exibe_perfil_do_item(ByVal wn_linha As Integer)
        ' Questions must load first. The answers are read only when a questionnaire exists.
        If Not exibe_perfil_perguntas(wn_linha) Then Return False
        exibe_perfil_respostas(wn_linha)
        Return True
    End Function
    ''' <summary>
    ''' Loads the questionnaire header and its questions for the item at wn_linha, and sets
    ''' lblNomeQuest. It returns False only when chavequest is 0.
    ''' </summary>
    Function exibe_perfil_perguntas(ByVal wn_linha As Integer)

        ' Both tables are cleared up front, so an item without a questionnaire shows empty lists
        ' instead of the previous item's data.
        Me.DsetAuto.perguntas.Clear()

        Me.DsetAuto.questionario.Clear()

        ' A chavequest of 0 marks an item whose questionnaire was not answered. The label says so
        ' and nothing is fetched.
        If Me.DsetAuto.seg_itensauto.Rows(wn_linha).Item("chavequest") = 0 Then
            Me.lblNomeQuest.Text = "QUESTIONÁRIO NÃO RESPONDIDO"
            Return False
        End If

        Me.QuestionarioTableAdapter.Connection = cn
        ' Fills questionario for this chavequest through the shared connection. The next line
        ' reads Rows(0), so the key is expected to return at least one row.
        Me.QuestionarioTableAdapter.Fill(Me.DsetAuto.questionario, Me.DsetAuto.seg_itensauto.Rows(wn_linha).Item("chavequest"))
        Me.lblNomeQuest.Text = "QUESTIONÁRIO UTILIZADO: " & Me.DsetAuto.questionario.Rows(0).Item("nomequest")

        Me.PerguntasTableAdapter.Connection = cn
        ' Questions are filtered by the same chavequest, so they match the questionnaire whose
        ' name was just shown.
        Me.PerguntasTableAdapter.Fill(Me.DsetAuto.perguntas, Me.DsetAuto.seg_itensauto.Rows(wn_linha).Item("chavequest"))

        Return True

    End Function

End Class
