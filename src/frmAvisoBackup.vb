' Shows a notice with the last backup date and, if the checkbox is ticked on closing, sets option
' 70 to 'N' in parametros_opcoes.
Imports System.Data.OleDb
Public Class frmAvisoBackup

    Private Sub cmdFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFechar.Click
        If chkDesabilitar.Checked Then
            Try
                Dim cmd As New OleDbCommand
                cmd.Connection = cn
                cmd.CommandText = "update parametros_opcoes set valor='N' where codigo=70"
                ' The shared connection cn is opened only after the command is built.
                abrir_cn()
                cmd.ExecuteNonQuery()
                cn.Close()
            Catch ex As Exception

            End Try
        End If
        ' The form closes whether or not the update ran or failed.
        Me.Dispose()
    End Sub

    Private Sub frmAvisoBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This expects at least one row in the already loaded parametros table.
        lblAviso.Text = "Não foi feita nenhuma cópia de segurança do sistema desde " & formatdate(dsParametros.Tables("parametros").Rows(0).Item("databackup")) & "."
    End Sub
End Class
