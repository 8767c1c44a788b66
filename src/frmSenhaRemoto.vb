''' <summary>
''' Checks a five-digit password against one derived from the registration value in row 0 of the
''' "controle" table of dsParametros. The textbox is cleared on load, focused on activation, and
''' keystrokes are filtered through so_numeros. On confirm, empty or short input is rejected with a
''' message, then senha_remoto builds the expected value. Only an exact match sets wl_confirma to
''' True before the form is disposed, while cancel disposes it without setting the flag.
''' </summary>
Public Class frmSenhaRemoto

    Private Sub frmSenhaRemoto_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtRegistro.Focus()
    End Sub

    Private Sub frmSenhaRemoto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtRegistro.Clear()
    End Sub


    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If txtRegistro.Text = "" Then
            Call mensagem("Digite a senha com 5 algarísmos que será fornecida por nosso suporte técnico.")
            txtRegistro.Focus()
            Exit Sub
        End If

        ' Only a lower bound is checked, so longer input is not rejected here and goes on to the
        ' exact comparison below.
        If Len(txtRegistro.Text) < 5 Then
            Call mensagem("Senha incompleta.")
            txtRegistro.Focus()
            Exit Sub
        End If

        '-------------------------------------------------------------------------------------------
        ' Monta a Senha Criptografada
        '-------------------------------------------------------------------------------------------
        Dim wc_senha As String

        wc_senha = senha_remoto(dsParametros.Tables("controle").Rows(0).Item("registro"))

        If txtRegistro.Text <> wc_senha Then
            Call mensagem("Senha incorreta.")
            txtRegistro.Focus()
            Exit Sub
        End If
        wl_confirma = True
        Me.Dispose()

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub txtRegistro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRegistro.KeyPress
        e.Handled = so_numeros(e, txtRegistro)
    End Sub

    Public Function senha_remoto(ByVal wc_registro As String) As String
        Dim wc_cripto As String
        Dim wc_senha As String

        ' Mid counts from 1, so characters 6 to 10 of the registration are the source digits, and
        ' Val turns a missing or non-digit character into 0.
        wc_cripto = Mid(wc_registro, 6, 5)
        wc_senha = ""

        ' Each source digit gets its own offset, 2 through 6 in order, and the second character of
        ' the strzero result becomes one password character.
        wc_senha &= Mid(strzero((Val(Mid(wc_cripto, 1, 1))) + 2, 2), 2, 1)
        wc_senha &= Mid(strzero((Val(Mid(wc_cripto, 2, 1))) + 3, 2), 2, 1)
        wc_senha &= Mid(strzero((Val(Mid(wc_cripto, 3, 1))) + 4, 2), 2, 1)
        wc_senha &= Mid(strzero((Val(Mid(wc_cripto, 4, 1))) + 5, 2), 2, 1)
        wc_senha &= Mid(strzero((Val(Mid(wc_cripto, 5, 1))) + 6, 2), 2, 1)

        Return wc_senha

    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form name is stored before frmHelp is shown.
        wc_formhelp = Trim(Me.Name.ToString)
        frmHelp.Show()
    End Sub

End Class
