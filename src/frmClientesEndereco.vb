Imports System.Data.OleDb

Public Class frmClientesEndereco

    Private Sub frmClientesEndereco_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' The inner join on enderecoscliente keeps only clients with at least one address and
        ' gives one row per address. Producer, address type and status are left joins, so a
        ' missing one yields nulls instead of dropping the row.
        cmd.CommandText = "select clientes.codcli, clientes.nome as clientes_nome, clientes.pessoa, clientes.sexo, clientes.nascimento, clientes.status, clientes.ecivil, produtores.nome as produtores_nome, apoiostatuscliente.descricao as descricao_status, apoioendereco.descricao, x.tipologradouro, x.logradouro, x.numero, x.complemento, x.bairro, x.cidade, x.estado, x.cep, x.padrao from (((clientes inner join enderecoscliente x on clientes.codcli=x.codcli) left join produtores on clientes.produtor=produtores.codprod) left join apoioendereco on x.codtipoendereco=apoioendereco.codigo) left join apoiostatuscliente on clientes.status=apoiostatuscliente.codigo order by clientes.nome"
        Try
            Dim da As New OleDbDataAdapter(cmd)
            ' The table is cleared first because Fill adds to rows already present, and reopening
            ' the form would otherwise pile up old rows.
            DsDevClientes.clientes_endereco.Rows.Clear()
            da.Fill(DsDevClientes.clientes_endereco)
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' An empty grid prints nothing.
        If GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(GridControl1, "Clientes - Endereços", True)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
