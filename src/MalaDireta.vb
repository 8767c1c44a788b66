' Routines shared by the mailing forms (frmMalaPadrao, frmMalaPadraoI, frmMalaPersonalizada, frmMalaPersonalizadaI, frmMalaAniversario).
Module MalaDireta

    ' Opens cn and loads the tables of every mailing form; the brokerage's signature is producer 1's (logoi for printed letters, logoe for e-mail).
    Public Sub carrega_cartas(ByVal ds As DataSet, ByVal wl_impresso As Boolean, ByRef wc_assinatura As String, ByRef wc_nomeassinatura As String)
        Dim cmdc As New OleDb.OleDbCommand
        cmdc.Connection = cn
        ' The signature column follows wl_impresso; when producer 1 has no row, both ByRef outputs
        ' stay the empty strings they are reset to just below.
        cmdc.CommandText = "select " & IIf(wl_impresso, "logoi", "logoe") & ",nomeassi from produtores where codprod=1"
        wc_assinatura = ""
        wc_nomeassinatura = ""
        ' The connection is opened before ExecuteReader, and the reader is closed before the
        ' tables are loaded over the same cn.
        abrir_cn()
        Dim dtrc As OleDb.OleDbDataReader = cmdc.ExecuteReader()
        If dtrc.Read Then
            If Not IsDBNull(dtrc.GetValue(0)) Then wc_assinatura = dtrc.GetString(0)
            If Not IsDBNull(dtrc.GetValue(1)) Then wc_nomeassinatura = dtrc.GetString(1)
        End If
        dtrc.Close()
        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela("cartas_cores", "cartas_cores", "descricao", ds)
        ' cartas and apoiotipocarta are filtered by the module-wide wn_tipocarta, so it must
        ' already hold the letter type before this call.
        carrega_tabela_pint("cartas", "cartas", "titulo", ds, "tipocarta", wn_tipocarta)
        carrega_tabela_pint("apoiotipocarta", "apoiotipocarta", "descrtipocarta", ds, "tipocarta", wn_tipocarta)
        ' A user whose profile is Produtor (3) gets only his own producer row, keyed by
        ' stUsuario.CODPRODUTOR; every other profile gets all producers ordered by ordem.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            carrega_tabela_pint("produtores", "produtores", "ordem", ds, "codprod", stUsuario.CODPRODUTOR)
        Else
            carrega_tabela("produtores", "produtores", "ordem", ds)
        End If
    End Sub

    ' The producer's columns of row x of dbgFiltro: name, signature (logoi printed, logoe e-mail), e-mail and phone.
    Public Sub dados_produtor(ByVal dbgFiltro As DataGridView, ByVal x As Integer, ByVal ds As DataSet, ByVal wn_produtor As Object, ByVal wl_impresso As Boolean)
        ' Codes are compared as text (value & ""), so a DBNull wn_produtor becomes an empty string
        ' and matches only a producer whose code is also empty.
        For Each pr As DataRow In ds.Tables("produtores").Rows
            If pr("codprod") & "" = wn_produtor & "" Then
                dbgFiltro.Item("PRODUTORF", x).Value = Trim(pr("nome") & "")
                dbgFiltro.Item("PRODUTORASSINAF", x).Value = Trim(pr("nomeassi") & "")
                dbgFiltro.Item("ASSINATURAPRODUTORF", x).Value = Trim(pr(If(wl_impresso, "logoi", "logoe")) & "")
                Dim cmdp As New OleDb.OleDbCommand
                cmdp.Connection = cn
                ' Ordering padrao descending puts "S" before "N", so ExecuteScalar returns the
                ' default type-1 address when there is one, otherwise some other type-1 address;
                ' with no row it returns Nothing, which & "" turns into an empty cell.
                cmdp.CommandText = "select internet from internetprodutor where codprod=@pcodprod and codtipointernet=1 order by padrao desc"
                cmdp.Parameters.Add("pcodprod", OleDb.OleDbType.Integer).Value = pr("codprod")
                dbgFiltro.Item("EMAILPRODUTORF", x).Value = Trim(cmdp.ExecuteScalar & "")
                ' The command keeps its pcodprod parameter from the e-mail query; this query has
                ' no ORDER BY, so when a producer has several phones the database decides which
                ' one comes first.
                cmdp.CommandText = "select telefone from fonesprodutor where codprod=@pcodprod"
                dbgFiltro.Item("FONEPRODUTORF", x).Value = Trim(cmdp.ExecuteScalar & "")
            End If
        Next
    End Sub

    ' The letter preview in the colours chosen: border panels, title and text.
    Public Function preview_cores(ByVal ds As DataSet, ByVal wn_cor As Integer, ByVal wl_moldura As Boolean, ByVal pnls() As Panel, ByVal lblTit As Label, ByVal lblDes As Label, ByVal pnlTit As Panel, ByVal pnlDes As Panel)
        ' Any failure, such as a wn_cor beyond the rows of cartas_cores or a colour column holding
        ' DBNull, is swallowed and leaves whatever colours were already applied; the function
        ' returns True either way.
        Try
            With ds.Tables("cartas_cores").Rows(wn_cor)
                ' Without a border the frame panels are painted white, so the frame disappears
                ' against the page.
                Dim wc_cor As String = IIf(wl_moldura, .Item("borda"), "white")
                For Each pnl As Panel In pnls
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

    ' One letter per row of dbgEnvio: date, addressee, title, text, the row's details and the signature.
    ' wc_campos: pairs of dbgEnvio column and title printed under the text when the row has a value.
    Public Sub imprime_cartas(ByVal dbgEnvio As DataGridView, ByVal ds As DataSet, ByVal wn_carta As Integer, ByVal wc_campos() As String, ByVal wl_datacarta As Boolean, ByVal wl_cabecalho As Boolean, ByVal wl_assinatura As Boolean, ByVal wl_corretora As Boolean, ByVal wl_produtor As Boolean, ByVal wc_logoassina As String, ByVal wc_nomeassina As String)
        Dim dsc As New CydeVel.dsCarta
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            Dim row As DataRow = dsc.Cartas.NewRow
            ' The date line is the brokerage city from parametros followed by the grid's DATACARTA
            ' when wl_datacarta is set, and by today's date through formatdate otherwise.
            row("datacarta") = ds.Tables("parametros").Rows(0).Item("cidade") & ", " & If(wl_datacarta, dbgEnvio.Item("DATACARTA", i).Value, formatdate(Today))
            row("Cliente") = dbgEnvio.Item("CLIENTE", i).Value
            row("Endereco") = dbgEnvio.Item("ENDERECO", i).Value
            row("Bairro") = dbgEnvio.Item("BAIRRO", i).Value
            row("Cidade") = dbgEnvio.Item("CIDADE", i).Value & " - " & dbgEnvio.Item("ESTADO", i).Value
            row("CEP") = dbgEnvio.Item("CEP", i).Value
            row("Tit1") = ds.Tables("cartas").Rows(wn_carta).Item("titulo")
            row("Des1") = Trim(ds.Tables("cartas").Rows(wn_carta).Item("descricao") & "")
            ' Tit1/Des1 hold the letter itself, so the extra details start at slot 2 and only
            ' non-blank values take a slot, with no gaps. Example: pairs
            ' {"PLACA","Placa:","APOLICE","Apólice:"} with a blank APOLICE fill only Tit2/Des2;
            ' the layout built below binds slots up to Tit8.
            Dim n As Integer = 2
            For k As Integer = 0 To wc_campos.Length - 1 Step 2
                Dim wc_valor As String = Trim(dbgEnvio.Item(wc_campos(k), i).Value & "")
                If wc_valor <> "" Then
                    row("Tit" & n) = wc_campos(k + 1)
                    row("Des" & n) = wc_valor
                    n += 1
                End If
            Next
            ' With wl_corretora, the brokerage values passed in (those carrega_cartas returns) are
            ' used; otherwise the row's PRODUTORASSINA and ASSINATURAPRODUTOR columns, which are
            ' the dbgFiltro columns dados_produtor fills once inclui_envio copies them over.
            If wl_assinatura Then
                row("NomeAssina") = IIf(wl_corretora, wc_nomeassina, dbgEnvio.Item("PRODUTORASSINA", i).Value)
                row("LogoAssina") = IIf(wl_corretora, wc_logoassina, dbgEnvio.Item("ASSINATURAPRODUTOR", i).Value)
                row("LinhaAssina") = "____________________________________"
            End If
            If wl_produtor Then
                row("Produtor") = dbgEnvio.Item("PRODUTOR", i).Value
                row("FoneProdutor") = dbgEnvio.Item("FONEPRODUTOR", i).Value
                row("EmailProdutor") = dbgEnvio.Item("EMAILPRODUTOR", i).Value
            End If
            dsc.Cartas.Rows.Add(row)
        Next
        ' The layout is built in code: a single detail band, repeated for each Cartas row, with
        ' one label per line stacked 25 units apart.
        Dim rpt As New DevExpress.XtraReports.UI.XtraReport
        Dim dtl As New DevExpress.XtraReports.UI.DetailBand
        rpt.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {dtl})
        Dim y As Integer = 0
        Dim wc_linhas As New List(Of String)
        ' Fixed header texts are prefixed with "=" so that the loop below can tell them from
        ' Cartas column names; the marker is stripped before the text is shown.
        If wl_cabecalho Then
            With ds.Tables("parametros").Rows(0)
                wc_linhas.AddRange(New String() {"=" & Trim(.Item("nome") & ""), "=" & Trim(.Item("endereco") & "") & " - " & Trim(.Item("cidade") & "") & " - " & Trim(.Item("estado") & "") & " - " & Trim(.Item("cep") & "")})
            End With
        End If
        ' Every slot gets a label even when its value is empty, so each line sits at the same
        ' height in every letter.
        wc_linhas.AddRange(New String() {"datacarta", "Cliente", "Endereco", "Bairro", "Cidade", "CEP", "Tit1", "Des1", "Tit2", "Des2", "Tit3", "Des3", "Tit4", "Des4", "Tit5", "Des5", "Tit6", "Des6", "Tit7", "Des7", "Tit8", "Des8", "LinhaAssina", "NomeAssina", "Produtor", "FoneProdutor", "EmailProdutor"})
        For Each wc_campo As String In wc_linhas
            Dim lbl As New DevExpress.XtraReports.UI.XRLabel
            ' Example: with the header on, the two header labels sit at y 0 and 25 and datacarta
            ' at 50; without the header, datacarta starts at 0.
            lbl.Location = New Point(0, y)
            lbl.Size = New Size(650, 25)
            lbl.Multiline = True
            If wc_campo.StartsWith("=") Then
                lbl.Text = wc_campo.Substring(1)
            Else
                ' The binding has no data source of its own and names the Cartas member, so it
                ' takes its value from the report's DataSource, which is set after the loop.
                lbl.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas." & wc_campo))
            End If
            dtl.Controls.Add(lbl)
            y += 25
        Next
        rpt.DataSource = dsc
        rpt.DataMember = "Cartas"
        rpt.ShowPreview()
    End Sub

    ''' <summary>
    ''' Only the address columns are filled, which is all that labels and envelopes print; every
    ''' other Cartas column stays empty.
    ''' </summary>
    Private Function dados_impressao(ByVal dbgEnvio As DataGridView) As CydeVel.dsCarta
        Dim dsc As New CydeVel.dsCarta
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            ' Rows.Add with no values appends a row of default values, which is then filled
            ' through the last index.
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
    Public Sub imprime_etiquetas(ByVal dbgEnvio As DataGridView)
        ' An empty send grid prints nothing and never opens the dialog.
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        ' The dialog reports back through the shared wl_confirma and wn_primeiraetiqueta, which
        ' are reset first so that closing the dialog counts as a cancel and printing starts at the
        ' first label.
        wl_confirma = False
        wn_primeiraetiqueta = 1
        frmSelecionaEtiqueta.ShowDialog()
        If Not wl_confirma Then Exit Sub
        Dim dsc As CydeVel.dsCarta = dados_impressao(dbgEnvio)
        ' Blank rows at the top skip the label positions already used on a partly printed sheet.
        ' Example: wn_primeiraetiqueta 4 inserts 3 empty rows, so the first address lands on the
        ' fourth label.
        For i As Integer = 1 To wn_primeiraetiqueta - 1
            dsc.Cartas.Rows.InsertAt(dsc.Cartas.NewRow, 0)
        Next
        Dim rptEtiqueta As New rptEtiq01
        rptEtiqueta.DataSource = dsc
        Dim etiqwidth As Integer = 0
        With rptEtiqueta
            ' Type 1 is a two-column sheet and type 2 a three-column one, each label 254 high,
            ' with the text cells 90 narrower than the column (1016-926 and 667-577).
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
            ' Margins and band height are set only when one of the known sheet types set a width.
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

    Public Sub imprime_envelopes(ByVal dbgEnvio As DataGridView, ByVal ds As DataSet)
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        ' wl_confirma is cleared so that closing the dialog counts as a cancel; the module-wide
        ' envelope settings read below (wl_orientacao, wn_envlargura, wn_envaltura, wn_subir and
        ' the wc_env flags) are used as they stand when the dialog closes.
        wl_confirma = False
        frmSelecionaEnvelope.ShowDialog()
        If Not wl_confirma Then Exit Sub
        Dim rptEnvelope As New rptEnvelope
        rptEnvelope.DataSource = dados_impressao(dbgEnvio)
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
            ' The address block is centred vertically in the height left after the header, the
            ' footer, the block itself and 200 for the margins, then raised by 50. Example: height
            ' 1100, header 100, footer 100, block 200 gives (1100-600)/2-50 = 200; the "/" result
            ' is rounded to Integer on assignment.
            Dim posend As Integer = (wn_envaltura - .PagTopo.Height - .pagRodape.Height - .tabEndereco.Height - 200) / 2 - 50
            Dim poslin As Integer = (wn_envlargura - .tabEndereco.Width - 200) / 2
            .tabEndereco.Location = New System.Drawing.Point(poslin, posend - wn_subir)
            ' The picture sits just under the address block, starting 100 in from the block's
            ' right edge.
            .pctCarne.Location = New System.Drawing.Point(poslin + .tabEndereco.Width - 100, posend + .tabEndereco.Height)
            .pctLogo.Image = Nothing
            ' A missing or unreadable logo file only shows a message, and the envelope still
            ' previews without the logo.
            If wc_envimprimelogo = "S" And Trim(ds.Tables("parametros").Rows(0).Item("nomelogo") & "") <> "" Then
                Try
                    .pctLogo.Image = New Bitmap(wc_curdir & "\LogoCorretora\" & Trim(ds.Tables("parametros").Rows(0).Item("nomelogo") & ""))
                Catch ex As Exception
                    mensagem("Arquivo com o logotipo da corretora ausente. Verifique as preferências.")
                End Try
            End If
            .celCorretora.Text = ""
            .celEndCorretora.Text = ""
            ' The footer shows either the brokerage data from parametros or the
            ' wc_envcorretora/wc_envendereco texts; a wc_envimprimenome of "N" then blanks only
            ' the name and keeps the address.
            If wc_envimprimerodape = "S" Then
                If wc_envusacorretora = "S" Then
                    With ds.Tables("parametros").Rows(0)
                        ' Inside this inner With a bare dot refers to the parametros row, so the
                        ' report has to be named explicitly.
                        rptEnvelope.celCorretora.Text = .Item("nome")
                        rptEnvelope.celEndCorretora.Text = Trim(.Item("endereco")) & " - " & .Item("cidade") & " - " & .Item("estado") & " - " & .Item("cep")
                    End With
                Else
                    .celCorretora.Text = wc_envcorretora
                    .celEndCorretora.Text = wc_envendereco
                End If
                If wc_envimprimenome = "N" Then .celCorretora.Text = ""
            End If
            ' The footer spans the page width less 200.
            .tabRodape.Width = wn_envlargura - 200
            .tabRodape.Location = New System.Drawing.Point(0, 0)
        End With
        rptEnvelope.ShowPreview()
    End Sub

    ' The extra field chosen in cmbExtra: a text field ("T") is compared with one of its answers; any other is a date range (the controls datas).
    Public Sub mostra_extra(ByVal ds As DataSet, ByVal cmbExtra As ComboBox, ByVal cmbExtraResposta As ComboBox, ByVal lblIgual As Label, ByVal datas() As Control)
        If cmbExtra.SelectedIndex < 0 Then Exit Sub
        ' The extras row is found by the combo's SelectedIndex, so the extras table must be in the
        ' same order as the combo's items.
        Dim wl_texto As Boolean = (ds.Tables("extras").Rows(cmbExtra.SelectedIndex).Item("tipo") & "" = "T")
        lblIgual.Visible = wl_texto
        cmbExtraResposta.Visible = wl_texto
        For Each c As Control In datas
            c.Visible = Not wl_texto
        Next
        If wl_texto Then
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = "select distinct descricao from camposcliente where codcampo=@pcodcampo order by descricao"
            cmd.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer).Value = ds.Tables("extras").Rows(cmbExtra.SelectedIndex).Item("codigo")
            ' respostas is cleared first so that Fill does not add to the answers of the
            ' previously chosen extra; DISTINCT lists each answer once.
            ds.Tables("respostas").Clear()
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            da.Fill(ds.Tables("respostas"))
            preenche_combo(cmbExtraResposta, "respostas", "descricao", ds)
        End If
    End Sub

    ' The clients query of frmMalaPersonalizada and frmMalaPersonalizadaI (see their cmdFiltrar_Click).
    Public Function sql_personalizada(ByVal cm As OleDb.OleDbCommand, ByVal ds As DataSet, ByVal chkRamo As CheckBox, ByVal cmbRamo As ComboBox, ByVal chkRamoNao As CheckBox, ByVal chkSeguradora As CheckBox, ByVal cmbSeguradora As ComboBox, ByVal chkProdutor As CheckBox, ByVal cmbProdutor As ComboBox, ByVal chkStatus As CheckBox, ByVal cmbStatus As ComboBox, ByVal chkSexo As CheckBox, ByVal optMasculino As RadioButton, ByVal chkPessoa As CheckBox, ByVal optFisica As RadioButton, ByVal chkExtra As CheckBox, ByVal cmbExtra As ComboBox, ByVal cmbExtraResposta As ComboBox, ByVal chkInicioExtra As CheckBox, ByVal dteInicioExtra As DevExpress.XtraEditors.DateEdit, ByVal chkFinalExtra As CheckBox, ByVal dteFinalExtra As DevExpress.XtraEditors.DateEdit) As Boolean
        ' The first term excludes client 0 and lets each filter below be appended with " and ".
        Dim scl As String = "clientes.codcli<>0"
        ' The subquery keeps clients who have an Ativa (status 1) proposal; the ramo and insurer
        ' filters narrow this subquery, not the clients table itself.
        Dim wc_sub As String = "select codcli from seg_pasta inner join seg_proposta on seg_pasta.chavepasta=seg_proposta.chavepasta where seg_proposta.status=1"
        ' Parameters are added in the same order as their placeholders appear in the final text,
        ' because OleDb binds them by position. Example: ramo and insurer both checked add
        ' pcodramo, then pcodseg, matching the subquery.
        If chkRamo.Checked And cmbRamo.SelectedIndex >= 0 Then
            Dim wc_ramo As String = wc_sub & " and seg_pasta.codramo=@pcodramo"
            cm.Parameters.Add("pcodramo", OleDb.OleDbType.Integer).Value = ds.Tables("ramos").Rows(cmbRamo.SelectedIndex).Item("codramo")
            If chkSeguradora.Checked And cmbSeguradora.SelectedIndex >= 0 Then
                wc_ramo &= " and seg_proposta.codseg=@pcodseg"
                cm.Parameters.Add("pcodseg", OleDb.OleDbType.Integer).Value = ds.Tables("seguradoras").Rows(cmbSeguradora.SelectedIndex).Item("codseg")
            End If
            ' chkRamoNao turns the ramo filter into an exclusion; with the insurer also checked,
            ' it leaves out clients who have an active proposal of that ramo at that insurer.
            scl &= " and clientes.codcli " & IIf(chkRamoNao.Checked, "not in", "in") & " (" & wc_ramo & ")"
        ElseIf chkSeguradora.Checked And cmbSeguradora.SelectedIndex >= 0 Then
            scl &= " and clientes.codcli in (" & wc_sub & " and seg_proposta.codseg=@pcodseg)"
            cm.Parameters.Add("pcodseg", OleDb.OleDbType.Integer).Value = ds.Tables("seguradoras").Rows(cmbSeguradora.SelectedIndex).Item("codseg")
        End If
        If chkProdutor.Checked And cmbProdutor.SelectedIndex >= 0 Then
            scl &= " and clientes.produtor=@pprodutor"
            cm.Parameters.Add("pprodutor", OleDb.OleDbType.Integer).Value = ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex).Item("codprod")
        End If
        If chkStatus.Checked And cmbStatus.SelectedIndex >= 0 Then
            scl &= " and clientes.status=@pstatus"
            cm.Parameters.Add("pstatus", OleDb.OleDbType.Integer).Value = ds.Tables("status").Rows(cmbStatus.SelectedIndex).Item("codigo")
        End If
        If chkSexo.Checked Then scl &= IIf(optMasculino.Checked, " and clientes.sexo='M'", " and clientes.sexo='F'")
        If chkPessoa.Checked Then scl &= IIf(optFisica.Checked, " and clientes.pessoa='F'", " and clientes.pessoa='J'")
        If chkExtra.Checked And cmbExtra.SelectedIndex >= 0 Then
            ' The visibility that mostra_extra gives cmbExtraResposta tells a text extra from a
            ' date extra.
            If cmbExtraResposta.Visible Then
                ' A text extra that no client has used leaves the answers combo empty; the query
                ' is not built, and False tells the caller to stop.
                If Trim(cmbExtraResposta.Text) = "" Then
                    mensagem("O campo extra " & Trim(cmbExtra.Text) & " ainda não foi utilizado em nenhum cliente. Não pode ser usado para filtro.")
                    Return False
                End If
                scl &= " and clientes.codcli in (select codcli from camposcliente where codcampo=@pcodcampo and descricao=@pdescricao)"
                cm.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer).Value = ds.Tables("extras").Rows(cmbExtra.SelectedIndex).Item("codigo")
                cm.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar).Value = cmbExtraResposta.Text
            Else
                scl &= " and clientes.codcli in (select codcli from camposcliente where codcampo=@pcodcampo and data >= @pinicio and data <= @pfinal)"
                cm.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer).Value = ds.Tables("extras").Rows(cmbExtra.SelectedIndex).Item("codigo")
                ' An unchecked bound falls back to a far-off fixed date, so the range clause stays
                ' the same whether or not the bounds are set.
                cm.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = IIf(chkInicioExtra.Checked, dteInicioExtra.DateTime, CDate("01/01/1850"))
                cm.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = IIf(chkFinalExtra.Checked, dteFinalExtra.DateTime, CDate("31/12/2150"))
            End If
        End If
        ' Only the query text is set here; the caller runs cm with the parameters added above.
        cm.CommandText = "select clientes.codcli,clientes.nome,clientes.produtor from clientes where " & scl & " order by clientes.nome"
        Return True
    End Function

    ' The recipients query of frmMalaPadrao and frmMalaPadraoI for the letter of wn_tipocarta (see their filtrar_clientes).
    Public Sub sql_padrao(ByVal cmd As OleDb.OleDbCommand, ByVal ds As DataSet, ByVal chkInicio As CheckBox, ByVal dteInicio As DevExpress.XtraEditors.DateEdit, ByVal chkFinal As CheckBox, ByVal dteFinal As DevExpress.XtraEditors.DateEdit, ByVal cmbMes As ComboBox, ByVal chkDia As CheckBox, ByVal cmbDia As ComboBox, ByVal chkBase As CheckBox, ByVal cmbBase As ComboBox, ByVal chkRamo As CheckBox, ByVal cmbRamo As ComboBox, ByVal chkSeguradora As CheckBox, ByVal cmbSeguradora As ComboBox, ByVal chkProdutor As CheckBox, ByVal cmbProdutor As ComboBox, ByVal chkAtivos As CheckBox, ByVal optFisica As RadioButton, ByVal optJuridica As RadioButton)
        ' Letter types 1, 3, 5 and 6 are drawn from active proposals joined with pasta, client,
        ' ramo and insurer; every other type reads the clients table alone.
        Dim wl_seguro As Boolean = (wn_tipocarta = 1 Or wn_tipocarta = 3 Or wn_tipocarta = 5 Or wn_tipocarta = 6)
        Dim wc_campos As String = "clientes.codcli,clientes.nome,clientes.nascimento,clientes.produtor"
        Dim wc_from As String = "clientes"
        Dim wc_where As String = "clientes.codcli<>0"
        If wl_seguro Then
            wc_campos &= ",seg_proposta.chaveproposta,seg_proposta.dtfinalvig,seg_proposta.napolice,ramos.tiporamo,seguradoras.descricao as nomeseguradora"
            wc_from = "(((seg_proposta inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg"
            ' For these letter types the base condition becomes the proposal's Ativa status in
            ' place of codcli<>0.
            wc_where = "seg_proposta.status=1"
        End If
        ' Each branch adds its parameters in the order of its placeholders in wc_where, as
        ' positional OleDb binding needs; the ramo, insurer and producer parameters follow in the
        ' same way.
        Select Case wn_tipocarta
            Case 1
                wc_where &= " and seg_proposta.dtfinalvig >= @pinicio and seg_proposta.dtfinalvig <= @pfinal"
                adiciona_periodo(cmd, chkInicio, dteInicio, chkFinal, dteFinal)
            Case 2
                wc_where &= " and Month(clientes.nascimento)=@pmes"
                ' The combo index starts at 0, so the first month's index 0 becomes month 1.
                cmd.Parameters.Add("pmes", OleDb.OleDbType.Integer).Value = cmbMes.SelectedIndex + 1
                If chkDia.Checked Then
                    wc_where &= " and Day(clientes.nascimento)=@pdia"
                    cmd.Parameters.Add("pdia", OleDb.OleDbType.Integer).Value = cmbDia.SelectedIndex + 1
                End If
            Case 4
                wc_campos &= ",clientes.validadecnh"
                wc_where &= " and clientes.validadecnh >= @pinicio and clientes.validadecnh <= @pfinal"
                adiciona_periodo(cmd, chkInicio, dteInicio, chkFinal, dteFinal)
            ' Types 3 and 5 add the proposal's auto items, giving one result row for each vehicle;
            ' for type 5 cmbMes holds the apoiorastreador list, not months, and filters by
            ' tracker.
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
                ' Only instalments with status 0 that fall due within the period are listed, one
                ' row for each instalment.
                wc_where &= " and seg_parcelas.status=0 and seg_parcelas.vencimento >= @pinicio and seg_parcelas.vencimento <= @pfinal"
                adiciona_periodo(cmd, chkInicio, dteInicio, chkFinal, dteFinal)
                If chkBase.Checked And cmbBase.SelectedIndex >= 0 Then
                    wc_where &= " and seg_parcelas.formapag=@pformapag"
                    cmd.Parameters.Add("pformapag", OleDb.OleDbType.Integer).Value = ds.Tables("formas").Rows(cmbBase.SelectedIndex).Item("codigo")
                End If
        End Select
        ' The ramo and insurer filters need the joined tables, so they apply only to insurance
        ' letters; the producer, active and person filters apply to every type.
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
        ' When neither option is checked, both kinds of person are kept.
        If optFisica.Checked Then wc_where &= " and clientes.pessoa='F'"
        If optJuridica.Checked Then wc_where &= " and clientes.pessoa='J'"
        cmd.CommandText = "select " & wc_campos & " from " & wc_from & " where " & wc_where & " order by clientes.nome"
    End Sub

    Private Sub adiciona_periodo(ByVal cmd As OleDb.OleDbCommand, ByVal chkInicio As CheckBox, ByVal dteInicio As DevExpress.XtraEditors.DateEdit, ByVal chkFinal As CheckBox, ByVal dteFinal As DevExpress.XtraEditors.DateEdit)
        ' pinicio is added before pfinal, matching the ">= @pinicio and <= @pfinal" order the
        ' callers write.
        cmd.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = IIf(chkInicio.Checked, dteInicio.DateTime, CDate("01/01/1850"))
        cmd.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = IIf(chkFinal.Checked, dteFinal.DateTime, CDate("31/12/2150"))
    End Sub

    ' What a letter of wn_tipocarta shows for a row of that query; False when the vehicle's licensing is not due in the month chosen.
    Public Function dados_carta(ByVal dr As DataRow, ByVal ds As DataSet, ByVal cmbMes As ComboBox, ByRef wc_bem As String, ByRef wc_data As String, ByRef wc_diverso As String, ByRef wn_chave As Integer) As Boolean
        ' Only the ByRef outputs that the letter type uses are set; the others keep whatever the
        ' caller passed in.
        Select Case wn_tipocarta
            Case 1
                wc_bem = Trim(gerar_nome_pastaproposta(dr("tiporamo"), dr("chaveproposta"), False, False))
                wc_data = formatdatenull(dr("dtfinalvig"))
                wc_diverso = "Apólice: " & dr("napolice")
                wn_chave = dr("chaveproposta")
            Case 3, 5
                If wn_tipocarta = 3 Then
                    ' The plate's final comes from finalplaca, or failing that from the last
                    ' character of the plate.
                    Dim wc_final As String = Trim(dr("finalplaca") & "")
                    If wc_final = "" Then wc_final = Strings.Right(Trim(dr("placa") & ""), 1)
                    Dim wl_mes As Boolean = False
                    For Each lic As DataRow In ds.Tables("licenciamento").Rows
                        ' licenciamento maps a plate final to a month, using the caminhao column
                        ' when the item's licenciamento is 2 and the veiculo column otherwise.
                        ' Example: final 3 with veiculo 4 matches when cmbMes index 3 is selected;
                        ' a blank final never matches.
                        If Val(lic("final") & "") = Val(wc_final) And wc_final <> "" Then
                            wl_mes = (Val(IIf(Val(dr("licenciamento") & "") = 2, lic("caminhao"), lic("veiculo")) & "") = cmbMes.SelectedIndex + 1)
                        End If
                    Next
                    If Not wl_mes Then Return False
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
        Return True
    End Function

    ' Copies row x of dbgFiltro (the columns wc_colunas, named there with the suffix F) to a new row of dbgEnvio and returns it; -1 when it is there already.
    Public Function inclui_envio(ByVal dbgFiltro As DataGridView, ByVal dbgEnvio As DataGridView, ByVal x As Integer, ByVal wc_colunas() As String) As Integer
        ' A row counts as a duplicate only when both keys match; DUPLICIDADE must be one of
        ' wc_colunas so that its F column is copied below.
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            If dbgFiltro.Item("DUPLICIDADEF", x).Value = dbgEnvio.Item("DUPLICIDADE", i).Value And dbgFiltro.Item("DUPLICIDADEF2", x).Value = dbgEnvio.Item("DUPLICIDADE2", i).Value Then Return -1
        Next
        ' The filter row is marked as included before the copy is made.
        dbgFiltro.Item("STATUSF", x).Value = True
        Dim n As Integer = dbgEnvio.Rows.Add()
        For Each wc_col As String In wc_colunas
            dbgEnvio.Item(wc_col, n).Value = dbgFiltro.Item(wc_col & "F", x).Value
        Next
        ' DUPLICIDADE2 is copied on its own because its filter column is named DUPLICIDADEF2, not
        ' DUPLICIDADE2F, which the loop would look for.
        dbgEnvio.Item("DUPLICIDADE2", n).Value = dbgFiltro.Item("DUPLICIDADEF2", x).Value
        Return n
    End Function

    ' Takes the current row out of dbgEnvio and unmarks it in dbgFiltro.
    Public Sub exclui_envio(ByVal dbgFiltro As DataGridView, ByVal dbgEnvio As DataGridView)
        If dbgEnvio.Rows.Count = 0 Or dbgEnvio.CurrentRow Is Nothing Then Exit Sub
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            ' Only the first matching filter row is unmarked, and the send row is removed even
            ' when no filter row matches.
            If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", dbgEnvio.CurrentRow.Index).Value And dbgFiltro.Item("DUPLICIDADEF2", i).Value = dbgEnvio.Item("DUPLICIDADE2", dbgEnvio.CurrentRow.Index).Value Then
                dbgFiltro.Item("STATUSF", i).Value = False
                Exit For
            End If
        Next
        dbgEnvio.Rows.Remove(dbgEnvio.CurrentRow)
    End Sub

    ' Marks in dbgFiltro the rows already in dbgEnvio.
    Public Sub marca_incluidos(ByVal dbgFiltro As DataGridView, ByVal dbgEnvio As DataGridView)
        ' Rows are only ever marked here, never unmarked; each filter row stops at its first match
        ' in dbgEnvio.
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            For j As Integer = 0 To dbgEnvio.Rows.Count - 1
                If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", j).Value And dbgFiltro.Item("DUPLICIDADEF2", i).Value = dbgEnvio.Item("DUPLICIDADE2", j).Value Then
                    dbgFiltro.Item("STATUSF", i).Value = True
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' State that prepara_carta sets and envia_carta and linha_htm read: the colours, font size,
    ''' title, text and alignment of the current letter.
    ''' </summary>
    Private wc_borda, wc_letracliente, wc_letracarta, wc_fundocliente, wc_fundocarta As String
    Private wc_fonte, wc_titulo, wc_carta, wc_alinha, wc_logoCorretora As String
    Private wn_fontetitulo As Integer
    ''' <summary>
    ''' A single message and SMTP client are reused for every letter; envia_carta clears the
    ''' recipients, headers and views before each send.
    ''' </summary>
    Private mail As New System.Net.Mail.MailMessage()
    Private smtp As New System.Net.Mail.SmtpClient()

    ' The logo, colours and letter of the e-mails sent next by envia_carta (frmMalaPersonalizada, frmMalaAniversario, frmMalaCNH).
    Public Sub prepara_carta(ByVal ds As DataSet, ByVal wl_logo As Boolean, ByVal wn_cor As Integer, ByVal wl_moldura As Boolean, ByVal wn_carta As Integer)
        wc_logoCorretora = ""
        Try
            ' The logo path is kept only when the file exists, so envia_carta links no logo for a
            ' missing file; any error just leaves the letter without a logo.
            If wl_logo And Trim(ds.Tables("parametros").Rows(0).Item("nomelogoe") & "") <> "" Then
                Dim fim As New IO.FileInfo(wc_curdir & "\LogoCorretora\" & Trim(ds.Tables("parametros").Rows(0).Item("nomelogoe")))
                If fim.Exists Then wc_logoCorretora = fim.ToString
            End If
        Catch ex As Exception
            wc_logoCorretora = ""
        End Try
        ' A negative wn_cor, such as -1, uses the first colour row.
        With ds.Tables("cartas_cores").Rows(Math.Max(0, wn_cor))
            wc_borda = IIf(wl_moldura, .Item("borda"), "white")
            wc_letracliente = .Item("letracliente")
            wc_letracarta = .Item("letracarta")
            wc_fundocliente = .Item("fundocliente")
            wc_fundocarta = .Item("fundocarta")
        End With
        With ds.Tables("cartas").Rows(wn_carta)
            ' Str puts a leading space before positive numbers, which Val ignores; the title is 3
            ' points larger. Example: letra 10 gives " 10" and a 13pt title.
            wc_fonte = Str(.Item("letra"))
            wn_fontetitulo = Val(wc_fonte) + 3
            wc_titulo = .Item("titulo")
            ' Stored line breaks become <br> so that they survive in HTML.
            wc_carta = Replace(Trim(.Item("descricao") & ""), vbCrLf, "<br>")
            wc_alinha = .Item("alinhamento") & ""
            ' The codes D, E, C and J become HTML align values; any other value passes through
            ' unchanged.
            Select Case wc_alinha
                Case "D" : wc_alinha = "right"
                Case "E" : wc_alinha = "left"
                Case "C" : wc_alinha = "center"
                Case "J" : wc_alinha = "justify"
            End Select
        End With
    End Sub

    Private Function linha_htm(ByVal texto As String, ByVal corletra As String, ByVal corfundo As String, ByVal alinha As String, ByVal wn_fonte As Integer) As String
        ' Each block is a one-cell table 620 wide using the border colour from prepara_carta; a
        ' font size of 0 or less falls back to 9pt.
        Return "<table border='1' width='620' cellpadding='10' bordercolorlight='" & wc_borda & "' bordercolordark='" & wc_borda & "' cellspacing='0' style='border-collapse: collapse'>" & _
            "<tr><td width='620' bgcolor='" & corfundo & "' bordercolor='" & wc_borda & "'><p align='" & alinha & "'><font face='Arial' color='" & corletra & "' style='font-size: " & IIf(wn_fonte > 0, wn_fonte, 9) & "pt'>" & texto & "</font></td></tr></table>" & vbCrLf
    End Function

    ' The letter prepared by prepara_carta, in HTML, to one addressee.
    Public Function envia_carta(ByVal ds As DataSet, ByVal wc_cliente As Object, ByVal wc_email As Object, ByVal wl_leitura As Boolean, ByVal wc_remetente As String, ByVal wc_data As String, ByVal wc_Assinatura As String, ByVal wc_NomeAssinatura As String, Optional ByVal wc_extra As String = "") As Boolean
        Try
            With ds.Tables("parametros").Rows(0)
                htm = "<html><head><meta http-equiv='Content-Type' content='text/html; charset=utf-8'><title>" & wc_titulo & "</title></head><body bgcolor='#FFFFFF'><div align='center'>" & vbCrLf
                htm &= "<table border='0' width='620'><tr><td><font face='Arial' size='1'><b>" & .Item("nome") & "</b><br>" & .Item("endereco") & "<br>" & .Item("cidade") & " - " & .Item("estado") & " - " & .Item("cep") & "<br>Email: " & wc_remetente & "</font></td>"
                ' Images are referenced by cid: and matched by the ContentId of the
                ' LinkedResources added below, so the message carries them inline.
                If wc_logoCorretora <> "" Then htm &= "<td align='right'><img border='0' src='cid:logocorretora'></td>"
                htm &= "</tr></table><hr color='#000000' width='620' size='2'><p align='right'><font face='Arial' style='font-size: 9pt'>" & wc_data & "</font>" & vbCrLf
            End With
            htm &= linha_htm("<b>" & wc_cliente & "</b>", wc_letracliente, wc_fundocliente, "left", 9) & "&nbsp;"
            htm &= linha_htm("<b>" & wc_titulo & "</b>", wc_letracarta, wc_fundocarta, "center", wn_fontetitulo) & "&nbsp;"
            htm &= linha_htm(wc_carta & wc_extra, wc_letracarta, wc_fundocarta, wc_alinha, Val(wc_fonte))
            ' The signature block appears when there is an image or a name, and the image tag is
            ' written only when there is an image.
            If wc_Assinatura <> "" Or Trim(wc_NomeAssinatura) <> "" Then
                htm &= "<p align='center'>" & IIf(wc_Assinatura <> "", "<img border='0' src='cid:assinatura'><br>", "") & "<font face='Arial' style='font-size: 9pt'>" & wc_NomeAssinatura & "</font>"
            End If
            htm &= "</div></body></html>"

            ' mail is shared between sends, so the previous letter's recipients, headers and views
            ' are cleared before this one is built.
            mail.To.Clear()
            mail.CC.Clear()
            mail.Bcc.Clear()
            mail.Headers.Clear()
            mail.AlternateViews.Clear()
            mail.From = New System.Net.Mail.MailAddress(wc_remetente)
            ' In demo mode every letter goes only to wc_emaildemo, and the Bcc copy to ecopia is
            ' skipped.
            If wl_demo Then
                mail.To.Add(wc_emaildemo)
            Else
                mail.To.Add(wc_email)
                If Trim(ds.Tables("parametros").Rows(0).Item("ecopia") & "") <> "" Then mail.Bcc.Add(Trim(ds.Tables("parametros").Rows(0).Item("ecopia")))
            End If
            ' A read receipt is requested from the recipient through the
            ' Disposition-Notification-To header, addressed to the sender.
            If wl_leitura Then mail.Headers.Add("Disposition-Notification-To", wc_remetente)
            mail.Subject = wc_titulo
            Dim htmlView As System.Net.Mail.AlternateView = System.Net.Mail.AlternateView.CreateAlternateViewFromString(htm, Nothing, "text/html")
            If wc_logoCorretora <> "" Then htmlView.LinkedResources.Add(New System.Net.Mail.LinkedResource(wc_logoCorretora) With {.ContentId = "logocorretora"})
            If wc_Assinatura <> "" Then htmlView.LinkedResources.Add(New System.Net.Mail.LinkedResource(wc_Assinatura) With {.ContentId = "assinatura"})
            mail.AlternateViews.Add(htmlView)
            With ds.Tables("parametros").Rows(0)
                ' qualsmtp "A" uses the module-wide account 1 settings; otherwise the parametros
                ' row's own server is used, where a DBNull host or credential becomes "x" and a
                ' null port becomes 0.
                If .Item("qualsmtp") & "" = "A" Then
                    smtp.Host = wc_smtp1
                    smtp.Credentials = New System.Net.NetworkCredential(wc_uconta1, wc_pconta1)
                    smtp.Port = wn_porta1
                    smtp.EnableSsl = wl_ssl1
                Else
                    smtp.Host = IIf(IsDBNull(.Item("esmtp")), "x", Trim(.Item("esmtp") & ""))
                    smtp.Credentials = New System.Net.NetworkCredential(CStr(IIf(IsDBNull(.Item("eusername")), "x", Trim(.Item("eusername") & ""))), CStr(IIf(IsDBNull(.Item("epassword")), "x", Trim(.Item("epassword") & ""))))
                    smtp.Port = IIf(IsDBNull(.Item("porta")), 0, .Item("porta"))
                    smtp.EnableSsl = (Val(.Item("ssl") & "") <> 0)
                End If
            End With
            smtp.Send(mail)
            Return True
        Catch ex As Exception
            ' Any failure, from a malformed address to the SMTP send, returns False with no
            ' message, leaving the caller to decide what to report.
            Return False
        Finally
            ' Disposing the views releases the image files linked for this message before the next
            ' send reuses mail.
            For Each av As System.Net.Mail.AlternateView In mail.AlternateViews
                av.Dispose()
            Next
            mail.AlternateViews.Clear()
        End Try
    End Function

End Module
