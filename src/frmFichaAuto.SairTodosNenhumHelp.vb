' Closes the form, sets the IMPRIMIR flag of every row in DsetOutros.impressao_proposta to print
' or not print, and opens the help form.
Partial Public Class frmFichaAuto
    Inherits System.Windows.Forms.Form

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        ' Disposing rather than hiding closes the form and frees its controls, so this instance
        ' cannot be shown again.
        Me.Dispose()

    End Sub

    Private Sub cmdTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTodos.Click
        For wi As Integer = 0 To DsetOutros.impressao_proposta.Rows.Count - 1
            ' With an empty table the loop bound is -1, so nothing runs.
            DsetOutros.impressao_proposta.Rows(wi).Item("IMPRIMIR") = True
        Next
    End Sub

    Private Sub cmdNenhum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNenhum.Click
        For wi As Integer = 0 To DsetOutros.impressao_proposta.Rows.Count - 1
            DsetOutros.impressao_proposta.Rows(wi).Item("IMPRIMIR") = False
        Next
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The name is stored before frmHelp is shown, so wc_formhelp already names this form when
        ' help opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    Private Sub txtTitulo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
