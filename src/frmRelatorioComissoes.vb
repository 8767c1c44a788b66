''' <summary>
''' Lists open commission instalments whose expected date falls in a chosen period, and prints that
''' list. Load creates the parameter and result tables and reads the parameters table. Filtrar runs
''' one OleDb query into ds.Tables("comissoes"), copies each row as formatted text into
''' DsRenovacoes.comissoesrecebergeral and sums the raw values into lblTotal. Imprimir needs
''' GridView1 to hold rows, and it reads the first parameters row, so Load must have filled that
''' table.
''' </summary>
Public Class frmRelatorioComissoes
    Public ds As New DataSet

    Private Sub frmRelatorioComissoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("parametros", ds)
        criar_tabela("comissoes", ds)
        Try
            abrir_cn()
            carrega_tabela("parametros", "parametros", "nome", ds)
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Both dates start empty, so Filtrar refuses to query until the user picks them; rows left
        ' from an earlier use of the display table are also dropped.
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        lblTotal.Text = ""
        DsRenovacoes.comissoesrecebergeral.Rows.Clear()
    End Sub

    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        ' The start date is checked first, so when both dates are missing only the start editor
        ' gets focus.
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
        ' Open commission instalments (status 0) expected within the period.
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select com_parcelas.data, com_parcelas.valor, com_parcelas.nparcela, seguradoras.descricao as seguradora, ramos.nomeramo, ramos.tiporamo, seg_proposta.napolice, seg_proposta.chaveproposta, clientes.nome " & _
            "from ((((com_parcelas inner join seg_proposta on com_parcelas.chaveproposta=seg_proposta.chaveproposta) " & _
            "inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) " & _
            "inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) inner join clientes on seg_pasta.codcli=clientes.codcli " & _
            "where com_parcelas.status=0 and com_parcelas.data>=@pinicio and com_parcelas.data<=@pfinal order by com_parcelas.data, clientes.nome"
        ' OleDb binds these parameters by position, not by name, so the Add order must match the
        ' order of @pinicio and @pfinal in the SQL.
        cm.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = dteInicio.DateTime.Date
        ' The end bound becomes the last second of the chosen day, so instalments stored with a
        ' time on that day still match; a final date of the 31st becomes the 31st at 23:59:59.
        cm.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = dteFinal.DateTime.Date.AddDays(1).AddSeconds(-1)
        Dim wn_total As Double = 0
        Try
            abrir_cn()
            ' Both the raw table and the display table are cleared before filling, so a second
            ' Filtrar replaces the list instead of appending to it.
            ds.Tables("comissoes").Rows.Clear()
            Dim adp As New OleDb.OleDbDataAdapter(cm)
            adp.Fill(ds.Tables("comissoes"))
            DsRenovacoes.comissoesrecebergeral.Rows.Clear()
            For Each wDrow As DataRow In ds.Tables("comissoes").Rows
                With DsRenovacoes.comissoesrecebergeral.Rows.Add()
                    .Item("dtprevista") = formatdate(wDrow("data"))
                    .Item("vlprevisto") = Format(wDrow("valor"), "###,###,##0.00")
                    .Item("parcela") = wDrow("nparcela").ToString
                    ' Only dates strictly before today count as overdue ("VENCIDA"), so an
                    ' instalment due today still shows "A VENCER".
                    .Item("status") = IIf(CDate(wDrow("data")).Date < Today, "VENCIDA", "A VENCER")
                    .Item("segurado") = wDrow("nome")
                    .Item("seguradora") = wDrow("seguradora")
                    .Item("ramo") = wDrow("nomeramo")
                    .Item("apolice") = wDrow("napolice").ToString
                    .Item("descricao") = Trim(gerar_nome_pastaproposta(wDrow("tiporamo"), wDrow("chaveproposta"), False, False))
                End With
                ' The total adds the raw database value rather than the formatted text stored in
                ' vlprevisto.
                wn_total += wDrow("valor")
            Next
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' This runs even after an error was reported, so the label shows whatever total had been
        ' reached before the failure.
        lblTotal.Text = "Total a Receber: R$ " & Format(wn_total, "###,###,##0.00")
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        link.Component = GridControl1
        ' Reading Rows(0) of parametros needs that table to hold at least one row, or printing
        ' throws.
        wc_auxtitulogrid = "Relatório de Comissões - A Receber" & periodo_relatorio(dteInicio, dteFinal) & " - " & lblTotal.Text & vbNewLine & ds.Tables("parametros").Rows(0)("nome")
        ' The title travels in wc_auxtitulogrid rather than on the link, so it is set before
        ' CreateDocument, which raises CreateMarginalHeaderArea while it builds the pages.
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        link.Margins.Left = 40
        link.Margins.Right = 40
        wl_landscape = True
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is told which screen asked for it through wc_formhelp, so the name is set
        ' before it is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
