''' <summary>
''' Links the insurer in the current row of frmMigrarWinseg's grid (the WINSEG column) to an insurer
''' from RensaRa, or marks it as new. On load, the combo is filled from the seguradoras_rensara
''' table of that form's dataset, in row order, so a combo index is also a table row index. Confirm
''' depends on that match to fetch codseg. It then writes RENSARA, CODSEGS and NOVA back into the
''' same grid row and disposes this form. Cancel disposes it without touching the grid.
''' </summary>
Public Class frmCompatibilidadeSeguradora

    Private Sub frmCompatibilidadeSeguradora_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbSeguradoras.Items.Clear()
        With frmMigrarWinseg
            lblWinSeg.Text = Trim(.dbg.Item("WINSEG", .dbg.CurrentRow.Index).Value)
            lblAviso.Text = "Selecione abaixo a seguradora do RensaRa que corresponde a seguradora " & Trim(.dbg.Item("WINSEG", .dbg.CurrentRow.Index).Value) & " do WinSeg."
            Dim i As Integer
            For i = 0 To .dsWinSeg.Tables("seguradoras_rensara").Rows.Count - 1
                cmbSeguradoras.Items.Add(.dsWinSeg.Tables("seguradoras_rensara").Rows.Item(i).Item("descricao"))
            Next
        End With
        ' Starting with no selection means Confirm is blocked until the user picks an insurer or
        ' ticks chkNova.
        cmbSeguradoras.SelectedIndex = -1
        chkNova.Checked = False
        cmbSeguradoras.Enabled = True
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' frmHelp reads the global wc_formhelp, so it must be set to this form's name before the
        ' help form is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' A selection is required only when the insurer is not being marked as new.
        If chkNova.Checked = False And cmbSeguradoras.SelectedIndex = -1 Then
            Call mensagem("Selecione a seguradora correspondente.")
            Exit Sub
        End If
        With frmMigrarWinseg
            If chkNova.Checked = True Then
                ' A new insurer has no RensaRa match, so the name and code columns are blanked and
                ' NOVA is set.
                .dbg.Item("RENSARA", .dbg.CurrentRow.Index).Value = ""
                .dbg.Item("CODSEGS", .dbg.CurrentRow.Index).Value = ""
                .dbg.Item("NOVA", .dbg.CurrentRow.Index).Value = True
            Else
                .dbg.Item("RENSARA", .dbg.CurrentRow.Index).Value = cmbSeguradoras.Text
                ' SelectedIndex is used directly as a row index. This holds only while the table
                ' keeps the order and rows it had when the combo was filled on load.
                .dbg.Item("CODSEGS", .dbg.CurrentRow.Index).Value = .dsWinSeg.Tables("seguradoras_rensara").Rows.Item(cmbSeguradoras.SelectedIndex).Item("codseg")
                .dbg.Item("NOVA", .dbg.CurrentRow.Index).Value = False
            End If
        End With
        Me.Dispose()
    End Sub

    Private Sub chkNova_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNova.CheckedChanged
        If chkNova.Checked = True Then
            ' Ticking clears and locks the combo so the new-insurer branch wins. Unticking
            ' re-enables it but leaves it empty.
            cmbSeguradoras.SelectedIndex = -1
            cmbSeguradoras.Enabled = False
        Else
            cmbSeguradoras.Enabled = True
        End If
    End Sub
End Class
