Partial Public Class frmInicial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup order matters. reabilita_formularios runs first. Parametros is then reloaded, so the
    ''' SMTP account, the licence banner and the company name all come from the fresh row. The
    ''' client list and pending items load last, once the grid font and the user's producer filter
    ''' can apply.
    ''' </summary>
    Private Sub frmInicial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        reabilita_formularios()
        ' parametros is read again: the upgrade chain may have added columns after the login read it.
        criar_tabela("parametros", dsParametros)
        carrega_tabela("parametros", "parametros", "nome", dsParametros)
        ' The account that qualsmtp "A" (demo) sends through: the one kept in parametros by frmPreferencias.
        With dsParametros.Tables("parametros").Rows(0)
            wc_smtp1 = Trim(.Item("esmtp").ToString)
            wc_uconta1 = Trim(.Item("eusername").ToString)
            wc_pconta1 = Trim(.Item("epassword").ToString)
            ' Val returns 0 for an empty or non-numeric port. SSL is on for any non-zero number,
            ' so "1" gives True and "" or "0" give False.
            wn_porta1 = Val(.Item("porta").ToString)
            wl_ssl1 = Val(.Item("ssl").ToString) <> 0
        End With
        tcmdVersao.Text = "Versão " & wc_versao
        strUsuario.Text = "Usuário: " & stUsuario.NOMEUSUARIO
        ' Only the exact value "S" shows Servidor. Any other value, including empty, shows
        ' Estação.
        strMaquina.Text = IIf(wc_tipodemaquina = "S", "Servidor", "Estação")
        strLocal.Visible = False
        lblNomeCorretora.Text = Trim(dsParametros.Tables("parametros").Rows(0).Item("nome").ToString)
        ' Called after parametros is reloaded, so a dtlicenca column added by the upgrade chain is
        ' already there for the check.
        mostra_licenca()
        ' The buttons start in the state cmdEsquerda_Click leaves: the colcocli column is treated
        ' as hidden, and only the button that shows it is visible.
        cmdEsquerda.Visible = False
        cmdDireita.Visible = True
        ' Sizes below 7 leave the designer's grid font unchanged. strTrocaUsuario_Click, by
        ' contrast, calls letra_grid with no such check.
        If stUsuario.LETRAGRID >= 7 Then letra_grid(stUsuario.LETRAGRID)
        ' At startup txtCliente is normally empty, so "FILTRO" falls through to the full Fill.
        carrega_clientes("FILTRO")
        ' Timer1_Tick calls the same routine with True, so the pending items refresh on every tick
        ' as well as at load.
        atualizar_pendencias(True)
    End Sub

    ''' <summary>
    ''' Colours the licence banner by days past expiry. i_dias is Today minus dtlicenca, so it is
    ''' positive once the licence has expired. Example: expired 20 days ago gives 20, which is red.
    ''' Expiring in 5 days gives -5, which is gold. Expiring in 30 days gives -30, the normal grey.
    ''' Both bounds are inclusive for gold, from 10 days before expiry through 15 days after.
    ''' Returns True in every case.
    ''' </summary>
    Function mostra_licenca() As Boolean
        With dsParametros.Tables("parametros")
            ' A missing column or a value IsDate rejects (empty, null or text) skips the day count
            ' and shows the "CLIQUE AQUI" prompt in the normal colours.
            If .Columns.Contains("dtlicenca") AndAlso IsDate(.Rows(0).Item("dtlicenca")) Then
                lblLicenca.Text = "Vencimento da Licença: " & formatdate(.Rows(0).Item("dtlicenca"))
                ' DateDiff returns Long; it is narrowed to Integer here, which any realistic day
                ' count fits.
                Dim i_dias As Integer = DateDiff(DateInterval.Day, CDate(.Rows(0).Item("dtlicenca")), Today)
                If i_dias > 15 Then
                    pnlLicenca.BackColor = System.Drawing.Color.Red
                    lblLicenca.ForeColor = System.Drawing.Color.White
                ElseIf i_dias >= -10 Then
                    pnlLicenca.BackColor = System.Drawing.Color.Gold
                    lblLicenca.ForeColor = System.Drawing.Color.Black
                Else
                    pnlLicenca.BackColor = System.Drawing.Color.Gainsboro
                    lblLicenca.ForeColor = System.Drawing.Color.MediumBlue
                End If
            Else
                lblLicenca.Text = "Vencimento da Licença: CLIQUE AQUI"
                pnlLicenca.BackColor = System.Drawing.Color.Gainsboro
                lblLicenca.ForeColor = System.Drawing.Color.MediumBlue
            End If
        End With
        Return True
    End Function

    ' "FILTRO": clients whose name contains txtCliente's text (all when empty); other values: all.
    ' A producer user (TIPOUSUARIO 3) sees only his own clients.
    Public Function carrega_clientes(ByVal wc_tipo As String) As Boolean
        ' The adapter is pointed at the shared connection cn before every fill, so it always reads
        ' the current database.
        ClientesTableAdapter.Connection = cn
        ' Blank or space-only text counts as empty, so the full list loads.
        If wc_tipo = "FILTRO" And Trim(txtCliente.Text) <> "" Then
            ClientesTableAdapter.Fill_Parte_Nome(DsDevClientes.clientes, Trim(txtCliente.Text))
        Else
            ClientesTableAdapter.Fill(DsDevClientes.clientes)
        End If
        ' The producer restriction is a grid column filter, not part of the query. All clients are
        ' still loaded, but rows of other producers are hidden. The filter stays on the column
        ' until strTrocaUsuario_Click clears it.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            GridView1.Columns("produtor").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[produtor] = '" & stUsuario.CODPRODUTOR & "'")
        End If
        ' Focuses the first row after each reload, so cliente_selecionado sees a client whenever
        ' the list is not empty.
        GridView1.FocusedRowHandle = 0
        Return True
    End Function

    ' Sets wn_codcli and the subtitle from the focused client; False when no client is focused.
    Function cliente_selecionado() As Boolean
        ' An empty grid, or a negative focused handle, means nothing usable is focused. Callers
        ' then either stop silently or show "Selecione um cliente.".
        If GridView1.RowCount = 0 Then Return False
        If GridView1.FocusedRowHandle < 0 Then Return False
        ' wn_linhadev(GridView1) supplies the index into DsDevClientes.clientes.Rows for the
        ' focused grid row. wn_codcli and wc_subtituloatalhorapido are shared state. The ficha,
        ' digital archive, deletion, printing, map and shortcut paths all read them after this
        ' call.
        wn_codcli = DsDevClientes.clientes.Rows(wn_linhadev(GridView1)).Item("codcli")
        wc_subtituloatalhorapido = Trim(DsDevClientes.clientes.Rows(wn_linhadev(GridView1)).Item("nome").ToString)
        Return True
    End Function

    ''' <summary>
    ''' wc_consulta is "N" from the ficha and new-client entries and "S" from lstVerCliente, and
    ''' goes to the ficha through wc_consultaproposta. The client list is reloaded only when the
    ''' ficha sets wl_confirma, so a cancelled ficha does not refresh the grid.
    ''' </summary>
    Function abre_ficha(ByVal wc_consulta As String) As Boolean
        wc_consultaproposta = wc_consulta
        wl_confirma = False
        ' Disposing the default instance first makes ShowDialog build a new form. The ficha
        ' therefore starts from the current wn_codcli, not from state left by the last opening.
        frmFichaCliente.Dispose()
        frmFichaCliente.ShowDialog()
        If wl_confirma Then
            carrega_clientes("FILTRO")
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns False without a message when no client is focused. wn_atalhosInicial = 1 and
    ''' wn_auxvarint (1 to 4, from cmdBasico, cmdEndereco, cmdFones and cmdInternet) are what
    ''' frmAtalhosrAPIDOS receives.
    ''' </summary>
    Function atalho_cliente(ByVal wn_opcao As Integer) As Boolean
        If Not cliente_selecionado() Then Return False
        wn_atalhosInicial = 1
        wn_auxvarint = wn_opcao
        frmAtalhosrAPIDOS.ShowDialog()
        Return True
    End Function

    ''' <summary>
    ''' Parameters reach frmArqDigital only through these globals, so they must be set before
    ''' ShowDialog. Origins used here: 30 for the client's own archive, 100 for all of the client's
    ''' documents, and 1 with code 0 for the company.
    ''' </summary>
    Function abre_digital(ByVal wn_origem As Integer, ByVal wn_codorigem As Integer, ByVal wc_titulo As String, ByVal wc_sub As String) As Boolean
        wn_digitalorigem = wn_origem
        wn_digitalcodorigem = wn_codorigem
        wc_tituloarqdigital = wc_titulo
        wc_subarqdigital = wc_sub
        wc_formdigital = Me.Name
        frmArqDigital.ShowDialog()
        Return True
    End Function

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Double-click follows the same checks as the lstFichaCliente entry: a focused client,
        ' then access code 10/10, then the editable ficha.
        If Not cliente_selecionado() Then Exit Sub
        If Not Libera_Acesso(10, 10) Then Exit Sub
        abre_ficha("N")
    End Sub

    Private Sub txtCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCliente.KeyPress
        ' Enter in the name box runs the search.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            carrega_clientes("FILTRO")
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        atualizar_pendencias(True)
    End Sub

    Private Sub cmdDireita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDireita.Click
        ' Shows colcocli as the first grid column. The two arrow buttons swap, so exactly one of
        ' them is visible after either click.
        colcocli.Visible = True
        colcocli.VisibleIndex = 0
        cmdDireita.Visible = False
        cmdEsquerda.Visible = True
    End Sub

    Private Sub cmdEsquerda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEsquerda.Click
        colcocli.Visible = False
        cmdEsquerda.Visible = False
        cmdDireita.Visible = True
    End Sub

    Private Sub cmdBasico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBasico.Click
        atalho_cliente(1)
    End Sub

    Private Sub cmdEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndereco.Click
        atalho_cliente(2)
    End Sub

    Private Sub cmdFones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFones.Click
        atalho_cliente(3)
    End Sub

    Private Sub cmdInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInternet.Click
        atalho_cliente(4)
    End Sub

    ''' <summary>
    ''' Only the client's address marked padrao 'S' is used. ExecuteScalar gives Nothing when no row
    ''' matches, and Convert.ToString turns that (or DBNull) into "", which leads to the message
    ''' below.
    ''' </summary>
    Private Sub cmdEnviarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviarEmail.Click
        If Not cliente_selecionado() Then Exit Sub
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select internet from internetcliente where codcli=@pcodcli and padrao='S'"
        cmd.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cmd.Parameters("pcodcli").Value = wn_codcli
        abrir_cn()
        Dim wc_email As String = Trim(Convert.ToString(cmd.ExecuteScalar()))
        ' The connection is closed before navigating, so a failing mail handler cannot leave cn
        ' open.
        cn.Close()
        If wc_email = "" Then
            mensagem("Cliente não tem email padrão cadastrado.")
            Exit Sub
        End If
        Try
            ' The mailto: URL is handed to the Outlook control, and any exception is reported as a
            ' missing or misconfigured mail program.
            Me.Outlook.Navigate("mailto:" & wc_email)
        Catch ex As Exception
            mensagem("Para utilizar este recurso, você deve ter um programa de envio de email instalado" & _
                     " e configurado corretamente em seu computador, como por exemplo o Outlook ou Outlook Express.")
        End Try
    End Sub

    Private Sub cmdCalculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculadora.Click
        Try
            System.Diagnostics.Process.Start("calc.exe")
        Catch ex As Exception
            mensagem("Não foi possível abrir a Calculadora do Windows.")
        End Try
    End Sub

    ''' <summary>
    ''' Only TIPOUSUARIO 1 passes. Other users get a message naming them, and callers stop on False.
    ''' </summary>
    Function usuario_adm() As Boolean
        If stUsuario.TIPOUSUARIO <> 1 Then
            mensagem("Usuário " & stUsuario.NOMEUSUARIO & " não tem acesso a esta opção.")
            Return False
        End If
        Return True
    End Function

    Private Sub strCadastroUsuarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strCadastroUsuarios.Click
        If Not usuario_adm() Then Exit Sub
        frmUsuarios.ShowDialog()
    End Sub

    Private Sub strControleAcesso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strControleAcesso.Click
        If Not usuario_adm() Then Exit Sub
        frmAcessoOpcoes.ShowDialog()
    End Sub

    Private Sub strTrocaUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strTrocaUsuario.Click
        ' frmTrocaUsuario confirms another user's password (valida_usuario fills stUsuario).
        wl_confirma = False
        ' On confirmation, everything user-dependent is redone. The previous user's producer
        ' filter is cleared first, and carrega_clientes sets it again only if the new user is a
        ' producer.
        frmTrocaUsuario.ShowDialog()
        If wl_confirma Then
            strUsuario.Text = "Usuário: " & stUsuario.NOMEUSUARIO
            letra_grid(stUsuario.LETRAGRID)
            GridView1.Columns("produtor").ClearFilter()
            carrega_clientes("FILTRO")
            atualizar_pendencias(True)
        End If
    End Sub

    ''' <summary>
    ''' Returns the Tag of the first selected item, converted to String, or "" when nothing is
    ''' selected. An empty result matches no Case in the menu handlers, so the click does nothing.
    ''' </summary>
    Private Function item_clicado(ByVal lst As System.Windows.Forms.ListView) As String
        For i As Integer = 0 To lst.Items.Count - 1
            If lst.Items(i).Selected Then
                Return lst.Items(i).Tag
            End If
        Next
        Return ""
    End Function

    ' Client and general tasks. Access codes use first argument 10.
    Private Sub lstView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstView.MouseClick
        Dim vd_auxiliar As String = item_clicado(lstView)

        ' These entries act on the client focused in the grid.
        Select Case vd_auxiliar
            ' The first Select only guards the entries that need a focused client, setting
            ' wn_codcli and the subtitle along the way. Entries not listed here, such as
            ' lstClienteNovo or the company archive, run with no client selected.
            Case "lstFichaCliente", "lstVerCliente", "lstSeguros", "lstEnvelope", "lstSinistros", "lstDigitalCliente", _
                 "lstDigitalGeral", "lstExcluiCliente", "lstImprimirFicha", "lstMapa", "lstScore", "lstAtenderCliente", "lstHistoricoAtendimento"
                If Not cliente_selecionado() Then
                    mensagem("Selecione um cliente.")
                    Exit Sub
                End If
        End Select

        Select Case vd_auxiliar
            Case "lstFichaCliente"
                If Not Libera_Acesso(10, 10) Then Exit Sub
                abre_ficha("N")
            Case "lstVerCliente"
                If Not Libera_Acesso(10, 15) Then Exit Sub
                abre_ficha("S")
            Case "lstClienteNovo"
                If Not Libera_Acesso(10, 70) Then Exit Sub
                ' In demo mode limites_demo is given the clients table, its key column and a limit
                ' of 20. A False result stops the new registration.
                If wl_demo Then
                    If Not limites_demo("clientes", "codcli", 20, "Esta versão do RensaRa é apenas para avaliação, e o limite máximo de clientes já foi cadastrado. Na vesão completa do sistema não há limite de cadastros.") Then
                        Exit Sub
                    End If
                End If
                ' wn_codcli = 0 is how the ficha is opened for a new client instead of the focused
                ' one.
                wn_codcli = 0
                abre_ficha("N")
            Case "lstSeguros"
                If Not Libera_Acesso(10, 20) Then Exit Sub
                ' Forms that read the focused client are disposed before showing, so each opening
                ' loads the current client.
                frmSegurosPastas.Dispose()
                frmSegurosPastas.ShowDialog()
            Case "lstEnvelope"
                If Not Libera_Acesso(10, 25) Then Exit Sub
                frmBuscaEnvelope.Dispose()
                frmBuscaEnvelope.ShowDialog()
            Case "lstSinistros"
                If Not Libera_Acesso(10, 30) Then Exit Sub
                frmSegurosSinistro.Dispose()
                frmSegurosSinistro.ShowDialog()
            Case "lstDigitalCliente"
                If Not Libera_Acesso(10, 40) Then Exit Sub
                ' Origin 30 is also the origin whose files and digital rows exclui_cliente removes
                ' with the client.
                abre_digital(30, wn_codcli, wc_subtituloatalhorapido, "Utilize este arquivo digital para organizar os documentos referentes ao cliente selecionado.")
            Case "lstDigitalGeral"
                If Not Libera_Acesso(10, 45) Then Exit Sub
                abre_digital(100, wn_codcli, wc_subtituloatalhorapido, "Todos os documentos digitais do cliente selecionado.")
            Case "lstDigitalCorretora"
                If Not Libera_Acesso(10, 60) Then Exit Sub
                abre_digital(1, 0, Trim(dsParametros.Tables("parametros").Rows(0).Item("nome").ToString), "Utilize este arquivo digital para organizar os documentos referentes à corretora.")
            Case "lstExcluiCliente"
                If Not Libera_Acesso(10, 50) Then Exit Sub
                exclui_cliente()
            Case "lstPaineldeControle"
                If Not Libera_Acesso(10, 110) Then Exit Sub
                frmPreferencias.ShowDialog()
                ' The preferences form can change parametros, so the table and the company name
                ' label are reloaded from the database after it closes.
                carrega_tabela("parametros", "parametros", "nome", dsParametros)
                lblNomeCorretora.Text = Trim(dsParametros.Tables("parametros").Rows(0).Item("nome").ToString)
            Case "lstRenovacoes"
                If Not Libera_Acesso(10, 80) Then Exit Sub
                frmRenovacoes.ShowDialog()
            Case "lstProspect"
                If Not Libera_Acesso(10, 85) Then Exit Sub
                frmProspect.ShowDialog()
            Case "lstAcompanhaSinistro"
                If Not Libera_Acesso(10, 90) Then Exit Sub
                frmAcompanhaSinistro.ShowDialog()
            Case "lstHelp"
                wc_formhelp = Trim(Me.Name)
                ' Help opens non-modally. It receives this form's name through wc_formhelp.
                frmHelp.Show()
            Case "lstImprimirFicha"
                If Not Libera_Acesso(10, 55) Then Exit Sub
                imprime_ficha()
            Case "lstRelatorioClientes"
                If Not Libera_Acesso(10, 95) Then Exit Sub
                frmEscolhaRelatorio.ShowDialog()
            Case "lstOficinas"
                If Not Libera_Acesso(10, 100) Then Exit Sub
                frmOficina.ShowDialog()
            Case "lstInativados"
                If Not Libera_Acesso(10, 86) Then Exit Sub
                frmSegurosInativos.ShowDialog()
            Case "lstMapa"
                If Not Libera_Acesso(10, 56) Then Exit Sub
                mapa_cliente()
            Case "lstScore"
                If Not Libera_Acesso(10, 57) Then Exit Sub
                frmScore.Dispose()
                frmScore.ShowDialog()
            Case "lstAtenderCliente"
                If Not Libera_Acesso(10, 58) Then Exit Sub
                ' wc_auxoperacao "I" is passed to frmAtenderCliente before a fresh instance is
                ' shown.
                wc_auxoperacao = "I"
                frmAtenderCliente.Dispose()
                frmAtenderCliente.ShowDialog()
            Case "lstHistoricoAtendimento"
                If Not Libera_Acesso(10, 59) Then Exit Sub
                ' wn_auxvarint 1: the focused client (wn_codcli); 2: all clients.
                wn_auxvarint = 1
                frmAtendimentosCliente.Dispose()
                frmAtendimentosCliente.ShowDialog()
            Case "lstHistoricoGeral"
                If Not Libera_Acesso(10, 87) Then Exit Sub
                ' The general history clears wn_codcli. The next client-bound action resets it
                ' through cliente_selecionado.
                wn_codcli = 0
                wn_auxvarint = 2
                frmAtendimentosCliente.Dispose()
                frmAtendimentosCliente.ShowDialog()
            Case "lstLicenca"
                ' The licence form needs no access code and is never shown in demo mode.
                If Not wl_demo Then
                    frmLicenca.ShowDialog()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Refuses deletion while seg_pasta still holds rows for the client, then asks for
    ''' confirmation. Returns False on refusal, on No, or when the transaction fails, and True after
    ''' commit and list reload.
    ''' </summary>
    Function exclui_cliente() As Boolean
        If verifica_utilizacao("seg_pasta", "codcli", wn_codcli) Then
            mensagem("Este cliente possui seguros cadastrados e não pode ser excluído.")
            Return False
        End If
        If MsgBox("Confirma a exclusão do cliente " & wc_subtituloatalhorapido & " ?", MsgBoxStyle.YesNo, "Excluir Cliente") = MsgBoxResult.No Then
            Return False
        End If
        Dim cmd As New OleDb.OleDbCommand
        Dim trn As OleDb.OleDbTransaction
        cmd.Connection = cn
        abrir_cn()
        ' Files go first (excluir_arquivo_digital leaves the rows); then the rows, in one transaction.
        excluir_arquivo_digital(cmd, 30, wn_codcli)
        ' cmd.Transaction must be set because OleDb rejects commands on a connection with a
        ' pending transaction unless they are enlisted in it.
        trn = cn.BeginTransaction
        Try
            cmd.Transaction = trn
            ' Clears parameters that excluir_arquivo_digital may have left on the shared command.
            ' Each statement then has exactly one placeholder, and OleDb binds by position, so the
            ' single pcodcli parameter serves every delete.
            cmd.Parameters.Clear()
            cmd.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
            cmd.Parameters("pcodcli").Value = wn_codcli
            cmd.CommandText = "delete from digital where origem=30 and codorigem=@pcodcli"
            cmd.ExecuteNonQuery()
            ' Child tables come first and clientes last. Any failing delete rolls back all of
            ' them, so the client row never disappears while its detail rows remain.
            For Each wc_tabela As String In New String() {"enderecoscliente", "fonescliente", "internetcliente", "relacaocliente", _
                    "contascliente", "cartoescliente", "camposcliente", "atendimentocliente", "clientes"}
                cmd.CommandText = "delete from " & wc_tabela & " where codcli=@pcodcli"
                cmd.ExecuteNonQuery()
            Next
            trn.Commit()
            cn.Close()
        Catch ex As Exception
            trn.Rollback()
            erro_comum()
            Return False
        End Try
        carrega_clientes("FILTRO")
        Return True
    End Function

    ''' <summary>
    ''' Builds a standalone dataset for the client in wn_codcli from five adapters on the shared
    ''' connection cn, then shows the report preview. It only reads from the database.
    ''' </summary>
    Function imprime_ficha() As Boolean
        Dim ds As New dsetCliente
        Dim taClientes As New dsetClienteTableAdapters.clientesTableAdapter
        Dim taEnderecos As New dsetClienteTableAdapters.enderecosclienteTableAdapter
        Dim taFones As New dsetClienteTableAdapters.fonesclienteTableAdapter
        Dim taInternet As New dsetClienteTableAdapters.internetclienteTableAdapter
        Dim taCartoes As New dsetClienteTableAdapters.cartoesclienteTableAdapter
        taClientes.Connection = cn
        taEnderecos.Connection = cn
        taFones.Connection = cn
        taInternet.Connection = cn
        taCartoes.Connection = cn
        taClientes.Fill_codcli(ds.clientes, wn_codcli)
        taEnderecos.Fill(ds.enderecoscliente, wn_codcli)
        taFones.Fill(ds.fonescliente, wn_codcli)
        taInternet.Fill(ds.internetcliente, wn_codcli)
        taCartoes.Fill_codcli(ds.cartoescliente, wn_codcli)
        Dim rpt As New rptFichaCliente
        rpt.DataSource = ds
        rpt.ShowPreview()
        Return True
    End Function

    Function mapa_cliente() As Boolean
        Dim cmd As New OleDb.OleDbCommand
        Dim dt As New DataTable
        cmd.Connection = cn
        ' Sorting padrao descending puts the row marked 'S' ahead of lower values such as 'N', so
        ' row 0 is the preferred address.
        cmd.CommandText = "select tipologradouro,logradouro,numero,bairro,cidade,estado from enderecoscliente where codcli=@pcodcli order by padrao desc"
        cmd.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cmd.Parameters("pcodcli").Value = wn_codcli
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        If dt.Rows.Count = 0 Then
            mensagem("Cliente não tem endereço cadastrado.")
            Return False
        End If
        Dim wc_endereco As String = ""
        ' Each field is appended after a space and the result is trimmed, so empty fields leave no
        ' gaps. Example: "Rua", "Direita", "", "Centro" gives "Rua Direita Centro".
        For Each wc_campo As String In New String() {"tipologradouro", "logradouro", "numero", "bairro", "cidade", "estado"}
            wc_endereco = Trim(wc_endereco & " " & Trim(dt.Rows(0).Item(wc_campo).ToString))
        Next
        Try
            ' EscapeDataString encodes spaces and accents for the query string. Process.Start
            ' hands the URL to the default browser.
            System.Diagnostics.Process.Start("https://www.google.com/maps/search/?api=1&query=" & Uri.EscapeDataString(wc_endereco))
        Catch ex As Exception
            mensagem("Não foi possível abrir seu navegador.")
        End Try
        Return True
    End Function

    ' Agenda. The user's own agenda needs no access code, as cmdAgenda.
    Private Sub lstAgenda_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstAgenda.MouseClick
        Select Case item_clicado(lstAgenda)
            Case "lstAgenda"
                ' Reuses the cmdAgenda handler so the menu entry and the button behave the same.
                cmdAgenda_Click(cmdAgenda, EventArgs.Empty)
            Case "lstConfigurar"
                frmConfiguraAgenda.ShowDialog()
            Case "lstPermissao"
                frmPermissaoAgenda.ShowDialog()
            Case "lstOutro"
                ' frmSelecionarOutroUsuario sets wn_usuarioagenda, wc_usuarioagenda and wl_confirma.
                wl_confirma = False
                frmSelecionarOutroUsuario.ShowDialog()
                If wl_confirma Then
                    frmAgenda.Dispose()
                    frmAgenda.Show()
                End If
        End Select
    End Sub

    ' Mailings. Access codes use first argument 30. wn_tipocarta is apoiotipocarta's letter type
    ' (1 renewal, 2 birthday, 3 licensing, 4 CNH, 5 tracker, 6 instalment, 7 policy issued, 0 personalised).
    Private Sub lstMalaDireta_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstMalaDireta.MouseClick
        ' Each case sets wn_tipocarta before opening its form. frmMalaPadrao and frmMalaPadraoI
        ' each serve several letter types, so they are disposed first and the new instance loads
        ' with the current type.
        Select Case item_clicado(lstMalaDireta)
            Case "lstERenovacao"
                If Not Libera_Acesso(30, 10) Then Exit Sub
                wn_tipocarta = 1
                frmMalaPadrao.Dispose()
                frmMalaPadrao.ShowDialog()
            Case "lstEAniversario"
                If Not Libera_Acesso(30, 20) Then Exit Sub
                wn_tipocarta = 2
                ' frmMalaAniversario, frmMalaCNH, frmMalaEmissao and the personalised forms are
                ' shown without Dispose, so a reopened instance keeps its earlier state.
                frmMalaAniversario.ShowDialog()
            Case "lstELicenciamento"
                If Not Libera_Acesso(30, 30) Then Exit Sub
                wn_tipocarta = 3
                frmMalaPadrao.Dispose()
                frmMalaPadrao.ShowDialog()
            Case "lstVencimentoCNH"
                If Not Libera_Acesso(30, 40) Then Exit Sub
                wn_tipocarta = 4
                frmMalaCNH.ShowDialog()
            Case "lstVencimentoParcela"
                If Not Libera_Acesso(30, 41) Then Exit Sub
                wn_tipocarta = 6
                frmMalaPadrao.Dispose()
                frmMalaPadrao.ShowDialog()
            Case "lstERastreador"
                If Not Libera_Acesso(30, 42) Then Exit Sub
                wn_tipocarta = 5
                frmMalaPadrao.Dispose()
                frmMalaPadrao.ShowDialog()
            Case "lstEmailEmissao"
                If Not Libera_Acesso(30, 44) Then Exit Sub
                wn_tipocarta = 7
                frmMalaEmissao.ShowDialog()
            Case "lstEPersonalizado"
                If Not Libera_Acesso(30, 50) Then Exit Sub
                wn_tipocarta = 0
                frmMalaPersonalizada.ShowDialog()
            Case "lstIRenovacao"
                If Not Libera_Acesso(30, 60) Then Exit Sub
                wn_tipocarta = 1
                frmMalaPadraoI.Dispose()
                frmMalaPadraoI.ShowDialog()
            Case "lstIAniversario"
                If Not Libera_Acesso(30, 70) Then Exit Sub
                wn_tipocarta = 2
                frmMalaPadraoI.Dispose()
                frmMalaPadraoI.ShowDialog()
            Case "lstILicenciamento"
                If Not Libera_Acesso(30, 80) Then Exit Sub
                wn_tipocarta = 3
                frmMalaPadraoI.Dispose()
                frmMalaPadraoI.ShowDialog()
            Case "lstVencimentoCNHI"
                If Not Libera_Acesso(30, 90) Then Exit Sub
                wn_tipocarta = 4
                frmMalaPadraoI.Dispose()
                frmMalaPadraoI.ShowDialog()
            Case "lstVencimentoParcelaI"
                If Not Libera_Acesso(30, 91) Then Exit Sub
                wn_tipocarta = 6
                frmMalaPadraoI.Dispose()
                frmMalaPadraoI.ShowDialog()
            Case "lstIRastreador"
                If Not Libera_Acesso(30, 92) Then Exit Sub
                wn_tipocarta = 5
                frmMalaPadraoI.Dispose()
                frmMalaPadraoI.ShowDialog()
            Case "lstIPersonalizado"
                If Not Libera_Acesso(30, 100) Then Exit Sub
                wn_tipocarta = 0
                frmMalaPersonalizadaI.ShowDialog()
            Case "lstTiposdeCarta"
                If Not Libera_Acesso(30, 110) Then Exit Sub
                frmTipoCarta.ShowDialog()
            Case "lstTextodaCarta"
                If Not Libera_Acesso(30, 120) Then Exit Sub
                frmCarta.ShowDialog()
            Case "lstCoresdaCarta"
                If Not Libera_Acesso(30, 130) Then Exit Sub
                frmCartaCores.ShowDialog()
            Case "lstTipoEnvelope"
                If Not Libera_Acesso(30, 135) Then Exit Sub
                frmTipoEnvelope.ShowDialog()
            ' The entries from here to the end are not letter runs and leave wn_tipocarta
            ' unchanged.
            Case "lstParaClientes"
                If Not Libera_Acesso(30, 140) Then Exit Sub
                frmMalaNomeI.ShowDialog()
            Case "lstEnvelopeAvulso"
                If Not Libera_Acesso(30, 145) Then Exit Sub
                frmEnderecoAvulso.ShowDialog()
            Case "lstEtiquetaRemetente"
                If Not Libera_Acesso(30, 148) Then Exit Sub
                frmEtiquetaRemetente.ShowDialog()
            Case "lstPlacasLicenciamento"
                If Not Libera_Acesso(30, 150) Then Exit Sub
                frmDatasLicenciamento.ShowDialog()
        End Select
    End Sub

    ' Maintenance. Access codes use first argument 50 (40 and 60 pass before the preferences exist,
    ' see Libera_Acesso).
    Private Sub lstManutencao_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstManutencao.MouseClick
        Select Case item_clicado(lstManutencao)
            Case "lstBackup"
                If Not Libera_Acesso(50, 10) Then Exit Sub
                frmBackup.ShowDialog()
            Case "lstDesconectar"
                If Not Libera_Acesso(50, 20) Then Exit Sub
                desconecta_estacao()
            Case "lstImportarWinSeg"
                If Not Libera_Acesso(50, 40) Then Exit Sub
                frmMigrarWinseg.ShowDialog()
            Case "lstRestore"
                If Not Libera_Acesso(50, 50) Then Exit Sub
                ' frmRestore sets wl_confirma after a restore. Disposing the main form then closes
                ' the system, so the restored data is loaded on the next start.
                wl_confirma = False
                frmRestore.ShowDialog()
                If wl_confirma Then Me.Dispose() 'as tcmdSair; frmRestore: "O sistema será fechado para carregar as informações restauradas."
            Case "lstRemoto"
                If Not Libera_Acesso(50, 60) Then Exit Sub
                wl_confirma = False
                ' TeamViewer.exe is started only after frmSenhaRemoto confirms, and a failed start
                ' is shown as a message.
                frmSenhaRemoto.ShowDialog()
                If wl_confirma Then
                    Try
                        System.Diagnostics.Process.Start("TeamViewer.exe")
                    Catch ex As Exception
                        mensagem("Não foi possível abrir o TeamViewer.")
                    End Try
                End If
            Case "lstAtualizar"
                If Not Libera_Acesso(50, 70) Then Exit Sub
                frmAtualizaLocal.ShowDialog()
            Case "lstLimpar"
                If Not Libera_Acesso(50, 80) Then Exit Sub
                limpa_base_local()
            Case "lstIP"
                If Not Libera_Acesso(50, 90) Then Exit Sub
                wl_confirma = False
                frmIP.ShowDialog()
        End Select
    End Sub

    ''' <summary>
    ''' Allowed only on stations. After confirmation, nomepasta is overwritten with an empty value
    ''' in every row of tabela on cnConection, a connection separate from cn, and the main form
    ''' closes.
    ''' </summary>
    Function desconecta_estacao() As Boolean
        If wc_tipodemaquina = "S" Then
            mensagem("Este computador é o Servidor. Esta opção é utilizada somente nas Estações.")
            Return False
        End If
        If MsgBox("A Estação será desconectada do Servidor e o sistema será fechado. Confirma operação ?", MsgBoxStyle.YesNo, "Desconectar") = MsgBoxResult.No Then
            Return False
        End If
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cnConection
        cmd.CommandText = "update tabela set nomepasta=@pnomepasta"
        cmd.Parameters.Add("pnomepasta", OleDb.OleDbType.VarChar)
        cmd.Parameters("pnomepasta").Value = ""
        cnConection.Open()
        cmd.ExecuteNonQuery()
        cnConection.Close()
        Me.Close()
        Return True
    End Function

    Function limpa_base_local() As Boolean
        ' The local base is the "off" folder under the process's current directory, CurDir(), not
        ' necessarily the executable's folder.
        If Not System.IO.Directory.Exists(CurDir() & "\off") Then
            mensagem("Não existe base local neste computador.")
            Return False
        End If
        If MsgBox("Todos os arquivos da base local (" & CurDir() & "\off) serão excluídos. Confirma operação ?", MsgBoxStyle.YesNo, "Limpar Base Local") = MsgBoxResult.No Then
            Return False
        End If
        Try
            ' Deletes the folder recursively. An error, such as a file in use, is reported through
            ' mensagem_erro, and the function still returns True.
            System.IO.Directory.Delete(CurDir() & "\off", True)
            mensagem("Base local excluída.")
        Catch ex As Exception
            mensagem_erro(ex.Message, 0)
        End Try
        Return True
    End Function

    ' Payables support registers. Access codes use first argument 20, from 395 to 425.
    Private Sub lstPagarApoio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstPagarApoio.MouseClick
        ' Each entry checks its own code under group 20, from 395 to 425 in steps of 5, before
        ' opening its register form.
        Select Case item_clicado(lstPagarApoio)
            Case "lstCentrosdeCusto"
                If Libera_Acesso(20, 395) = False Then Exit Sub
                frmLojas.ShowDialog()
            Case "lstContasCorrentes"
                If Libera_Acesso(20, 400) = False Then Exit Sub
                frmContaCorrente.ShowDialog()
            Case "lstGruposdeConta"
                If Libera_Acesso(20, 405) = False Then Exit Sub
                frmGrupos.ShowDialog()
            Case "lstContas"
                If Libera_Acesso(20, 410) = False Then Exit Sub
                frmTipoConta.ShowDialog()
            Case "lstFornecedores"
                If Libera_Acesso(20, 415) = False Then Exit Sub
                frmFornecedores.ShowDialog()
            Case "lstFormasdePagamento"
                If Libera_Acesso(20, 420) = False Then Exit Sub
                frmFormaPagamento.ShowDialog()
            Case "lstListarPlano"
                If Libera_Acesso(20, 425) = False Then Exit Sub
                frmListarPlano.ShowDialog()
        End Select
    End Sub

End Class
