' Manages the client form's card list (GridView7 over cartoescliente) and its grid of extra fields
' (GridView8 over apoiocamposcliente), whose entered values are kept as rows of camposcliente
' keyed by codcampo. carrega_conteudo_extra copies stored values into the display rows, and
' RowUpdated writes each edit back by deleting that field's stored rows and adding one new row.
' The "tipo" column decides throughout whether a field holds text (unb_descricao, descricao) or a
' date (unb_data, data). Every change ends with AcceptChanges, so the tables keep no
' pending-change state. Dialogs communicate through wc_auxoperacao and wl_confirmanivel2.
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmFichaCliente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both guards make sure a row is focused before the card dialog opens in edit mode.
    ''' </summary>
    Private Sub cmdAlterarCartao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarCartao.Click
        If GridView7.RowCount = 0 Then
            Exit Sub
        End If
        If GridView7.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' The operation code is set before the modal dialog opens; cmdNovoCampo sets "I" the same
        ' way for its own dialog.
        wc_auxoperacao = "A"
        frmCartao.ShowDialog()
        If wl_confirmanivel2 Then

        End If

    End Sub


    ''' <summary>
    ''' Removes the focused card from the in-memory table after a Yes/No confirmation.
    ''' </summary>
    Private Sub cmdExcluirCartao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirCartao.Click
        If GridView7.RowCount = 0 Then
            Exit Sub
        End If
        If GridView7.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If MsgBox("Pode excluir o cartão " & DsetCliente.cartoescliente.Rows(wn_linhadev(GridView7)).Item("ncartao") & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.Yes Then
            ' Rows.Remove detaches the row outright rather than marking it Deleted, so after
            ' AcceptChanges nothing in the table records the removal.
            DsetCliente.cartoescliente.Rows.Remove(DsetCliente.cartoescliente.Rows(wn_linhadev(GridView7)))
            DsetCliente.cartoescliente.AcceptChanges()
        End If


    End Sub

    Private Sub gridview8_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView8.FocusedRowChanged
        If wl_primeira Then 'a primeira vez o focusedrowhandle é = 0
            Exit Sub
        End If

        If GridView8.RowCount = 0 Then
            Exit Sub
        End If
        ' A field of tipo "T" is edited as text through a combo of preset answers, and any other
        ' tipo is edited as a date, so only one value column can take focus at a time.
        If DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("tipo") = "T" Then
            GridView8.Columns("unb_descricao").OptionsColumn.AllowFocus = True
            GridView8.Columns("unb_descricao").OptionsColumn.AllowEdit = True
            GridView8.Columns("unb_data").OptionsColumn.AllowFocus = False
            GridView8.Columns("unb_data").OptionsColumn.AllowEdit = False
            ' Fill receives the field's codigo as its parameter, so campos_resposta then holds
            ' only that field's answers.
            Campos_respostaTableAdapter.Connection = cn
            Campos_respostaTableAdapter.Fill(Me.DsetCliente.campos_resposta, DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("codigo"))

            ' The combo is cleared first so that answers from the previously focused field do not
            ' carry over.
            RepositoryItemComboBox1.Items.Clear()
            Dim wi As Integer
            With DsetCliente.campos_resposta
                For wi = 0 To .Rows.Count - 1
                    RepositoryItemComboBox1.Items.Add(.Rows(wi)("descricao"))
                Next
            End With

        Else
            ' Any tipo other than "T", empty or unknown included, lands here and is treated as a
            ' date field.
            GridView8.Columns("unb_descricao").OptionsColumn.AllowFocus = False
            GridView8.Columns("unb_descricao").OptionsColumn.AllowEdit = False
            GridView8.Columns("unb_data").OptionsColumn.AllowFocus = True
            GridView8.Columns("unb_data").OptionsColumn.AllowEdit = True

        End If
    End Sub

    Private Sub cmdLimparCampo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimparCampo.Click
        If GridView8.RowCount = 0 Then
            Exit Sub
        End If
        ' Blanks both display columns, whatever the field's tipo, and then drops every stored
        ' camposcliente row for this field.
        DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("unb_descricao") = ""
        DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("unb_data") = DBNull.Value
        Dim wn_codcampo As Integer
        wn_codcampo = DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("codigo")
        Dim WRow As DataRow
        For Each WRow In DsetCliente.camposcliente.Rows
            If WRow.Item("codcampo") = wn_codcampo Then
                WRow.Delete()
            End If
        Next
        DsetCliente.camposcliente.AcceptChanges()


    End Sub

    ''' <summary>
    ''' Fills unb_descricao or unb_data on each display row from camposcliente by matching codigo to
    ''' codcampo, and always returns True. For example, field 5 with tipo "T" and a stored row with
    ''' codcampo 5 and descricao "x" shows "x". If several stored rows share a codcampo, the last
    ''' one in the table wins.
    ''' </summary>
    Public Function carrega_conteudo_extra()
        Dim winx As Integer
        Dim wi As Integer
        With DsetCliente.apoiocamposcliente
            For winx = 0 To .Rows.Count - 1

                With DsetCliente.camposcliente
                    For wi = 0 To .Rows.Count - 1
                        If DsetCliente.apoiocamposcliente.Rows(winx).Item("codigo") = DsetCliente.camposcliente.Rows(wi).Item("codcampo") Then
                            If DsetCliente.apoiocamposcliente.Rows(winx).Item("tipo") = "T" Then
                                DsetCliente.apoiocamposcliente.Rows(winx).Item("unb_descricao") = DsetCliente.camposcliente.Rows(wi).Item("descricao")
                            Else
                                DsetCliente.apoiocamposcliente.Rows(winx).Item("unb_data") = DsetCliente.camposcliente.Rows(wi).Item("data")
                            End If
                        End If
                    Next
                End With
            Next
        End With
        Return True

    End Function
    ''' <summary>
    ''' Rebuilds the stored value for the edited field: it removes every camposcliente row with this
    ''' codcampo and then adds at most one row, so a field never keeps more than one stored value.
    ''' </summary>
    Private Sub gridview8_RowUpdated(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView8.RowUpdated
        Dim wn_codcampo As Integer

        wn_codcampo = DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("codigo")

        Dim WRow As DataRow

        For Each WRow In DsetCliente.camposcliente.Rows
            If WRow.Item("codcampo") = wn_codcampo Then
                WRow.Delete()
            End If
        Next


        ' A text value made only of spaces trims to "", so no row is added and the field ends up
        ' with no stored value.
        If DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("tipo") = "T" Then
            If Not IsDBNull(DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("unb_descricao")) Then
                If Trim(DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("unb_descricao")) <> "" Then
                    With DsetCliente.camposcliente
                        .Rows.Add()
                        .Rows(.Rows.Count - 1)("codcli") = wn_codcli
                        .Rows(.Rows.Count - 1)("codcampo") = wn_codcampo
                        .Rows(.Rows.Count - 1)("descricao") = DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("unb_descricao")
                    End With
                End If
            End If

        Else
            ' A null unb_data, or one that IsDate rejects, adds no row, which leaves the date
            ' field empty.
            If Not IsDBNull(DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("unb_data")) Then
                If IsDate(DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("unb_data")) Then
                    With DsetCliente.camposcliente
                        .Rows.Add()
                        .Rows(.Rows.Count - 1)("codcli") = wn_codcli
                        .Rows(.Rows.Count - 1)("codcampo") = wn_codcampo
                        .Rows(.Rows.Count - 1)("data") = DsetCliente.apoiocamposcliente.Rows(wn_linhadev(GridView8)).Item("unb_data")
                    End With
                End If
            End If
        End If

        ' AcceptChanges after Delete removes the deleted rows from the table instead of keeping
        ' them as pending deletions.
        DsetCliente.camposcliente.AcceptChanges()

    End Sub

    ''' <summary>
    ''' After the field-maintenance dialog confirms, re-reads the field definitions for the current
    ''' person type and appends only those whose codigo is not already on screen.
    ''' </summary>
    Private Sub cmdNovoCampo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovoCampo.Click
        Dim wl_naotem As Boolean

        ' The flag is reset first so that a leftover True from an earlier dialog cannot trigger
        ' the reload.
        wl_confirmanivel2 = False
        wc_auxoperacao = "I"
        frmCamposClienteManutencao.ShowDialog()
        If wl_confirmanivel2 Then
            Dim Ds As New DataSet
            Dim Da As New OleDbDataAdapter
            Dim cm As New OleDbCommand
            cm.Connection = cn
            ' Fields with pessoa "A" appear for both types. For example, with optFisica checked,
            ' rows with pessoa "F" and "A" are loaded and rows with "J" are not.
            If optFisica.Checked Then
                cm.CommandText = "select * from apoiocamposcliente where pessoa='F' or pessoa='A' order by ordem"
            Else
                cm.CommandText = "select * from apoiocamposcliente where pessoa='J' or pessoa='A' order by ordem"
            End If

            abrir_cn()
            Da = New OleDbDataAdapter(cm)
            Da.Fill(Ds)
            ' The connection is closed right after Fill, so later code that uses cn opens it again
            ' as needed.
            cn.Close()


            Dim wi As Integer
            Dim wj As Integer
            Dim w_linha As DataRow
            With Ds.Tables(0)
                For wi = 0 To .Rows.Count - 1

                    ' wl_naotem stays True only when no row with this codigo is on screen yet, so
                    ' fields already shown and their entered values are left untouched.
                    wl_naotem = True

                    With DsetCliente.apoiocamposcliente
                        For wj = 0 To .Rows.Count - 1
                            If Ds.Tables(0).Rows(wi).Item("codigo") = DsetCliente.apoiocamposcliente.Rows(wj).Item("codigo") Then
                                wl_naotem = False
                                Exit For
                            End If
                        Next
                    End With

                    If wl_naotem Then

                        With DsetCliente.apoiocamposcliente
                            w_linha = .NewRow
                            w_linha.Item("codigo") = Ds.Tables(0).Rows(wi).Item("codigo")
                            w_linha.Item("descricao") = Ds.Tables(0).Rows(wi).Item("descricao")
                            w_linha.Item("tipo") = Ds.Tables(0).Rows(wi).Item("tipo")
                            w_linha.Item("pessoa") = Ds.Tables(0).Rows(wi).Item("pessoa")
                            w_linha.Item("ordem") = Ds.Tables(0).Rows(wi).Item("ordem")
                            .Rows.Add(w_linha)
                        End With

                    End If
                Next
            End With
            ' The new rows are committed at once, and values are later attached to them through
            ' RowUpdated.
            DsetCliente.apoiocamposcliente.AcceptChanges()
        End If
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' When wc_consultaproposta is "S" the form closes without asking; otherwise the user must
        ' confirm, and closing drops the form's unsaved edits.
        If wc_consultaproposta = "S" Then
            Me.Dispose()
        Else
            If MsgBox("Pode cancelar operação ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
                Me.Dispose()
            End If
        End If

    End Sub


End Class
