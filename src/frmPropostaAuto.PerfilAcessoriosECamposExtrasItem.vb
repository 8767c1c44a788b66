' Manages three kinds of per-item data on the auto proposal form: questionnaire profile answers,
' insured accessories and extra fields, plus leaving the form. Everything works on in-memory
' DataTables of DsetAuto, DsetCadastro and DsetPropostas. The current item is the chaveitem of the
' seg_itensauto row at wn_linhadev(GridView1), and each handler filters the shared tables by that
' key. Edits are committed with AcceptChanges as soon as they are made. Dialogs report back
' through the shared flags wl_confirma and wl_confirmanivel2, which are cleared before ShowDialog
' and read after it.
Imports System.Data.OleDb

Partial Public Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the "resposta" text of every question from the profile rows of the item at row
    ''' wn_linha of seg_itensauto. A perfil row counts only when both its chavepergunta and its
    ''' chaveitem match, and several matching rows are joined with vbCrLf. A chaveresposta of 0
    ''' marks a free-text answer taken from respostatexto; any other value is looked up in the
    ''' resposta table. Example: two matching rows with chaveresposta 5 and 7, whose resposta texts
    ''' are "A" and "B", give "A" &amp; vbCrLf &amp; "B". The function always returns True.
    ''' </summary>
    Public Function exibe_perfil_respostas(ByVal wn_linha As Integer)
        Dim la_contador As Integer
        Dim li_contador As Integer
        Dim li_contadormestre As Integer

        ' Every answer is blanked first, so a question with no matching profile row ends up empty
        ' instead of keeping text from the item shown before.
        For la_contador = 0 To (DsetAuto.perguntas.Rows.Count - 1)
            DsetAuto.perguntas.Rows(la_contador)("resposta") = ""

        Next

        For la_contador = 0 To (DsetAuto.perguntas.Rows.Count - 1)

            With DsetAuto.perguntas.Rows(la_contador)

                For li_contador = 0 To (DsetAuto.perfil.Rows.Count - 1)
                    If (DsetAuto.perfil.Rows(li_contador)("chavepergunta") = .Item("chavepergunta")) And (DsetAuto.perfil.Rows(li_contador)("chaveitem") = DsetAuto.seg_itensauto.Rows(wn_linha)("chaveitem")) Then
                        If (DsetAuto.perfil.Rows(li_contador)("chaveresposta") = 0) Then
                            ' An empty current answer means this is the first match, so the text
                            ' is taken as it is; later matches are appended after a line break. A
                            ' DBNull respostatexto is skipped in both branches.
                            If (Trim(.Item("resposta")) = "") Then
                                If Not IsDBNull(DsetAuto.perfil.Rows(li_contador)("respostatexto")) Then
                                    .Item("resposta") = Trim(DsetAuto.perfil.Rows(li_contador)("respostatexto"))
                                End If
                            Else
                                If Not IsDBNull(DsetAuto.perfil.Rows(li_contador)("respostatexto")) Then
                                    .Item("resposta") = Trim(.Item("resposta")) & vbCrLf & Trim(DsetAuto.perfil.Rows(li_contador)("respostatexto"))
                                End If
                            End If

                        Else

                            ' The whole resposta table is scanned, so every row carrying that
                            ' chaveresposta is appended, not just the first one.
                            For li_contadormestre = 0 To (DsetAuto.resposta.Rows.Count - 1)
                                If (DsetAuto.perfil.Rows(li_contador)("chaveresposta") = DsetAuto.resposta.Rows(li_contadormestre)("chaveresposta")) Then
                                    If (Trim(.Item("resposta")) = "") Then
                                        .Item("resposta") = DsetAuto.resposta.Rows(li_contadormestre)("resposta")
                                    Else
                                        .Item("resposta") = Trim(.Item("resposta")) & vbCrLf & DsetAuto.resposta.Rows(li_contadormestre)("resposta")
                                    End If

                                End If

                            Next

                        End If

                    End If

                Next

            End With

        Next

        Return True

    End Function


#Region "PERFIL"

    Private Sub cmdPerfil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPerfil.Click

        If consiste_selecao_de_item() = False Then
            Exit Sub
        End If

        ' wl_confirma is cleared before the dialog so that only a dialog that sets it again counts
        ' as confirmation. On confirmation, the value left in wn_auxvarint becomes the item's
        ' chavequest.
        wl_confirma = False
        My.Forms.frmTrocaQuestionario.ShowDialog()

        If wl_confirma = False Then Exit Sub

        DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chavequest") = wn_auxvarint

        ' Profile rows of the current item are kept only while their chavepergunta still appears
        ' in the perguntas table; answers to any other question are deleted. The repeated
        ' chaveitem test in the inner loop is already true at this point.
        For Each oitem As DataRow In DsetAuto.perfil.Rows
            If oitem("chaveitem") = DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chaveitem") Then

                Dim lContinuar As Boolean
                lContinuar = True

                Dim li_contofresp As Integer

                For li_contofresp = 0 To (DsetAuto.perguntas.Rows.Count - 1)
                    If oitem("chaveitem") = DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chaveitem") And oitem("chavepergunta") = DsetAuto.perguntas.Rows(li_contofresp).Item("chavepergunta") Then

                        lContinuar = False
                        Exit For

                    End If

                Next

                If lContinuar Then
                    oitem.Delete()
                End If

            End If
        Next

        ' Delete marks an accepted row as Deleted without taking it out of the collection.
        ' AcceptChanges then removes those rows, so perfil holds no pending deletions when the
        ' profile is shown again.
        DsetAuto.perfil.AcceptChanges()

        exibe_perfil_do_item(wn_linhadev(GridView1))

    End Sub


    ''' <summary>
    ''' Clears the questionnaire of the selected item after a Yes. chavequest goes back to 0, the
    ''' questions are redisplayed through exibe_perfil_perguntas, and every perfil row with the
    ''' item's chaveitem is deleted and committed. Nothing happens when the question grid is empty,
    ''' no item is selected or the user answers No.
    ''' </summary>
    Private Sub cmdLimparPerfil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLimparPerfil.Click

        If GridView8.RowCount = 0 Then
            Exit Sub
        End If

        If consiste_selecao_de_item() = False Then
            Exit Sub
        End If

        If (MsgBox("Confirma a exclusão do perfil deste item ?", MsgBoxStyle.YesNo, "Excluir Perfil")) = MsgBoxResult.No Then
            Exit Sub
        End If

        DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chavequest") = 0

        exibe_perfil_perguntas(wn_linhadev(GridView1))

        For Each oitem As DataRow In DsetAuto.perfil.Rows
            If oitem("chaveitem") = DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chaveitem") Then

                oitem.Delete()

            End If
        Next

        DsetAuto.perfil.AcceptChanges()

    End Sub

    Private Sub RepositoryItemButtonEdit1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemButtonEdit1.Click

        Dim ln_linhaantiga As Integer
        Dim ln_linhaantigamenuselecao As Integer

        If GridView8.RowCount = 0 Then
            Exit Sub
        End If

        If GridView8.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' The focused question's tipopergunta chooses the dialog: 1 or 2 open
        ' frmResponderPerfilLivre, 3 or 4 open frmResponderPerfil, and any other value does
        ' nothing.
        Select Case DsetAuto.perguntas.Rows(wn_linhadev(GridView8))("tipopergunta")

            Case 1, 2 'Alfanumerico

                wl_confirma = False
                ln_linhaantiga = GridView8.FocusedRowHandle
                My.Forms.frmResponderPerfilLivre.ShowDialog()

                ' After a confirmed answer the item's profile is redisplayed, and the grid focus
                ' is then set back to the handle saved before the dialog.
                If wl_confirma = True Then
                    exibe_perfil_do_item(wn_linhadev(GridView1))
                    GridView8.FocusedRowHandle = ln_linhaantiga
                End If

            Case 3, 4

                wl_confirma = False
                ln_linhaantigamenuselecao = GridView8.FocusedRowHandle
                My.Forms.frmResponderPerfil.ShowDialog()

                If wl_confirma = True Then
                    exibe_perfil_do_item(wn_linhadev(GridView1))
                    GridView8.FocusedRowHandle = ln_linhaantigamenuselecao
                End If

        End Select

    End Sub

#End Region


#Region "ACESSÓRIOS"

    Private Sub cmdIncluirAcessorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirAcessorio.Click

        incluir_acessorio()

    End Sub

    Private Sub GridControl10_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl10.DoubleClick

        incluir_acessorio()

    End Sub

    ''' <summary>
    ''' Adds the accessory focused in the catalog grid (GridView10, rows of DsetCadastro.acessorios)
    ''' to the selected item, with valorsegurado 0. It returns False without changes when the
    ''' catalog has no focused row, no item is selected or the pair already exists; otherwise it
    ''' returns True. Both the include button and a double-click on the catalog call it.
    ''' </summary>
    Public Function incluir_acessorio()

        If GridView10.RowCount = 0 Then
            Return False
        End If

        If GridView10.FocusedRowHandle < 0 Then
            Return False
        End If

        If consiste_selecao_de_item() = False Then
            Return False
        End If

        'Validação
        Dim lConsiste As Boolean = True
        Dim li_cont As Integer

        ' The same accessory may be insured on different items, so a row is a duplicate only when
        ' it matches both chaveacessorio and chaveitem.
        For li_cont = 0 To (DsetAuto.acessorios.Rows.Count - 1)
            Dim ldr As DataRow
            ldr = DsetAuto.acessorios.Rows(li_cont)

            If ldr.Item("chaveacessorio") = DsetCadastro.acessorios.Rows(wn_linhadev(GridView10))("chaveacessorio") _
                    And ldr.Item("chaveitem") = DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chaveitem") Then

                lConsiste = False
                Exit For

            End If
        Next

        If lConsiste = False Then
            mensagem("Este acessório já foi incluida na relação de acessórios segurados.")
            Return False

        Else

            ' Rows.Add() appends a row with default values. That row is then the last one, so it
            ' is filled through Rows(Count - 1), and AcceptChanges marks it unchanged at once.
            DsetAuto.acessorios.Rows.Add()
            With DsetAuto.acessorios.Rows(DsetAuto.acessorios.Rows.Count - 1)


                .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chaveitem")
                .Item("chaveacessorio") = DsetCadastro.acessorios.Rows(wn_linhadev(GridView10))("chaveacessorio")

                .Item("descricao_acessorio") = DsetCadastro.acessorios.Rows(wn_linhadev(GridView10))("descr")
                .Item("descricao_grupo") = DsetCadastro.acessorios.Rows(wn_linhadev(GridView10))("descricao_grupo")
                .Item("valorsegurado") = 0

            End With

            DsetAuto.acessorios.AcceptChanges()

        End If

        Return True

    End Function

    ''' <summary>
    ''' Removes from DsetAuto.acessorios the first row whose chaveacessorio matches the focused row
    ''' of GridView9 and whose chaveitem is the selected item's. The row is found by this key pair,
    ''' not by grid position, because the table holds the accessories of every item. li_posicao
    ''' stays -1 when nothing matches, and then nothing is removed. Rows.Remove takes the row out at
    ''' once, so no AcceptChanges follows.
    ''' </summary>
    Private Sub cmdExcluirAcessorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirAcessorio.Click

        Dim li_posicao As Integer
        Dim lj As Integer

        If GridView9.RowCount = 0 Then Exit Sub
        If GridView9.FocusedRowHandle < 0 Then Exit Sub

        li_posicao = -1

        'Verificar a posição do item a ser excluído
        For lj = 0 To (DsetAuto.acessorios.Rows.Count - 1)
            With DsetAuto.acessorios.Rows(lj)
                If .Item("chaveacessorio") = GridView9.GetRowCellValue(GridView9.FocusedRowHandle, "chaveacessorio") And .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chaveitem") Then
                    li_posicao = lj
                    Exit For
                End If
            End With
        Next

        'Excluir o item apurado
        If Not (li_posicao = -1) Then
            DsetAuto.acessorios.Rows.Remove(DsetAuto.acessorios.Rows(li_posicao))
        End If

    End Sub

#End Region


#Region "CAMPOS"

    ''' <summary>
    ''' Fills the unbound columns of the extra-field list for the item at row wn_linha. Each field
    ''' row gets the stored value whose codcampo equals its chavecampo and whose codorigem is the
    ''' item's chaveitem. Fields with tipodado "T" copy descricao into unb_descricao; any other type
    ''' copies data into unb_data.
    ''' </summary>
    Public Function exibe_campos_do_item(ByVal wn_linha As Integer) As Boolean

        Dim li_contanovo_apoio As Integer
        Dim li_cont As Integer

        'Limpar unbound
        For li_cont = 0 To (DsetPropostas.apoiocamposseguroitem.Rows.Count - 1)
            ' Both unbound columns are reset first, so a field with no stored value for this item
            ' shows empty rather than the previous item's value.
            With DsetPropostas.apoiocamposseguroitem.Rows(li_cont)
                .Item("unb_descricao") = ""
                .Item("unb_data") = DBNull.Value
            End With
        Next

        For li_contanovo_apoio = 0 To (DsetPropostas.apoiocamposseguroitem.Rows.Count - 1)

            With DsetPropostas.apoiocamposseguroitem.Rows(li_contanovo_apoio)
                For li_cont = 0 To (DsetPropostas.camposseguroitem.Rows.Count - 1)
                    If .Item("chavecampo") = DsetPropostas.camposseguroitem.Rows(li_cont).Item("codcampo") _
                            And DsetPropostas.camposseguroitem.Rows(li_cont)("codorigem") = DsetAuto.seg_itensauto.Rows(wn_linha)("chaveitem") Then

                        If .Item("tipodado") = "T" Then
                            .Item("unb_descricao") = DsetPropostas.camposseguroitem.Rows(li_cont).Item("descricao")
                        Else
                            .Item("unb_data") = DsetPropostas.camposseguroitem.Rows(li_cont).Item("data")
                        End If

                    End If

                Next
            End With

        Next

    End Function

    Private Sub GridView11_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView11.FocusedRowChanged
        Dim li_cont As Integer

        If GridView11.RowCount = 0 Then
            Exit Sub
        End If

        ' Only the column that matches the field's tipodado can take focus or be edited:
        ' unb_descricao for "T", unb_data for any other type.
        If DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("tipodado") = "T" Then
            GridView11.Columns.Item("unb_descricao").OptionsColumn.AllowFocus = True
            GridView11.Columns.Item("unb_descricao").OptionsColumn.AllowEdit = True
            GridView11.Columns.Item("unb_data").OptionsColumn.AllowFocus = False
            GridView11.Columns.Item("unb_data").OptionsColumn.AllowEdit = False

            '18/05/2012
            Campos_resposta_itemTableAdapter.Connection = cn
            ' For text fields, the options are reloaded for the codramo in the first ramos row and
            ' the focused field's chavecampo. RepositoryItemComboBox2 is then rebuilt from their
            ' descricao values, so the combo lists only the current field's options.
            Campos_resposta_itemTableAdapter.Fill(DsetPropostas.campos_resposta_item, DsetCadastro.ramos.Rows(0).Item("codramo"),
                                                  DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11))("chavecampo"))

            RepositoryItemComboBox2.Items.Clear()

            For li_cont = 0 To DsetPropostas.campos_resposta_item.Rows.Count - 1
                With DsetPropostas.campos_resposta_item.Rows(li_cont)
                    RepositoryItemComboBox2.Items.Add(.Item("descricao"))
                End With
            Next

        Else
            GridView11.Columns.Item("unb_descricao").OptionsColumn.AllowFocus = False
            GridView11.Columns.Item("unb_descricao").OptionsColumn.AllowEdit = False
            GridView11.Columns.Item("unb_data").OptionsColumn.AllowFocus = True
            GridView11.Columns.Item("unb_data").OptionsColumn.AllowEdit = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the edited field value of the selected item by replacing it. Every camposseguroitem
    ''' row for this chaveitem and chavecampo pair is deleted, then at most one new row is added. A
    ''' text value that is DBNull or blank after Trim adds nothing, and so does a date value that is
    ''' DBNull or fails IsDate; clearing the cell therefore removes the stored value. Example:
    ''' changing "ABC" to "" on field 12 leaves no row for field 12 of that item.
    ''' </summary>
    Private Sub GridView11_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView11.RowUpdated
        Dim li_chaveitem As Integer
        Dim li_chavecamposeguro As Integer

        li_chaveitem = DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chaveitem")
        li_chavecamposeguro = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11))("chavecampo")

        For Each linha As DataRow In DsetPropostas.camposseguroitem.Rows
            If linha("codorigem") = li_chaveitem And linha("codcampo") = li_chavecamposeguro Then

                linha.Delete()

            End If
        Next

        If DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("tipodado") = "T" Then

            If IsDBNull(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")) Then

            Else
                If Trim(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")) = "" Then

                Else

                    With DsetPropostas.camposseguroitem

                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Item("codorigem") = li_chaveitem
                        ' codramo comes from the first row of DsetCadastro.ramos, the same value
                        ' used to load the field options and definitions.
                        .Rows(.Rows.Count - 1).Item("codramo") = DsetCadastro.ramos.Rows(0).Item("codramo")
                        .Rows(.Rows.Count - 1).Item("codcampo") = li_chavecamposeguro
                        .Rows(.Rows.Count - 1).Item("descricao") = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")

                    End With

                End If
            End If

        Else

            If IsDBNull(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")) Then

            Else
                If IsDate(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")) Then
                    With DsetPropostas.camposseguroitem

                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Item("codorigem") = li_chaveitem
                        .Rows(.Rows.Count - 1).Item("codramo") = DsetCadastro.ramos.Rows(0).Item("codramo")
                        .Rows(.Rows.Count - 1).Item("codcampo") = li_chavecamposeguro
                        .Rows(.Rows.Count - 1).Item("data") = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")

                    End With
                End If
            End If

        End If

        ' Commits both steps at once: the deleted rows leave the table and the added row becomes
        ' unchanged.
        DsetPropostas.camposseguroitem.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Clears the focused field for the selected item. The unbound cells are emptied and the stored
    ''' camposseguroitem rows for that chaveitem and chavecampo pair are deleted and committed, the
    ''' same end state as saving an empty value through GridView11_RowUpdated.
    ''' </summary>
    Private Sub cmdLimparCampoItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLimparCampoItem.Click

        If consiste_selecao_de_item() = False Then
            Exit Sub
        End If

        If GridView11.RowCount = 0 Then
            Exit Sub
        End If

        DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao") = ""
        DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data") = DBNull.Value

        Dim li_chaveitem As Integer
        Dim li_chavecamposeguro As Integer

        li_chaveitem = DsetAuto.seg_itensauto.Rows(wn_linhadev(GridView1))("chaveitem")
        li_chavecamposeguro = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11))("chavecampo")

        For Each linha As DataRow In DsetPropostas.camposseguroitem.Rows
            If linha("codorigem") = li_chaveitem And linha("codcampo") = li_chavecamposeguro Then

                linha.Delete()

            End If
        Next

        DsetPropostas.camposseguroitem.AcceptChanges()

    End Sub

    ''' <summary>
    ''' After frmCamposSeguroManutencao is confirmed through wl_confirmanivel2, reloads the field
    ''' definitions of the current codramo from the apoiocamposseguroitem database table, ordered by
    ''' ordem. Only those whose chavecampo is not yet in the local table are appended, so existing
    ''' rows keep their unbound values. Example: database keys 10, 11 and 12 against local keys 10
    ''' and 11 append only 12.
    ''' </summary>
    Private Sub cmdNovoCampoItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNovoCampoItem.Click

        Dim oCmd As OleDbCommand

        wc_tipocampoextra = "I"

        wl_confirmanivel2 = False
        My.Forms.frmCamposSeguroManutencao.ShowDialog()

        If wl_confirmanivel2 = True Then

            Dim ods As New DataSet
            Dim oda As New OleDbDataAdapter

            oCmd = New OleDbCommand

            oCmd.Connection = cn

            ' OleDb binds parameters by position, so the single parameter added below fills the
            ' @pcodramo placeholder whatever its name.
            oCmd.CommandText = "select * from apoiocamposseguroitem where codramo=@pcodramo order by ordem"
            oCmd.Parameters.Add("pcodramo", OleDbType.Integer)
            oCmd.Parameters("pcodramo").Value = DsetCadastro.ramos.Rows(0).Item("codramo")

            abrir_cn()
            oda = New OleDbDataAdapter(oCmd)
            ' Fill reads every row into ods before cn is closed, so the merge below works on
            ' memory only.
            oda.Fill(ods)
            cn.Close()

            Dim lj As Integer
            Dim li_contovector As Integer
            Dim lContinuar As Boolean

            For lj = 0 To (ods.Tables(0).Rows.Count - 1)

                lContinuar = True

                For li_contovector = 0 To (DsetPropostas.apoiocamposseguroitem.Rows.Count - 1)
                    If ods.Tables(0).Rows(lj).Item("chavecampo") = DsetPropostas.apoiocamposseguroitem.Rows(li_contovector).Item("chavecampo") Then

                        lContinuar = False
                        Exit For
                    End If
                Next

                If lContinuar = True Then
                    Dim odr As DataRow
                    ' NewRow follows the local table's schema. Only the five listed columns are
                    ' copied from the database row; the unbound columns keep their defaults.
                    odr = DsetPropostas.apoiocamposseguroitem.NewRow

                    odr.Item("chavecampo") = ods.Tables(0).Rows(lj).Item("chavecampo")
                    odr.Item("codramo") = ods.Tables(0).Rows(lj).Item("codramo")
                    odr.Item("descricao") = ods.Tables(0).Rows(lj).Item("descricao")
                    odr.Item("tipodado") = ods.Tables(0).Rows(lj).Item("tipodado")
                    odr.Item("ordem") = ods.Tables(0).Rows(lj).Item("ordem")

                    DsetPropostas.apoiocamposseguroitem.Rows.Add(odr)

                End If
            Next

            DsetPropostas.apoiocamposseguroitem.AcceptChanges()

        End If
    End Sub

#End Region


    ''' <summary>
    ''' Closes the form by disposing it. When wn_auxtipoproposta is 2 and wc_consultaproposta is "S"
    ''' it closes without asking. Otherwise it asks first, and any answer but Yes keeps the form
    ''' open; no save step runs on either path.
    ''' </summary>
    Private Sub cmdSair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSair.Click

        If wn_auxtipoproposta = 2 And wc_consultaproposta = "S" Then
            Me.Dispose()
            Exit Sub
        End If

        If (MsgBox("Tem certeza que deseja cancelar a digitação e sair sem salvar ?", MsgBoxStyle.YesNo, "Sair sem Salvar")) <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        Me.Dispose()

    End Sub


End Class
