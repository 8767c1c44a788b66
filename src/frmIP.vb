' Maps a server share to a local drive with the Windows "net use" command, then checks that the
' main database file can be reached through that drive. On success it points the shared
' connections cn, cnCEP, cnSuporte, cnPendencias and cnConection at the mapped location and writes
' the chosen path into a local connection database. It then sets wc_tipodemaquina, wc_curdir and
' wl_confirma and disposes the form. Cancel disposes it with wl_confirma set to False, so
' wl_confirma records which outcome occurred.
Imports System.Data.OleDb
Imports System.IO
Public Class frmIP

    Private Sub frmIP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The address starts empty and the first drive and folder entries are preselected; the
        ' waiting panel stays hidden until a mapping is attempted.
        Me.txtIP.Text = ""
        Me.cmbUnidade.SelectedIndex = 0
        Me.cmbPasta.SelectedIndex = 0
        pnlAguarde.Visible = False
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' Marks the dialog as refused before it is disposed.
        VariaveisPublicas.wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub cmdIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIP.Click
        ' The checks run in the order address, drive, folder, and only the first empty field is
        ' reported.
        If Trim(txtIP.Text) = "" Then
            mensagem("Informe o Endereço IP de seu Servidor.")
        Else
            If Trim(cmbUnidade.Text) = "" Then
                mensagem("Informe a Unidade que será feito o mapeamento.")
            Else
                If Trim(cmbPasta.Text) = "" Then
                    mensagem("Informe a Pasta Compartilhada em seu Servidor.")
                Else
                    Dim wc_caminho As String
                    Dim wc_comando As String

                    wc_caminho = "\\" + Trim(txtIP.Text) + "\" + Trim(cmbPasta.Text)
                    ' /yes answers any confirmation prompt from net use so the minimized command
                    ' window does not wait for input.
                    wc_comando = "net use " + cmbUnidade.Text + " " + wc_caminho + " /yes"

                    Try
                        ' Shell returns without waiting for the command to finish, so the drive is
                        ' probed only after the five-second pause; Refresh paints the waiting
                        ' panel before the thread sleeps.
                        Call Shell(wc_comando, AppWinStyle.MinimizedFocus)
                        pnlAguarde.Visible = True
                        Me.Refresh()
                        Threading.Thread.Sleep(5000)
                        pnlAguarde.Visible = False

                        Dim CaminhoCompleto As String
                        ' Index 0 means the database folders sit at the root of the mapped drive;
                        ' any other choice adds "\RensaRa", e.g. "Z:" becomes
                        ' "Z:\RensaRa\db\sfdb.mdb".
                        If cmbPasta.SelectedIndex = 0 Then
                            CaminhoCompleto = cmbUnidade.Text
                        Else
                            CaminhoCompleto = cmbUnidade.Text & "\RensaRa"
                        End If
                        ' The existence of this file is the only test that the mapping worked; if
                        ' it is missing, no connection string is changed.
                        Dim arquivom As New FileInfo(CaminhoCompleto & "\db\sfdb.mdb")
                        If arquivom.Exists = False Then
                            mensagem("Não foi possível acessar o banco de dados do RensaRa através das informações fornecidas.")
                        Else
                            Dim wc_conection As New OleDbConnection
                            wc_conection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CurDir() & "\conection.mdb"

                            ' cn and cnPendencias open the same database file, while the two
                            ' support databases sit in the "suporte" subfolder.
                            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=SENHA_SFDB;Data Source=" & CaminhoCompleto & "\db\sfdb.mdb"
                            cnCEP.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=SENHA_CEPS;Data Source=" & CaminhoCompleto & "\suporte\ceps.mdb"
                            cnSuporte.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=SENHA_SUPORTE;Data Source=" & CaminhoCompleto & "\suporte\suporte.mdb"
                            cnPendencias.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=SENHA_SFDB;Data Source=" & CaminhoCompleto & "\db\sfdb.mdb"
                            cnConection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CurDir() & "\conection.mdb"

                            Dim CommandSQLConection As New OleDbCommand
                            CommandSQLConection.Connection = wc_conection
                            ' With no WHERE clause, every row of tabela receives the new path; OLE
                            ' DB binds parameters by position, not by name.
                            CommandSQLConection.CommandText = "update tabela set nomepasta=@pnomepasta"
                            CommandSQLConection.Parameters.Add("pnomepasta", OleDbType.VarChar)
                            CommandSQLConection.Parameters("pnomepasta").Value = CaminhoCompleto

                            wc_conection.Open()

                            ' Finally closes the local connection even when the update throws;
                            ' that exception then reaches the outer Catch.
                            Try
                                CommandSQLConection.ExecuteNonQuery()
                            Finally
                                wc_conection.Close()
                            End Try

                            ' The shared state changes only after the path has been saved, and
                            ' wc_curdir receives the base folder without "\db".
                            wc_tipodemaquina = "E"
                            wc_curdir = CaminhoCompleto

                            wl_confirma = True
                            Me.Dispose()
                        End If
                    Catch ex As Exception
                        ' Any failure from running the command through the update lands here and
                        ' leaves the form open for another attempt, but connection strings already
                        ' assigned above stay changed.
                        mensagem("Não foi possível fazer a conexão com o Servidor através das informações fornecidas. Por favor entre em contato com nosso suporte através de nosso Chat na página de internet www.suporte.example.")
                    End Try
                End If
            End If
        End If
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub
End Class
