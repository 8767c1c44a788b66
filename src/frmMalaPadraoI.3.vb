Partial Public Class frmMalaPadraoI

    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    Private Sub chkDia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDia.CheckedChanged
        cmbDia.Enabled = chkDia.Checked
    End Sub

    Private Sub chkBase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBase.CheckedChanged
        cmbBase.Enabled = chkBase.Checked
    End Sub

    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub

    Private Sub chkRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRamo.CheckedChanged
        cmbRamo.Enabled = chkRamo.Checked
    End Sub

    Private Sub chkSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeguradora.CheckedChanged
        cmbSeguradora.Enabled = chkSeguradora.Checked
    End Sub

    Private Sub cmbCarta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCarta.SelectedIndexChanged
        If cmbCarta.SelectedIndex < 0 Or cmbCarta.SelectedIndex >= ds.Tables("cartas").Rows.Count Then Exit Sub
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
    End Sub

    Private Sub cmbCor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCor.SelectedIndexChanged
        posiciona_preview()
    End Sub

    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        filtrar_clientes()
    End Sub

    ' Lists in dbgFiltro who gets the letter of wn_tipocarta: 1 renewals (policies ending in the
    ' period), 2 birthdays (month and day), 3 licensing (vehicles whose plate ending is due in the
    ' month), 4 CNH expiring in the period, 5 vehicles with the tracker chosen, 6 open instalments
    ' due in the period (of the payment form chosen). The base sends to clients, their
    ' relationships or both.
    Function filtrar_clientes() As Boolean
        If (chkInicio.Checked And dteInicio.EditValue = Nothing) Or (chkFinal.Checked And dteFinal.EditValue = Nothing) Then
            mensagem("Informe as datas do período.")
            Return False
        End If
        Dim wl_seguro As Boolean = (wn_tipocarta = 1 Or wn_tipocarta = 3 Or wn_tipocarta = 5 Or wn_tipocarta = 6)
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        Dim wc_campos As String = "clientes.codcli,clientes.nome,clientes.nascimento,clientes.produtor"
        Dim wc_from As String = "clientes"
        Dim wc_where As String = "clientes.codcli<>0"
        If wl_seguro Then
            wc_campos &= ",seg_proposta.chaveproposta,seg_proposta.dtfinalvig,seg_proposta.napolice,ramos.tiporamo,seguradoras.descricao as nomeseguradora"
            wc_from = "(((seg_proposta inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg"
            wc_where = "seg_proposta.status=1"
        End If
        Select Case wn_tipocarta
            Case 1
                wc_where &= " and seg_proposta.dtfinalvig >= @pinicio and seg_proposta.dtfinalvig <= @pfinal"
                adiciona_periodo(cmd)
            Case 2
                wc_where &= " and Month(clientes.nascimento)=@pmes"
                cmd.Parameters.Add("pmes", OleDb.OleDbType.Integer).Value = cmbMes.SelectedIndex + 1
                If chkDia.Checked Then
                    wc_where &= " and Day(clientes.nascimento)=@pdia"
                    cmd.Parameters.Add("pdia", OleDb.OleDbType.Integer).Value = cmbDia.SelectedIndex + 1
                End If
            Case 4
                wc_campos &= ",clientes.validadecnh"
                wc_where &= " and clientes.validadecnh >= @pinicio and clientes.validadecnh <= @pfinal"
                adiciona_periodo(cmd)
            Case 3, 5
                wc_campos &= ",seg_itensauto.chaveitem,seg_itensauto.descr,seg_itensauto.placa,seg_itensauto.finalplaca,seg_itensauto.licenciamento"
                wc_from = "(" & wc_from & ") inner join seg_itensauto on seg_itensauto.chaveproposta=seg_proposta.chaveproposta"
                If wn_tipocarta = 5 And cmbMes.SelectedIndex >= 0 Then
                    wc_where &= " and seg_itensauto.rastreador=@prastreador"
                    cmd.Parameters.Add("prastreador", OleDb.OleDbType.Integer).Value = ds.Tables("apoiorastreador").Rows(cmbMes.SelectedIndex).Item("codigo")
                End If
            Case 6
                wc_campos &= ",seg_parcelas.chaveparcela,seg_parcelas.nparcela,seg_parcelas.valor,seg_parcelas.vencimento,seg_parcelas.formapag"
                wc_from = "(" & wc_from & ") inner join seg_parcelas on seg_parcelas.chaveproposta=seg_proposta.chaveproposta"
                wc_where &= " and seg_parcelas.status=0 and seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal"
                adiciona_periodo(cmd)
                If chkBase.Checked And cmbBase.SelectedIndex >= 0 Then
                    wc_where &= " and seg_parcelas.formapag=@pformapag"
                    cmd.Parameters.Add("pformapag", OleDb.OleDbType.Integer).Value = ds.Tables("formas").Rows(cmbBase.SelectedIndex).Item("codigo")
                End If
        End Select
        If wl_seguro And chkRamo.Checked And cmbRamo.SelectedIndex >= 0 Then
            wc_where &= " and seg_pasta.codramo=@pcodramo"
            cmd.Parameters.Add("pcodramo", OleDb.OleDbType.Integer).Value = ds.Tables("ramos").Rows(cmbRamo.SelectedIndex).Item("codramo")
        End If
        If wl_seguro And chkSeguradora.Checked And cmbSeguradora.SelectedIndex >= 0 Then
            wc_where &= " and seg_proposta.codseg=@pcodseg"
            cmd.Parameters.Add("pcodseg", OleDb.OleDbType.Integer).Value = ds.Tables("seguradoras").Rows(cmbSeguradora.SelectedIndex).Item("codseg")
        End If
        If chkProdutor.Checked And cmbProdutor.SelectedIndex >= 0 Then
            wc_where &= " and clientes.produtor=@pprodutor"
            cmd.Parameters.Add("pprodutor", OleDb.OleDbType.Integer).Value = ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex).Item("codprod")
        End If
        If chkAtivos.Checked Then wc_where &= " and clientes.status=1"
        If optFisica.Checked Then wc_where &= " and clientes.pessoa='F'"
        If optJuridica.Checked Then wc_where &= " and clientes.pessoa='J'"
        cmd.CommandText = "select " & wc_campos & " from " & wc_from & " where " & wc_where & " order by clientes.nome"

        ' Base: 0 clients, 1 relationships, 2 both; letter type 6 uses cmbBase for the payment form.
        Dim wn_base As Integer = 0
        If wn_tipocarta <> 6 And chkBase.Checked Then wn_base = cmbBase.SelectedIndex

        Dim cmdendereco As New OleDb.OleDbCommand
        cmdendereco.Connection = cn
        cmdendereco.CommandText = "select tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep from enderecoscliente where codcli=@pcodcli order by padrao desc"
        cmdendereco.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdrelacao As New OleDb.OleDbCommand
        cmdrelacao.Connection = cn
        cmdrelacao.CommandText = "select * from relacaocliente where codcli=@pcodcli order by nome"
        cmdrelacao.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)

        ds.Tables("filtro").Clear()
        ds.Tables("filtrorelacao").Clear()
        dbgFiltro.Rows.Clear()
        abrir_cn()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("filtro"))
        For Each dr As DataRow In ds.Tables("filtro").Rows
            Dim wc_bem As String = ""
            Dim wc_data As String = ""
            Dim wc_diverso As String = ""
            Dim wn_chave As Integer = 0
            Select Case wn_tipocarta
                Case 1
                    wc_bem = Trim(gerar_nome_pastaproposta(dr("tiporamo"), dr("chaveproposta"), False, False))
                    wc_data = formatdatenull(dr("dtfinalvig"))
                    wc_diverso = "Apólice: " & dr("napolice")
                    wn_chave = dr("chaveproposta")
                Case 3, 5
                    If wn_tipocarta = 3 Then
                        Dim wc_final As String = Trim(dr("finalplaca") & "")
                        If wc_final = "" Then wc_final = Strings.Right(Trim(dr("placa") & ""), 1)
                        Dim wl_mes As Boolean = False
                        For Each lic As DataRow In ds.Tables("licenciamento").Rows
                            If Val(lic("final") & "") = Val(wc_final) And wc_final <> "" Then
                                wl_mes = (Val(IIf(Val(dr("licenciamento") & "") = 2, lic("caminhao"), lic("veiculo")) & "") = cmbMes.SelectedIndex + 1)
                            End If
                        Next
                        If Not wl_mes Then Continue For
                        wc_data = cmbMes.Text
                    End If
                    wc_bem = Trim(dr("descr") & "")
                    wc_diverso = "Placa: " & Trim(dr("placa") & "")
                    wn_chave = dr("chaveitem")
                Case 4
                    wc_data = formatdatenull(dr("validadecnh"))
                Case 6
                    wc_bem = Trim(gerar_nome_pastaproposta(dr("tiporamo"), dr("chaveproposta"), False, False))
                    wc_data = formatdatenull(dr("vencimento"))
                    wn_chave = dr("chaveparcela")
            End Select
            If wn_base <> 1 Then
                cmdendereco.Parameters("pcodcli").Value = dr("codcli")
                Dim dtend As New DataTable
                Dim daend As New OleDb.OleDbDataAdapter(cmdendereco)
                daend.Fill(dtend)
                inclui_filtro(dr, dr("nome"), If(dtend.Rows.Count > 0, dtend.Rows(0), Nothing), dr("codcli"), wn_chave, dr("nascimento"), wc_bem, wc_data, wc_diverso)
            End If
            If wn_base <> 0 Then
                cmdrelacao.Parameters("pcodcli").Value = dr("codcli")
                Dim da2 As New OleDb.OleDbDataAdapter(cmdrelacao)
                ds.Tables("filtrorelacao").Clear()
                da2.Fill(ds.Tables("filtrorelacao"))
                For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                    ' Birthday letters go to the relationships born in the month (and day) chosen.
                    If wn_tipocarta = 2 Then
                        If IsDBNull(rel("nascimento")) Then Continue For
                        If Month(rel("nascimento")) <> cmbMes.SelectedIndex + 1 Then Continue For
                        If chkDia.Checked And DateAndTime.Day(rel("nascimento")) <> cmbDia.SelectedIndex + 1 Then Continue For
                    End If
                    inclui_filtro(dr, rel("nome"), rel, -rel("chave"), wn_chave, rel("nascimento"), wc_bem, wc_data, wc_diverso)
                Next
            End If
        Next
        ' Relationships whose client was not listed (birthday of a relative of a client born in
        ' another month).
        If wn_tipocarta = 2 And wn_base <> 0 Then
            Dim cmdrel2 As New OleDb.OleDbCommand
            cmdrel2.Connection = cn
            cmdrel2.CommandText = "select relacaocliente.*,clientes.produtor from relacaocliente inner join clientes on relacaocliente.codcli=clientes.codcli where Month(relacaocliente.nascimento)=@pmes" & IIf(chkAtivos.Checked, " and clientes.status=1", "") & " order by relacaocliente.nome"
            cmdrel2.Parameters.Add("pmes", OleDb.OleDbType.Integer).Value = cmbMes.SelectedIndex + 1
            ds.Tables("filtrorelacao").Clear()
            Dim da3 As New OleDb.OleDbDataAdapter(cmdrel2)
            da3.Fill(ds.Tables("filtrorelacao"))
            For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                If chkDia.Checked And DateAndTime.Day(rel("nascimento")) <> cmbDia.SelectedIndex + 1 Then Continue For
                If chkProdutor.Checked AndAlso Val(rel("produtor") & "") <> ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex).Item("codprod") Then Continue For
                If ds.Tables("filtro").Select("codcli=" & CInt(rel("codcli"))).Length > 0 Then Continue For
                inclui_filtro(rel, rel("nome"), rel, -rel("chave"), 0, rel("nascimento"), "", "", "")
            Next
        End If
        cn.Close()

        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            For j As Integer = 0 To dbgEnvio.Rows.Count - 1
                If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", j).Value And dbgFiltro.Item("DUPLICIDADEF2", i).Value = dbgEnvio.Item("DUPLICIDADE2", j).Value Then
                    dbgFiltro.Item("STATUSF", i).Value = True
                    Exit For
                End If
            Next
        Next
        Return True
    End Function

    Private Sub adiciona_periodo(ByVal cmd As OleDb.OleDbCommand)
        cmd.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = IIf(chkInicio.Checked, dteInicio.DateTime, CDate("01/01/1850"))
        cmd.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = IIf(chkFinal.Checked, dteFinal.DateTime, CDate("31/12/2150"))
    End Sub

    ' One row of dbgFiltro; the producer is the client's (its signature, e-mail and phone).
    Private Sub inclui_filtro(ByVal dr As DataRow, ByVal wc_nome As Object, ByVal dre As DataRow, ByVal wn_dup As Integer, ByVal wn_dup2 As Integer, ByVal wd_nascimento As Object, ByVal wc_bem As String, ByVal wc_data As String, ByVal wc_diverso As String)
        Dim wc_endereco As String = ""
        If dre IsNot Nothing Then
            If Not IsDBNull(dre("logradouro")) Then wc_endereco = Trim(Trim(dre("tipologradouro") & "") & " " & Trim(dre("logradouro") & "") & " " & Trim(dre("numero") & "") & " " & Trim(dre("complemento") & ""))
        End If
        If wc_endereco = "" And chkEndCadastrado.Checked Then Exit Sub
        Dim x As Integer = dbgFiltro.Rows.Add()
        dbgFiltro.Item("CLIENTEF", x).Value = Trim(wc_nome & "")
        dbgFiltro.Item("ENDERECOF", x).Value = IIf(wc_endereco = "", "(NÃO CADASTRADO)", wc_endereco)
        If wc_endereco <> "" Then
            dbgFiltro.Item("BAIRROF", x).Value = Trim(dre("bairro") & "")
            dbgFiltro.Item("CIDADEF", x).Value = Trim(dre("cidade") & "")
            dbgFiltro.Item("ESTADOF", x).Value = Trim(dre("estado") & "")
            dbgFiltro.Item("CEPF", x).Value = Trim(dre("cep") & "")
        End If
        dbgFiltro.Item("NASCIMENTO", x).Value = wd_nascimento
        dbgFiltro.Item("STATUSF", x).Value = False
        dbgFiltro.Item("CODCLIENTEF", x).Value = dr("codcli")
        dbgFiltro.Item("DUPLICIDADEF", x).Value = wn_dup
        dbgFiltro.Item("DUPLICIDADEF2", x).Value = wn_dup2
        dbgFiltro.Item("BEMF", x).Value = wc_bem
        dbgFiltro.Item("DATAF", x).Value = wc_data
        dbgFiltro.Item("DIVERSOF", x).Value = wc_diverso
        If dr.Table.Columns.Contains("nomeseguradora") Then dbgFiltro.Item("SEGURADORAF", x).Value = Trim(dr("nomeseguradora") & "")
        If dr.Table.Columns.Contains("nparcela") Then
            dbgFiltro.Item("PARCELAF", x).Value = dr("nparcela") & ""
            dbgFiltro.Item("VALORF", x).Value = Format(dr("valor"), "###,###,##0.00")
            For Each fp As DataRow In ds.Tables("formas").Rows
                If fp("codigo") & "" = dr("formapag") & "" Then dbgFiltro.Item("FORMAF", x).Value = fp("descricao")
            Next
        End If
        For Each pr As DataRow In ds.Tables("produtores").Rows
            If pr("codprod") & "" = dr("produtor") & "" Then
                dbgFiltro.Item("PRODUTORF", x).Value = Trim(pr("nome") & "")
                dbgFiltro.Item("PRODUTORASSINAF", x).Value = Trim(pr("nomeassi") & "")
                dbgFiltro.Item("ASSINATURAPRODUTORF", x).Value = Trim(pr("logoi") & "")
                Dim cmdp As New OleDb.OleDbCommand
                cmdp.Connection = cn
                cmdp.CommandText = "select internet from internetprodutor where codprod=@pcodprod and codtipointernet=1 order by padrao desc"
                cmdp.Parameters.Add("pcodprod", OleDb.OleDbType.Integer).Value = pr("codprod")
                dbgFiltro.Item("EMAILPRODUTORF", x).Value = Trim(cmdp.ExecuteScalar & "")
                cmdp.CommandText = "select telefone from fonesprodutor where codprod=@pcodprod"
                dbgFiltro.Item("FONEPRODUTORF", x).Value = Trim(cmdp.ExecuteScalar & "")
            End If
        Next
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If dbgEnvio.Rows.Count = 0 Or dbgEnvio.CurrentRow Is Nothing Then Exit Sub
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", dbgEnvio.CurrentRow.Index).Value And dbgFiltro.Item("DUPLICIDADEF2", i).Value = dbgEnvio.Item("DUPLICIDADE2", dbgEnvio.CurrentRow.Index).Value Then
                dbgFiltro.Item("STATUSF", i).Value = False
                Exit For
            End If
        Next
        dbgEnvio.Rows.Remove(dbgEnvio.CurrentRow)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click, cmdVoltar1.Click
        Me.Close()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click, pctHelp2.Click
        wc_formhelp = Trim(Me.Name.ToString)
        frmHelp.Show()
    End Sub

    Private Sub frmMalaPadraoI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New System.Drawing.Point(800, wn_heightform)
        Me.CenterToParent()
        For Each wc_tabela As String In {"parametros", "cartas_cores", "cartas", "apoiotipocarta", "ramos", "seguradoras", "produtores", "apoiorastreador", "formas", "licenciamento", "filtro", "filtrorelacao"}
            criar_tabela(wc_tabela, ds)
        Next
        If carrega_combos() = False Then
            mensagem("Não existem cartas cadastradas para esta rotina. Cadastre uma carta e tente novamente.")
            Me.Dispose()
            Exit Sub
        End If
        monta_filtro()
        cmbCor.SelectedIndex = Math.Max(0, posiciona_combo_dataset(ds, "cartas_cores", "codcor", Val(ds.Tables("parametros").Rows(0).Item("corpadraoimp") & "")))
        posiciona_preview()
        If ds.Tables("apoiotipocarta").Rows.Count > 0 Then lblTipo.Text = ds.Tables("apoiotipocarta").Rows(0).Item("descrtipocarta")
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
        dbgEnvio.Rows.Clear()
        dbgFiltro.Rows.Clear()
        optAmbas.Checked = True
        cmdRelatorioLicenciamento.Visible = (wn_tipocarta = 3)
        If Trim(ds.Tables("parametros").Rows(0).Item("endereco") & "") = "" Then
            mensagem("Não há endereço cadastrado para a corretora, e esta informação será usada para o remetente da carta. Entre na opção PREFERÊNCIAS e cadastre o endereço da corretora antes de usar esta opção.")
            Me.Dispose()
        End If
    End Sub

    ' As frmMalaPadrao.carrega_combos, with the signature for print (logoi).
    Public Function carrega_combos() As Boolean
        Dim cmdc As New OleDb.OleDbCommand
        cmdc.Connection = cn
        cmdc.CommandText = "select logoi,nomeassi from produtores where codprod=1"
        wc_AssinaturaCorretora = ""
        wc_AssinaturaCorretoraEscrito = ""
        abrir_cn()
        Dim dtrc As OleDb.OleDbDataReader = cmdc.ExecuteReader()
        If dtrc.Read Then
            If Not IsDBNull(dtrc.GetValue(0)) Then wc_AssinaturaCorretora = dtrc.GetString(0)
            If Not IsDBNull(dtrc.GetValue(1)) Then wc_AssinaturaCorretoraEscrito = dtrc.GetString(1)
        End If
        dtrc.Close()
        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela("cartas_cores", "cartas_cores", "descricao", ds)
        carrega_tabela_pint("cartas", "cartas", "titulo", ds, "tipocarta", wn_tipocarta)
        carrega_tabela_pint("apoiotipocarta", "apoiotipocarta", "descrtipocarta", ds, "tipocarta", wn_tipocarta)
        carrega_tabela("ramos", "ramos", "ordem", ds)
        carrega_tabela("seguradoras", "seguradoras", "ordem", ds)
        carrega_tabela("formas", "apoioformapag", "codigo", ds)
        carrega_tabela("licenciamento", "licenciamento", "final", ds)
        If stUsuario.TIPOUSUARIO = 3 Then
            carrega_tabela_pint("produtores", "produtores", "ordem", ds, "codprod", stUsuario.CODPRODUTOR)
        Else
            carrega_tabela("produtores", "produtores", "ordem", ds)
        End If
        carrega_tabela_pint("apoiorastreador", "apoiorastreador", "descricao", ds, "codigo", 2)
        cn.Close()
        If ds.Tables("cartas").Rows.Count = 0 Then Return False
        preenche_combo(cmbCor, "cartas_cores", "descricao", ds)
        preenche_combo(cmbCarta, "cartas", "titulo", ds)
        preenche_combo(cmbRamo, "ramos", "nomeramo", ds)
        preenche_combo(cmbSeguradora, "seguradoras", "descricao", ds)
        preenche_combo(cmbProdutor, "produtores", "nome", ds)
        cmbBase.Items.Clear()
        If wn_tipocarta = 6 Then
            fraBase.Text = "Forma Pagamento"
            preenche_combo(cmbBase, "formas", "descricao", ds)
        Else
            fraBase.Text = "Base de Dados"
            cmbBase.Items.AddRange(New Object() {"CLIENTES", "RELACIONAMENTOS", "AMBAS"})
            cmbBase.SelectedIndex = 0
        End If
        cmbMes.Items.Clear()
        If wn_tipocarta = 5 Then
            preenche_combo(cmbMes, "apoiorastreador", "descricao", ds)
        Else
            cmbMes.Items.AddRange(New Object() {"JANEIRO", "FEVEREIRO", "MARÇO", "ABRIL", "MAIO", "JUNHO", "JULHO", "AGOSTO", "SETEMBRO", "OUTUBRO", "NOVEMBRO", "DEZEMBRO"})
            cmbMes.SelectedIndex = Today.Month - 1
        End If
        Return True
    End Function

    Function monta_filtro()
        chkRamo.Checked = False
        chkSeguradora.Checked = False
        chkProdutor.Checked = (stUsuario.TIPOUSUARIO = 3)
        chkProdutor.Enabled = (stUsuario.TIPOUSUARIO <> 3)
        chkBase.Checked = False
        chkDia.Checked = False
        cmbDia.SelectedIndex = Today.Day - 1
        Dim wl_periodo As Boolean = (wn_tipocarta = 1 Or wn_tipocarta = 4 Or wn_tipocarta = 6)
        chkInicio.Checked = wl_periodo
        chkFinal.Checked = wl_periodo
        dteInicio.EditValue = Today
        dteFinal.EditValue = Today.AddDays(30)
        cmbRamo.Enabled = False
        cmbSeguradora.Enabled = False
        cmbProdutor.Enabled = chkProdutor.Checked
        cmbBase.Enabled = False
        cmbDia.Enabled = False
        dteInicio.Enabled = wl_periodo
        dteFinal.Enabled = wl_periodo
        Return True
    End Function

    Function posiciona_preview()
        Try
            With ds.Tables("cartas_cores").Rows(cmbCor.SelectedIndex)
                Dim wc_cor As String = IIf(chkMoldura.Checked, .Item("borda"), "white")
                For Each pnl As Panel In {pnlLinha1, pnlLinha2, pnlLinha3, pnlColuna1, pnlColuna2}
                    pnl.BackColor = Color.FromName(wc_cor)
                Next
                lblTit.ForeColor = Color.FromName(.Item("letracliente"))
                lblDes.ForeColor = Color.FromName(.Item("letracarta"))
                pnlTit.BackColor = Color.FromName(.Item("fundocliente"))
                pnlDes.BackColor = Color.FromName(.Item("fundocarta"))
            End With
        Catch ex As Exception
        End Try
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        With dbgFiltro
            If .Rows.Count = 0 Or .CurrentRow Is Nothing Then Exit Sub
            If .Item("STATUSF", .CurrentRow.Index).Value = True Then
                mensagem("Registro já foi incluído.")
            ElseIf .Item("ENDERECOF", .CurrentRow.Index).Value = "(NÃO CADASTRADO)" Then
                mensagem("Cliente não tem endereço cadastrado.")
            Else
                inclui_end(.CurrentRow.Index)
            End If
        End With
    End Sub

    Private Sub cmdIncluirTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirTodos.Click
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            If dbgFiltro.Item("ENDERECOF", i).Value <> "(NÃO CADASTRADO)" And dbgFiltro.Item("STATUSF", i).Value <> True Then inclui_end(i)
        Next
    End Sub

    Function inclui_end(ByVal x As Integer) As Boolean
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            If dbgFiltro.Item("DUPLICIDADEF", x).Value = dbgEnvio.Item("DUPLICIDADE", i).Value And dbgFiltro.Item("DUPLICIDADEF2", x).Value = dbgEnvio.Item("DUPLICIDADE2", i).Value Then Return True
        Next
        dbgFiltro.Item("STATUSF", x).Value = True
        Dim n As Integer = dbgEnvio.Rows.Add()
        For Each wc_col As String In {"CLIENTE", "ENDERECO", "BAIRRO", "CIDADE", "ESTADO", "CEP", "SEGURADORA", "BEM", "DATA", "DIVERSO", "PRODUTOR", "PRODUTORASSINA", "EMAILPRODUTOR", "FONEPRODUTOR", "ASSINATURAPRODUTOR", "CODCLIENTE", "DUPLICIDADE", "PARCELA", "VALOR", "FORMA"}
            dbgEnvio.Item(wc_col, n).Value = dbgFiltro.Item(wc_col & "F", x).Value
        Next
        dbgEnvio.Item("DUPLICIDADE2", n).Value = dbgFiltro.Item("DUPLICIDADEF2", x).Value
        ' Birthday letters are dated on the birthday of this year (next year for January seen in December).
        Try
            Dim wd_nasc As Date = dbgFiltro.Item("NASCIMENTO", x).Value
            Dim wn_ano As Integer = IIf(wd_nasc.Month = 1 And Today.Month = 12, Today.Year + 1, Today.Year)
            dbgEnvio.Item("DATACARTA", n).Value = strzeron(wd_nasc.Day, 2) & "/" & strzeron(wd_nasc.Month, 2) & "/" & strzeron(wn_ano, 4)
        Catch ex As Exception
            dbgEnvio.Item("DATACARTA", n).Value = formatdate(Today)
        End Try
        Return True
    End Function

    ' One letter per row of dbgEnvio: date, addressee, title, text, the row's details and the signature.
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If dbgEnvio.Rows.Count = 0 Or cmbCarta.SelectedIndex < 0 Then Exit Sub
        Dim dsc As New CydeVel.dsCarta
        Dim wc_campos() As String = {"SEGURADORA", "Seguradora", "BEM", "Bem Segurado", "DATA", "Data", "PARCELA", "Parcela", "VALOR", "Valor", "FORMA", "Forma de Pagamento", "DIVERSO", ""}
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            Dim row As DataRow = dsc.Cartas.NewRow
            row("datacarta") = ds.Tables("parametros").Rows(0).Item("cidade") & ", " & IIf(wn_tipocarta = 2, dbgEnvio.Item("DATACARTA", i).Value, formatdate(Today))
            row("Cliente") = dbgEnvio.Item("CLIENTE", i).Value
            row("Endereco") = dbgEnvio.Item("ENDERECO", i).Value
            row("Bairro") = dbgEnvio.Item("BAIRRO", i).Value
            row("Cidade") = dbgEnvio.Item("CIDADE", i).Value & " - " & dbgEnvio.Item("ESTADO", i).Value
            row("CEP") = dbgEnvio.Item("CEP", i).Value
            row("Tit1") = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("titulo")
            row("Des1") = Trim(ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & "")
            Dim n As Integer = 2
            For k As Integer = 0 To wc_campos.Length - 1 Step 2
                Dim wc_valor As String = Trim(dbgEnvio.Item(wc_campos(k), i).Value & "")
                If wc_valor <> "" Then
                    row("Tit" & n) = wc_campos(k + 1)
                    row("Des" & n) = wc_valor
                    n += 1
                End If
            Next
            If chkAssinatura.Checked Then
                row("NomeAssina") = IIf(optCorretora.Checked, wc_AssinaturaCorretoraEscrito, dbgEnvio.Item("PRODUTORASSINA", i).Value)
                row("LogoAssina") = IIf(optCorretora.Checked, wc_AssinaturaCorretora, dbgEnvio.Item("ASSINATURAPRODUTOR", i).Value)
                row("LinhaAssina") = "____________________________________"
            End If
            If optProdutor.Checked Then
                row("Produtor") = dbgEnvio.Item("PRODUTOR", i).Value
                row("FoneProdutor") = dbgEnvio.Item("FONEPRODUTOR", i).Value
                row("EmailProdutor") = dbgEnvio.Item("EMAILPRODUTOR", i).Value
            End If
            dsc.Cartas.Rows.Add(row)
        Next
        Dim rpt As New DevExpress.XtraReports.UI.XtraReport
        Dim dtl As New DevExpress.XtraReports.UI.DetailBand
        rpt.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {dtl})
        Dim y As Integer = 0
        Dim wc_linhas As New List(Of String)
        If chkCabecalho.Checked Then
            With ds.Tables("parametros").Rows(0)
                wc_linhas.AddRange(New String() {"=" & Trim(.Item("nome") & ""), "=" & Trim(.Item("endereco") & "") & " - " & Trim(.Item("cidade") & "") & " - " & Trim(.Item("estado") & "") & " - " & Trim(.Item("cep") & "")})
            End With
        End If
        wc_linhas.AddRange(New String() {"datacarta", "Cliente", "Endereco", "Bairro", "Cidade", "CEP", "Tit1", "Des1", "Tit2", "Des2", "Tit3", "Des3", "Tit4", "Des4", "Tit5", "Des5", "Tit6", "Des6", "Tit7", "Des7", "Tit8", "Des8", "LinhaAssina", "NomeAssina", "Produtor", "FoneProdutor", "EmailProdutor"})
        For Each wc_campo As String In wc_linhas
            Dim lbl As New DevExpress.XtraReports.UI.XRLabel
            lbl.Location = New Point(0, y)
            lbl.Size = New Size(650, 25)
            lbl.Multiline = True
            If wc_campo.StartsWith("=") Then
                lbl.Text = wc_campo.Substring(1)
            Else
                lbl.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas." & wc_campo))
            End If
            dtl.Controls.Add(lbl)
            y += 25
        Next
        rpt.DataSource = dsc
        rpt.DataMember = "Cartas"
        rpt.ShowPreview()
    End Sub

    Private Function dados_impressao() As CydeVel.dsCarta
        Dim dsc As New CydeVel.dsCarta
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            dsc.Cartas.Rows.Add()
            With dsc.Cartas.Rows(dsc.Cartas.Rows.Count - 1)
                .Item("Cliente") = dbgEnvio.Item("CLIENTE", i).Value
                .Item("Endereco") = dbgEnvio.Item("ENDERECO", i).Value
                .Item("Bairro") = dbgEnvio.Item("BAIRRO", i).Value
                .Item("Cidade") = dbgEnvio.Item("CIDADE", i).Value & " - " & dbgEnvio.Item("ESTADO", i).Value
                .Item("CEP") = dbgEnvio.Item("CEP", i).Value
            End With
        Next
        Return dsc
    End Function

    ' Labels and envelopes as frmMalaNomeI prints them.
    Private Sub cmdEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEtiqueta.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        wl_confirma = False
        wn_primeiraetiqueta = 1
        frmSelecionaEtiqueta.ShowDialog()
        If Not wl_confirma Then Exit Sub
        Dim dsc As CydeVel.dsCarta = dados_impressao()
        For i As Integer = 1 To wn_primeiraetiqueta - 1
            dsc.Cartas.Rows.InsertAt(dsc.Cartas.NewRow, 0)
        Next
        Dim rptEtiqueta As New rptEtiq01
        rptEtiqueta.DataSource = dsc
        Dim etiqwidth As Integer = 0
        With rptEtiqueta
            Select Case wn_tipoetiqueta
                Case 1
                    .Margins.Left = 42
                    .dtlEtiqueta.MultiColumn.ColumnCount = 2
                    .dtlEtiqueta.MultiColumn.ColumnSpacing = 50
                    .dtlEtiqueta.MultiColumn.ColumnWidth = 1016
                    .pnlEtiqueta.Size = New Size(1016, 254)
                    etiqwidth = 926
                Case 2
                    .Margins.Left = 55
                    .dtlEtiqueta.MultiColumn.ColumnCount = 3
                    .dtlEtiqueta.MultiColumn.ColumnSpacing = 30
                    .dtlEtiqueta.MultiColumn.ColumnWidth = 667
                    .pnlEtiqueta.Size = New Size(667, 254)
                    etiqwidth = 577
            End Select
            If etiqwidth <> 0 Then
                .Margins.Bottom = 1
                .Margins.Right = 1
                .Margins.Top = 135
                .dtlEtiqueta.Height = 254
            End If
            .tabEtiqueta.Size = New Size(etiqwidth, 20)
            .linNome.Size = New Size(etiqwidth, 20)
            .linEndereco.Size = New Size(etiqwidth, 20)
            .linBairro.Size = New Size(etiqwidth, 20)
            .linCidade.Size = New Size(etiqwidth, 20)
            .linCEP.Size = New Size(etiqwidth, 20)
            .PrintingSystem.ShowMarginsWarning = False
        End With
        rptEtiqueta.ShowPreview()
    End Sub

    Private Sub cmdEnvelope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnvelope.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        wl_confirma = False
        frmSelecionaEnvelope.ShowDialog()
        If Not wl_confirma Then Exit Sub
        Dim rptEnvelope As New rptEnvelope
        rptEnvelope.DataSource = dados_impressao()
        With rptEnvelope
            .Landscape = wl_orientacao
            .PageWidth = wn_envlargura
            .PageHeight = wn_envaltura
            .PaperKind = Drawing.Printing.PaperKind.Custom
            .PageSize = New Size(wn_envlargura, wn_envaltura)
            .Margins.Top = 100
            .Margins.Left = 30
            .Margins.Right = 30
            .Margins.Bottom = 100
            Dim posend As Integer = (wn_envaltura - .PagTopo.Height - .pagRodape.Height - .tabEndereco.Height - 200) / 2 - 50
            Dim poslin As Integer = (wn_envlargura - .tabEndereco.Width - 200) / 2
            .tabEndereco.Location = New System.Drawing.Point(poslin, posend - wn_subir)
            .pctCarne.Location = New System.Drawing.Point(poslin + .tabEndereco.Width - 100, posend + .tabEndereco.Height)
            .pctLogo.Image = Nothing
            If wc_envimprimelogo = "S" And Trim(ds.Tables("parametros").Rows(0).Item("nomelogo") & "") <> "" Then
                Try
                    .pctLogo.Image = New Bitmap(wc_curdir & "\LogoCorretora\" & Trim(ds.Tables("parametros").Rows(0).Item("nomelogo") & ""))
                Catch ex As Exception
                    mensagem("Arquivo com o logotipo da corretora ausente. Verifique as preferências.")
                End Try
            End If
            .celCorretora.Text = ""
            .celEndCorretora.Text = ""
            If wc_envimprimerodape = "S" Then
                If wc_envusacorretora = "S" Then
                    With ds.Tables("parametros").Rows(0)
                        rptEnvelope.celCorretora.Text = .Item("nome")
                        rptEnvelope.celEndCorretora.Text = Trim(.Item("endereco")) & " - " & .Item("cidade") & " - " & .Item("estado") & " - " & .Item("cep")
                    End With
                Else
                    .celCorretora.Text = wc_envcorretora
                    .celEndCorretora.Text = wc_envendereco
                End If
                If wc_envimprimenome = "N" Then .celCorretora.Text = ""
            End If
            .tabRodape.Width = wn_envlargura - 200
            .tabRodape.Location = New System.Drawing.Point(0, 0)
        End With
        rptEnvelope.ShowPreview()
    End Sub

    ' Licensing letters: the list of clients, vehicles and plates due, with their addresses.
    Private Sub cmdRelatorioLicenciamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorioLicenciamento.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        DsCarta.relatorio_licenciamento.Rows.Clear()
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            DsCarta.relatorio_licenciamento.Rows.Add(New Object() {dbgEnvio.Item("CLIENTE", i).Value, dbgEnvio.Item("BEM", i).Value, Replace(dbgEnvio.Item("DIVERSO", i).Value & "", "Placa: ", ""), dbgEnvio.Item("ENDERECO", i).Value, dbgEnvio.Item("BAIRRO", i).Value, dbgEnvio.Item("CIDADE", i).Value, dbgEnvio.Item("ESTADO", i).Value, dbgEnvio.Item("CEP", i).Value})
        Next
        botao_imprimir(GridControl1, "Licenciamento - " & cmbMes.Text, True)
    End Sub

End Class
