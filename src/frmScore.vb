Imports System.Data.OleDb

Public Class frmScore

    Private Sub frmScore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblCliente.Text = wc_subtituloatalhorapido
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' Commission is premioliquido times comissaotrab over 100, so a premium of 1000 at 15
        ' gives 150. The left joins keep proposals even when line, insurer, producer or type is
        ' missing.
        cmd.CommandText = "select seg_pasta.codcli, seg_proposta.chaveproposta, seg_proposta.dtiniciovig, seg_proposta.dtfinalvig, ramos.nomeramo as ramo, seguradoras.descricao as seguradora, produtores.nome as produtor, apoiotipoproposta.descricaotipoproposta as descricao, seg_proposta.napolice as apolice, seg_proposta.premioliquido as premio, seg_proposta.premioliquido * seg_proposta.comissaotrab / 100 as comissao, (select count(*) from sinistro_processo where sinistro_processo.chaveproposta=seg_proposta.chaveproposta) as sinistros " & _
            "from ((((seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) left join ramos on seg_pasta.codramo=ramos.codramo) left join seguradoras on seg_proposta.codseg=seguradoras.codseg) left join produtores on seg_proposta.codprod=produtores.codprod) left join apoiotipoproposta on seg_proposta.tipoproposta=apoiotipoproposta.codtipoproposta where seg_pasta.codcli=@pcodcli order by seg_proposta.dtiniciovig desc"
        cmd.Parameters.Add("pcodcli", OleDbType.Integer)
        cmd.Parameters("pcodcli").Value = wn_codcli
        Try
            ' Cleared so that reopening the form does not stack a second copy of the rows. Fill
            ' opens and closes the connection itself when it is closed.
            DsDevClientes.score.Rows.Clear()
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(DsDevClientes.score)
        Catch ex As Exception
            erro_comum()
        End Try
        ' Totals run even after a load error, over whatever rows are in the table. Null premium,
        ' commission or claim counts are skipped rather than treated as zero.
        Dim wn_premio, wn_comissao As Decimal
        Dim wn_sinistros As Integer
        For Each r As DataRow In DsDevClientes.score.Rows
            If Not IsDBNull(r("premio")) Then wn_premio += r("premio")
            If Not IsDBNull(r("comissao")) Then wn_comissao += r("comissao")
            If Not IsDBNull(r("sinistros")) Then wn_sinistros += r("sinistros")
        Next
        ' The count covers every proposal of the client, because the query does not filter on
        ' status.
        lblApolices.Text = "Seguros: " & DsDevClientes.score.Rows.Count
        lblPremio.Text = "Prêmio total: " & Format(wn_premio, "n2")
        lblComissao.Text = "Comissão total: " & Format(wn_comissao, "n2")
        lblSinistros.Text = "Sinistros: " & wn_sinistros
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(GridControl1, "Score do Cliente - " & lblCliente.Text, True)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
