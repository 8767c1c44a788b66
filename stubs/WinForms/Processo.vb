' Stand-in for System.Diagnostics.Process.Start(String), written from the program's use: under Mono it never hands a document or an
' address to the desktop's program for it, where the framework the program was written for hands it to the program Windows associates.
Namespace WinFormsStandIn

    Public Class Processo
        Inherits System.Diagnostics.Process

        ' An existing file (the program writes its paths with \) or an address with a scheme (https:, mailto:) goes to the desktop's
        ' opener, xdg-open; anything else is started as before, so that where nothing opens it the caller's message still shows.
        Public Overloads Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
            Dim arquivo As String = fileName.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
            If System.IO.File.Exists(arquivo) Then
                fileName = System.IO.Path.GetFullPath(arquivo)
            ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(fileName, "^[A-Za-z][A-Za-z0-9+.-]+:") Then
                Return System.Diagnostics.Process.Start(fileName)
            End If
            Return System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False})
        End Function
    End Class
End Namespace
