Partial Public Class frmMalaPersonalizadaI

    ''' <summary>
    ''' ds holds every table the form uses. Load creates them, carrega_combos fills the lookup
    ''' tables, and each search refills "filtro" and "filtrorelacao". Combo indexes are used
    ''' directly as row indexes into these tables, so each combo must keep the order of its table.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Both signature strings go to carrega_cartas when the combos load and are passed on unchanged
    ''' to imprime_cartas when letters are printed.
    ''' </summary>
    Dim wc_AssinaturaCorretora, wc_AssinaturaCorretoraEscrito As String

    ''' <summary>
    ''' The tables must exist before carrega_combos fills them. The filter reset and the colour
    ''' preview run only after the combos hold data. Either early check (no letters, or no brokerage
    ''' address) shows a message and closes the form.
    ''' </summary>
    Private Sub frmMalaPersonalizadaI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New System.Drawing.Point(800, wn_heightform)
        Me.CenterToParent()
        For Each wc_tabela As String In {"parametros", "cartas_cores", "cartas", "apoiotipocarta", "ramos", "seguradoras", "produtores", "status", "extras", "respostas", "filtro", "filtrorelacao"}
            criar_tabela(wc_tabela, ds)
        Next
        If carrega_combos() = False Then
            mensagem("Não existem cartas cadastradas para esta rotina. Cadastre uma carta e tente novamente.")
            Me.Close()
            Exit Sub
        End If
        monta_filtro()
        ' The default colour is looked up by the parametros value corpadraoimp; a null column
        ' becomes "" through & "" and Val("") gives 0. Math.Max turns any negative position
        ' returned by the lookup into the first colour.
        cmbCor.SelectedIndex = Math.Max(0, posiciona_combo_dataset(ds, "cartas_cores", "codcor", Val(ds.Tables("parametros").Rows(0).Item("corpadraoimp") & "")))
        ' Called explicitly because setting SelectedIndex to the value it already has raises no
        ' SelectedIndexChanged, so the handler would not redraw the preview.
        posiciona_preview()
        If ds.Tables("apoiotipocarta").Rows.Count > 0 Then lblTipo.Text = ds.Tables("apoiotipocarta").Rows(0).Item("descrtipocarta")
        ' cmbCarta's index is used as a row of "cartas"; carrega_combos returned True, so that
        ' table has at least one row.
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
        dbgEnvio.Rows.Clear()
        dbgFiltro.Rows.Clear()
        ' The sender address is read from parametros row 0 and checked last. A blank or null
        ' endereco closes the form even though everything else has loaded.
        If Trim(ds.Tables("parametros").Rows(0).Item("endereco") & "") = "" Then
            mensagem("Não há endereço cadastrado para a corretora, e esta informação será usada para o remetente da carta. Entre na opção PREFERÊNCIAS e cadastre o endereço da corretora antes de usar esta opção.")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns False as soon as no letters were loaded, before any combo is filled; Load then
    ''' closes the form. cartas_cores and produtores are not loaded by the calls here, and
    ''' preenche_combo reads whatever ds already holds for them.
    ''' </summary>
    Public Function carrega_combos() As Boolean
        carrega_cartas(ds, True, wc_AssinaturaCorretora, wc_AssinaturaCorretoraEscrito)
        carrega_tabela("ramos", "ramos", "ordem", ds)
        carrega_tabela("seguradoras", "seguradoras", "ordem", ds)
        carrega_tabela("status", "apoiostatuscliente", "ordem", ds)
        carrega_tabela("extras", "apoiocamposcliente", "ordem", ds)
        cn.Close()
        If ds.Tables("cartas").Rows.Count = 0 Then Return False
        preenche_combo(cmbCor, "cartas_cores", "descricao", ds)
        preenche_combo(cmbCarta, "cartas", "titulo", ds)
        preenche_combo(cmbRamo, "ramos", "nomeramo", ds)
        preenche_combo(cmbSeguradora, "seguradoras", "descricao", ds)
        preenche_combo(cmbProdutor, "produtores", "nome", ds)
        preenche_combo(cmbStatus, "status", "descricao", ds)
        preenche_combo(cmbExtra, "extras", "descricao", ds)
        cmbBase.Items.Clear()
        ' The position chosen here drives cmdFiltrar: 0 lists clients only, 1 lists relationships
        ' only, 2 lists both.
        cmbBase.Items.AddRange(New Object() {"CLIENTES", "RELACIONAMENTOS", "AMBAS"})
        cmbBase.SelectedIndex = 0
        Return True
    End Function

    ''' <summary>
    ''' Puts every filter back to unchecked, with its inputs disabled. The one exception is a user
    ''' whose profile is Produtor: that user gets the producer filter forced on and cannot uncheck
    ''' it, so their searches stay limited to a producer.
    ''' </summary>
    Function monta_filtro()
        chkRamo.Checked = False
        chkRamoNao.Checked = False
        chkSeguradora.Checked = False
        chkProdutor.Checked = (stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor)
        chkProdutor.Enabled = (stUsuario.TIPOUSUARIO <> enumTipoPerfil.Produtor)
        chkStatus.Checked = False
        chkSexo.Checked = False
        chkPessoa.Checked = False
        chkExtra.Checked = False
        chkInicioExtra.Checked = False
        chkFinalExtra.Checked = False
        optMasculino.Checked = True
        optFisica.Checked = True
        cmbRamo.Enabled = False
        chkRamoNao.Enabled = False
        cmbSeguradora.Enabled = False
        cmbProdutor.Enabled = chkProdutor.Checked
        cmbStatus.Enabled = False
        fraSexo.Enabled = True
        optMasculino.Enabled = False
        optFeminino.Enabled = False
        optFisica.Enabled = False
        optJuridica.Enabled = False
        cmbExtra.Enabled = False
        cmbExtraResposta.Enabled = False
        dteInicioExtra.Enabled = False
        dteFinalExtra.Enabled = False
        Return True
    End Function

    Function posiciona_preview()
        Return preview_cores(ds, cmbCor.SelectedIndex, chkMoldura.Checked, {pnlLinha1, pnlLinha2, pnlLinha3, pnlColuna1, pnlColuna2}, lblTit, lblDes, pnlTit, pnlDes)
    End Function

    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub

    Private Sub chkRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRamo.CheckedChanged
        cmbRamo.Enabled = chkRamo.Checked
        chkRamoNao.Enabled = chkRamo.Checked
    End Sub

    Private Sub chkSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeguradora.CheckedChanged
        cmbSeguradora.Enabled = chkSeguradora.Checked
    End Sub

    Private Sub chkStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatus.CheckedChanged
        cmbStatus.Enabled = chkStatus.Checked
    End Sub

    Private Sub chkSexo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSexo.CheckedChanged
        optMasculino.Enabled = chkSexo.Checked
        optFeminino.Enabled = chkSexo.Checked
    End Sub

    Private Sub chkPessoa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPessoa.CheckedChanged
        optFisica.Enabled = chkPessoa.Checked
        optJuridica.Enabled = chkPessoa.Checked
    End Sub

    ''' <summary>
    ''' One handler for all three boxes. The extra-field inputs are usable only when chkExtra is on
    ''' and "extras" has rows, and each date picker also needs its own box. Example: with chkExtra
    ''' on but "extras" empty, all four controls stay disabled.
    ''' </summary>
    Private Sub chkExtra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExtra.CheckedChanged, chkInicioExtra.CheckedChanged, chkFinalExtra.CheckedChanged
        cmbExtra.Enabled = chkExtra.Checked And ds.Tables("extras").Rows.Count > 0
        cmbExtraResposta.Enabled = cmbExtra.Enabled
        dteInicioExtra.Enabled = cmbExtra.Enabled And chkInicioExtra.Checked
        dteFinalExtra.Enabled = cmbExtra.Enabled And chkFinalExtra.Checked
    End Sub

    ' A text field ("T") is compared with one of the answers given; any other is a date range.
    Private Sub cmbExtra_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExtra.SelectedIndexChanged
        mostra_extra(ds, cmbExtra, cmbExtraResposta, lblIgual, New Control() {chkInicioExtra, chkFinalExtra, dteInicioExtra, dteFinalExtra, lblDeExtra, lblAteExtra})
    End Sub

    Private Sub cmbCarta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCarta.SelectedIndexChanged
        ' SelectedIndex is -1 while the combo is empty or being refilled; the description then
        ' keeps its previous text.
        If cmbCarta.SelectedIndex < 0 Or cmbCarta.SelectedIndex >= ds.Tables("cartas").Rows.Count Then Exit Sub
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
    End Sub

    Private Sub cmbCor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCor.SelectedIndexChanged
        posiciona_preview()
    End Sub

    ' Clients by the policies they have (line, insurer: an active policy; "Não tem" for the line
    ' negates), producer, status, sex, person type and extra field, as frmRelatorioClientes filters.
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        ' If sql_personalizada fails, the search stops here, before the previous results are
        ' cleared, so the old list stays on screen.
        If Not sql_personalizada(cm, ds, chkRamo, cmbRamo, chkRamoNao, chkSeguradora, cmbSeguradora, chkProdutor, cmbProdutor, chkStatus, cmbStatus, chkSexo, optMasculino, chkPessoa, optFisica, chkExtra, cmbExtra, cmbExtraResposta, chkInicioExtra, dteInicioExtra, chkFinalExtra, dteFinalExtra) Then Exit Sub

        Dim cmdendereco As New OleDb.OleDbCommand
        cmdendereco.Connection = cn
        ' Only the first row returned is used, so the order by padrao decides which of a client's
        ' addresses is printed.
        cmdendereco.CommandText = "select tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep from enderecoscliente where codcli=@pcodcli order by padrao desc"
        ' OleDb binds parameters by position, not by name; the name only serves to look the
        ' parameter up when its value is set per client.
        cmdendereco.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdrelacao As New OleDb.OleDbCommand
        cmdrelacao.Connection = cn
        cmdrelacao.CommandText = "select * from relacaocliente where codcli=@pcodcli order by nome"
        cmdrelacao.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)

        ' Fill appends rows, so the previous results must be cleared first.
        ds.Tables("filtro").Clear()
        dbgFiltro.Rows.Clear()
        ' One connection serves the main query and every per-client lookup inside the loop; it is
        ' closed only after the loop.
        abrir_cn()
        Dim da As New OleDb.OleDbDataAdapter(cm)
        da.Fill(ds.Tables("filtro"))
        For Each dr As DataRow In ds.Tables("filtro").Rows
            ' The index <> 1 test adds the client's own row for choices 0 and 2; the index <> 0
            ' test below adds the relationship rows for choices 1 and 2.
            If cmbBase.SelectedIndex <> 1 Then
                cmdendereco.Parameters("pcodcli").Value = dr("codcli")
                Dim dtend As New DataTable
                Dim daend As New OleDb.OleDbDataAdapter(cmdendereco)
                daend.Fill(dtend)
                inclui_filtro(dr, dr("nome"), If(dtend.Rows.Count > 0, dtend.Rows(0), Nothing), dr("codcli"))
            End If
            If cmbBase.SelectedIndex <> 0 Then
                cmdrelacao.Parameters("pcodcli").Value = dr("codcli")
                ' Cleared for each client, because Fill would otherwise keep the previous client's
                ' relationships.
                ds.Tables("filtrorelacao").Clear()
                Dim darelacao As New OleDb.OleDbDataAdapter(cmdrelacao)
                darelacao.Fill(ds.Tables("filtrorelacao"))
                For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                    ' The relationship row itself serves as the address row, so relacaocliente
                    ' must supply the address columns inclui_filtro reads. Its key is negated to
                    ' keep it apart from client codes in the duplicate column: client 12 gets 12,
                    ' a relationship with chave 12 gets -12.
                    inclui_filtro(dr, rel("nome"), rel, -rel("chave"))
                Next
            End If
        Next
        cn.Close()
        ' Marks each result already present in the send list by comparing duplicate keys. Every
        ' result row is compared with every send row until a match is found.
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            For j As Integer = 0 To dbgEnvio.Rows.Count - 1
                If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", j).Value Then
                    dbgFiltro.Item("STATUSF", i).Value = True
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds one result row. The address parts are joined with single spaces, and only the outer
    ''' Trim removes leftover edge spaces. Example: "Rua", "A", "10" and a null complemento give
    ''' "Rua A 10". A blank part in the middle still leaves a double space.
    ''' </summary>
    Private Sub inclui_filtro(ByVal dr As DataRow, ByVal wc_nome As Object, ByVal dre As DataRow, ByVal wn_dup As Integer)
        Dim wc_endereco As String = ""
        If dre IsNot Nothing Then
            ' A null logradouro leaves the address empty, even when the other parts are filled.
            If Not IsDBNull(dre("logradouro")) Then wc_endereco = Trim(Trim(dre("tipologradouro") & "") & " " & Trim(dre("logradouro") & "") & " " & Trim(dre("numero") & "") & " " & Trim(dre("complemento") & ""))
        End If
        ' When chkEndCadastrado is on, rows without an address are left out of the results
        ' entirely.
        If wc_endereco = "" And chkEndCadastrado.Checked Then Exit Sub
        Dim x As Integer = dbgFiltro.Rows.Add()
        dbgFiltro.Item("CLIENTEF", x).Value = Trim(wc_nome & "")
        ' The include buttons test this exact marker text to refuse a row, so the two must stay
        ' identical.
        dbgFiltro.Item("ENDERECOF", x).Value = IIf(wc_endereco = "", "(NÃO CADASTRADO)", wc_endereco)
        If wc_endereco <> "" Then
            dbgFiltro.Item("BAIRROF", x).Value = Trim(dre("bairro") & "")
            dbgFiltro.Item("CIDADEF", x).Value = Trim(dre("cidade") & "")
            dbgFiltro.Item("ESTADOF", x).Value = Trim(dre("estado") & "")
            dbgFiltro.Item("CEPF", x).Value = Trim(dre("cep") & "")
        End If
        dbgFiltro.Item("STATUSF", x).Value = False
        dbgFiltro.Item("CODCLIENTEF", x).Value = dr("codcli")
        dbgFiltro.Item("DUPLICIDADEF", x).Value = wn_dup
        dbgFiltro.Item("DUPLICIDADEF2", x).Value = 0
        ' Producer columns are filled from the client's producer, including for relationship rows.
        dados_produtor(dbgFiltro, x, ds, dr("produtor"), True)
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        With dbgFiltro
            ' Uses the grid's current row only; does nothing when the grid is empty or has no
            ' current row.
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
            ' Skips rows that have no address or are already in the send list; And evaluates both
            ' tests on every row.
            If dbgFiltro.Item("ENDERECOF", i).Value <> "(NÃO CADASTRADO)" And dbgFiltro.Item("STATUSF", i).Value <> True Then inclui_end(i)
        Next
    End Sub

    ''' <summary>
    ''' Copies the listed columns of result row x into the send list through inclui_envio.
    ''' DUPLICIDADE is the column that later searches compare against their duplicate key. Always
    ''' returns True.
    ''' </summary>
    Function inclui_end(ByVal x As Integer) As Boolean
        inclui_envio(dbgFiltro, dbgEnvio, x, New String() {"CLIENTE", "ENDERECO", "BAIRRO", "CIDADE", "ESTADO", "CEP", "SEGURADORA", "BEM", "DATA", "DIVERSO", "PRODUTOR", "PRODUTORASSINA", "EMAILPRODUTOR", "FONEPRODUTOR", "ASSINATURAPRODUTOR", "CODCLIENTE", "DUPLICIDADE"})
        Return True
    End Function

    ' One letter per row of dbgEnvio: date, addressee, title, text, the row's details and the signature.
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If dbgEnvio.Rows.Count = 0 Or cmbCarta.SelectedIndex < 0 Then Exit Sub
        ' The selected combo index is handed over as the row of "cartas" to print, together with
        ' the header, signature and option-button choices and both signature strings.
        imprime_cartas(dbgEnvio, ds, cmbCarta.SelectedIndex, New String() {}, False, chkCabecalho.Checked, chkAssinatura.Checked, optCorretora.Checked, optProdutor.Checked, wc_AssinaturaCorretora, wc_AssinaturaCorretoraEscrito)
    End Sub

    ' Labels and envelopes as frmMalaNomeI prints them.
    Private Sub cmdEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEtiqueta.Click
        imprime_etiquetas(dbgEnvio)
    End Sub

    Private Sub cmdEnvelope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnvelope.Click
        imprime_envelopes(dbgEnvio, ds)
    End Sub

    ' Licensing letters: the list of clients, vehicles and plates due, with their addresses.
    ' The list of the addressees with their addresses.
    Private Sub cmdRelatorioLicenciamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorioLicenciamento.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        DsCarta.relatorio_licenciamento.Rows.Clear()
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            ' The two empty strings fill the table's second and third columns, so the values must
            ' follow the table's column order.
            DsCarta.relatorio_licenciamento.Rows.Add(New Object() {dbgEnvio.Item("CLIENTE", i).Value, "", "", dbgEnvio.Item("ENDERECO", i).Value, dbgEnvio.Item("BAIRRO", i).Value, dbgEnvio.Item("CIDADE", i).Value, dbgEnvio.Item("ESTADO", i).Value, dbgEnvio.Item("CEP", i).Value})
        Next
        ' The report title is "Relação de Endereços - " followed by the trimmed letter title.
        botao_imprimir(GridControl1, "Relação de Endereços - " & Trim(cmbCarta.Text), True)
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        exclui_envio(dbgFiltro, dbgEnvio)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click, cmdVoltar1.Click
        Me.Close()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click, pctHelp2.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
