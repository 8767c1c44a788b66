''' <summary>
''' Chooses how this machine reaches the main database. Servidor accepts the current directory only
''' if db\sfdb.mdb exists under it; it stores that folder as nomepasta in conection.mdb, has
''' frmLogin.define_conexoes set the connections as type "S", and sets wl_confirma. Estação leaves
''' the choice to frmBuscaServidor and closes only when that dialog confirms; Cancelar clears
''' wl_confirma. frmLogin.conecta_pasta returns whatever this dialog leaves in wl_confirma.
''' </summary>
Public Class frmLocal

    Private Sub cmdServidor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServidor.Click
        If Not New IO.FileInfo(CurDir() & "\db\sfdb.mdb").Exists Then
            mensagem("O banco de dados do RensaRa não foi encontrado nesta pasta (" & CurDir() & "\db\sfdb.mdb). Se o banco de dados está em outro computador, utilize a opção Estação.")
            Exit Sub
        End If

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CurDir() & "\conection.mdb")
        cmd.CommandText = "update tabela set nomepasta=@pnomepasta"
        cmd.Parameters.Add("pnomepasta", OleDb.OleDbType.VarChar)
        cmd.Parameters("pnomepasta").Value = CurDir()
        cmd.Connection.Open()
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()

        frmLogin.define_conexoes(CurDir(), "S") '<---- Servidor
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdEstacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEstacao.Click
        ' frmBuscaServidor (or frmIP) sets the connections and wl_confirma.
        wl_confirma = False
        frmBuscaServidor.ShowDialog()
        If wl_confirma Then
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        wl_confirma = False
        Me.Dispose()
    End Sub
End Class
