''' <summary>
''' Edits the free answer to one profile question for one insured item, both picked by the current
''' rows of grids on frmPropostaAuto. On load it reads the question's type and key from perguntas
''' and the item key from seg_itensauto. It then shows a text box for type 1, or a date picker with
''' a "no answer" check box for type 2. On OK it replaces any perfil row for that item and question
''' with one new row and commits the table. The other button closes the form without touching the
''' data.
''' </summary>
Public Class frmResponderPerfilLivre
    Dim wn_tipopergunta As Integer
    Dim wn_chaveitem As Integer
    Dim wn_chavepergunta As Integer

    Private Sub frmResponderPerfilLivre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Xdr As DataRow

        ' The same perguntas row supplies the label text, the question type and the question key.
        Xdr = frmPropostaAuto.DsetAuto.perguntas.Rows(wn_linhadev(frmPropostaAuto.GridView8))

        lblPergunta.Text = Xdr.Item("pergunta")

        wn_tipopergunta = frmPropostaAuto.DsetAuto.perguntas.Rows(wn_linhadev(frmPropostaAuto.GridView8)).Item("tipopergunta")
        wn_chaveitem = frmPropostaAuto.DsetAuto.seg_itensauto.Rows(wn_linhadev(frmPropostaAuto.GridView1)).Item("chaveitem")
        wn_chavepergunta = frmPropostaAuto.DsetAuto.perguntas.Rows(wn_linhadev(frmPropostaAuto.GridView8)).Item("chavepergunta")

        ' Reset before the Select so the check box is only set when a type 2 answer is stored
        ' blank.
        optSemResposta.Checked = False
        dteData.Enabled = True
        Select Case wn_tipopergunta

            Case 1
                lblTipo.Text = "RESPOSTA LIVRE TEXTO"
                txtResposta.Visible = True
                dteData.Visible = False
                optSemResposta.Visible = False
                ' A null stored answer opens as an empty text box.
                If IsDBNull(frmPropostaAuto.GridView8.GetRowCellValue(frmPropostaAuto.GridView8.FocusedRowHandle, "resposta")) Then
                    txtResposta.Text = ""
                Else
                    txtResposta.Text = frmPropostaAuto.GridView8.GetRowCellValue(frmPropostaAuto.GridView8.FocusedRowHandle, "resposta")
                End If
            Case 2
                lblTipo.Text = "RESPOSTA LIVRE DATA"
                dteData.Visible = True
                optSemResposta.Visible = True
                txtResposta.Visible = False
                If IsDBNull(frmPropostaAuto.GridView8.GetRowCellValue(frmPropostaAuto.GridView8.FocusedRowHandle, "resposta")) Then
                    ' With no stored answer, the picker defaults to today and "no answer" stays
                    ' unchecked.
                    dteData.DateTime = Today
                Else
                    ' An empty answer is what "no answer" saves, so it opens with that option
                    ' checked; a check box, it can be cleared again to give a date.
                    If Trim(frmPropostaAuto.GridView8.GetRowCellValue(frmPropostaAuto.GridView8.FocusedRowHandle, "resposta")) = "" Then
                        dteData.DateTime = Today
                        optSemResposta.Checked = True
                    Else
                        ' A non-blank stored answer is converted implicitly to a date for the
                        ' picker.
                        dteData.DateTime = frmPropostaAuto.GridView8.GetRowCellValue(frmPropostaAuto.GridView8.FocusedRowHandle, "resposta")
                    End If
                End If

        End Select

        Xdr = Nothing

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Dim Xdr As DataRow

        ' Removing every existing row for this item and question pair leaves exactly one answer
        ' for it after the add below.
        For Each Xdr In frmPropostaAuto.DsetAuto.perfil.Rows
            If Xdr.Item("chaveitem") = wn_chaveitem And Xdr.Item("chavepergunta") = wn_chavepergunta Then
                Xdr.Delete()
            End If
        Next

        With frmPropostaAuto.DsetAuto.perfil
            ' The new row is appended with default values, so index Count - 1 addresses it for
            ' each field set.
            .Rows.Add()
            .Rows(.Rows.Count - 1).Item("chaveitem") = wn_chaveitem
            .Rows(.Rows.Count - 1).Item("chavepergunta") = wn_chavepergunta
            .Rows(.Rows.Count - 1).Item("chaveresposta") = 0
            If wn_tipopergunta = 1 Then
                .Rows(.Rows.Count - 1).Item("respostatexto") = txtResposta.Text
            Else
                If optSemResposta.Checked Then
                    .Rows(.Rows.Count - 1).Item("respostatexto") = ""
                Else
                    ' The "d" format stores the date as text in the current culture's short date
                    ' pattern.
                    .Rows(.Rows.Count - 1).Item("respostatexto") = Format(dteData.DateTime, "d")
                End If
            End If
        End With
        ' Committing here drops the rows marked deleted above and marks the new row as unchanged.
        frmPropostaAuto.DsetAuto.perfil.AcceptChanges()
        Me.Dispose()
        wl_confirma = True

    End Sub

    Private Sub optSemResposta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSemResposta.CheckedChanged

        ' While "no answer" is checked, the picker is locked and OK saves an empty string.
        If optSemResposta.Checked Then
            dteData.Enabled = False
        Else
            dteData.Enabled = True
        End If

    End Sub

    Private Sub cmdExcluirClausula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirClausula.Click

        ' Closes without changing perfil and without setting wl_confirma.
        Me.Dispose()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is told which form asked for help through wc_formhelp before it is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
