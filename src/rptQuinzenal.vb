Public Class rptQuinzenal

    Private Sub tabDetalhe_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles tabDetalhe.BeforePrint
        ' Group and total rows (tipo "S") print bold on grey; the style is reset for account rows.
        If tabTipo.Text = "S" Then
            tabDetalhe.BackColor = Color.Gainsboro
            tabDetalhe.Font = New Font("Tahoma", 7, FontStyle.Bold)
        Else
            tabDetalhe.BackColor = Color.White
            tabDetalhe.Font = New Font("Tahoma", 7, FontStyle.Regular)
        End If
    End Sub
End Class
