''' <summary>
''' Totals the proposals of a chosen period per group, giving the count, net premium and commission,
''' plus each group's share of the premium and its average commission rate. Load creates the working
''' tables and reads the parameters row. Filtrar checks both dates, runs one grouped query into ds's
''' producao table, and hands it to carrega_producao, which fills DsRenovacoes.producao and the
''' totals label. Subclasses change only Agrupamento.
''' </summary>
Public Class frmProducaoRamo
    ''' <summary>
    ''' Holds the parametros and producao tables that Load creates; the raw query result is kept
    ''' here before it is formatted for display.
    ''' </summary>
    Public ds As New DataSet

    ' The column that names a group and the tables it comes from: the line here; frmProducaoSeguradora
    ' and frmProducaoProdutor, this screen totalled per insurer and per producer, override it.
    Protected Overridable ReadOnly Property Agrupamento() As String()
        Get
            Return New String() {"ramos.nomeramo", "(seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo"}
        End Get
    End Property

    Private Sub frmProducaoRamo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables must exist before carrega_tabela fills parametros and before cmdFiltrar
        ' fills producao; if reading the parameters fails, the error is reported and the form
        ' still opens.
        criar_tabela("parametros", ds)
        criar_tabela("producao", ds)
        Try
            abrir_cn()
            carrega_tabela("parametros", "parametros", "nome", ds)
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        cmbData.SelectedIndex = 0
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        lblTotal.Text = ""
        DsRenovacoes.producao.Rows.Clear()
    End Sub

    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        If dteInicio.EditValue Is Nothing Then
            mensagem("Data de início do período inválida.")
            dteInicio.Focus()
            Exit Sub
        End If
        If dteFinal.EditValue Is Nothing Then
            mensagem("Data final do período inválida.")
            dteFinal.Focus()
            Exit Sub
        End If
        ' Documents of the period by issue or cover start date, totalled per group (Agrupamento).
        Dim wc_data As String = IIf(cmbData.SelectedIndex = 1, "seg_proposta.dtiniciovig", "seg_proposta.dtemissao")
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        ' Agrupamento(0) is the selected description and also the group by and order by key, while
        ' Agrupamento(1) is the whole from clause; commission per document is premioliquido ×
        ' comissaotrab / 100, so 1000 at 15 gives 150.
        cm.CommandText = "select " & Agrupamento(0) & " as descricao, count(*) as ndocumentos, sum(seg_proposta.premioliquido) as premio, sum(seg_proposta.premioliquido*seg_proposta.comissaotrab/100) as comissao " & _
            "from " & Agrupamento(1) & " " & _
            "where " & wc_data & ">=@pinicio and " & wc_data & "<=@pfinal group by " & Agrupamento(0) & " order by " & Agrupamento(0)
        ' OleDb binds parameters by position, not by name, so pinicio must be added before pfinal
        ' to match the order of the placeholders.
        cm.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = dteInicio.DateTime.Date
        ' The end bound is the last second of the chosen day: a final date of the 10th becomes the
        ' 10th at 23:59:59, so documents stamped later that day still count.
        cm.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = dteFinal.DateTime.Date.AddDays(1).AddSeconds(-1)
        Try
            ds.Tables("producao").Rows.Clear()
            ' The adapter opens cn if it is closed and closes it again after Fill, so this handler
            ' does not call abrir_cn.
            Dim adp As New OleDb.OleDbDataAdapter(cm)
            adp.Fill(ds.Tables("producao"))
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        carrega_producao(ds.Tables("producao"))
    End Sub

    ''' <summary>
    ''' Makes two passes, because each group's share needs the grand totals first. Nulls count as 0.
    ''' Example: premiums of 300 and 100 total 400 and give ppremio 75.00 and 25.00, and commission
    ''' 30 on premium 300 gives mediacomissao 10.00. All values are stored as formatted text.
    ''' </summary>
    Function carrega_producao(ByVal dt As DataTable)
        Dim wn_premio, wn_comissao As Double
        Dim wn_docs As Integer
        For Each wDrow As DataRow In dt.Rows
            wn_premio += CDbl(IIf(IsDBNull(wDrow("premio")), 0, wDrow("premio")))
            wn_comissao += CDbl(IIf(IsDBNull(wDrow("comissao")), 0, wDrow("comissao")))
            wn_docs += wDrow("ndocumentos")
        Next
        DsRenovacoes.producao.Rows.Clear()
        For Each wDrow As DataRow In dt.Rows
            Dim wn_premiogrupo As Double = CDbl(IIf(IsDBNull(wDrow("premio")), 0, wDrow("premio"))), wn_comissaogrupo As Double = CDbl(IIf(IsDBNull(wDrow("comissao")), 0, wDrow("comissao")))
            With DsRenovacoes.producao.Rows.Add()
                .Item("descricao") = wDrow("descricao").ToString
                .Item("ndocumentos") = wDrow("ndocumentos").ToString
                .Item("premio") = Format(wn_premiogrupo, "###,###,##0.00")
                .Item("ppremio") = Format(IIf(wn_premio = 0, 0, wn_premiogrupo / wn_premio * 100), "##0.00")
                .Item("comissao") = Format(wn_comissaogrupo, "###,###,##0.00")
                .Item("mediacomissao") = Format(IIf(wn_premiogrupo = 0, 0, wn_comissaogrupo / wn_premiogrupo * 100), "##0.00")
            End With
        Next
        lblTotal.Text = "Documentos: " & wn_docs & "  Prêmio: R$ " & Format(wn_premio, "###,###,##0.00") & "  Comissão: R$ " & Format(wn_comissao, "###,###,##0.00")
        Return True
    End Function

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        link.Component = GridControl1
        ' The print title joins the caption, the period, the totals line and the name from the
        ' first parametros row, so parametros must hold a row.
        wc_auxtitulogrid = Me.Text & periodo_relatorio(dteInicio, dteFinal) & vbNewLine & lblTotal.Text & vbNewLine & ds.Tables("parametros").Rows(0)("nome")
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        link.Margins.Left = 40
        link.Margins.Right = 40
        wl_landscape = False
        link.Landscape = False
        ' The header handler is attached before CreateDocument so it runs while the pages are
        ' built.
        link.CreateDocument()
        link.ShowPreview()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
