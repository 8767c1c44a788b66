''' <summary>
''' Preselects optGrupo on load, then on confirm opens frmGrupoAtivo or frmGrupoMovimento modally
''' depending on that choice; cancel disposes the form and the help icon opens the help form.
''' </summary>
Public Class frmImpressaoPessoas

    Private Sub frmImpressaoPessoas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        optGrupo.Checked = True
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If optGrupo.Checked Then
            My.Forms.frmGrupoAtivo.ShowDialog()
        Else
            My.Forms.frmGrupoMovimento.ShowDialog()
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Sets the shared wc_formhelp to this form's trimmed name before the non-modal help form
        ' opens.
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub
End Class
