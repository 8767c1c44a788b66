''' <summary>
''' Lets the user point this workstation at a server folder. The folder picker repeats until the
''' chosen path contains db\sfdb.mdb, then the shared connection strings are rebuilt from that path
''' and the path is saved in the local conection.mdb. Success is reported through the shared
''' wl_confirma flag before the form closes itself; cancelling the picker changes nothing.
''' </summary>
Public Class frmBuscaServidor


    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Process.Start throws when no browser can open the address, so the user is shown the address
    ''' to open by hand.
    ''' </summary>
    Private Sub cmdSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSite.Click
        Try
            Process.Start("http://www.vendor-site.example")
        Catch ex As Exception
            mensagem("Não foi possível abrir seu navegador. Abra seu navegador e acesse: http://www.vendor-site.example")
        End Try
    End Sub

    Private Sub cmdServidor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServidor.Click
        Dim wc_caminho As String = ""

        ' An empty path means the dialog was cancelled, which ends the setup before any connection
        ' is touched.
        While True
            wc_caminho = selecionar_pasta_trabalho()
            If wc_caminho = "" Then
                Exit Sub
            End If

            Dim fi As System.IO.FileInfo
            ' The only test of the folder is whether this database file exists.
            fi = New IO.FileInfo(wc_caminho & "\db\sfdb.mdb")
            If fi.Exists Then
                Exit While
            Else
                mensagem("A pasta que você selecionou não é uma pasta válida. Você deve selecionar a pasta RensaRa de seu Servidor.")
            End If
        End While

        Dim cnSql As System.Data.OleDb.OleDbConnection
        cnSql = New System.Data.OleDb.OleDbConnection

        ' conection.mdb is found in the current directory, not the selected folder, so the choice
        ' is stored on this machine.
        cnSql.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CurDir() & "\conection.mdb"

        ' The main connection and cnPendencias both open the same sfdb.mdb.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<MAIN_DB_PASSWORD>;Data Source=" & wc_caminho & "\db\sfdb.mdb"
        cnCEP.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<CEP_DB_PASSWORD>;Data Source=" & wc_caminho & "\suporte\ceps.mdb"
        cnSuporte.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<SUPPORT_DB_PASSWORD>;Data Source=" & wc_caminho & "\suporte\suporte.mdb"
        cnPendencias.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<MAIN_DB_PASSWORD>;Data Source=" & wc_caminho & "\db\sfdb.mdb"
        cnConection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CurDir() & "\conection.mdb"

        Dim cmd As System.Data.OleDb.OleDbCommand
        cmd = New System.Data.OleDb.OleDbCommand

        cmd.Connection = cnSql
        ' There is no WHERE clause, so every row of tabela gets the new folder.
        cmd.CommandText = "update tabela set nomepasta=@pnomepasta"

        cmd.Parameters.Add("pnomepasta", Data.OleDb.OleDbType.VarChar)
        cmd.Parameters("pnomepasta").Value = wc_caminho

        ' The connection strings are already changed by this point, so a failure here throws after
        ' they have been reassigned.
        cnSql.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            cnSql.Close()
        End Try

        wc_tipodemaquina = "E" '<---- Estacao
        wc_curdir = wc_caminho
        wl_confirma = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the selected path, or an empty string unless the dialog ends with OK.
    ''' </summary>
    Function selecionar_pasta_trabalho() As String
        FolderBrowserDialog1.ShowNewFolderButton = False
        FolderBrowserDialog1.Description = "Seleção da Pasta RensaRa do Servidor. Localize seu Servidor e então selecione a pasta RensaRa. Após selecionar, clique no botão Abrir/Ok."

        Dim dr As New DialogResult
        dr = FolderBrowserDialog1.ShowDialog()
        If dr = Windows.Forms.DialogResult.OK Then
            selecionar_pasta_trabalho = FolderBrowserDialog1.SelectedPath
        Else
            selecionar_pasta_trabalho = ""
        End If
    End Function

    Private Sub cmdIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIP.Click
        ' Reset first so that only a True set while frmIP is open closes this form.
        wl_confirma = False
        frmIP.ShowDialog()
        If wl_confirma Then
            Me.Dispose()
        End If
    End Sub
End Class
