Imports System.Data.OleDb

Public Class frmTrocarSenhaUsuario

    Private Sub frmTrocarSenhaUsuario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Everything on this form acts on stUsuario, the logged-in user.
        lblUsuario.Text = "Usuário: " & stUsuario.NOMEUSUARIO
        txtSenhaAtual.Clear()
        txtNovaSenha.Clear()
        txtConfirma.Clear()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' The current password is checked before the new one is looked at.
        If Not valida_usuario(stUsuario.CODUSUARIO, txtSenhaAtual.Text) Then
            mensagem("Senha atual incorreta.")
            txtSenhaAtual.SelectAll()
            txtSenhaAtual.Focus()
            Exit Sub
        End If
        ' The pattern matches any text that contains a non-digit, so "12a4" is rejected and "1234"
        ' passes. Empty text is tested separately because the pattern does not match it.
        If txtNovaSenha.Text = "" Or txtNovaSenha.Text Like "*[!0-9]*" Then
            mensagem("A senha deve ser formada somente por números.")
            txtNovaSenha.Focus()
            Exit Sub
        End If
        If txtNovaSenha.Text <> txtConfirma.Text Then
            mensagem("A confirmação não confere com a nova senha.")
            txtConfirma.Focus()
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update usuarios set senhausuario=@psenhausuario where codusuario=@pcodusuario"
        cm.Parameters.Add("psenhausuario", OleDbType.VarChar)
        cm.Parameters.Add("pcodusuario", OleDbType.Integer)
        ' The value stored is the output of Criptografa_Senha, which also takes the user code, not
        ' the typed digits themselves.
        cm.Parameters("psenhausuario").Value = Criptografa_Senha(txtNovaSenha.Text, stUsuario.CODUSUARIO)
        cm.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            mensagem("Senha alterada.")
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
