Partial Public Class frmProducaoDetalhada

    ''' <summary>
    ''' Each checkbox enables its own filter control; the same checkboxes decide in cmdFiltar and
    ''' comando_producao whether that filter is applied.
    ''' </summary>
    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    Private Sub chkRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRamo.CheckedChanged
        cmbRamo.Enabled = chkRamo.Checked
    End Sub

    Private Sub chkSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeguradora.CheckedChanged
        cmbSeguradora.Enabled = chkSeguradora.Checked
    End Sub

    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub

    ''' <summary>
    ''' Only a checked bound needs a date; an unchecked bound is replaced by a distant default in
    ''' comando_producao.
    ''' </summary>
    Public Function consiste_filtro() As Boolean
        If chkInicio.Checked And dteInicio.EditValue = Nothing Then
            mensagem("Data de início do período inválida.")
            dteInicio.Focus()
            Return False
        End If
        If chkFinal.Checked And dteFinal.EditValue = Nothing Then
            mensagem("Data de final do período inválida.")
            dteFinal.Focus()
            Return False
        End If
        Return True
    End Function

    ' Proposals of lines other than 'P' count by net premium; 'P' lines and 'R' invoices (premium 0)
    ' count by their instalments, as in frmEvolucaoProducao.
    Private Sub cmdFiltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltar.Click
        If consiste_filtro() = False Then Exit Sub
        ' cmbData picks which proposal date the period applies to: index 0 is dtemissao, 1 is
        ' dtiniciovig and 2 is datacadastroproposta.
        Dim wc_data As String = "seg_proposta.dtemissao"
        If cmbData.SelectedIndex = 1 Then wc_data = "seg_proposta.dtiniciovig"
        If cmbData.SelectedIndex = 2 Then wc_data = "seg_proposta.datacadastroproposta"
        ' With chkDataPessoas checked, the instalment queries filter by instalment due date
        ' instead of the proposal date.
        Dim wc_parc As String = IIf(chkDataPessoas.Checked, "seg_parcelas.vencimento", wc_data)
        Dim wc_from As String = " inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) inner join produtores on seg_proposta.codprod=produtores.codprod) inner join clientes on seg_pasta.codcli=clientes.codcli"
        Dim wc_campos As String = "seg_proposta.chaveproposta,seg_proposta.chavepasta,seg_proposta.dtemissao,seg_proposta.dtiniciovig,seg_proposta.datacadastroproposta,seg_proposta.premioliquido,seg_proposta.comissaotrab,seg_proposta.emitido,seg_proposta.napolice,seg_proposta.nendosso,seg_proposta.nproposta,seg_proposta.tipoproposta,seg_proposta.codigogrupo,ramos.tiporamo,ramos.nomeramo,seguradoras.descricao as nomeseguradora,produtores.nome as nomeprodutor,clientes.nome as nomecliente,clientes.cpf,clientes.cnpj,clientes.pessoa"
        Dim wc_where As String = ""
        ' Each optional clause is appended only when its checkbox is on, the same test
        ' comando_producao uses to add the parameter.
        If chkRamo.Checked Then wc_where = wc_where & " and seg_pasta.codramo=@pcodramo"
        If chkSeguradora.Checked Then wc_where = wc_where & " and seg_proposta.codseg=@pcodseg"
        If chkProdutor.Checked Then wc_where = wc_where & " and seg_proposta.codprod=@pcodprod"
        ' Index 1 keeps only rows with emitido = 1 and index 2 only rows with emitido = 0; index 0
        ' adds no clause.
        Select Case cmbEmissao.SelectedIndex
            Case 1
                wc_where = wc_where & " and seg_proposta.emitido=1"
            Case 2
                wc_where = wc_where & " and seg_proposta.emitido=0"
        End Select
        ' chkPrimeiraParcela limits both instalment queries to instalment number 1.
        Dim wc_primeira As String = IIf(chkPrimeiraParcela.Checked, " and seg_parcelas.nparcela=1", "")

        ' The three staging tables and the result table are emptied first so a new filter never
        ' mixes with the previous results.
        ds.Tables("autore").Clear()
        ds.Tables("pessoas").Clear()
        ds.Tables("refatura").Clear()
        DsDevFinanceiro.pDetalhada.Rows.Clear()
        ' The connection opened here stays open through the three fills and every per-row lookup
        ' until it is closed after the loop.
        abrir_cn()
        ' Net-premium query: one row per proposal, excluding zero premium, with the net premium
        ' exposed as premio.
        Dim da As New OleDb.OleDbDataAdapter(comando_producao("select " & wc_campos & ",seg_proposta.premioliquido as premio from ((((seg_proposta" & wc_from & " where " & wc_data & " >= @pinicio and " & wc_data & " <= @pfinal and ramos.tiporamo<>'P' and premioliquido<>0" & wc_where))
        da.Fill(ds.Tables("autore"))
        ' Instalment query for 'P' lines: one row per instalment whose status is not 2, with
        ' parcelacalculo exposed as premio.
        da = New OleDb.OleDbDataAdapter(comando_producao("select " & wc_campos & ",seg_parcelas.parcelacalculo as premio,seg_parcelas.vencimento from (((((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta)" & wc_from & " where " & wc_parc & " >= @pinicio and " & wc_parc & " <= @pfinal and ramos.tiporamo='P' and seg_parcelas.status<>2" & wc_primeira & wc_where))
        da.Fill(ds.Tables("pessoas"))
        ' Same instalment query for 'R' lines, limited to proposals whose net premium is 0.
        da = New OleDb.OleDbDataAdapter(comando_producao("select " & wc_campos & ",seg_parcelas.parcelacalculo as premio,seg_parcelas.vencimento from (((((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta)" & wc_from & " where " & wc_parc & " >= @pinicio and " & wc_parc & " <= @pfinal and ramos.tiporamo='R' and seg_parcelas.status<>2 and premioliquido=0" & wc_primeira & wc_where))
        da.Fill(ds.Tables("refatura"))

        ' Three lookups are prepared once and run again for each row with a new parameter value.
        Dim cmdcomissao As New OleDb.OleDbCommand
        cmdcomissao.Connection = cn
        cmdcomissao.CommandText = "select sum(valor) from com_parcelas where chaveproposta=@pchaveproposta"
        cmdcomissao.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        Dim cmdgrupo As New OleDb.OleDbCommand
        cmdgrupo.Connection = cn
        cmdgrupo.CommandText = "select descricaogrupo from gruposproposta where codigogrupo=@pcodigogrupo"
        cmdgrupo.Parameters.Add("pcodigogrupo", OleDb.OleDbType.Integer)
        Dim cmdtipo As New OleDb.OleDbCommand
        cmdtipo.Connection = cn
        cmdtipo.CommandText = "select descricaotipoproposta from apoiotipoproposta where codtipoproposta=@pcodtipoproposta"
        cmdtipo.Parameters.Add("pcodtipoproposta", OleDb.OleDbType.Integer)

        ' wn_tipo 1, 2 and 3 walk autore, pessoas and refatura in turn, and the value is kept in
        ' tipods.
        For wn_tipo As Integer = 1 To 3
            For Each dr As DataRow In ds.Tables(CStr(Choose(wn_tipo, "autore", "pessoas", "refatura"))).Rows
                Dim mdr As DataRow = DsDevFinanceiro.pDetalhada.NewRow
                If wn_tipo = 1 Or Not chkDataPessoas.Checked Then
                    ' Mid from position 14 strips the 13-character prefix seg_proposta., so
                    ' seg_proposta.dtiniciovig reads column dtiniciovig, which wc_campos selects.
                    mdr("data") = dr(Mid(wc_data, 14))
                Else
                    ' Instalment rows take their due date when the period was applied to it.
                    mdr("data") = dr("vencimento")
                End If
                mdr("premio") = IIf(IsDBNull(dr("premio")), 0, dr("premio"))
                mdr("tipods") = wn_tipo
                mdr("seguradora") = dr("nomeseguradora")
                mdr("produtor") = dr("nomeprodutor")
                mdr("segurado") = dr("nomecliente")
                mdr("descricao") = Trim(gerar_nome_pastaproposta(dr("tiporamo"), dr("chaveproposta"), False, False))
                ' Appending an empty string turns a null into text that Val reads as 0, so a null
                ' emitido shows NÃO.
                mdr("emitido") = IIf(Val(dr("emitido") & "") = 1, "SIM", "NÃO")
                mdr("ramo") = dr("nomeramo")
                mdr("apolice") = dr("napolice") & ""
                mdr("nendosso") = dr("nendosso") & ""
                mdr("nproposta") = dr("nproposta") & ""
                mdr("proposta") = dr("chaveproposta")
                mdr("pasta") = dr("chavepasta")
                ' Rows with pessoa J show the CNPJ and all others the CPF; nulls become empty
                ' text.
                mdr("cpfcnpj") = IIf(dr("pessoa") & "" = "J", dr("cnpj") & "", dr("cpf") & "")
                mdr("porcentagemcomissao") = IIf(IsDBNull(dr("comissaotrab")), 0, dr("comissaotrab"))
                ' For refatura rows with chkComissaoTotal checked, the commission is computed from
                ' the row's own premium: 250.00 at 12 percent gives 30.00.
                If wn_tipo = 3 And chkComissaoTotal.Checked Then
                    mdr("comissaototal") = Math.Round(mdr("premio") * mdr("porcentagemcomissao") / 100, 2)
                Else
                    ' Otherwise the commission is the sum of com_parcelas for the proposal, or 0
                    ' when it has none, and every instalment row of one proposal gets that same
                    ' sum.
                    cmdcomissao.Parameters("pchaveproposta").Value = dr("chaveproposta")
                    Dim wo_total As Object = cmdcomissao.ExecuteScalar
                    mdr("comissaototal") = IIf(IsDBNull(wo_total) OrElse wo_total Is Nothing, 0, wo_total)
                End If
                ' Null codes look up 0; a missing description comes back as Nothing, and the
                ' appended empty string turns it into blank text.
                cmdgrupo.Parameters("pcodigogrupo").Value = IIf(IsDBNull(dr("codigogrupo")), 0, dr("codigogrupo"))
                mdr("grupo") = cmdgrupo.ExecuteScalar & ""
                cmdtipo.Parameters("pcodtipoproposta").Value = IIf(IsDBNull(dr("tipoproposta")), 0, dr("tipoproposta"))
                mdr("tipo") = cmdtipo.ExecuteScalar & ""
                DsDevFinanceiro.pDetalhada.Rows.Add(mdr)
            Next
        Next
        cn.Close()
        ' Marks all the built rows as unchanged.
        DsDevFinanceiro.AcceptChanges()
    End Sub

    ' Parameters bind by position: the period first, then line, insurer and producer as added to the text.
    Private Function comando_producao(ByVal wc_sql As String) As OleDb.OleDbCommand
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = wc_sql
        ' An unchecked bound falls back to a distant date, so the SQL keeps both comparisons and
        ' the two period parameters always come before the optional ones.
        cmd.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = IIf(chkInicio.Checked, dteInicio.DateTime, CDate("01/01/1850"))
        cmd.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = IIf(chkFinal.Checked, dteFinal.DateTime, CDate("31/12/2150"))
        If chkRamo.Checked Then cmd.Parameters.Add("pcodramo", OleDb.OleDbType.Integer).Value = cmbRamo.EditValue
        If chkSeguradora.Checked Then cmd.Parameters.Add("pcodseg", OleDb.OleDbType.Integer).Value = cmbSeguradora.EditValue
        If chkProdutor.Checked Then cmd.Parameters.Add("pcodprod", OleDb.OleDbType.Integer).Value = cmbProdutor.EditValue
        Return cmd
    End Function

    Private Sub cmdAjuste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAjuste.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Only tipods 1, the net-premium rows, can be adjusted; instalment rows are refused.
        If DsDevFinanceiro.pDetalhada.Rows(wn_linhadev(GridView1)).Item("tipods") <> 1 Then
            mensagem("O ajuste de prêmio vale apenas para seguros lançados pelo prêmio líquido.")
            Exit Sub
        End If
        frmAjustedePremio.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the digital file dialog for the focused row's proposal and folder, passing origin,
    ''' titles and the caller's name through public variables set just before.
    ''' </summary>
    Private Sub RepositoryItemImageEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemImageEdit1.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        With DsDevFinanceiro.pDetalhada.Rows(wn_linhadev(GridView1))
            wn_digitalorigem = enumTipoDigital.EmissaoApolice
            wn_digitalcodorigem = .Item("proposta")
            wn_auxchavepasta = .Item("pasta")
            wc_formdigital = Me.Name
            wc_tituloarqdigital = .Item("segurado")
            wc_subarqdigital = .Item("descricao")
        End With
        frmArqDigital.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the period text for report titles: both bounds give " de start até end", only the end
    ''' gives " até end", and neither gives nothing.
    ''' </summary>
    Private Function titulo_periodo() As String
        Dim wc As String = ""
        If chkInicio.Checked Then wc = " de " & formatdate(dteInicio.DateTime)
        If chkFinal.Checked Then wc = wc & " até " & formatdate(dteFinal.DateTime)
        Return wc
    End Function

    ''' <summary>
    ''' Prints GridControl1 through a DevExpress link with side margins of 40. The title, followed
    ''' by the first parametros row's nome, and the landscape flag are stored in public variables
    ''' before the document is created and previewed.
    ''' </summary>
    Private Sub imprime_grid(ByVal wc_titulo As String, ByVal wl_paisagem As Boolean)
        If GridView1.RowCount = 0 Then Exit Sub
        Dim printableComponentLink1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        printableComponentLink1.Component = Me.GridControl1
        wc_auxtitulogrid = wc_titulo & Chr(13) & Chr(10) & ds.Tables("parametros").Rows(0).Item("nome")
        AddHandler printableComponentLink1.CreateMarginalHeaderArea, AddressOf VariaveisPublicas.Link_CreateMarginalHeaderArea
        printableComponentLink1.Margins.Left = 40
        printableComponentLink1.Margins.Right = 40
        wl_landscape = wl_paisagem
        printableComponentLink1.Landscape = wl_paisagem
        printableComponentLink1.CreateDocument()
        printableComponentLink1.ShowPreview()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' The title carries the sum of premio over all result rows; the format always shows two
        ' decimals and at least 0.00.
        If GridView1.RowCount > 0 Then imprime_grid("Produção Detalhada" & titulo_periodo() & " - " & cmbData.Text & " - Total R$ " & Format(DsDevFinanceiro.pDetalhada.Compute("sum(premio)", ""), "###,###,##0.00"), False)
    End Sub

    Private Sub cmdTabela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabela.Click
        ' The table variant prints in landscape and omits the total.
        imprime_grid("Produção Detalhada" & titulo_periodo(), True)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
