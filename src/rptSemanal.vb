''' <summary>
''' Restyles the detail band each time it prints, shading and bolding rows whose type cell reads "S"
''' and printing all other rows plain on white.
''' </summary>
Public Class rptSemanal

    Private Sub tabDetalhe_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles tabDetalhe.BeforePrint

        Dim wc_tipo As String

        wc_tipo = tabTipo.Text

        ' The match is exact and case-sensitive, so "s" or " S" gets the plain style.
        If wc_tipo = "S" Then
            tabDetalhe.BackColor = Color.Gainsboro
            tabDetalhe.Font = New Font("Tahoma", 7, FontStyle.Bold)
        Else
            ' Both branches set color and font, so a row never keeps the style left by the row
            ' printed before it.
            tabDetalhe.BackColor = Color.White
            tabDetalhe.Font = New Font("Tahoma", 7, FontStyle.Regular)
        End If

    End Sub
End Class
