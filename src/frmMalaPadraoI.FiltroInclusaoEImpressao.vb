Partial Public Class frmMalaPadraoI

    ''' <summary>
    ''' This handler and the six below it only switch whether the paired input can be edited.
    ''' monta_filtro sets their starting states, and filtrar_clientes and sql_padrao read the
    ''' Checked values.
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
        ' The combo index is used directly as a row index into the cartas table. The handler
        ' therefore returns early on -1 (nothing selected) and on any index past that table's
        ' rows.
        If cmbCarta.SelectedIndex < 0 Or cmbCarta.SelectedIndex >= ds.Tables("cartas").Rows.Count Then Exit Sub
        ' Appending "" turns a DBNull description into an empty string, so the assignment does not
        ' fail.
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
    End Sub

    Private Sub cmbCor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCor.SelectedIndexChanged
        ' Changing the colour repaints the preview panels through posiciona_preview.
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
        ' A date bound whose box is checked must hold a value. Returning here happens before any
        ' query or clearing, so both grids keep their previous contents.
        If (chkInicio.Checked And dteInicio.EditValue = Nothing) Or (chkFinal.Checked And dteFinal.EditValue = Nothing) Then
            mensagem("Informe as datas do período.")
            Return False
        End If
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' sql_padrao builds the text and parameters of cmd from every filter control passed in.
        ' That query is what fills the filtro table below.
        sql_padrao(cmd, ds, chkInicio, dteInicio, chkFinal, dteFinal, cmbMes, chkDia, cmbDia, chkBase, cmbBase, chkRamo, cmbRamo, chkSeguradora, cmbSeguradora, chkProdutor, cmbProdutor, chkAtivos, optFisica, optJuridica)

        ' Base: 0 clients, 1 relationships, 2 both; letter type 6 uses cmbBase for the payment form.
        Dim wn_base As Integer = 0
        ' With type 6, or with the base box unchecked, wn_base stays 0, so only clients are listed
        ' and relationships never are. Otherwise the combo index 0, 1 or 2 is used as is.
        If wn_tipocarta <> 6 And chkBase.Checked Then wn_base = cmbBase.SelectedIndex

        Dim cmdendereco As New OleDb.OleDbCommand
        cmdendereco.Connection = cn
        ' Ordering by padrao desc puts the default address first, and only Rows(0) is used when
        ' the row is added.
        cmdendereco.CommandText = "select tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep from enderecoscliente where codcli=@pcodcli order by padrao desc"
        ' The parameter is declared once and its value is set for each client inside the loop, so
        ' a single command serves the whole filter.
        cmdendereco.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdrelacao As New OleDb.OleDbCommand
        cmdrelacao.Connection = cn
        cmdrelacao.CommandText = "select * from relacaocliente where codcli=@pcodcli order by nome"
        cmdrelacao.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)

        ' Earlier results are cleared so that filtering again replaces the list rather than
        ' appending to it.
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
            ' dados_carta decides whether this row qualifies for the letter type. A rejected row
            ' adds neither the client nor its relationships. The three strings and wn_chave handed
            ' to it are then passed unchanged to every entry made for this row.
            If Not dados_carta(dr, ds, cmbMes, wc_bem, wc_data, wc_diverso, wn_chave) Then Continue For
            ' wn_base 0 (clients) or 2 (both) lists the client itself.
            If wn_base <> 1 Then
                cmdendereco.Parameters("pcodcli").Value = dr("codcli")
                Dim dtend As New DataTable
                Dim daend As New OleDb.OleDbDataAdapter(cmdendereco)
                daend.Fill(dtend)
                ' A client with no address row passes Nothing. inclui_filtro then shows "(NÃO
                ' CADASTRADO)", or drops the entry when chkEndCadastrado is checked. The client's
                ' codcli is the positive identity used for duplicates.
                inclui_filtro(dr, dr("nome"), If(dtend.Rows.Count > 0, dtend.Rows(0), Nothing), dr("codcli"), wn_chave, dr("nascimento"), wc_bem, wc_data, wc_diverso)
            End If
            ' wn_base 1 (relationships) or 2 (both) lists the client's relationships.
            If wn_base <> 0 Then
                cmdrelacao.Parameters("pcodcli").Value = dr("codcli")
                Dim darelacao As New OleDb.OleDbDataAdapter(cmdrelacao)
                ' The shared filtrorelacao table is cleared for each client, so one client's
                ' relationships are not listed again under the next.
                ds.Tables("filtrorelacao").Clear()
                darelacao.Fill(ds.Tables("filtrorelacao"))
                For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                    ' Birthday letters go to the relationships born in the month (and day) chosen.
                    If wn_tipocarta = 2 Then
                        If IsDBNull(rel("nascimento")) Then Continue For
                        ' The month combo's index is zero-based. For example, index 4 (MAIO)
                        ' matches birth month 5.
                        If Month(rel("nascimento")) <> cmbMes.SelectedIndex + 1 Then Continue For
                        ' The day is compared only when chkDia is checked, and cmbDia index 0
                        ' means day 1.
                        If chkDia.Checked And DateAndTime.Day(rel("nascimento")) <> cmbDia.SelectedIndex + 1 Then Continue For
                    End If
                    ' The relationship row is used as the address row, and its key is negated for
                    ' DUPLICIDADEF. For example, relationship key 17 becomes -17 and cannot match
                    ' client 17. dr stays the client row, so the client code, producer and policy
                    ' details come from the client.
                    inclui_filtro(dr, rel("nome"), rel, -rel("chave"), wn_chave, rel("nascimento"), wc_bem, wc_data, wc_diverso)
                Next
            End If
        Next
        ' Relationships whose client was not listed (birthday of a relative of a client born in
        ' another month).
        If wn_tipocarta = 2 And wn_base <> 0 Then
            Dim cmdrelmes As New OleDb.OleDbCommand
            cmdrelmes.Connection = cn
            ' Birth month is filtered in SQL, and chkAtivos limits the result to clients with
            ' status 1. Day and producer are checked in code below, because this query does not go
            ' through sql_padrao.
            cmdrelmes.CommandText = "select relacaocliente.*,clientes.produtor from relacaocliente inner join clientes on relacaocliente.codcli=clientes.codcli where Month(relacaocliente.nascimento)=@pmes" & IIf(chkAtivos.Checked, " and clientes.status=1", "") & " order by relacaocliente.nome"
            cmdrelmes.Parameters.Add("pmes", OleDb.OleDbType.Integer).Value = cmbMes.SelectedIndex + 1
            ds.Tables("filtrorelacao").Clear()
            Dim darelmes As New OleDb.OleDbDataAdapter(cmdrelmes)
            darelmes.Fill(ds.Tables("filtrorelacao"))
            For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                If chkDia.Checked And DateAndTime.Day(rel("nascimento")) <> cmbDia.SelectedIndex + 1 Then Continue For
                ' Val of an empty producer gives 0, which matches no producer code. The producer
                ' combo index is used as the row index into produtores.
                If chkProdutor.Checked AndAlso Val(rel("produtor") & "") <> ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex).Item("codprod") Then Continue For
                ' Any client present in filtro is skipped, including one that dados_carta
                ' rejected, because its relationships were already handled (or excluded) in the
                ' main loop.
                If ds.Tables("filtro").Select("codcli=" & CInt(rel("codcli"))).Length > 0 Then Continue For
                ' rel serves as both data row and address row, so codcli and produtor come from
                ' the joined columns. wn_dup2 is 0 and the letter details are empty.
                inclui_filtro(rel, rel("nome"), rel, -rel("chave"), 0, rel("nascimento"), "", "", "")
            Next
        End If
        cn.Close()

        ' dbgEnvio is not cleared by filtering, so marca_incluidos runs against the rebuilt
        ' dbgFiltro and what is already queued in dbgEnvio.
        marca_incluidos(dbgFiltro, dbgEnvio)
        Return True
    End Function

    ' One row of dbgFiltro; the producer is the client's (its signature, e-mail and phone).
    Private Sub inclui_filtro(ByVal dr As DataRow, ByVal wc_nome As Object, ByVal dre As DataRow, ByVal wn_dup As Integer, ByVal wn_dup2 As Integer, ByVal wd_nascimento As Object, ByVal wc_bem As String, ByVal wc_data As String, ByVal wc_diverso As String)
        Dim wc_endereco As String = ""
        If dre IsNot Nothing Then
            ' The address is built only when logradouro is present. Each part is trimmed and
            ' joined with spaces, and the outer Trim drops the trailing space left by an empty
            ' complemento. For example, "Rua", "Flores", "10", "" gives "Rua Flores 10".
            If Not IsDBNull(dre("logradouro")) Then wc_endereco = Trim(Trim(dre("tipologradouro") & "") & " " & Trim(dre("logradouro") & "") & " " & Trim(dre("numero") & "") & " " & Trim(dre("complemento") & ""))
        End If
        ' When chkEndCadastrado is checked, entries without an address are not added at all.
        ' Otherwise they appear as "(NÃO CADASTRADO)", which both inclusion buttons refuse.
        If wc_endereco = "" And chkEndCadastrado.Checked Then Exit Sub
        Dim x As Integer = dbgFiltro.Rows.Add()
        dbgFiltro.Item("CLIENTEF", x).Value = Trim(wc_nome & "")
        dbgFiltro.Item("ENDERECOF", x).Value = IIf(wc_endereco = "", "(NÃO CADASTRADO)", wc_endereco)
        ' dre is not Nothing here, because a non-empty address could only be built from it.
        If wc_endereco <> "" Then
            dbgFiltro.Item("BAIRROF", x).Value = Trim(dre("bairro") & "")
            dbgFiltro.Item("CIDADEF", x).Value = Trim(dre("cidade") & "")
            dbgFiltro.Item("ESTADOF", x).Value = Trim(dre("estado") & "")
            dbgFiltro.Item("CEPF", x).Value = Trim(dre("cep") & "")
        End If
        dbgFiltro.Item("NASCIMENTO", x).Value = wd_nascimento
        ' STATUSF False means the row is not yet in dbgEnvio, and the inclusion buttons test this
        ' flag.
        dbgFiltro.Item("STATUSF", x).Value = False
        dbgFiltro.Item("CODCLIENTEF", x).Value = dr("codcli")
        dbgFiltro.Item("DUPLICIDADEF", x).Value = wn_dup
        dbgFiltro.Item("DUPLICIDADEF2", x).Value = wn_dup2
        dbgFiltro.Item("BEMF", x).Value = wc_bem
        dbgFiltro.Item("DATAF", x).Value = wc_data
        dbgFiltro.Item("DIVERSOF", x).Value = wc_diverso
        ' These columns exist only when the query for the letter type returns them, so one method
        ' serves every type. Rows without them leave the grid cells empty.
        If dr.Table.Columns.Contains("nomeseguradora") Then dbgFiltro.Item("SEGURADORAF", x).Value = Trim(dr("nomeseguradora") & "")
        If dr.Table.Columns.Contains("nparcela") Then
            dbgFiltro.Item("PARCELAF", x).Value = dr("nparcela") & ""
            ' The value is grouped with two decimals, using the current culture's separators.
            dbgFiltro.Item("VALORF", x).Value = Format(dr("valor"), "###,###,##0.00")
            ' Codes are compared as strings, so a numeric and a text code of the same digits
            ' match. A form with no match leaves FORMAF empty.
            For Each fp As DataRow In ds.Tables("formas").Rows
                If fp("codigo") & "" = dr("formapag") & "" Then dbgFiltro.Item("FORMAF", x).Value = fp("descricao")
            Next
        End If
        ' The producer columns are filled from the client's producer code in dr, even for
        ' relationship entries.
        dados_produtor(dbgFiltro, x, ds, dr("produtor"), True)
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        exclui_envio(dbgFiltro, dbgEnvio)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click, cmdVoltar1.Click
        ' Dispose both closes this form and releases it.
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click, pctHelp2.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    Private Sub frmMalaPadraoI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New System.Drawing.Point(800, wn_heightform)
        Me.CenterToParent()
        ' Each table must exist before carrega_combos loads into it. filtro and filtrorelacao are
        ' filled only by filtrar_clientes.
        For Each wc_tabela As String In {"parametros", "cartas_cores", "cartas", "apoiotipocarta", "ramos", "seguradoras", "produtores", "apoiorastreador", "formas", "licenciamento", "filtro", "filtrorelacao"}
            criar_tabela(wc_tabela, ds)
        Next
        ' Exit Sub matters here: the steps below index the cartas table, which is empty in this
        ' case.
        If carrega_combos() = False Then
            mensagem("Não existem cartas cadastradas para esta rotina. Cadastre uma carta e tente novamente.")
            Me.Close()
            Exit Sub
        End If
        monta_filtro()
        ' A negative result from the colour search becomes 0, so the first colour is selected when
        ' the default print colour is not found.
        cmbCor.SelectedIndex = Math.Max(0, posiciona_combo_dataset(ds, "cartas_cores", "codcor", Val(ds.Tables("parametros").Rows(0).Item("corpadraoimp") & "")))
        posiciona_preview()
        If ds.Tables("apoiotipocarta").Rows.Count > 0 Then lblTipo.Text = ds.Tables("apoiotipocarta").Rows(0).Item("descrtipocarta")
        ' This relies on cmbCarta already having a selection after preenche_combo.
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
        dbgEnvio.Rows.Clear()
        dbgFiltro.Rows.Clear()
        optAmbas.Checked = True
        ' The licensing report button appears only for letter type 3.
        cmdRelatorioLicenciamento.Visible = (wn_tipocarta = 3)
        ' This check runs after the form is fully set up, and Close is the last step whenever the
        ' broker address is blank.
        If Trim(ds.Tables("parametros").Rows(0).Item("endereco") & "") = "" Then
            mensagem("Não há endereço cadastrado para a corretora, e esta informação será usada para o remetente da carta. Entre na opção PREFERÊNCIAS e cadastre o endereço da corretora antes de usar esta opção.")
            Me.Close()
        End If
    End Sub

    ' As frmMalaPadrao.carrega_combos, with the signature for print (logoi).
    Public Function carrega_combos() As Boolean
        carrega_cartas(ds, True, wc_AssinaturaCorretora, wc_AssinaturaCorretoraEscrito)
        carrega_tabela("ramos", "ramos", "ordem", ds)
        carrega_tabela("seguradoras", "seguradoras", "ordem", ds)
        carrega_tabela("formas", "apoioformapag", "codigo", ds)
        carrega_tabela("licenciamento", "licenciamento", "final", ds)
        carrega_tabela_pint("apoiorastreador", "apoiorastreador", "descricao", ds, "codigo", 2)
        ' The loaders leave the connection open, so it is closed once after all of them.
        cn.Close()
        ' The letter count is checked only after every table is loaded, and on zero no combo is
        ' filled.
        If ds.Tables("cartas").Rows.Count = 0 Then Return False
        preenche_combo(cmbCor, "cartas_cores", "descricao", ds)
        preenche_combo(cmbCarta, "cartas", "titulo", ds)
        preenche_combo(cmbRamo, "ramos", "nomeramo", ds)
        preenche_combo(cmbSeguradora, "seguradoras", "descricao", ds)
        preenche_combo(cmbProdutor, "produtores", "nome", ds)
        cmbBase.Items.Clear()
        ' For type 6 the base frame lists payment forms. For other types it lists the three bases,
        ' whose indexes 0, 1 and 2 become wn_base.
        If wn_tipocarta = 6 Then
            fraBase.Text = "Forma Pagamento"
            preenche_combo(cmbBase, "formas", "descricao", ds)
        Else
            fraBase.Text = "Base de Dados"
            cmbBase.Items.AddRange(New Object() {"CLIENTES", "RELACIONAMENTOS", "AMBAS"})
            cmbBase.SelectedIndex = 0
        End If
        cmbMes.Items.Clear()
        ' For type 5 the month combo lists trackers. Otherwise it lists months with the current
        ' month preselected, for example month 3 as index 2.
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
        ' Users with the producer profile get the producer filter checked and cannot uncheck it.
        chkProdutor.Checked = (stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor)
        chkProdutor.Enabled = (stUsuario.TIPOUSUARIO <> enumTipoPerfil.Produtor)
        chkBase.Checked = False
        chkDia.Checked = False
        ' Today's day is preselected, with index = day - 1.
        cmbDia.SelectedIndex = Today.Day - 1
        ' Only types 1, 4 and 6 start with the period enabled. The default range is today to 30
        ' days ahead.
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
        Return preview_cores(ds, cmbCor.SelectedIndex, chkMoldura.Checked, {pnlLinha1, pnlLinha2, pnlLinha3, pnlColuna1, pnlColuna2}, lblTit, lblDes, pnlTit, pnlDes)
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        With dbgFiltro
            ' Or evaluates both sides, which is harmless here because neither side touches
            ' CurrentRow's members.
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
            ' Rows without an address or already included are skipped with no message.
            If dbgFiltro.Item("ENDERECOF", i).Value <> "(NÃO CADASTRADO)" And dbgFiltro.Item("STATUSF", i).Value <> True Then inclui_end(i)
        Next
    End Sub

    Function inclui_end(ByVal x As Integer) As Boolean
        ' inclui_envio copies the named columns into dbgEnvio and returns the new row index. A
        ' negative value means nothing was added, and no date is set then.
        Dim n As Integer = inclui_envio(dbgFiltro, dbgEnvio, x, New String() {"CLIENTE", "ENDERECO", "BAIRRO", "CIDADE", "ESTADO", "CEP", "SEGURADORA", "BEM", "DATA", "DIVERSO", "PRODUTOR", "PRODUTORASSINA", "EMAILPRODUTOR", "FONEPRODUTOR", "ASSINATURAPRODUTOR", "CODCLIENTE", "DUPLICIDADE", "PARCELA", "VALOR", "FORMA"})
        If n < 0 Then Return True
        ' Birthday letters are dated on the birthday of this year (next year for January seen in December).
        Try
            ' DATACARTA is computed this way for every included row. A missing or non-date birth
            ' date fails the conversion and falls to the Catch branch.
            Dim wd_nasc As Date = dbgFiltro.Item("NASCIMENTO", x).Value
            ' Only a January birthday seen in December moves to next year. For example, a row with
            ' birth month 1 included in month 12 gets Today.Year + 1.
            Dim wn_ano As Integer = IIf(wd_nasc.Month = 1 And Today.Month = 12, Today.Year + 1, Today.Year)
            ' Day, month and year are zero-padded into dd/mm/yyyy.
            dbgEnvio.Item("DATACARTA", n).Value = strzeron(wd_nasc.Day, 2) & "/" & strzeron(wd_nasc.Month, 2) & "/" & strzeron(wn_ano, 4)
        Catch ex As Exception
            dbgEnvio.Item("DATACARTA", n).Value = formatdate(Today)
        End Try
        Return True
    End Function

    ' One letter per row of dbgEnvio: date, addressee, title, text, the row's details and the signature.
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If dbgEnvio.Rows.Count = 0 Or cmbCarta.SelectedIndex < 0 Then Exit Sub
        ' The array pairs each dbgEnvio column with the label printed beside it, and DIVERSO has
        ' no label. The flag wn_tipocarta = 2 is passed for birthday letters.
        imprime_cartas(dbgEnvio, ds, cmbCarta.SelectedIndex, New String() {"SEGURADORA", "Seguradora", "BEM", "Bem Segurado", "DATA", "Data", "PARCELA", "Parcela", "VALOR", "Valor", "FORMA", "Forma de Pagamento", "DIVERSO", ""}, wn_tipocarta = 2, chkCabecalho.Checked, chkAssinatura.Checked, optCorretora.Checked, optProdutor.Checked, wc_AssinaturaCorretora, wc_AssinaturaCorretoraEscrito)
    End Sub

    ' Labels and envelopes as frmMalaNomeI prints them.
    Private Sub cmdEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEtiqueta.Click
        imprime_etiquetas(dbgEnvio)
    End Sub

    Private Sub cmdEnvelope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnvelope.Click
        imprime_envelopes(dbgEnvio, ds)
    End Sub

    ' Licensing letters: the list of clients, vehicles and plates due, with their addresses.
    Private Sub cmdRelatorioLicenciamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorioLicenciamento.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        ' The report table is rebuilt from dbgEnvio each time. The value order must match the
        ' column order of relatorio_licenciamento. The "Placa: " prefix is removed so only the
        ' plate is left.
        DsCarta.relatorio_licenciamento.Rows.Clear()
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            DsCarta.relatorio_licenciamento.Rows.Add(New Object() {dbgEnvio.Item("CLIENTE", i).Value, dbgEnvio.Item("BEM", i).Value, Replace(dbgEnvio.Item("DIVERSO", i).Value & "", "Placa: ", ""), dbgEnvio.Item("ENDERECO", i).Value, dbgEnvio.Item("BAIRRO", i).Value, dbgEnvio.Item("CIDADE", i).Value, dbgEnvio.Item("ESTADO", i).Value, dbgEnvio.Item("CEP", i).Value})
        Next
        ' The selected month's name goes into the report title.
        botao_imprimir(GridControl1, "Licenciamento - " & cmbMes.Text, True)
    End Sub

End Class
