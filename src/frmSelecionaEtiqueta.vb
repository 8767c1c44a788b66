''' <summary>
''' Lets the user pick label layout 1 or 2 and the first label position to print on, starting from
''' the layout held in wn_tipoetiqueta. Only confirming writes wn_tipoetiqueta and
''' wn_primeiraetiqueta back. Both buttons set wl_confirma, which the caller reads after the form
''' closes.
''' </summary>
Public Class frmSelecionaEtiqueta

    Private Sub frmSelecionaEtiqueta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wl_confirma = False
        If wn_tipoetiqueta = 2 Then optEtiqueta2.Checked = True Else optEtiqueta1.Checked = True
        numPrimeira.Value = 1
    End Sub

    Private Sub optEtiqueta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEtiqueta1.CheckedChanged, optEtiqueta2.CheckedChanged
        ' Layout 2 allows positions up to 30, and layout 1 up to 20.
        numPrimeira.Maximum = IIf(optEtiqueta2.Checked, 30, 20)
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        wn_tipoetiqueta = IIf(optEtiqueta2.Checked, 2, 1)
        wn_primeiraetiqueta = numPrimeira.Value
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
