Imports System.Data.OleDb

Public Class frmAtendimentosCliente
    ' wn_auxvarint on opening: 1 the client in wn_codcli, 2 all clients.
    Private wn_modo As Integer
    ''' <summary>
    ''' Fixed at load, so later changes to wn_codcli elsewhere do not change which client this list
    ''' shows.
    ''' </summary>
    Private wn_cliente As Integer

    Private Sub frmAtendimentosCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wn_modo = wn_auxvarint
        wn_cliente = wn_codcli
        lblCliente.Text = IIf(wn_modo = 1, wc_subtituloatalhorapido, "Todos os clientes")
        ' The client-name column only matters when records of several clients are listed.
        colnomecliente.Visible = (wn_modo <> 1)
        carrega_atendimentos()
    End Sub

    Function carrega_atendimentos() As Boolean
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' The WHERE clause is added only in mode 1, and any other mode lists every client's
        ' records. The newest date and time come first. Access needs the nested parentheses to
        ' chain the four LEFT JOINs.
        cmd.CommandText = "SELECT atendimentocliente.*, usuarios.nomeusuario, apoiostatusatendimento.descricao AS descricaostatus, apoioatendimento.descricao AS descricaotipo, clientes.nome AS nomecliente FROM (((atendimentocliente LEFT JOIN usuarios ON atendimentocliente.codigousuario = usuarios.codusuario) LEFT JOIN apoiostatusatendimento ON atendimentocliente.codigostatus = apoiostatusatendimento.codigo) LEFT JOIN apoioatendimento ON atendimentocliente.codigotipo = apoioatendimento.codigo) LEFT JOIN clientes ON atendimentocliente.codcli = clientes.codcli" & IIf(wn_modo = 1, " WHERE atendimentocliente.codcli = @pcodcli", "") & " ORDER BY atendimentocliente.data DESC, atendimentocliente.hora DESC"
        ' The parameter is added only when the placeholder is in the SQL, so the parameter count
        ' matches in both modes.
        If wn_modo = 1 Then
            cmd.Parameters.Add("pcodcli", OleDbType.Integer)
            cmd.Parameters("pcodcli").Value = wn_cliente
        End If
        Try
            ' Clearing first keeps rows from an earlier load from lingering. The function returns
            ' True even when the load fails.
            DsDevClientes.atendimentocliente.Rows.Clear()
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(DsDevClientes.atendimentocliente)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' An empty grid and an unfocused row both leave nothing to open.
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        ' The record's chave reaches frmAtenderCliente through wn_auxvarint, together with
        ' operation "A".
        wn_auxvarint = DsDevClientes.atendimentocliente.Rows(wn_linhadev(GridView1)).Item("chave")
        ' Disposing the default instance makes the next reference build a new form, so the dialog
        ' does not reuse state from its last opening.
        frmAtenderCliente.Dispose()
        frmAtenderCliente.ShowDialog()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        If MsgBox("Pode excluir o atendimento selecionado?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from atendimentocliente where chave=@pchave"
        cmd.Parameters.Add("pchave", OleDbType.Integer)
        ' The key is read from the row focused at the moment of deletion.
        cmd.Parameters("pchave").Value = DsDevClientes.atendimentocliente.Rows(wn_linhadev(GridView1)).Item("chave")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' The list reloads whether or not the delete succeeded.
        carrega_atendimentos()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(GridControl1, "Atendimentos - " & lblCliente.Text, True)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
