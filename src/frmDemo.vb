''' <summary>
''' Disposes the form, closing it, when the confirm button is clicked.
''' </summary>
Public Class frmDemo

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Me.Dispose()
    End Sub
End Class
