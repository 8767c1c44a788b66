''' <summary>
''' Form that is dismissed when SimpleButton1 is clicked.
''' </summary>
Public Class frmFaltaCadastro

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Disposing the form closes it and releases its resources.
        Me.Dispose()
    End Sub
End Class
