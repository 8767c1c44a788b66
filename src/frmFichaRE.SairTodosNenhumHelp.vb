' Button handlers for the form: one closes it, two mark every row of impressao_proposta for
' printing or unmark them through its IMPRIMIR column, and one stores the trimmed form name in
' wc_formhelp before showing frmHelp.
Partial Class frmFichaRE
    Inherits System.Windows.Forms.Form

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click

        ' Dispose releases the form and its controls, so the form is not kept for reuse.
        Me.Dispose()

    End Sub

    Private Sub cmdTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTodos.Click

        Dim wn_item As Integer

        ' When the table has no rows the bound is -1 and the loop body never runs.
        For wn_item = 0 To DsetOutros.impressao_proposta.Rows.Count - 1 Step 1

            DsetOutros.impressao_proposta.Rows.Item(wn_item).Item("IMPRIMIR") = True

        Next

    End Sub

    Private Sub cmdNenhum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNenhum.Click

        Dim wn_item As Integer

        For wn_item = 0 To DsetOutros.impressao_proposta.Rows.Count - 1 Step 1

            DsetOutros.impressao_proposta.Rows.Item(wn_item).Item("IMPRIMIR") = False

        Next

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Mostrar o Tópico de Help referente à tela em questão

        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub
End Class
