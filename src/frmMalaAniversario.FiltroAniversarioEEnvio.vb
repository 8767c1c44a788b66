Partial Public Class frmMalaAniversario

    ''' <summary>
    ''' Working tables for this form. criar_tabela sets them up at load, and "filtro" has its rows
    ''' and columns rebuilt for every birthday query.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' The two corretora values are filled by carrega_cartas at load and serve as the default
    ''' signature. The other four are recomputed for each e-mail in cmdEnviar.
    ''' </summary>
    Dim wc_data, wc_Assinatura, wc_AssinaturaCorretora, wc_NomeAssinatura, wc_NomeAssinaturaCorretora, wc_remetente As String

    Private Sub frmMalaAniversario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Width is fixed at 800, and height comes from wn_heightform, which login sets to the
        ' working area height minus 40.
        Me.Size = New System.Drawing.Point(800, wn_heightform)
        Me.CenterToParent()
        ' All six tables must exist in ds before carrega_cartas and the combo fills below read
        ' them.
        For Each wc_tabela As String In {"parametros", "cartas_cores", "cartas", "apoiotipocarta", "produtores", "filtro"}
            criar_tabela(wc_tabela, ds)
        Next
        carrega_cartas(ds, False, wc_AssinaturaCorretora, wc_NomeAssinaturaCorretora)
        cn.Close()
        ' The form cannot run without at least one letter, so it closes at once.
        If ds.Tables("cartas").Rows.Count = 0 Then
            mensagem("Não existem cartas cadastradas para esta rotina. Cadastre uma carta e tente novamente.")
            Me.Close()
            Exit Sub
        End If
        preenche_combo(cmbCor, "cartas_cores", "descricao", ds)
        preenche_combo(cmbCarta, "cartas", "titulo", ds)
        preenche_combo(cmbProdutor, "produtores", "nome", ds)
        ' A null corpadraoemail becomes 0 through Val. Any negative position is raised to 0, which
        ' selects the first colour.
        cmbCor.SelectedIndex = Math.Max(0, posiciona_combo_dataset(ds, "cartas_cores", "codcor", Val(ds.Tables("parametros").Rows(0).Item("corpadraoemail") & "")))
        posiciona_preview()
        If ds.Tables("apoiotipocarta").Rows.Count > 0 Then lblTipo.Text = ds.Tables("apoiotipocarta").Rows(0).Item("descrtipocarta")
        cmbMes.Items.Clear()
        cmbMes.Items.AddRange(New Object() {"JANEIRO", "FEVEREIRO", "MARÇO", "ABRIL", "MAIO", "JUNHO", "JULHO", "AGOSTO", "SETEMBRO", "OUTUBRO", "NOVEMBRO", "DEZEMBRO"})
        cmbMes.SelectedIndex = Today.Month - 1
        ' Indexes are zero-based here, and filtra_aniversario adds 1 back: month index 0 means
        ' January, and day index k means day k+1.
        cmbDia.SelectedIndex = Today.Day - 1
        chkDia.Checked = False
        cmbDia.Enabled = False
        ' Producer-profile users get the producer filter switched on and cannot turn it off. Other
        ' users start with it off.
        chkProdutor.Checked = (stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor)
        chkProdutor.Enabled = (stUsuario.TIPOUSUARIO <> enumTipoPerfil.Produtor)
        cmbProdutor.Enabled = chkProdutor.Checked
        chkAtivos.Checked = True
        DsCarta.cnh.Rows.Clear()
        ' The corretora e-mail is the fallback sender in cmdEnviar, so the form refuses to open
        ' without it.
        If Trim(ds.Tables("parametros").Rows(0).Item("email") & "") = "" Then
            mensagem("Não há email cadastrado para a corretora, e esta informação será usada para o remetente da mensagem. Entre na opção PREFERÊNCIAS e cadastre o email da corretora antes de usar esta opção.")
            Me.Close()
        End If
    End Sub

    Function posiciona_preview()
        Return preview_cores(ds, cmbCor.SelectedIndex, chkMoldura.Checked, {pnlLinha1, pnlLinha2, pnlLinha3, pnlColuna1, pnlColuna2}, lblTit, lblDes, pnlTit, pnlDes)
    End Function

    Private Sub chkDia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDia.CheckedChanged
        cmbDia.Enabled = chkDia.Checked
    End Sub

    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub

    Private Sub cmbCarta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCarta.SelectedIndexChanged
        ' A selection of -1, or one beyond the letter table, is ignored rather than indexing past
        ' the rows.
        If cmbCarta.SelectedIndex < 0 Or cmbCarta.SelectedIndex >= ds.Tables("cartas").Rows.Count Then Exit Sub
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
    End Sub

    Private Sub cmbCor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCor.SelectedIndexChanged
        posiciona_preview()
    End Sub

    ' Birthdays of the month (and day) among the clients, their relationships and the drivers of
    ' their vehicles; a relationship or driver without e-mail is written to at the client's.
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        ' Builds one condition string shared by up to three queries, clientes, relationships and
        ' drivers in that order, each appending to DsCarta.cnh. AcceptChanges at the end leaves
        ' the filled rows in the unchanged state.
        Dim wc_cond As String = ""
        If chkAtivos.Checked Then wc_cond &= " and clientes.status=1"
        ' The @pprodutor placeholder in this text is how filtra_aniversario knows it must add the
        ' producer parameter.
        If chkProdutor.Checked And cmbProdutor.SelectedIndex >= 0 Then wc_cond &= " and clientes.produtor=@pprodutor"
        ' Every query starts with these columns and then gives nome, nascimento, relacao and
        ' email, which are the names filtra_aniversario reads.
        Dim wc_campos As String = "clientes.codcli,clientes.nome as nomecliente,clientes.produtor"
        DsCarta.cnh.Rows.Clear()
        abrir_cn()
        If chkClientes.Checked Then
            ' Only natural persons (pessoa='F') are included. relacao and email come back blank,
            ' so the row's e-mail falls back to the client's.
            filtra_aniversario("CLIENTE", "select " & wc_campos & ",clientes.nome,clientes.nascimento,'' as relacao,'' as email from clientes where clientes.pessoa='F'", "clientes.nascimento", wc_cond)
        End If
        If chkRelacionamentos.Checked Then
            ' codcli<>0 keeps only relationships linked to a client. Each base query already has a
            ' where clause, so the appended conditions can start with " and".
            filtra_aniversario("RELACIONAMENTO", "select " & wc_campos & ",relacaocliente.nome,relacaocliente.nascimento,apoiorelacao.descricao as relacao,relacaocliente.email from (relacaocliente inner join clientes on relacaocliente.codcli=clientes.codcli) left join apoiorelacao on relacaocliente.codtiporelacionamento=apoiorelacao.codigo where relacaocliente.codcli<>0", "relacaocliente.nascimento", wc_cond)
        End If
        If chkCondutores.Checked Then
            ' A driver can be reached through several items or proposals, so distinct collapses
            ' repeated rows. Only proposals with status 1 are searched.
            filtra_aniversario("CONDUTOR", "select distinct " & wc_campos & ",seg_itenscondutor.nome,seg_itenscondutor.nascimento,apoiorelacao.descricao as relacao,'' as email from ((((seg_itenscondutor inner join seg_itensauto on seg_itenscondutor.chaveitem=seg_itensauto.chaveitem) inner join seg_proposta on seg_itensauto.chaveproposta=seg_proposta.chaveproposta) inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) left join apoiorelacao on seg_itenscondutor.relacao=apoiorelacao.codigo where seg_proposta.status=1", "seg_itenscondutor.nascimento", wc_cond)
        End If
        cn.Close()
        DsCarta.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Conditions are appended in the order producer, month, optional day, and the parameters are
    ''' added in the same order, because OleDb binds by position. The order-by column comes from the
    ''' birth-date column's name, and the e-mail and phone lookups run once per result row.
    ''' </summary>
    Private Sub filtra_aniversario(ByVal wc_tipo As String, ByVal wc_sql As String, ByVal wc_nascimento As String, ByVal wc_cond As String)
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = wc_sql & wc_cond & " and Month(" & wc_nascimento & ")=@pmes"
        If wc_cond.Contains("@pprodutor") Then cmd.Parameters.Add("pprodutor", OleDb.OleDbType.Integer).Value = ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex).Item("codprod")
        cmd.Parameters.Add("pmes", OleDb.OleDbType.Integer).Value = cmbMes.SelectedIndex + 1
        If chkDia.Checked Then
            cmd.CommandText &= " and Day(" & wc_nascimento & ")=@pdia"
            cmd.Parameters.Add("pdia", OleDb.OleDbType.Integer).Value = cmbDia.SelectedIndex + 1
        End If
        ' Replace swaps the column name, so "relacaocliente.nascimento" orders by
        ' "relacaocliente.nome".
        cmd.CommandText &= " order by " & Replace(wc_nascimento, "nascimento", "nome")
        Dim cmdemail As New OleDb.OleDbCommand
        cmdemail.Connection = cn
        ' Ordering by padrao descending makes ExecuteScalar return the default address first when
        ' a client has several.
        cmdemail.CommandText = "select internet from internetcliente where codcli=@pcodcli and codtipointernet=1 order by padrao desc"
        cmdemail.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdfone As New OleDb.OleDbCommand
        cmdfone.Connection = cn
        cmdfone.CommandText = "select telefone from fonescliente where codcli=@pcodcli"
        cmdfone.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        ds.Tables("filtro").Clear()
        ' Columns are dropped along with rows, so each Fill rebuilds the schema from its own
        ' query.
        ds.Tables("filtro").Columns.Clear()
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("filtro"))
        For Each dr As DataRow In ds.Tables("filtro").Rows
            Dim wd_nasc As Date = dr("nascimento")
            ' When the filter runs in December, a January birthday is dated next year, so the
            ' upcoming birthday is used rather than the one just past.
            Dim wn_ano As Integer = IIf(wd_nasc.Month = 1 And Today.Month = 12, Today.Year + 1, Today.Year)
            cmdemail.Parameters("pcodcli").Value = dr("codcli")
            cmdfone.Parameters("pcodcli").Value = dr("codcli")
            Dim row As dsCarta.cnhRow = DsCarta.cnh.NewcnhRow
            row.check = True
            row.status = ""
            row.destinatario = Trim(dr("nome") & "")
            row.tipo = wc_tipo
            row.relacao = Trim(dr("relacao") & "")
            row.cliente = Trim(dr("nomecliente") & "")
            ' The day is capped at the month's length, so a 29 February birthday becomes the 28th
            ' in a year that is not a leap year.
            row.vencimento = New Date(wn_ano, wd_nasc.Month, Math.Min(wd_nasc.Day, Date.DaysInMonth(wn_ano, wd_nasc.Month)))
            row.emailcliente = Trim(cmdemail.ExecuteScalar & "")
            If wc_tipo = "RELACIONAMENTO" Then row.emailrelacao = Trim(dr("email") & "")
            ' The destination is the row's own e-mail when present, otherwise the client's. For
            ' clients and drivers the query returns '', so it is always the client's.
            row.email = IIf(Trim(dr("email") & "") <> "", Trim(dr("email") & ""), row.emailcliente)
            row.codigocliente = dr("codcli")
            row.codigoprodutor = Val(dr("produtor") & "")
            row.fones = Trim(cmdfone.ExecuteScalar & "")
            row.produtor = ""
            ' Every producer is scanned. The last code match sets the name, and with no match it
            ' stays empty.
            For Each pr As DataRow In ds.Tables("produtores").Rows
                If pr("codprod") & "" = dr("produtor") & "" Then row.produtor = Trim(pr("nome") & "")
            Next
            DsCarta.cnh.Rows.Add(row)
        Next
    End Sub

    Private Sub cmdTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTodos.Click
        For Each row As DataRow In DsCarta.cnh.Rows
            row("check") = True
        Next
    End Sub

    Private Sub cmdNenhum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNenhum.Click
        For Each row As DataRow In DsCarta.cnh.Rows
            row("check") = False
        Next
    End Sub

    Private Sub cmdImprimiGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimiGrid.Click
        If GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(GridControl1, "Aniversariantes - " & cmbMes.Text, True)
    End Sub

    Private Sub cmdImprimirRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimirRelatorio.Click
        If GridView1.RowCount = 0 Then Exit Sub
        botao_imprimir(GridControl1, "Relatório de Aniversariantes - " & cmbMes.Text & IIf(chkDia.Checked, " - Dia " & cmbDia.Text, "") & " - " & DsCarta.cnh.Rows.Count & " aniversariante(s)", False)
    End Sub

    Private Sub cmdCopiarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopiarEmail.Click
        If DsCarta.cnh.Rows.Count = 0 Then Exit Sub
        wc_nomeform = Me.Name
        frmCopiarEmail.ShowDialog()
    End Sub

    ' Sends the birthday letter to each checked row not yet sent, as frmMalaPadrao sends its letters.
    Private Sub cmdEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviar.Click
        ' A send needs a chosen letter and at least one row that is checked, has an e-mail, and is
        ' not already ENVIADO. Rows marked FALHA are therefore retried on the next run.
        If DsCarta.cnh.Select("check=true and email<>'' and (status is null or status<>'ENVIADO')").Length = 0 Or cmbCarta.SelectedIndex < 0 Then Exit Sub
        ' In demo mode frmEmailDemo's wl_confirma decides whether to continue; otherwise a Yes/No
        ' prompt does.
        If wl_demo Then
            wl_confirma = False
            frmEmailDemo.ShowDialog()
            If wl_confirma = False Then Exit Sub
        ElseIf MsgBox("Confirma envio dos emails ?", MsgBoxStyle.YesNo, "Enviar") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The letter is prepared once, from logo, colour, frame and letter choice, before any row
        ' is sent.
        prepara_carta(ds, chkLogo.Checked, cmbCor.SelectedIndex, chkMoldura.Checked, cmbCarta.SelectedIndex)
        ' The selected rows form a fixed array, so setting status inside the loop does not change
        ' which rows are visited.
        Dim rows() As DataRow = DsCarta.cnh.Select("check=true and email<>'' and (status is null or status<>'ENVIADO')")
        ProgressBar1.Maximum = rows.Length
        For Each row As DataRow In rows
            wc_data = ds.Tables("parametros").Rows(0).Item("cidade") & ", " & formatdate(row("vencimento"))
            wc_Assinatura = ""
            wc_NomeAssinatura = ""
            Dim wc_emailprodutor As String = ""
            Dim cmdp As New OleDb.OleDbCommand
            cmdp.Connection = cn
            cmdp.CommandText = "select internet from internetprodutor where codprod=@pcodprod and codtipointernet=1 order by padrao desc"
            ' The producer's default e-mail is fetched separately for each row, opening and
            ' closing cn around the single query.
            cmdp.Parameters.Add("pcodprod", OleDb.OleDbType.Integer).Value = row("codigoprodutor")
            abrir_cn()
            wc_emailprodutor = Trim(cmdp.ExecuteScalar & "")
            cn.Close()
            If chkAssinatura.Checked Then
                wc_Assinatura = wc_AssinaturaCorretora
                wc_NomeAssinatura = wc_NomeAssinaturaCorretora
                ' With optProdutor the matching producer's logoe and nomeassi replace the
                ' corretora values, even when they are empty.
                If optProdutor.Checked Then
                    For Each pr As DataRow In ds.Tables("produtores").Rows
                        If pr("codprod") & "" = row("codigoprodutor") & "" Then
                            wc_Assinatura = Trim(pr("logoe") & "")
                            wc_NomeAssinatura = Trim(pr("nomeassi") & "")
                        End If
                    Next
                End If
                ' The image file must exist under wc_curdir\AssinaturaProdutor. Otherwise only the
                ' image is dropped and the signature name is kept.
                If Trim(wc_Assinatura) <> "" AndAlso IO.File.Exists(wc_curdir & "\AssinaturaProdutor\" & wc_Assinatura) Then
                    wc_Assinatura = New IO.FileInfo(wc_curdir & "\AssinaturaProdutor\" & wc_Assinatura).ToString
                Else
                    wc_Assinatura = ""
                End If
            End If
            ' The sender is the corretora e-mail when optCorretora is checked or the producer has
            ' no address; otherwise it is the producer's.
            wc_remetente = IIf(optCorretora.Checked Or wc_emailprodutor = "", ds.Tables("parametros").Rows(0).Item("email"), wc_emailprodutor)
            row("status") = IIf(envia_carta(ds, row("destinatario"), row("email"), chkLeitura.Checked, wc_remetente, wc_data, wc_Assinatura, wc_NomeAssinatura), "ENVIADO", "FALHA")
            ' Only successful sends are recorded through grava_envio, with the letter code and the
            ' client code. For relationships and drivers this is their client's code.
            If row("status") = "ENVIADO" Then frmMalaPadrao.grava_envio(ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("codcarta"), row("codigocliente"))
            ProgressBar1.Value += 1
        Next
        ' The bar advances one step per row and is reset once all rows are processed.
        ProgressBar1.Value = 0
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Close()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
