' Shows the help page for the current form: it looks up that form's HTML file name in the help
' table, then loads it into the embedded browser. The toolbar buttons move back and forward
' through the pages visited and print the page shown.
Imports System.Windows.Forms
Imports System.Data.OleDb

Public Class frmHelp
    Dim wc_arquivohelp


    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Size comes from shared width and height values, and the form is centred over its parent.
        Me.Size = New System.Drawing.Point(wn_widthform, wn_heightform)
        Me.CenterToParent()

        Dim wc_from As String
        wc_from = "http://www.helpdocs.example/help/"

        Dim cmdf As New OleDbCommand
        Dim wc_arquivohelp As String

        'Obtem o nome do arquivo HTML
        cmdf.CommandText = "select nomehtm from help where nomeformulario=@pnomeformulario"
        cmdf.Parameters.Add("pnomeformulario", OleDbType.Char)
        cmdf.Parameters("pnomeformulario").Value = wc_formhelp
        cmdf.Connection = cn
        abrir_cn()

        Try
            ' The connection is closed in Finally, so it is released even if the query throws.
            wc_arquivohelp = cmdf.ExecuteScalar()
        Finally
            cn.Close()
        End Try

        Try
            ' With a stored name such as "clientes", the browser opens the base help folder
            ' followed by "clientes.htm".
            webHelp.Navigate(wc_from & wc_arquivohelp & ".htm")
        Catch ex As Exception
            ' If navigation throws, a message is shown and loading stops there.
            mensagem("Não foi possível abrir o navegador Internet Explorer.")
            Exit Sub
        End Try

    End Sub

    Private Sub strEsquerda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strEsquerda.Click
        ' Back and forward use the browser's own history of pages visited.
        webHelp.GoBack()
    End Sub

    Private Sub strDireita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strDireita.Click
        webHelp.GoForward()
    End Sub

    Private Sub strImprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strImprime.Click
        webHelp.ShowPrintDialog()
    End Sub
End Class
