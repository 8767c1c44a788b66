Imports System.Data.OleDb

Public Class frmSelecionarOutroUsuario
    ' Out: wn_usuarioagenda, wc_usuarioagenda and wl_confirma.
    Private tbUsuarios As DataTable

    ''' <summary>
    ''' Runs each time the form becomes visible, not only on first load, so the list is rebuilt for
    ''' every opening; becoming hidden exits at once.
    ''' </summary>
    Private Sub frmSelecionarOutroUsuario_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        wl_confirma = False
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' Only owners whose agenda grants access to the logged-in user through
        ' agenda_permissao.libera_para appear, ordered by name.
        cmd.CommandText = "select usuarios.codusuario, usuarios.nomeusuario from agenda_permissao inner join usuarios on agenda_permissao.proprietario=usuarios.codusuario where agenda_permissao.libera_para=@plibera_para order by usuarios.nomeusuario"
        cmd.Parameters.Add("plibera_para", OleDbType.Integer)
        cmd.Parameters("plibera_para").Value = stUsuario.CODUSUARIO
        tbUsuarios = New DataTable
        Try
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(tbUsuarios)
        Catch ex As Exception
            ' After a failed query the grid is still bound and shows whatever tbUsuarios holds,
            ' possibly no rows.
            erro_comum()
        End Try
        GridControl1.DataSource = tbUsuarios
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' An empty list or no focused data row leaves the form open with wl_confirma still False.
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Code and name both come from the same tbUsuarios row, the one wn_linhadev gives for the
        ' grid.
        wn_usuarioagenda = tbUsuarios.Rows(wn_linhadev(GridView1))("codusuario")
        wc_usuarioagenda = Trim(tbUsuarios.Rows(wn_linhadev(GridView1))("nomeusuario").ToString)
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' A double-click takes the same checks and confirm path as the button.
        cmdConfirma_Click(cmdConfirma, EventArgs.Empty)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
