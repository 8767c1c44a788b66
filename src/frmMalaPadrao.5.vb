Partial Public Class frmMalaPadrao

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

        Dim cmdemail As New OleDb.OleDbCommand
        cmdemail.Connection = cn
        cmdemail.CommandText = "select internet from internetcliente where codcli=@pcodcli and codtipointernet=1 order by padrao desc"
        cmdemail.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdrelacao As New OleDb.OleDbCommand
        cmdrelacao.Connection = cn
        cmdrelacao.CommandText = "select chave,nome,nascimento,email from relacaocliente where codcli=@pcodcli order by nome"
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
                cmdemail.Parameters("pcodcli").Value = dr("codcli")
                inclui_filtro(dr, dr("nome"), cmdemail.ExecuteScalar & "", dr("codcli"), wn_chave, dr("nascimento"), wc_bem, wc_data, wc_diverso)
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
                    inclui_filtro(dr, rel("nome"), rel("email") & "", -rel("chave"), wn_chave, rel("nascimento"), wc_bem, wc_data, wc_diverso)
                Next
            End If
        Next
        ' Relationships whose client was not listed (birthday of a relative of a client born in
        ' another month).
        If wn_tipocarta = 2 And wn_base <> 0 Then
            Dim cmdrel2 As New OleDb.OleDbCommand
            cmdrel2.Connection = cn
            cmdrel2.CommandText = "select relacaocliente.chave,relacaocliente.nome,relacaocliente.nascimento,relacaocliente.email,clientes.codcli,clientes.produtor from relacaocliente inner join clientes on relacaocliente.codcli=clientes.codcli where Month(relacaocliente.nascimento)=@pmes" & IIf(chkAtivos.Checked, " and clientes.status=1", "") & " order by relacaocliente.nome"
            cmdrel2.Parameters.Add("pmes", OleDb.OleDbType.Integer).Value = cmbMes.SelectedIndex + 1
            ds.Tables("filtrorelacao").Clear()
            Dim da3 As New OleDb.OleDbDataAdapter(cmdrel2)
            da3.Fill(ds.Tables("filtrorelacao"))
            For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                If chkDia.Checked And DateAndTime.Day(rel("nascimento")) <> cmbDia.SelectedIndex + 1 Then Continue For
                If chkProdutor.Checked AndAlso Val(rel("produtor") & "") <> ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex).Item("codprod") Then Continue For
                If ds.Tables("filtro").Select("codcli=" & CInt(rel("codcli"))).Length > 0 Then Continue For
                inclui_filtro(rel, rel("nome"), rel("email") & "", -rel("chave"), 0, rel("nascimento"), "", "", "")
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
    Private Sub inclui_filtro(ByVal dr As DataRow, ByVal wc_nome As Object, ByVal wc_email As String, ByVal wn_dup As Integer, ByVal wn_dup2 As Integer, ByVal wd_nascimento As Object, ByVal wc_bem As String, ByVal wc_data As String, ByVal wc_diverso As String)
        If Trim(wc_email) = "" And chkEmailCadastrado.Checked Then Exit Sub
        Dim x As Integer = dbgFiltro.Rows.Add()
        dbgFiltro.Item("CLIENTEF", x).Value = Trim(wc_nome & "")
        dbgFiltro.Item("EMAILF", x).Value = IIf(Trim(wc_email) = "", "(NÃO CADASTRADO)", Trim(wc_email))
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
                dbgFiltro.Item("ASSINATURAPRODUTORF", x).Value = Trim(pr("logoe") & "")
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

    Private Sub cmdCopiarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopiarEmail.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        wc_nomeform = Me.Name
        frmCopiarEmail.ShowDialog()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click, cmdVoltar1.Click
        Me.Close()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click, pctHelp2.Click
        wc_formhelp = Trim(Me.Name.ToString)
        frmHelp.Show()
    End Sub

End Class
