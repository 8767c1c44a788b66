Imports System.Data.OleDb

Public Class frmSegurosInativos
    ''' <summary>
    ''' The table is a form field that is cleared and refilled on each search, so the grid stays
    ''' bound to the same DataTable.
    ''' </summary>
    Dim wtab As New DataTable("inativos")

    Private Sub frmSegurosInativos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default period is the current month: on 15 March the start is 1 March, and the end
        ' is 1 April minus one day, giving 31 March.
        dteInicio.DateTime = New Date(Today.Year, Today.Month, 1)
        dteFinal.DateTime = dteInicio.DateTime.AddMonths(1).AddDays(-1)
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Only the date parts are compared, so time of day is ignored and equal dates give a
        ' one-day range.
        If dteFinal.DateTime.Date < dteInicio.DateTime.Date Then
            mensagem("Data final deve ser maior ou igual à data inicial.")
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' Both date limits are inclusive. The inner joins leave out proposals without a folder,
        ' client, line or insurer, while the left joins keep proposals with no reason or producer
        ' and return nulls in motivo and produtor.
        cm.CommandText = "select seg_proposta.dtfinalvig,clientes.nome,ramos.nomeramo,seguradoras.descricao as seguradora,seg_proposta.napolice,apoionaorenova.descricao as motivo,seg_proposta.obsprospect,produtores.nome as produtor " & _
            "from (((((seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) " & _
            "inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) " & _
            "left join apoionaorenova on seg_proposta.motivonaorenova=apoionaorenova.codigo) left join produtores on seg_proposta.codprod=produtores.codprod " & _
            "where seg_proposta.status=4 and seg_proposta.dtfinalvig >= @pinicio and seg_proposta.dtfinalvig <= @pfinal order by seg_proposta.dtfinalvig,clientes.nome"
        cm.Parameters.Add("pinicio", OleDbType.Date).Value = dteInicio.DateTime.Date
        cm.Parameters.Add("pfinal", OleDbType.Date).Value = dteFinal.DateTime.Date
        ' Old rows are cleared before the fill, so after an error the grid shows an empty or
        ' partly filled table.
        wtab.Clear()
        Try
            Dim adp As New OleDbDataAdapter(cm)
            adp.Fill(wtab)
        Catch ex As Exception
            erro_comum()
        End Try
        GridControl1.DataSource = wtab
        lblTotal.Text = "Total: " & wtab.Rows.Count
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' Printing is skipped when the search returned no rows.
        If GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(GridControl1, "Seguros Inativados de " & formatdate(dteInicio.DateTime) & " a " & formatdate(dteFinal.DateTime), True)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
