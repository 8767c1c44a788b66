' Lets the current user view, choose and save a per-user folder path kept in the pasta_digital
' column of usuarios. On load it shows the user's name and a placeholder, then reads any saved
' path over the shared connection cn. The browse button puts the chosen path into LabelControl2,
' and the save button writes that label's text back and closes the form. LabelControl2 holds the
' pending value, and its placeholder text means no folder is set.
Imports System.Data.OleDb

Public Class frmPastaDigital

    Private Sub frmPastaDigital_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelControl1.Text = stUsuario.nomeusuario
        ' The placeholder stays when no row matches or the column is NULL; other handlers compare
        ' against this exact text.
        LabelControl2.Text = "NÃO DEFINIDA"
        carrega_pasta()

    End Sub

    Public Function carrega_pasta()
        Dim cm As New OleDb.OleDbCommand()
        cm.Connection = cn
        cm.CommandText = ("select pasta_digital from usuarios where codusuario=@pcodusuario")
        cm.Parameters.Add("pcodusuario", OleDbType.Integer)
        cm.Parameters("pcodusuario").Value = stUsuario.codusuario
        Try
            ' cn is opened and closed within this call, so it must be closed when the call starts.
            cn.Open()
            Dim dr As OleDbDataReader = cm.ExecuteReader
            If dr.Read Then
                If Not IsDBNull(dr.GetValue(0)) Then
                    LabelControl2.Text = dr.GetString(0)
                End If
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            ' The connection is closed only if open, so a failure in Open itself does not raise a
            ' second error here.
            If cn.State = ConnectionState.Open Then cn.Close()
            Call erro_comum()
            Return False
        End Try
        ' Returns True when the read succeeds; on error the user is told and False is returned.
        Return True
    End Function

    Private Sub cmdCarregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCarregar.Click
        ' While the placeholder is shown, nothing is saved and the form stays open.
        If LabelControl2.Text <> "NÃO DEFINIDA" Then
            If Len(Trim(LabelControl2.Text)) > 255 Then
                mensagem("Nome da pasta inválido.")
                Exit Sub
            End If

            Dim cmPasta As New OleDb.OleDbCommand
            cmPasta.Connection = cn
            cmPasta.CommandText = "update usuarios set pasta_digital=@ppastadigital where codusuario=@pcodusuario"
            cmPasta.Parameters.Add("ppastadigital", OleDbType.VarChar)
            cmPasta.Parameters.Add("pcodusuario", OleDbType.Integer)
            cmPasta.Parameters("ppastadigital").Value = Trim(LabelControl2.Text)
            cmPasta.Parameters("pcodusuario").Value = stUsuario.codusuario
            Try
                cn.Open()
                cmPasta.ExecuteNonQuery()
                cn.Close()
                ' The form closes only after the update succeeds; on error it stays open.
                Dispose()
            Catch ex As Exception
                If cn.State = ConnectionState.Open Then cn.Close()
                Call erro_comum()
            End Try
        End If
    End Sub

    Private Sub cmdBucarProposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBucarProposta.Click

        FolderBrowserDialog1.ShowNewFolderButton = False
        If LabelControl2.Text <> "NÃO DEFINIDA" Then
            ' The dialog starts at the current folder when one is set.
            FolderBrowserDialog1.SelectedPath = LabelControl2.Text
        End If
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            LabelControl2.Text = Trim(FolderBrowserDialog1.SelectedPath)
        End If


    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dispose()
    End Sub

    Private Sub pctHelp_Click(sender As System.Object, e As System.EventArgs) Handles pctHelp.Click
        ' The help form is given this form's Name through wc_formhelp before it is shown.
        wc_formhelp = Trim(Name)
        frmHelp.Show()
    End Sub
End Class
