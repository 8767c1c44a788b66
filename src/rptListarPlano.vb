''' <summary>
''' Restyles the detail band before each print: a row whose type cell reads "S" gets a gray
''' background and bold Tahoma 7, others white and regular.
''' </summary>
Public Class rptListarPlano

    Private Sub tabDetalhe_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles tabDetalhe.BeforePrint
        If tabTipo.Text = "S" Then
            tabDetalhe.BackColor = Color.Gainsboro
            tabDetalhe.Font = New Font("Tahoma", 7, FontStyle.Bold)
        Else
            ' Both properties are reset here because they stay on the same control, so gray bold
            ' from an "S" row would otherwise carry over.
            tabDetalhe.BackColor = Color.White
            tabDetalhe.Font = New Font("Tahoma", 7, FontStyle.Regular)
        End If
    End Sub
End Class
