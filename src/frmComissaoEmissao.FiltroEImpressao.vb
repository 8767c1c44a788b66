Partial Public Class frmComissaoEmissao

    ''' <summary>
    ''' Each checkbox enables only its own editor. cmdFiltrar reads the Checked state, not Enabled,
    ''' to decide whether a filter applies.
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

    Private Sub chkNome_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNome.CheckedChanged
        txtNome.Enabled = chkNome.Checked
    End Sub

    Private Sub chkApolice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkApolice.CheckedChanged
        txtApolice.Enabled = chkApolice.Checked
    End Sub

    ''' <summary>
    ''' Only a checked date must have a value, because unchecked sides are replaced by fixed bounds
    ''' in cmdFiltrar. The start is tested before the end. The first failure shows a message,
    ''' focuses that editor and returns False.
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

    ' The producer's commission instalments of the proposals produced in the period (by the date
    ' cmbData names): shared instalments (rateioigual='S') by his com_rateio share, the others when
    ' codprodextra is his; then his extra entries (com_extra) of the period.
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        If consiste_filtro() = False Then Exit Sub
        ' An unchecked side becomes 1850 or 2150, so the same parameterized range is always
        ' applied. For example, with only the start checked, the period runs from that date to
        ' 31/12/2150.
        Dim wd_inicio As Date = IIf(chkInicio.Checked, dteInicio.DateTime, CDate("01/01/1850"))
        Dim wd_final As Date = IIf(chkFinal.Checked, dteFinal.DateTime, CDate("31/12/2150"))
        ' SelectedIndex 0, 1 and 2 pick dtemissao, dtiniciovig and datacadastroproposta. The
        ' column name is concatenated into the select (aliased dataproducao), the where clause and
        ' the order by.
        Dim wc_data As String = Choose(cmbData.SelectedIndex + 1, "dtemissao", "dtiniciovig", "datacadastroproposta")
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select com_parcelas.*,seg_proposta." & wc_data & " as dataproducao,seg_proposta.chavepasta,seg_proposta.napolice,seg_proposta.nendosso,seg_proposta.nproposta,seg_proposta.premioliquido,seg_proposta.comissaotrab,seg_proposta.codprod as codprodproposta,seg_proposta.codigogrupo,ramos.tiporamo,ramos.nomeramo,seguradoras.descricao as nomeseguradora,clientes.nome as nomecliente" & _
            " from ((((com_parcelas inner join seg_proposta on com_parcelas.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) inner join clientes on seg_pasta.codcli=clientes.codcli" & _
            " where seg_proposta." & wc_data & " >= @pinicio and seg_proposta." & wc_data & " <= @pfinal"
        cmd.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = wd_inicio
        cmd.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = wd_final
        ' Each optional filter appends its condition and its parameter together, keeping them in
        ' step. OleDb binds by position, so the order is pinicio, pfinal, then line, insurer, name
        ' and policy as checked.
        If chkRamo.Checked Then
            cmd.CommandText = cmd.CommandText & " and seg_pasta.codramo=@pcodramo"
            cmd.Parameters.Add("pcodramo", OleDb.OleDbType.Integer).Value = cmbRamo.EditValue
        End If
        If chkSeguradora.Checked Then
            cmd.CommandText = cmd.CommandText & " and seg_proposta.codseg=@pcodseg"
            cmd.Parameters.Add("pcodseg", OleDb.OleDbType.Integer).Value = cmbSeguradora.EditValue
        End If
        If chkNome.Checked Then
            cmd.CommandText = cmd.CommandText & " and clientes.nome like @pnome"
            ' Name and policy match anywhere in the text; for example, SILVA becomes %SILVA%.
            cmd.Parameters.Add("pnome", OleDb.OleDbType.VarChar).Value = "%" & Trim(txtNome.Text) & "%"
        End If
        If chkApolice.Checked Then
            cmd.CommandText = cmd.CommandText & " and seg_proposta.napolice like @papolice"
            cmd.Parameters.Add("papolice", OleDb.OleDbType.VarChar).Value = "%" & Trim(txtApolice.Text) & "%"
        End If
        ' Index 1 keeps status 1 (RECEBIDO), index 2 keeps status 0 (ABERTO), and index 0 adds no
        ' condition. The extras below use the same mapping.
        If cmbStatusBaixa.SelectedIndex = 1 Then cmd.CommandText = cmd.CommandText & " and com_parcelas.status=1"
        If cmbStatusBaixa.SelectedIndex = 2 Then cmd.CommandText = cmd.CommandText & " and com_parcelas.status=0"
        If chkCancelados.Checked Then cmd.CommandText = cmd.CommandText & " and seg_proposta.tipomovimento=3"
        If chkEmitidos.Checked Then cmd.CommandText = cmd.CommandText & " and seg_proposta.emitido=1"
        cmd.CommandText = cmd.CommandText & " order by seg_proposta." & wc_data & ",clientes.nome"

        Dim cmdrateio As New OleDb.OleDbCommand
        cmdrateio.Connection = cn
        ' Run once per shared instalment to get the selected producer's percentage for that
        ' proposal, invoice and sequence.
        cmdrateio.CommandText = "select porcentagem from com_rateio where chaveproposta=@pchaveproposta and chavefatura=@pchavefatura and seq=@pseq and codprod=@pcodprod"
        cmdrateio.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdrateio.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdrateio.Parameters.Add("pseq", OleDb.OleDbType.Integer)
        cmdrateio.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        Dim cmdgrupo As New OleDb.OleDbCommand
        cmdgrupo.Connection = cn
        cmdgrupo.CommandText = "select descricaogrupo from gruposproposta where codigogrupo=@pcodigogrupo"
        cmdgrupo.Parameters.Add("pcodigogrupo", OleDb.OleDbType.Integer)

        ' All three tables are emptied first, so each filter replaces the previous result instead
        ' of adding to it.
        ds.Tables("comissoes").Clear()
        ds.Tables("comissoesextras").Clear()
        DsDevFinanceiro.cGeral.Rows.Clear()
        ' abrir_cn comes before the Fill so that Fill and every ExecuteScalar in both loops run
        ' before the cn.Close at the end.
        abrir_cn()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("comissoes"))
        For Each dr As DataRow In ds.Tables("comissoes").Rows
            Dim wn_porc As Double = 0
            ' For "S" rows the share is the com_rateio percentage, with a null chavefatura or seq
            ' sent as 0. Otherwise the share is 100 when codprodextra equals the selected
            ' producer. Any other case, or no or null com_rateio value, leaves 0 and the row is
            ' skipped.
            If dr("rateioigual") & "" = "S" Then
                cmdrateio.Parameters("pchaveproposta").Value = dr("chaveproposta")
                cmdrateio.Parameters("pchavefatura").Value = IIf(IsDBNull(dr("chavefatura")), 0, dr("chavefatura"))
                cmdrateio.Parameters("pseq").Value = IIf(IsDBNull(dr("seq")), 0, dr("seq"))
                cmdrateio.Parameters("pcodprod").Value = cmbProdutor.EditValue
                Dim wo As Object = cmdrateio.ExecuteScalar
                If Not (wo Is Nothing OrElse IsDBNull(wo)) Then wn_porc = wo
            ElseIf Val(dr("codprodextra") & "") = cmbProdutor.EditValue Then
                wn_porc = 100
            End If
            If wn_porc <> 0 Then
                Dim mdr As DataRow = DsDevFinanceiro.cGeral.NewRow
                mdr("data") = dr("dataproducao")
                mdr("dtprevista") = dr("data")
                mdr("valor") = IIf(IsDBNull(dr("valor")), 0, dr("valor"))
                mdr("vlrecebido") = IIf(IsDBNull(dr("vlrecebido")), 0, dr("vlrecebido"))
                mdr("seguradora") = dr("nomeseguradora")
                mdr("segurado") = dr("nomecliente")
                mdr("descricao") = Trim(gerar_nome_pastaproposta(dr("tiporamo"), dr("chaveproposta"), False, False))
                mdr("ramo") = dr("nomeramo")
                mdr("apolice") = dr("napolice") & ""
                mdr("endosso") = dr("nendosso") & ""
                mdr("nproposta") = dr("nproposta") & ""
                mdr("parcela") = dr("nparcela") & ""
                ' Status 0, 1 and 2 become ABERTO, RECEBIDO and CANCELADO. Val of a null reads as
                ' 0.
                mdr("status") = Choose(Val(dr("status") & "") + 1, "ABERTO", "RECEBIDO", "CANCELADO")
                mdr("proposta") = dr("chaveproposta")
                mdr("pasta") = dr("chavepasta")
                mdr("rateioigual") = dr("rateioigual") & ""
                mdr("chavefatura") = dr("chavefatura")
                mdr("seq") = dr("seq")
                mdr("codprodextra") = dr("codprodextra")
                mdr("premioliquido") = dr("premioliquido")
                mdr("ntitulo") = dr("ntitulo") & ""
                mdr("ctrabalhada") = dr("comissaotrab")
                mdr("rateioprodutor") = wn_porc
                ' The value here is the valor already converted, with null as 0. For example, 250
                ' at a 40 percent share gives a liqprodutor of 100.00.
                mdr("liqprodutor") = Math.Round(mdr("valor") * wn_porc / 100, 2)
                mdr("produtorproposta") = dr("codprodproposta")
                mdr("tipocomissao") = "C"
                cmdgrupo.Parameters("pcodigogrupo").Value = IIf(IsDBNull(dr("codigogrupo")), 0, dr("codigogrupo"))
                ' A null group is sent as 0. A missing or null name becomes an empty string
                ' through & "".
                mdr("grupo") = cmdgrupo.ExecuteScalar & ""
                DsDevFinanceiro.cGeral.Rows.Add(mdr)
            End If
        Next

        ' Extras carry no line, insurer, client or policy: with the filter applied to them, any of
        ' those filters leaves them out.
        If chkExtras.Checked And Not (chkFiltroExtra.Checked And (chkRamo.Checked Or chkSeguradora.Checked Or chkNome.Checked Or chkApolice.Checked Or chkCancelados.Checked Or chkEmitidos.Checked)) Then
            Dim cmdextra As New OleDb.OleDbCommand
            cmdextra.Connection = cn
            cmdextra.CommandText = "select * from com_extra where codprod=@pcodprod and data >= @pinicio and data <= @pfinal"
            If cmbStatusBaixa.SelectedIndex = 1 Then cmdextra.CommandText = cmdextra.CommandText & " and status=1"
            If cmbStatusBaixa.SelectedIndex = 2 Then cmdextra.CommandText = cmdextra.CommandText & " and status=0"
            cmdextra.CommandText = cmdextra.CommandText & " order by data"
            cmdextra.Parameters.Add("pcodprod", OleDb.OleDbType.Integer).Value = cmbProdutor.EditValue
            cmdextra.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = wd_inicio
            cmdextra.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = wd_final
            da = New OleDb.OleDbDataAdapter(cmdextra)
            da.Fill(ds.Tables("comissoesextras"))
            For Each dr As DataRow In ds.Tables("comissoesextras").Rows
                Dim mdr As DataRow = DsDevFinanceiro.cGeral.NewRow
                mdr("data") = dr("data")
                mdr("dtprevista") = dr("data")
                mdr("valor") = IIf(IsDBNull(dr("valor")), 0, dr("valor"))
                mdr("vlrecebido") = IIf(IsDBNull(dr("vlrecebido")), 0, dr("vlrecebido"))
                mdr("descricao") = dr("referente") & ""
                mdr("parcela") = dr("nparcela") & ""
                mdr("status") = Choose(Val(dr("status") & "") + 1, "ABERTO", "RECEBIDO", "CANCELADO")
                ' Extras belong wholly to their producer: a share of 100 and a net equal to valor.
                ' tipocomissao "E" makes the digital-file button refuse them.
                mdr("rateioprodutor") = 100
                mdr("liqprodutor") = mdr("valor")
                mdr("produtorproposta") = dr("codprod")
                mdr("tipocomissao") = "E"
                DsDevFinanceiro.cGeral.Rows.Add(mdr)
            Next
        End If
        cn.Close()
        ' AcceptChanges leaves all the rows added above in the Unchanged state.
        DsDevFinanceiro.AcceptChanges()
    End Sub

    Private Sub RepositoryItemImageEdit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemImageEdit2.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        With DsDevFinanceiro.cGeral.Rows(wn_linhadev(GridView1))
            ' Only "C" rows carry the proposal and folder keys that frmArqDigital is given below.
            If .Item("tipocomissao") <> "C" Then
                mensagem("Arquivo digital inexistente para este lançamento.")
                Exit Sub
            End If
            ' All these globals are set from the focused row before frmArqDigital opens as a
            ' dialog.
            wn_digitalorigem = enumTipoDigital.EmissaoApolice
            wn_digitalcodorigem = .Item("proposta")
            wn_auxchavepasta = .Item("pasta")
            wc_formdigital = Me.Name
            wc_tituloarqdigital = .Item("segurado")
            wc_subarqdigital = .Item("descricao")
        End With
        frmArqDigital.ShowDialog()
    End Sub

    Private Function titulo_periodo() As String
        Dim wc As String = ""
        ' Both dates checked give " de <start> até <end>"; neither gives an empty suffix.
        If chkInicio.Checked Then wc = " de " & formatdate(dteInicio.DateTime)
        If chkFinal.Checked Then wc = wc & " até " & formatdate(dteFinal.DateTime)
        Return wc
    End Function

    Private Sub imprime_grid(ByVal wc_titulo As String, ByVal wl_paisagem As Boolean)
        If GridView1.RowCount = 0 Then Exit Sub
        Dim printableComponentLink1 As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        printableComponentLink1.Component = Me.GridControl1
        ' The second title line is nome from the first row of the parametros table.
        wc_auxtitulogrid = wc_titulo & Chr(13) & Chr(10) & ds.Tables("parametros").Rows(0).Item("nome")
        ' wc_auxtitulogrid and wl_landscape are set before CreateDocument, which raises
        ' CreateMarginalHeaderArea for the handler attached here.
        AddHandler printableComponentLink1.CreateMarginalHeaderArea, AddressOf VariaveisPublicas.Link_CreateMarginalHeaderArea
        printableComponentLink1.Margins.Left = 40
        printableComponentLink1.Margins.Right = 40
        wl_landscape = wl_paisagem
        printableComponentLink1.Landscape = wl_paisagem
        printableComponentLink1.CreateDocument()
        printableComponentLink1.ShowPreview()
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' The total sums valor over every cGeral row, extras included.
        If GridView1.RowCount > 0 Then imprime_grid("Comissões por Emissão" & titulo_periodo() & " - " & cmbData.Text & " - Total R$ " & Format(DsDevFinanceiro.cGeral.Compute("sum(valor)", ""), "###,###,##0.00"), False)
    End Sub

    Private Sub cmdImpressaoProdutor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImpressaoProdutor.Click
        ' This total sums liqprodutor, the producer's net amount per row, instead of valor.
        If GridView1.RowCount > 0 Then imprime_grid("Comissões por Emissão - Produtor: " & Trim(cmbProdutor.Text) & titulo_periodo() & " - Líquido do Produtor R$ " & Format(DsDevFinanceiro.cGeral.Compute("sum(liqprodutor)", ""), "###,###,##0.00"), False)
    End Sub

    Private Sub cmdTabela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabela.Click
        ' The landscape table has no total. When the grid is empty, imprime_grid returns on its
        ' own.
        imprime_grid("Comissões por Emissão" & titulo_periodo(), True)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
