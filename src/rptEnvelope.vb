Public Class rptEnvelope

    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' lblCarne is hidden and bound to Cartas.Carne; "S" marks a client with a payment booklet.
        pctCarne.Visible = (lblCarne.Text = "S")
    End Sub
End Class
