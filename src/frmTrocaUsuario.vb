Imports System.Data.OleDb

Public Class frmTrocaUsuario
    ''' <summary>
    ''' The rows of dtUsuarios line up index for index with the cmbUsuario items, so SelectedIndex
    ''' selects the matching row.
    ''' </summary>
    Dim dtUsuarios As New DataTable

    Private Sub frmTrocaUsuario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on load so that closing without confirming reports no switch.
        wl_confirma = False
        txtSenha.Clear()
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select codusuario,nomeusuario from usuarios order by nomeusuario"
        Dim da As New OleDbDataAdapter(cm)
        Try
            ' Rows are cleared before Fill because the field keeps earlier rows when the same form
            ' instance loads again.
            dtUsuarios.Rows.Clear()
            da.Fill(dtUsuarios)
        Catch ex As Exception
            erro_comum()
        End Try
        cmbUsuario.Items.Clear()
        For Each dr As DataRow In dtUsuarios.Rows
            cmbUsuario.Items.Add(Trim(dr("nomeusuario").ToString))
            ' The logged-in user's name is preselected when it appears in the list.
            If dr("codusuario") = stUsuario.CODUSUARIO Then cmbUsuario.SelectedIndex = cmbUsuario.Items.Count - 1
        Next
        ' When the current user is not in the list, the first name is selected instead. An empty
        ' list leaves nothing selected.
        If cmbUsuario.SelectedIndex < 0 And cmbUsuario.Items.Count > 0 Then cmbUsuario.SelectedIndex = 0
    End Sub

    Private Sub frmTrocaUsuario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtSenha.Focus()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If cmbUsuario.SelectedIndex < 0 Then
            mensagem("Selecione o Usuário.")
            cmbUsuario.Focus()
            Exit Sub
        End If
        Dim wn_codusuario As Integer = dtUsuarios.Rows(cmbUsuario.SelectedIndex)("codusuario")
        ' valida_usuario must accept the typed password for the chosen code before anything is
        ' written.
        If Not valida_usuario(wn_codusuario, txtSenha.Text) Then
            mensagem("Senha incorreta.")
            txtSenha.SelectAll()
            txtSenha.Focus()
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        ' When wc_tipodemaquina is "S", the update goes to parametros over cn; any other value
        ' sends it to tabela over cnConection. Neither update has a WHERE clause, so every row of
        ' that table gets the new code.
        cm.Connection = IIf(wc_tipodemaquina = "S", cn, cnConection)
        cm.CommandText = IIf(wc_tipodemaquina = "S", "update parametros set usuariologin=@pusuariologin", "update tabela set usuariologin=@pusuariologin")
        cm.Parameters.Add("pusuariologin", OleDbType.Integer)
        cm.Parameters("pusuariologin").Value = wn_codusuario
        Try
            cm.Connection.Open()
            cm.ExecuteNonQuery()
            cm.Connection.Close()
        Catch ex As Exception
            ' An error here shows no message: the connection is closed if it is still open, and
            ' the code below still confirms and closes the form.
            If cm.Connection.State = ConnectionState.Open Then cm.Connection.Close()
        End Try
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdTrocarSenha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrocarSenha.Click
        frmTrocarSenhaUsuario.ShowDialog()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub txtSenha_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSenha.KeyPress
        ' Enter in the password box runs Confirm. Setting Handled stops the key from being
        ' processed any further.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            cmdConfirma.PerformClick()
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
