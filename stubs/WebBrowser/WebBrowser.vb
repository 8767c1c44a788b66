' Stand-in for the WinForms WebBrowser control, written from the program's use (frmHelp, the logo
' previews, the hidden mailto: browsers): Mono has no engine behind it, so Navigate shows nothing and
' ShowPrintDialog is not implemented. An image file is shown as the picture, a mailto: address goes to
' the desktop's mail program, any other address is read and its text shown.
Imports System.Drawing.Printing

Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Panel

        Private ReadOnly _texto As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        Private ReadOnly _historico As New List(Of String)
        Private _pos As Integer = -1

        Public Sub New()
            BackgroundImageLayout = ImageLayout.Zoom
            Controls.Add(_texto)
        End Sub

        Public Sub Navigate(ByVal endereco As String)
            If endereco.StartsWith("mailto:", StringComparison.OrdinalIgnoreCase) Then
                ' The program's Process (stubs/WinForms) hands the address to the desktop's opener.
                Process.Start(endereco)
                Return
            End If
            _historico.RemoveRange(_pos + 1, _historico.Count - _pos - 1)
            _historico.Add(endereco)
            _pos = _historico.Count - 1
            Mostrar()
        End Sub

        Public Sub GoBack()
            If _pos > 0 Then _pos -= 1 : Mostrar()
        End Sub

        Public Sub GoForward()
            If _pos < _historico.Count - 1 Then _pos += 1 : Mostrar()
        End Sub

        Private Sub Mostrar()
            Dim endereco As String = _historico(_pos)
            BackgroundImage = Nothing
            _texto.Text = ""
            _texto.Visible = True
            If endereco = "" Then Return
            Try
                If IO.File.Exists(endereco) AndAlso {".bmp", ".jpg", ".jpeg", ".gif", ".png"}.Contains(IO.Path.GetExtension(endereco).ToLowerInvariant()) Then
                    Using img As Image = Image.FromFile(endereco)
                        BackgroundImage = New Bitmap(img)
                    End Using
                    _texto.Visible = False
                Else
                    Dim pedido As Net.WebRequest = Net.WebRequest.Create(If(IO.File.Exists(endereco), IO.Path.GetFullPath(endereco), endereco))
                    pedido.Timeout = 10000
                    Using r As Net.WebResponse = pedido.GetResponse(), leitor As New IO.StreamReader(r.GetResponseStream())
                        _texto.Text = leitor.ReadToEnd()
                    End Using
                End If
            Catch ex As Exception
                _texto.Text = ex.Message
            End Try
        End Sub

        Public Sub ShowPrintDialog()
            Using doc As New PrintDocument(), d As New PrintDialog With {.Document = doc}
                AddHandler doc.PrintPage, Sub(s, e)
                                              If _texto.Visible Then e.Graphics.DrawString(_texto.Text, Font, Brushes.Black, e.MarginBounds) Else e.Graphics.DrawImage(BackgroundImage, e.MarginBounds.Location)
                                          End Sub
                If d.ShowDialog() = DialogResult.OK Then doc.Print()
            End Using
        End Sub

    End Class

End Namespace
