Partial Public Class frmMalaPersonalizada

    ''' <summary>
    ''' carrega_cartas fills the broker signature name. The per-row name is reset and set for each
    ''' e-mail in cmdEnviar_Click.
    ''' </summary>
    Dim wc_NomeAssinatura, wc_NomeAssinaturaCorretora As String

    Private Sub frmMalaPersonalizada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New System.Drawing.Point(800, wn_heightform)
        Me.CenterToParent()
        ' status and extras feed the status and extra-field combos, and filtro and filtrorelacao
        ' are filled only by cmdFiltrar_Click.
        For Each wc_tabela As String In {"parametros", "cartas_cores", "cartas", "apoiotipocarta", "ramos", "seguradoras", "produtores", "status", "extras", "respostas", "filtro", "filtrorelacao"}
            criar_tabela(wc_tabela, ds)
        Next
        If carrega_combos() = False Then
            mensagem("Não existem cartas cadastradas para esta rotina. Cadastre uma carta e tente novamente.")
            Me.Close()
            Exit Sub
        End If
        monta_filtro()
        ' The default colour here comes from corpadraoemail, the e-mail setting. A negative search
        ' result becomes the first colour.
        cmbCor.SelectedIndex = Math.Max(0, posiciona_combo_dataset(ds, "cartas_cores", "codcor", Val(ds.Tables("parametros").Rows(0).Item("corpadraoemail") & "")))
        posiciona_preview()
        If ds.Tables("apoiotipocarta").Rows.Count > 0 Then lblTipo.Text = ds.Tables("apoiotipocarta").Rows(0).Item("descrtipocarta")
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
        dbgEnvio.Rows.Clear()
        dbgFiltro.Rows.Clear()
        ' The broker e-mail is the default sender read in cmdEnviar_Click, so the form closes when
        ' it is blank.
        If Trim(ds.Tables("parametros").Rows(0).Item("email") & "") = "" Then
            mensagem("Não há email cadastrado para a corretora, e esta informação será usada para o remetente da mensagem. Entre na opção PREFERÊNCIAS e cadastre o email da corretora antes de usar esta opção.")
            Me.Close()
        End If
    End Sub

    Public Function carrega_combos() As Boolean
        ' False selects the e-mail variant of the letters. It also returns the broker's signature
        ' file and signature name.
        carrega_cartas(ds, False, wc_AssinaturaCorretora, wc_NomeAssinaturaCorretora)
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
        cmbBase.Items.AddRange(New Object() {"CLIENTES", "RELACIONAMENTOS", "AMBAS"})
        cmbBase.SelectedIndex = 0
        Return True
    End Function

    ''' <summary>
    ''' Every optional filter starts off. Masculino and Física are preselected but disabled until
    ''' their boxes are checked.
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
        ' The "Não tem" negation applies only to the line filter, so it is enabled together with
        ' cmbRamo.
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

    Private Sub chkExtra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExtra.CheckedChanged, chkInicioExtra.CheckedChanged, chkFinalExtra.CheckedChanged
        ' The extra-field controls are usable only when extras exist. Each date is enabled only
        ' when its own box is also checked, which is why all three boxes share this handler.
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
        ' A False result from sql_personalizada cancels the filter before anything is cleared.
        If Not sql_personalizada(cm, ds, chkRamo, cmbRamo, chkRamoNao, chkSeguradora, cmbSeguradora, chkProdutor, cmbProdutor, chkStatus, cmbStatus, chkSexo, optMasculino, chkPessoa, optFisica, chkExtra, cmbExtra, cmbExtraResposta, chkInicioExtra, dteInicioExtra, chkFinalExtra, dteFinalExtra) Then Exit Sub

        Dim cmdemail As New OleDb.OleDbCommand
        cmdemail.Connection = cn
        ' Only e-mail entries (codtipointernet 1) are read, default first. ExecuteScalar returns
        ' the first one, and & "" turns Nothing (no row) or DBNull into an empty string.
        cmdemail.CommandText = "select internet from internetcliente where codcli=@pcodcli and codtipointernet=1 order by padrao desc"
        cmdemail.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdrelacao As New OleDb.OleDbCommand
        cmdrelacao.Connection = cn
        cmdrelacao.CommandText = "select chave,nome,email from relacaocliente where codcli=@pcodcli order by nome"
        cmdrelacao.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)

        ds.Tables("filtro").Clear()
        dbgFiltro.Rows.Clear()
        abrir_cn()
        Dim da As New OleDb.OleDbDataAdapter(cm)
        da.Fill(ds.Tables("filtro"))
        For Each dr As DataRow In ds.Tables("filtro").Rows
            ' The cmbBase index is used directly: 0 clients, 1 relationships, 2 both. There is no
            ' box that turns this choice off.
            If cmbBase.SelectedIndex <> 1 Then
                cmdemail.Parameters("pcodcli").Value = dr("codcli")
                inclui_filtro(dr, dr("nome"), cmdemail.ExecuteScalar & "", dr("codcli"))
            End If
            If cmbBase.SelectedIndex <> 0 Then
                cmdrelacao.Parameters("pcodcli").Value = dr("codcli")
                ds.Tables("filtrorelacao").Clear()
                Dim darelacao As New OleDb.OleDbDataAdapter(cmdrelacao)
                darelacao.Fill(ds.Tables("filtrorelacao"))
                For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                    ' A relationship uses its own e-mail and a negated key, so it never collides
                    ' with a client code in DUPLICIDADE.
                    inclui_filtro(dr, rel("nome"), rel("email") & "", -rel("chave"))
                Next
            End If
        Next
        cn.Close()
        ' This marks as included any filter row whose identity (codcli, or negated relationship
        ' key) is already in dbgEnvio, because the send list survives a new filter.
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            For j As Integer = 0 To dbgEnvio.Rows.Count - 1
                If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", j).Value Then
                    dbgFiltro.Item("STATUSF", i).Value = True
                    Exit For
                End If
            Next
        Next
    End Sub

    Private Sub inclui_filtro(ByVal dr As DataRow, ByVal wc_nome As Object, ByVal wc_email As String, ByVal wn_dup As Integer)
        ' When chkEmailCadastrado is checked, blank e-mails are dropped. Otherwise they show "(NÃO
        ' CADASTRADO)" and cannot be included.
        If Trim(wc_email) = "" And chkEmailCadastrado.Checked Then Exit Sub
        Dim x As Integer = dbgFiltro.Rows.Add()
        dbgFiltro.Item("CLIENTEF", x).Value = Trim(wc_nome & "")
        dbgFiltro.Item("EMAILF", x).Value = IIf(Trim(wc_email) = "", "(NÃO CADASTRADO)", Trim(wc_email))
        dbgFiltro.Item("STATUSF", x).Value = False
        dbgFiltro.Item("CODCLIENTEF", x).Value = dr("codcli")
        dbgFiltro.Item("DUPLICIDADEF", x).Value = wn_dup
        ' This form has no second key, so DUPLICIDADEF2 is always 0.
        dbgFiltro.Item("DUPLICIDADEF2", x).Value = 0
        dados_produtor(dbgFiltro, x, ds, dr("produtor"), False)
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        With dbgFiltro
            If .Rows.Count = 0 Or .CurrentRow Is Nothing Then Exit Sub
            If .Item("STATUSF", .CurrentRow.Index).Value = True Then
                mensagem("Registro já foi incluído para envio.")
            ElseIf .Item("EMAILF", .CurrentRow.Index).Value = "(NÃO CADASTRADO)" Then
                mensagem("Cliente não tem email cadastrado.")
            Else
                inclui_email(.CurrentRow.Index)
            End If
        End With
    End Sub

    Private Sub cmdIncluirTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirTodos.Click
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            If dbgFiltro.Item("EMAILF", i).Value <> "(NÃO CADASTRADO)" And dbgFiltro.Item("STATUSF", i).Value <> True Then inclui_email(i)
        Next
    End Sub

    Function inclui_email(ByVal x As Integer) As Boolean
        ' The return value of inclui_envio is ignored, and the function always reports True.
        inclui_envio(dbgFiltro, dbgEnvio, x, New String() {"CLIENTE", "EMAIL", "PRODUTOR", "PRODUTORASSINA", "EMAILPRODUTOR", "FONEPRODUTOR", "ASSINATURAPRODUTOR", "CODCLIENTE", "DUPLICIDADE"})
        Return True
    End Function

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        exclui_envio(dbgFiltro, dbgEnvio)
    End Sub

    ' Sends the chosen letter to each row not yet sent, as frmMalaPadrao does.
    Private Sub cmdEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviar.Click
        If dbgEnvio.Rows.Count = 0 Or cmbCarta.SelectedIndex < 0 Then Exit Sub
        ' In demo mode frmEmailDemo must set wl_confirma to True for sending to go on. Otherwise
        ' the user confirms with a Yes/No box.
        If wl_demo Then
            wl_confirma = False
            frmEmailDemo.ShowDialog()
            If wl_confirma = False Then Exit Sub
        ElseIf MsgBox("Confirma envio dos emails ?", MsgBoxStyle.YesNo, "Enviar") = MsgBoxResult.No Then
            Exit Sub
        End If
        wc_RemetenteCorretora = ds.Tables("parametros").Rows(0).Item("email")
        ' The letter is prepared once, before the loop, and every recipient gets the same prepared
        ' letter.
        prepara_carta(ds, chkLogo.Checked, cmbCor.SelectedIndex, chkMoldura.Checked, cmbCarta.SelectedIndex)
        ' The header line is "city, date", using the broker's city and today.
        wc_data = ds.Tables("parametros").Rows(0).Item("cidade") & ", " & formatdate(Today)
        Dim wn_qtde As Integer = 0
        ' Rows marked FALHA count as not sent, so they are retried on the next click. The count
        ' sizes the progress bar.
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            If dbgEnvio.Item("STATUS", i).Value <> "ENVIADO" Then wn_qtde += 1
        Next
        If wn_qtde = 0 Then
            mensagem("Todos os emails já foram enviado. Para fazer um novo envio, filtre os clientes novamente.")
            Exit Sub
        End If
        ProgressBar1.Maximum = wn_qtde
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            If dbgEnvio.Item("STATUS", i).Value = "ENVIADO" Then Continue For
            ' The signature is reset for each row so one recipient's producer signature does not
            ' carry over to the next.
            wc_Assinatura = ""
            wc_NomeAssinatura = ""
            If chkAssinatura.Checked Then
                wc_Assinatura = IIf(optCorretora.Checked, wc_AssinaturaCorretora, dbgEnvio.Item("ASSINATURAPRODUTOR", i).Value & "")
                wc_NomeAssinatura = IIf(optCorretora.Checked, wc_NomeAssinaturaCorretora, dbgEnvio.Item("PRODUTORASSINA", i).Value & "")
                ' The signature file is looked up under AssinaturaProdutor in wc_curdir. A blank
                ' name or a missing file sends no signature image, though the name may still be
                ' set.
                If Trim(wc_Assinatura) <> "" AndAlso IO.File.Exists(wc_curdir & "\AssinaturaProdutor\" & wc_Assinatura) Then
                    wc_Assinatura = New IO.FileInfo(wc_curdir & "\AssinaturaProdutor\" & wc_Assinatura).ToString
                Else
                    wc_Assinatura = ""
                End If
            End If
            ' The producer's e-mail is the sender only when the producer option is chosen and the
            ' row has one. Otherwise the broker's e-mail is used.
            wc_remetente = IIf(optCorretora.Checked Or Trim(dbgEnvio.Item("EMAILPRODUTOR", i).Value & "") = "", wc_RemetenteCorretora, dbgEnvio.Item("EMAILPRODUTOR", i).Value & "")
            dbgEnvio.Item("STATUS", i).Value = IIf(envia_carta(ds, dbgEnvio.Item("CLIENTE", i).Value, dbgEnvio.Item("EMAIL", i).Value, chkLeitura.Checked, wc_remetente, wc_data, wc_Assinatura, wc_NomeAssinatura), "ENVIADO", "FALHA")
            ' Only successful sends are recorded, against the chosen letter's code and the row's
            ' client code.
            If dbgEnvio.Item("STATUS", i).Value = "ENVIADO" Then frmMalaPadrao.grava_envio(ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("codcarta"), dbgEnvio.Item("CODCLIENTE", i).Value)
            ProgressBar1.Value += 1
            dbgEnvio.Refresh()
        Next
        ' The bar is reset so the next send starts from zero.
        ProgressBar1.Value = 0
    End Sub

    Private Sub cmdCopiarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopiarEmail.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        ' wc_nomeform is set to this form's name before frmCopiarEmail is shown modally.
        wc_nomeform = Me.Name
        frmCopiarEmail.ShowDialog()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click, cmdVoltar1.Click
        Me.Close()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click, pctHelp2.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
