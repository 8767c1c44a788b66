''' <summary>
''' Modal date prompt driven entirely by public variables. The caller sets wc_titparcela,
''' wc_lblparcela and wd_dataparcelapadrao, shows the form, then reads wl_confirma and, only when it
''' is True, wd_dataparcela. Confirm insists on a date, and both confirm and cancel dispose the
''' form.
''' </summary>
Public Class frmPegaDataParcela

    Private Sub frmPegaDataParcela_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Caption, title and default date come from the caller through the public variables.
        Me.Text = wc_titparcela
        lblData.Text = wc_lblparcela
        dteData.EditValue = wd_dataparcelapadrao
        ' Reset on every load so a True left by an earlier prompt is never read as a confirmation
        ' of this one.
        wl_confirma = False
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If dteData.EditValue Is Nothing OrElse IsDBNull(dteData.EditValue) Then
            mensagem("Informe a data.")
            dteData.Focus()
            Exit Sub
        End If
        ' Only the calendar date is handed back; .Date drops any time of day.
        wd_dataparcela = dteData.DateTime.Date
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub dteData_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dteData.KeyPress
        muda_enter(e, cmdConfirma)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
