Imports System.Data.OleDb

Public Class frmPermissaoAgenda
    ' agenda_permissao: proprietario (the agenda's owner) lets libera_para see it.
    Private tbUsuarios As DataTable
    ''' <summary>
    ''' Users already granted access. Both tables are replaced on every reload and are read by grid
    ''' position in the click handlers.
    ''' </summary>
    Private tbLiberados As DataTable

    ''' <summary>
    ''' Runs every time the form becomes visible, so the lists are rebuilt whenever the form is
    ''' shown again, not only on first load.
    ''' </summary>
    Private Sub frmPermissaoAgenda_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        carrega_listas()
    End Sub

    Function carrega_listas() As Boolean
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' Both placeholders carry the current user's code and are added in the order they appear
        ' in the text.
        cmd.CommandText = "select codusuario, nomeusuario from usuarios where codusuario<>@pcodusuario and codusuario not in (select libera_para from agenda_permissao where proprietario=@pproprietario) order by nomeusuario"
        cmd.Parameters.Add("pcodusuario", OleDbType.Integer)
        cmd.Parameters.Add("pproprietario", OleDbType.Integer)
        cmd.Parameters("pcodusuario").Value = stUsuario.CODUSUARIO
        cmd.Parameters("pproprietario").Value = stUsuario.CODUSUARIO
        Dim cmdLiberados As New OleDbCommand
        cmdLiberados.Connection = cn
        cmdLiberados.CommandText = "select usuarios.codusuario, usuarios.nomeusuario from agenda_permissao inner join usuarios on agenda_permissao.libera_para=usuarios.codusuario where agenda_permissao.proprietario=@pproprietario order by usuarios.nomeusuario"
        cmdLiberados.Parameters.Add("pproprietario", OleDbType.Integer)
        cmdLiberados.Parameters("pproprietario").Value = stUsuario.CODUSUARIO
        ' New tables are built on every call; if a fill fails, the grids are bound to empty or
        ' partly filled tables.
        tbUsuarios = New DataTable
        tbLiberados = New DataTable
        Try
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(tbUsuarios)
            Dim daLiberados As New OleDbDataAdapter(cmdLiberados)
            daLiberados.Fill(tbLiberados)
        Catch ex As Exception
            erro_comum()
        End Try
        GridControl1.DataSource = tbUsuarios
        GridControl2.DataSource = tbLiberados
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Grants access to the focused available user; the reload then moves that user to the
        ' granted grid.
        grava_permissao("insert into agenda_permissao (proprietario,libera_para) values (@pproprietario,@plibera_para)", tbUsuarios.Rows(wn_linhadev(GridView1))("codusuario"))
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView2.RowCount = 0 Then Exit Sub
        If GridView2.FocusedRowHandle < 0 Then Exit Sub
        ' Revokes the focused granted user, who then reappears among the available ones.
        grava_permissao("delete from agenda_permissao where proprietario=@pproprietario and libera_para=@plibera_para", tbLiberados.Rows(wn_linhadev(GridView2))("codusuario"))
    End Sub

    Private Sub grava_permissao(ByVal wc_sql As String, ByVal wn_usuario As Integer)
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = wc_sql
        cmd.Parameters.Add("pproprietario", OleDbType.Integer)
        cmd.Parameters.Add("plibera_para", OleDbType.Integer)
        cmd.Parameters("pproprietario").Value = stUsuario.CODUSUARIO
        cmd.Parameters("plibera_para").Value = wn_usuario
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Reloads after every attempt, so both grids match the table.
        carrega_listas()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
