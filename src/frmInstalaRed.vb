''' <summary>
''' Shows the message held in the global wc_mensagem_1 and offers up to two buttons that open
''' wc_link_1 and wc_link_2. Each button is hidden when its link is an empty string, so these
''' globals must be set before the form loads.
''' </summary>
Public Class frmInstalaRed

    Private Sub frmInstalaRed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wc_link_1 = "" Then
            cmdSite.Visible = False
        Else
            cmdSite.Visible = True
        End If
        If wc_link_2 = "" Then
            cmdSuporte.Visible = False
        Else
            cmdSuporte.Visible = True
        End If
        lblAviso.Text = wc_mensagem_1
    End Sub

    Private Sub cmdSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSite.Click
        Try
            ' The link is handed to the operating system shell. If that throws, the text is shown
            ' instead so the user can open it by hand.
            System.Diagnostics.Process.Start(wc_link_1)
        Catch ex As System.Exception
            Call mensagem("Não foi possível abrir seu navegador. Acesse: " & wc_link_1)
        End Try
    End Sub

    Private Sub cmdSuporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuporte.Click
        Try
            System.Diagnostics.Process.Start(wc_link_2)
        Catch ex As System.Exception
            Call mensagem("Não foi possível abrir seu navegador. Acesse: " & wc_link_2)
        End Try
    End Sub

    Private Sub cmdFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFechar.Click
        Me.Dispose()
    End Sub
End Class
