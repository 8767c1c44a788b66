' Stand-in for DevExpress printing output (XtraPrinting), written from the program's use: a printout is plain text, written to TEMP and shown in a preview.
Imports System.IO
Imports System.Text

Namespace DevExpress.XtraPrinting

    Public NotInheritable Class DocumentWriter
        Private Shared counter As Integer

        Private Sub New()
        End Sub

        Public Shared Function Publish(title As String, text As String, preview As Boolean, modal As Boolean) As String
            Dim folder = Path.Combine(Directory.GetCurrentDirectory(), "temp")
            Directory.CreateDirectory(folder)
            Dim name = New String(If(title, "").Trim().Take(60).Select(Function(c) If(Char.IsLetterOrDigit(c) OrElse c = "-"c, c, "_"c)).ToArray())
            If name = "" Then name = "documento"
            counter += 1
            Dim file = Path.Combine(folder, name & "_" & Date.Now.ToString("yyyyMMdd_HHmmss") & "_" & counter.ToString("000") & ".txt")
            System.IO.File.WriteAllText(file, text, New UTF8Encoding(False))
            If preview Then
                Dim f As New Form With {.Text = title, .Width = 900, .Height = 650, .StartPosition = FormStartPosition.CenterScreen}
                Dim tb As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                    .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0F), .Text = text.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf)}
                f.Controls.Add(tb)
                If modal Then
                    f.ShowDialog()
                    f.Dispose()
                Else
                    f.Show()
                End If
            End If
            Return file
        End Function
    End Class

End Namespace
