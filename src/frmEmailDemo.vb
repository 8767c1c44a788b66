''' <summary>
''' Asks for an email address. Confirming with a non-empty box sets wl_confirma to True, stores the
''' lowercased, trimmed address in wc_emaildemo and disposes the form. Cancelling disposes the form
''' without changing either value.
''' </summary>
Public Class frmEmailDemo

    Private Sub frmEmailDemo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        txtEmail.Focus()
    End Sub

    Private Sub frmEmailDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtEmail.Clear()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If txtEmail.Text = "" Then
            Rotinas.mensagem("Digite o email para receber a mensagem.")

        Else
            wl_confirma = True
            wc_emaildemo = Trim(LCase(txtEmail.Text))

            Me.Dispose()

        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
