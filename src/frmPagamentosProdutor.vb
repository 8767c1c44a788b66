''' <summary>
''' Lists the payments made to a producer in a date range, and prints them or opens a receipt. On
''' load, ds gets a "parametros" table, whose first nome goes into the print title, and a
''' "pagamentos" table. cmdFiltrar reads com_extrato into "pagamentos" and copies each entry into
''' DsGrafico.pagamentos_produtor, which the grid shows. Any change of producer empties that table,
''' so the grid never shows payments of a producer other than the selected one.
''' </summary>
Public Class frmPagamentosProdutor
    ''' <summary>
    ''' Holds the untyped "parametros" and "pagamentos" tables that criar_tabela creates on load.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmPagamentosProdutor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("parametros", ds)
        criar_tabela("pagamentos", ds)
        Try
            abrir_cn()
            carrega_tabela("parametros", "parametros", "nome", ds)
            ' The connection is closed before the table adapter fill, which is handed cn directly.
            cn.Close()
            ProdutoresTableAdapter.Connection = cn
            ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
        Catch ex As Exception
            erro_comum()
        End Try
        ' The form starts with no producer and open dates, so a filter needs a choice first.
        cmbProdutor.ItemIndex = -1
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        DsGrafico.pagamentos_produtor.Rows.Clear()
    End Sub

    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        If cmbProdutor.ItemIndex = -1 Then
            mensagem("Selecione o produtor.")
            cmbProdutor.Focus()
            Exit Sub
        End If
        ' Payments are the producer's statement entries posted by Pagar Produtor (pagamento S).
        ' An empty date leaves that end of the period open.
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select chaveextrato,dtlanca,descrlanca,vllanca,status from com_extrato where codprod=@pcodprod and pagamento='S' and dtlanca>=@pinicio and dtlanca<=@pfinal order by dtlanca,chaveextrato"
        cm.Parameters.Add("pcodprod", OleDb.OleDbType.Integer).Value = cmbProdutor.EditValue
        cm.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = IIf(dteInicio.EditValue Is Nothing, New Date(1850, 1, 1), dteInicio.DateTime.Date)
        ' The end date is stretched to its last second, so 31/03 becomes 31/03 23:59:59 and
        ' entries timed on that day are kept. An empty start or end falls back to 1850-01-01 or
        ' 2150-12-31.
        cm.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = IIf(dteFinal.EditValue Is Nothing, New Date(2150, 12, 31), dteFinal.DateTime.Date.AddDays(1).AddSeconds(-1))
        Try
            ds.Tables("pagamentos").Rows.Clear()
            Dim adp As New OleDb.OleDbDataAdapter(cm)
            adp.Fill(ds.Tables("pagamentos"))
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        DsGrafico.pagamentos_produtor.Rows.Clear()
        For Each wDrow As DataRow In ds.Tables("pagamentos").Rows
            With DsGrafico.pagamentos_produtor.Rows.Add()
                ' The receipt number shown is the statement key as text.
                .Item("recibo") = wDrow("chaveextrato").ToString
                .Item("data") = wDrow("dtlanca")
                .Item("lancamento") = wDrow("descrlanca")
                .Item("valor") = wDrow("vllanca")
                .Item("statuscodigo") = wDrow("status").ToString
                ' Only "A" reads ATIVO. Any other status, empty included, shows CANCELADO, while
                ' statuscodigo keeps the raw code.
                .Item("status") = IIf(wDrow("status").ToString = "A", "ATIVO", "CANCELADO")
            End With
        Next
        If DsGrafico.pagamentos_produtor.Rows.Count = 0 Then mensagem("Não existem pagamentos para este produtor no período.")
    End Sub

    Private Sub cmbProdutor_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProdutor.EditValueChanged
        ' The list always belongs to the producer shown, which the receipt reads.
        DsGrafico.pagamentos_produtor.Rows.Clear()
    End Sub

    Private Sub cmdRecibo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecibo.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' A row must be focused before frmPeriodoRecibo opens.
        frmPeriodoRecibo.ShowDialog()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        Dim printableLink As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())
        printableLink.Component = GridControl1
        ' The title uses the produtores row at cmbProdutor.ItemIndex and the first parametros row.
        ' Grid rows exist only after a filter with a producer chosen, and changing the producer
        ' empties them, so the index points at the listed producer.
        wc_auxtitulogrid = "Pagamentos Efetuados - " & Trim(DsetCadastro.produtores.Rows(cmbProdutor.ItemIndex)("nome").ToString) & vbNewLine & ds.Tables("parametros").Rows(0).Item("nome")
        AddHandler printableLink.CreateMarginalHeaderArea, New DevExpress.XtraPrinting.CreateAreaEventHandler(AddressOf Link_CreateMarginalHeaderArea)
        printableLink.Margins.Left = 40
        printableLink.Margins.Right = 40
        ' wl_landscape is set to match link.Landscape before the document is built.
        wl_landscape = False
        printableLink.Landscape = False
        printableLink.CreateDocument()
        printableLink.ShowPreview()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
