Partial Public Class frmMalaPadrao

    ''' <summary>
    ''' Each check box in this group enables its paired control, and both are passed to sql_padrao.
    ''' </summary>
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
        ' This skips -1 (no selection) and any index past the cartas rows before descricao is
        ' read.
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
        ' A date is required only when its own check box is on.
        If (chkInicio.Checked And dteInicio.EditValue = Nothing) Or (chkFinal.Checked And dteFinal.EditValue = Nothing) Then
            mensagem("Informe as datas do período.")
            Return False
        End If
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' sql_padrao builds cmd from the filter controls. Which columns filtro ends up with
        ' depends on the query it builds, which is why inclui_filtro tests for nomeseguradora and
        ' nparcela.
        sql_padrao(cmd, ds, chkInicio, dteInicio, chkFinal, dteFinal, cmbMes, chkDia, cmbDia, chkBase, cmbBase, chkRamo, cmbRamo, chkSeguradora, cmbSeguradora, chkProdutor, cmbProdutor, chkAtivos, optFisica, optJuridica)

        ' Base: 0 clients, 1 relationships, 2 both; letter type 6 uses cmbBase for the payment form.
        Dim wn_base As Integer = 0
        ' For type 6, and whenever chkBase is off, wn_base stays 0, so only clients are listed.
        If wn_tipocarta <> 6 And chkBase.Checked Then wn_base = cmbBase.SelectedIndex

        Dim cmdemail As New OleDb.OleDbCommand
        cmdemail.Connection = cn
        cmdemail.CommandText = "select internet from internetcliente where codcli=@pcodcli and codtipointernet=1 order by padrao desc"
        cmdemail.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdrelacao As New OleDb.OleDbCommand
        cmdrelacao.Connection = cn
        cmdrelacao.CommandText = "select chave,nome,nascimento,email from relacaocliente where codcli=@pcodcli order by nome"
        cmdrelacao.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)

        ' Both work tables and the grid are emptied so a new filter never keeps earlier rows.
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
            ' dados_carta fills the bem, data, diverso and chave values for this row. When it
            ' returns False, the row and its relationships are skipped.
            If Not dados_carta(dr, ds, cmbMes, wc_bem, wc_data, wc_diverso, wn_chave) Then Continue For
            ' Base 0 or 2 lists the client itself.
            If wn_base <> 1 Then
                cmdemail.Parameters("pcodcli").Value = dr("codcli")
                ' Client rows carry codcli in DUPLICIDADEF, while relationship rows carry the
                ' negated chave.
                inclui_filtro(dr, dr("nome"), cmdemail.ExecuteScalar & "", dr("codcli"), wn_chave, dr("nascimento"), wc_bem, wc_data, wc_diverso)
            End If
            If wn_base <> 0 Then
                cmdrelacao.Parameters("pcodcli").Value = dr("codcli")
                Dim darelacao As New OleDb.OleDbDataAdapter(cmdrelacao)
                ' The table is cleared before each fill so one client's relationships never remain
                ' under the next client.
                ds.Tables("filtrorelacao").Clear()
                darelacao.Fill(ds.Tables("filtrorelacao"))
                For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                    ' Birthday letters go to the relationships born in the month (and day) chosen.
                    If wn_tipocarta = 2 Then
                        If IsDBNull(rel("nascimento")) Then Continue For
                        ' cmbMes index 0 stands for month 1, so index 4 keeps only those born in
                        ' month 5.
                        If Month(rel("nascimento")) <> cmbMes.SelectedIndex + 1 Then Continue For
                        If chkDia.Checked And DateAndTime.Day(rel("nascimento")) <> cmbDia.SelectedIndex + 1 Then Continue For
                    End If
                    ' The client's row dr is passed, so the relationship takes that client's
                    ' codcli and producer.
                    inclui_filtro(dr, rel("nome"), rel("email") & "", -rel("chave"), wn_chave, rel("nascimento"), wc_bem, wc_data, wc_diverso)
                Next
            End If
        Next
        ' Relationships whose client was not listed (birthday of a relative of a client born in
        ' another month).
        If wn_tipocarta = 2 And wn_base <> 0 Then
            Dim cmdrelmes As New OleDb.OleDbCommand
            cmdrelmes.Connection = cn
            ' The month is cmbMes index plus 1. Inactive clients are dropped when chkAtivos is
            ' checked.
            cmdrelmes.CommandText = "select relacaocliente.chave,relacaocliente.nome,relacaocliente.nascimento,relacaocliente.email,clientes.codcli,clientes.produtor from relacaocliente inner join clientes on relacaocliente.codcli=clientes.codcli where Month(relacaocliente.nascimento)=@pmes" & IIf(chkAtivos.Checked, " and clientes.status=1", "") & " order by relacaocliente.nome"
            cmdrelmes.Parameters.Add("pmes", OleDb.OleDbType.Integer).Value = cmbMes.SelectedIndex + 1
            ds.Tables("filtrorelacao").Clear()
            Dim darelmes As New OleDb.OleDbDataAdapter(cmdrelmes)
            darelmes.Fill(ds.Tables("filtrorelacao"))
            For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                If chkDia.Checked And DateAndTime.Day(rel("nascimento")) <> cmbDia.SelectedIndex + 1 Then Continue For
                ' A producer filter is applied by comparing each relationship's client producer
                ' with the selected producer code.
                If chkProdutor.Checked AndAlso Val(rel("produtor") & "") <> ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex).Item("codprod") Then Continue For
                ' Relationships whose client is already in filtro are skipped, because the main
                ' loop handled them.
                If ds.Tables("filtro").Select("codcli=" & CInt(rel("codcli"))).Length > 0 Then Continue For
                ' The relationship row is passed as dr, with chave 0 and empty letter data. It
                ' carries the codcli and produtor columns that inclui_filtro reads.
                inclui_filtro(rel, rel("nome"), rel("email") & "", -rel("chave"), 0, rel("nascimento"), "", "", "")
            Next
        End If
        cn.Close()

        ' marca_incluidos runs once the filter grid is rebuilt, with the send grid as its second
        ' argument.
        marca_incluidos(dbgFiltro, dbgEnvio)
        Return True
    End Function

    ' One row of dbgFiltro; the producer is the client's (its signature, e-mail and phone).
    Private Sub inclui_filtro(ByVal dr As DataRow, ByVal wc_nome As Object, ByVal wc_email As String, ByVal wn_dup As Integer, ByVal wn_dup2 As Integer, ByVal wd_nascimento As Object, ByVal wc_bem As String, ByVal wc_data As String, ByVal wc_diverso As String)
        ' With chkEmailCadastrado checked, people without an e-mail are left out. Otherwise they
        ' are listed as (NÃO CADASTRADO).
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
        ' These columns exist only in the queries of some letter types, so they are filled only
        ' when present.
        If dr.Table.Columns.Contains("nomeseguradora") Then dbgFiltro.Item("SEGURADORAF", x).Value = Trim(dr("nomeseguradora") & "")
        If dr.Table.Columns.Contains("nparcela") Then
            dbgFiltro.Item("PARCELAF", x).Value = dr("nparcela") & ""
            ' The value gets group separators and two decimals from the current culture: 1234.5
            ' gives 1234.50, with a group separator after the 1.
            dbgFiltro.Item("VALORF", x).Value = Format(dr("valor"), "###,###,##0.00")
            ' The payment-form description is found by comparing codes as text.
            For Each fp As DataRow In ds.Tables("formas").Rows
                If fp("codigo") & "" = dr("formapag") & "" Then dbgFiltro.Item("FORMAF", x).Value = fp("descricao")
            Next
        End If
        ' The producer columns of row x are filled from the client's producer code.
        dados_produtor(dbgFiltro, x, ds, dr("produtor"), False)
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        exclui_envio(dbgFiltro, dbgEnvio)
    End Sub

    Private Sub cmdCopiarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopiarEmail.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        wc_nomeform = Me.Name
        frmCopiarEmail.ShowDialog()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click, cmdVoltar1.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click, pctHelp2.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
