Imports System.Data.OleDb

Public Class frmImportarRelacionamento
    ' Out: wn_auxvarint = chave of the chosen relacaocliente row, wl_confirmanivel2.

    Private Sub frmImportarRelacionamento_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Runs only when the form is shown, so every showing requeries.
        If Not Me.Visible Then Exit Sub
        ' Reset so that any close other than a confirm reports False.
        wl_confirmanivel2 = False
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' The inner join drops relations whose codcli has no client. The left join keeps relations
        ' with no matching apoiorelacao row, and their descricao comes back null.
        cmd.CommandText = "select clientes.nome as nomecliente, relacaocliente.chave, relacaocliente.nome, apoiorelacao.descricao from (relacaocliente inner join clientes on relacaocliente.codcli=clientes.codcli) left join apoiorelacao on relacaocliente.codtiporelacionamento=apoiorelacao.codigo order by relacaocliente.nome"
        Try
            ' The typed table is emptied before Fill so that a repeat showing does not add
            ' duplicate rows.
            DsDevClientes.relacaocliente.Rows.Clear()
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(DsDevClientes.relacaocliente)
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The key is taken from the dataset row that wn_linhadev gives for GridView1, so the grid
        ' must stay bound to DsDevClientes.relacaocliente.
        wn_auxvarint = DsDevClientes.relacaocliente.Rows(wn_linhadev(GridView1)).Item("chave")
        ' The caller should use wn_auxvarint only when this flag is True.
        wl_confirmanivel2 = True
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        cmdConfirma_Click(cmdConfirma, EventArgs.Empty)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Cancel leaves wn_auxvarint as it was.
        wl_confirmanivel2 = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
