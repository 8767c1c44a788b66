' Handles the form's close, select-all, select-none and help buttons; the selection buttons set
' the IMPRIMIR flag on each row of DsetOutros.impressao_proposta, and help passes the form's name
' through wc_formhelp.
Partial Public Class frmFichaPessoas
    Inherits System.Windows.Forms.Form

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click

        ' Dispose closes the form and releases it rather than only hiding it.
        Me.Dispose()

    End Sub

    Private Sub cmdTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTodos.Click

        For intcont As Integer = 0 To DsetOutros.impressao_proposta.Rows.Count - 1

            Me.DsetOutros.impressao_proposta.Rows(intcont).Item("IMPRIMIR") = True

        Next

    End Sub

    Private Sub cmdNenhum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNenhum.Click

        For intcont As Integer = 0 To DsetOutros.impressao_proposta.Rows.Count - 1

            Me.DsetOutros.impressao_proposta.Rows(intcont).Item("IMPRIMIR") = False

        Next

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        ' Assigned before Show so the value is already in place when frmHelp opens.
        wc_formhelp = Trim(Me.Name)

        My.Forms.frmHelp.Show()

    End Sub

End Class
