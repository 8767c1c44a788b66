' Handles the beneficiary and extra-field parts of the people-proposal form for the item focused
' in GridView1. Beneficiaries are reordered by swapping column values between two rows of
' seg_beneficiarios. Extra fields are shown through apoiocamposseguroitem, a working table whose
' unb_descricao and unb_data columns are filled from the stored answers in
' camposseguroitemPessoas. Edits in GridView11 replace that item's answer rows for the field, and
' the clear button removes them. Each change ends with AcceptChanges, and codramo is always read
' from the first row of DsetCadastro.ramos.
Partial Public Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Swaps the focused beneficiary in GridView9 with the one below it, then moves the focus down
    ''' one row. Table rows are located by matching ordem together with the chaveitem of the item
    ''' focused in GridView1, so only that item's beneficiaries are considered.
    ''' </summary>
    Private Sub cmdBaixoBenef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixoBenef.Click
        Dim linha1, linha2 As Integer
        Dim ordem1, ordem2 As Integer
        Dim branco As dsetPessoas.seg_beneficiariosDataTable
        Dim i As Integer

        ' There is nothing to swap when the grid is empty, when no data row is focused (negative
        ' handle), or when the focus is on the last row, which has no row below it.
        If GridView9.RowCount = 0 Then
            Exit Sub
        End If

        If GridView9.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If GridView9.FocusedRowHandle = GridView9.RowCount - 1 Then
            Exit Sub
        End If


        ' Example: with the focus on handle 2, ordem1 is read from handle 2 and ordem2 from handle
        ' 3. These ordem values, not the handles, are then used to find the table rows.
        ordem1 = CInt(GridView9.GetRowCellValue(GridView9.FocusedRowHandle, "ordem"))
        ordem2 = CInt(GridView9.GetRowCellValue(GridView9.FocusedRowHandle + 1, "ordem"))

        ' ache a linha1 e a linha2 da tabela
        For i = 0 To DsetPessoas.seg_beneficiarios.Rows.Count - 1
            ' If no row matches, linha1 or linha2 keeps its initial value of 0. A later match
            ' overwrites an earlier one.
            If DsetPessoas.seg_beneficiarios.Rows(i).Item("ordem") = ordem1 And _
                DsetPessoas.seg_beneficiarios.Rows(i).Item("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                linha1 = i
            End If
            If DsetPessoas.seg_beneficiarios.Rows(i).Item("ordem") = ordem2 And _
                DsetPessoas.seg_beneficiarios.Rows(i).Item("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1))("chaveitem") Then
                linha2 = i
            End If
        Next

        ' branco is a scratch table that holds copies of both rows, so no values are lost while
        ' the two table rows are overwritten in turn. Row 0 holds linha1's values and row 1 holds
        ' linha2's.
        branco = New dsetPessoas.seg_beneficiariosDataTable

        branco.Rows.Add()
        branco.Rows(0).Item("beneficiario") = DsetPessoas.seg_beneficiarios.Rows(linha1).Item("beneficiario")
        branco.Rows(0).Item("nascimento") = DsetPessoas.seg_beneficiarios.Rows(linha1).Item("nascimento")
        branco.Rows(0).Item("relacao") = DsetPessoas.seg_beneficiarios.Rows(linha1).Item("relacao")
        branco.Rows(0).Item("percentual") = DsetPessoas.seg_beneficiarios.Rows(linha1).Item("percentual")
        branco.Rows(0).Item("ordem") = DsetPessoas.seg_beneficiarios.Rows(linha1).Item("ordem")

        branco.Rows.Add()
        branco.Rows(1).Item("beneficiario") = DsetPessoas.seg_beneficiarios.Rows(linha2).Item("beneficiario")
        branco.Rows(1).Item("nascimento") = DsetPessoas.seg_beneficiarios.Rows(linha2).Item("nascimento")
        branco.Rows(1).Item("relacao") = DsetPessoas.seg_beneficiarios.Rows(linha2).Item("relacao")
        branco.Rows(1).Item("percentual") = DsetPessoas.seg_beneficiarios.Rows(linha2).Item("percentual")
        branco.Rows(1).Item("ordem") = DsetPessoas.seg_beneficiarios.Rows(linha2).Item("ordem")


        ' All five columns, ordem included, are exchanged, so linha1 takes on linha2's values and
        ' vice versa.
        DsetPessoas.seg_beneficiarios.Rows(linha1).Item("beneficiario") = branco.Rows(1).Item("beneficiario")
        DsetPessoas.seg_beneficiarios.Rows(linha1).Item("nascimento") = branco.Rows(1).Item("nascimento")
        DsetPessoas.seg_beneficiarios.Rows(linha1).Item("relacao") = branco.Rows(1).Item("relacao")
        DsetPessoas.seg_beneficiarios.Rows(linha1).Item("percentual") = branco.Rows(1).Item("percentual")
        DsetPessoas.seg_beneficiarios.Rows(linha1).Item("ordem") = branco.Rows(1).Item("ordem")

        DsetPessoas.seg_beneficiarios.Rows(linha2).Item("beneficiario") = branco.Rows(0).Item("beneficiario")
        DsetPessoas.seg_beneficiarios.Rows(linha2).Item("nascimento") = branco.Rows(0).Item("nascimento")
        DsetPessoas.seg_beneficiarios.Rows(linha2).Item("relacao") = branco.Rows(0).Item("relacao")
        DsetPessoas.seg_beneficiarios.Rows(linha2).Item("percentual") = branco.Rows(0).Item("percentual")
        DsetPessoas.seg_beneficiarios.Rows(linha2).Item("ordem") = branco.Rows(0).Item("ordem")

        ' Commits the swap, so the edited rows are marked Unchanged rather than Modified.
        DsetPessoas.seg_beneficiarios.AcceptChanges()

        GridView9.FocusedRowHandle = GridView9.FocusedRowHandle + 1


    End Sub

    ''' <summary>
    ''' Loads the extra-field answers of row wn_linha of seg_itenspessoas into the working columns
    ''' of apoiocamposseguroitem, where GridView11 displays them.
    ''' </summary>
    Public Function exibe_campos_do_item(ByVal wn_linha As Integer) As Boolean
        Dim i, ii As Integer

        ' Clears every row first, so a field with no stored answer for this item shows empty
        ' instead of a value left over from the previously shown item.
        For i = 0 To DsetPropostas.apoiocamposseguroitem.Rows.Count - 1
            DsetPropostas.apoiocamposseguroitem.Rows(i).Item("unb_descricao") = ""
            DsetPropostas.apoiocamposseguroitem.Rows(i).Item("unb_data") = DBNull.Value
        Next


        For i = 0 To DsetPropostas.apoiocamposseguroitem.Rows.Count - 1
            For ii = 0 To DsetPropostas.camposseguroitemPessoas.Rows.Count - 1
                ' A stored answer matches when its codcampo equals the field's chavecampo and its
                ' codorigem equals the item's chaveitem. If several rows match, the last one in
                ' camposseguroitemPessoas wins.
                If DsetPropostas.apoiocamposseguroitem.Rows(i).Item("chavecampo") = DsetPropostas.camposseguroitemPessoas.Rows(ii).Item("codcampo") And DsetPropostas.camposseguroitemPessoas.Rows(ii).Item("codorigem") = DsetPessoas.seg_itenspessoas.Rows(wn_linha).Item("chaveitem") Then
                    ' A field with tipodado T takes a text answer in unb_descricao. Any other
                    ' tipodado is treated as a date in unb_data.
                    If DsetPropostas.apoiocamposseguroitem.Rows(i).Item("tipodado") = "T" Then
                        DsetPropostas.apoiocamposseguroitem.Rows(i).Item("unb_descricao") = DsetPropostas.camposseguroitemPessoas.Rows(ii).Item("descricao")
                    Else
                        DsetPropostas.apoiocamposseguroitem.Rows(i).Item("unb_data") = DsetPropostas.camposseguroitemPessoas.Rows(ii).Item("data")
                    End If
                End If
            Next
        Next


    End Function

    ''' <summary>
    ''' Lets only the column that fits the focused field's type be focused and edited.
    ''' </summary>
    Private Sub GridView11_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView11.FocusedRowChanged
        If GridView11.RowCount = 0 Then
            Exit Sub
        End If

        If DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("tipodado") = "T" Then
            GridView11.Columns("unb_descricao").OptionsColumn.AllowFocus = True
            GridView11.Columns("unb_descricao").OptionsColumn.AllowEdit = True

            GridView11.Columns("unb_data").OptionsColumn.AllowFocus = False
            GridView11.Columns("unb_data").OptionsColumn.AllowEdit = False

            ' For text fields, the combo box choices are reloaded from the database on every focus
            ' change, keyed by codramo and the field's chavecampo.
            Campos_resposta_itemTableAdapter.Connection = cn
            Campos_resposta_itemTableAdapter.Fill(DsetPropostas.campos_resposta_item, DsetCadastro.ramos.Rows(0).Item("codramo"), DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("chavecampo"))

            ' The list is cleared before refilling so choices from the previously focused field do
            ' not carry over.
            RepositoryItemComboBox2.Items.Clear()

            For i As Integer = 0 To DsetPropostas.campos_resposta_item.Rows.Count - 1
                RepositoryItemComboBox2.Items.Add(DsetPropostas.campos_resposta_item.Rows(i).Item("descricao"))
            Next
        Else
            GridView11.Columns("unb_descricao").OptionsColumn.AllowFocus = False
            GridView11.Columns("unb_descricao").OptionsColumn.AllowEdit = False

            GridView11.Columns("unb_data").OptionsColumn.AllowFocus = True
            GridView11.Columns("unb_data").OptionsColumn.AllowEdit = True

        End If
    End Sub

    ''' <summary>
    ''' Writes the edited value of the focused GridView11 field back to camposseguroitemPessoas for
    ''' the item focused in GridView1. It first deletes the stored answers for that item and field,
    ''' then adds at most one new row.
    ''' </summary>
    Private Sub GridView11_RowUpdated(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView11.RowUpdated
        Dim ln_wav11_chaveitem As Integer
        Dim ln_wav11_chavecampo As Integer
        Dim row_linha As DataRow

        ln_wav11_chaveitem = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        ln_wav11_chavecampo = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("chavecampo")

        ' Removing the old rows first leaves at most one answer per item and field, and it lets an
        ' emptied cell clear the answer.
        For Each row_linha In DsetPropostas.camposseguroitemPessoas.Rows
            If row_linha.Item("codorigem") = ln_wav11_chaveitem And _
               row_linha.Item("codcampo") = ln_wav11_chavecampo Then
                row_linha.Delete()
            End If

        Next


        ' Example: a text cell holding only spaces trims to an empty string, so no row is added
        ' and the answer is effectively removed. A date is stored only when IsDate accepts the
        ' value.
        If DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("tipodado") = "T" Then
            If Not IsDBNull(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")) Then
                If Trim(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")) <> "" Then
                    With DsetPropostas.camposseguroitemPessoas
                        ' Rows.Add() with no arguments appends a blank row, which is then filled
                        ' through its index Rows.Count - 1.
                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Item("codorigem") = ln_wav11_chaveitem
                        .Rows(.Rows.Count - 1).Item("codramo") = DsetCadastro.ramos.Rows(0).Item("codramo")
                        .Rows(.Rows.Count - 1).Item("codcampo") = ln_wav11_chavecampo
                        .Rows(.Rows.Count - 1).Item("descricao") = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao")
                    End With
                End If
            End If
        Else
            If Not IsDBNull(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")) Then
                If IsDate(DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")) Then
                    With DsetPropostas.camposseguroitemPessoas
                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Item("codorigem") = ln_wav11_chaveitem
                        .Rows(.Rows.Count - 1).Item("codramo") = DsetCadastro.ramos.Rows(0).Item("codramo")
                        .Rows(.Rows.Count - 1).Item("codcampo") = ln_wav11_chavecampo
                        .Rows(.Rows.Count - 1).Item("data") = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data")
                    End With

                End If
            End If
        End If


        ' Makes the deletions final and marks the new row Unchanged.
        DsetPropostas.camposseguroitemPessoas.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Clears the focused extra field in the working grid and deletes its stored answers for the
    ''' selected item.
    ''' </summary>
    Private Sub cmdLimparCampoItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimparCampoItem.Click
        Dim row_linha As DataRow
        Dim ln_itemchave As Integer
        Dim ln_campochave As Integer

        ' Continues only when consiste_selecao_de_item returns True, because the chaveitem of
        ' GridView1's focused item is used below.
        If Not consiste_selecao_de_item() Then
            Exit Sub
        End If

        If GridView11.RowCount = 0 Then
            Exit Sub
        End If

        DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_descricao") = ""
        DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("unb_data") = DBNull.Value

        ln_itemchave = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        ln_campochave = DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(GridView11)).Item("chavecampo")

        ' Uses the same matching rule as GridView11_RowUpdated: codorigem must equal the item and
        ' codcampo must equal the field.
        For Each row_linha In DsetPropostas.camposseguroitemPessoas.Rows
            If row_linha.Item("codorigem") = ln_itemchave And _
               row_linha.Item("codcampo") = ln_campochave Then
                row_linha.Delete()
            End If
        Next
        DsetPropostas.camposseguroitemPessoas.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Shows frmCamposSeguroManutencao modally. If wl_confirmanivel2 is True afterwards, it appends
    ''' to apoiocamposseguroitem any fields for the current codramo that the table does not yet
    ''' contain.
    ''' </summary>
    Private Sub cmdNovoCampoItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovoCampoItem.Click
        Dim cmd As OleDb.OleDbCommand
        Dim Data As DataSet = New DataSet
        Dim oAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter

        ' The flag starts as False, so if the dialog closes without setting it, the table is left
        ' untouched.
        wc_tipocampoextra = "I"
        wl_confirmanivel2 = False
        frmCamposSeguroManutencao.ShowDialog()

        If wl_confirmanivel2 Then
            Dim ln_reg As Integer
            Dim row_a As DataRow
            Dim i As Integer
            Dim l_campoigual As Boolean


            cmd = New OleDb.OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = "select * from apoiocamposseguroitem where codramo=@pcodramo order by ordem"
            ' OleDb binds parameters by position, so this single parameter fills @pcodramo
            ' whatever its name.
            cmd.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            cmd.Parameters("pcodramo").Value = DsetCadastro.ramos.Rows(0).Item("codramo")

            abrir_cn()

            oAdapter = New OleDb.OleDbDataAdapter(cmd)

            oAdapter.Fill(Data)

            cn.Close()

            For ln_reg = 0 To Data.Tables(0).Rows.Count - 1
                row_a = Data.Tables(0).Rows(ln_reg)

                ' l_campoigual turns False when a row with the same chavecampo is already loaded.
                ' Existing rows are therefore kept with their unb_descricao and unb_data, and only
                ' new fields are appended after them.
                l_campoigual = True
                For i = 0 To DsetPropostas.apoiocamposseguroitem.Rows.Count - 1
                    If row_a("chavecampo") = DsetPropostas.apoiocamposseguroitem.Rows(i).Item("chavecampo") Then
                        l_campoigual = False
                        Exit For
                    End If
                Next

                If l_campoigual Then
                    Dim row_2 As dsetPropostas.apoiocamposseguroitemRow

                    row_2 = DsetPropostas.apoiocamposseguroitem.NewRow
                    row_2.Item("chavecampo") = row_a.Item("chavecampo")
                    row_2.Item("codramo") = row_a.Item("codramo")
                    row_2.Item("descricao") = row_a.Item("descricao")
                    row_2.Item("tipodado") = row_a.Item("tipodado")
                    row_2.Item("ordem") = row_a.Item("ordem")
                    DsetPropostas.apoiocamposseguroitem.Rows.Add(row_2)
                End If
            Next
            DsetPropostas.apoiocamposseguroitem.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' When wn_auxtipoproposta is 2 and wc_consultaproposta is S, the form is disposed at once.
    ''' Otherwise the user must confirm leaving without saving, and answering No keeps the form
    ''' open.
    ''' </summary>
    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        If wn_auxtipoproposta = 2 And wc_consultaproposta = "S" Then
            Dispose()
        Else
            If MsgBox("Tem certeza que deseja cancelar a digitação e sair sem salvar ?", MsgBoxStyle.YesNo, "Sair sem Salvar") = MsgBoxResult.Yes Then
                Dispose()
            End If
        End If
    End Sub


End Class
