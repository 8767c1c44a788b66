''' <summary>
''' Offers a choice of client reports, each button opening its report form modally through the VB
''' default instance. Cancel disposes this form. The help picture stores this form's trimmed name in
''' wc_formhelp before showing frmHelp non-modally.
''' </summary>
Public Class frmEscolhaRelatorio

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdPadrao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPadrao.Click
        frmRelatorioClientes.ShowDialog()
    End Sub

    Private Sub cmdEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndereco.Click
        ' Disposing the default instance first makes the next access create a fresh form, so the
        ' dialog opens with none of the previous run's state.
        frmClientesEndereco.Dispose()
        frmClientesEndereco.ShowDialog()
    End Sub


    Private Sub cmdFOnes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFOnes.Click
        frmClientesFones.Dispose()
        frmClientesFones.ShowDialog()

    End Sub

    Private Sub cmdEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmail.Click
        frmClientesInternet.Dispose()
        frmClientesInternet.ShowDialog()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
