Partial Public Class frmMalaPersonalizadaI

    Dim ds As New DataSet
    Dim wc_AssinaturaCorretora, wc_AssinaturaCorretoraEscrito As String

    Private Sub frmMalaPersonalizadaI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New System.Drawing.Point(800, wn_heightform)
        Me.CenterToParent()
        For Each wc_tabela As String In {"parametros", "cartas_cores", "cartas", "apoiotipocarta", "ramos", "seguradoras", "produtores", "status", "extras", "respostas", "filtro", "filtrorelacao"}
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
        If Trim(ds.Tables("parametros").Rows(0).Item("endereco") & "") = "" Then
            mensagem("Não há endereço cadastrado para a corretora, e esta informação será usada para o remetente da carta. Entre na opção PREFERÊNCIAS e cadastre o endereço da corretora antes de usar esta opção.")
            Me.Dispose()
        End If
    End Sub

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
        carrega_tabela("status", "apoiostatuscliente", "ordem", ds)
        carrega_tabela("extras", "apoiocamposcliente", "ordem", ds)
        If stUsuario.TIPOUSUARIO = 3 Then
            carrega_tabela_pint("produtores", "produtores", "ordem", ds, "codprod", stUsuario.CODPRODUTOR)
        Else
            carrega_tabela("produtores", "produtores", "ordem", ds)
        End If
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

    Function monta_filtro()
        chkRamo.Checked = False
        chkRamoNao.Checked = False
        chkSeguradora.Checked = False
        chkProdutor.Checked = (stUsuario.TIPOUSUARIO = 3)
        chkProdutor.Enabled = (stUsuario.TIPOUSUARIO <> 3)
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
        cmbExtra.Enabled = chkExtra.Checked And ds.Tables("extras").Rows.Count > 0
        cmbExtraResposta.Enabled = cmbExtra.Enabled
        dteInicioExtra.Enabled = cmbExtra.Enabled And chkInicioExtra.Checked
        dteFinalExtra.Enabled = cmbExtra.Enabled And chkFinalExtra.Checked
    End Sub

    ' A text field ("T") is compared with one of the answers given; any other is a date range.
    Private Sub cmbExtra_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExtra.SelectedIndexChanged
        If cmbExtra.SelectedIndex < 0 Then Exit Sub
        Dim wl_texto As Boolean = (ds.Tables("extras").Rows(cmbExtra.SelectedIndex).Item("tipo") & "" = "T")
        lblIgual.Visible = wl_texto
        cmbExtraResposta.Visible = wl_texto
        For Each c As Control In {chkInicioExtra, chkFinalExtra, dteInicioExtra, dteFinalExtra, lblDeExtra, lblAteExtra}
            c.Visible = Not wl_texto
        Next
        If wl_texto Then
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = "select distinct descricao from camposcliente where codcampo=@pcodcampo order by descricao"
            cmd.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer).Value = ds.Tables("extras").Rows(cmbExtra.SelectedIndex).Item("codigo")
            ds.Tables("respostas").Clear()
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            da.Fill(ds.Tables("respostas"))
            preenche_combo(cmbExtraResposta, "respostas", "descricao", ds)
        End If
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
        Dim scl As String = "clientes.codcli<>0"
        Dim wc_sub As String = "select codcli from seg_pasta inner join seg_proposta on seg_pasta.chavepasta=seg_proposta.chavepasta where seg_proposta.status=1"
        If chkRamo.Checked And cmbRamo.SelectedIndex >= 0 Then
            Dim wc_ramo As String = wc_sub & " and seg_pasta.codramo=@pcodramo"
            cm.Parameters.Add("pcodramo", OleDb.OleDbType.Integer).Value = ds.Tables("ramos").Rows(cmbRamo.SelectedIndex).Item("codramo")
            If chkSeguradora.Checked And cmbSeguradora.SelectedIndex >= 0 Then
                wc_ramo &= " and seg_proposta.codseg=@pcodseg"
                cm.Parameters.Add("pcodseg", OleDb.OleDbType.Integer).Value = ds.Tables("seguradoras").Rows(cmbSeguradora.SelectedIndex).Item("codseg")
            End If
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
            If cmbExtraResposta.Visible Then
                If Trim(cmbExtraResposta.Text) = "" Then
                    mensagem("O campo extra " & Trim(cmbExtra.Text) & " ainda não foi utilizado em nenhum cliente. Não pode ser usado para filtro.")
                    Exit Sub
                End If
                scl &= " and clientes.codcli in (select codcli from camposcliente where codcampo=@pcodcampo and descricao=@pdescricao)"
                cm.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer).Value = ds.Tables("extras").Rows(cmbExtra.SelectedIndex).Item("codigo")
                cm.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar).Value = cmbExtraResposta.Text
            Else
                scl &= " and clientes.codcli in (select codcli from camposcliente where codcampo=@pcodcampo and data >= @pinicio and data <= @pfinal)"
                cm.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer).Value = ds.Tables("extras").Rows(cmbExtra.SelectedIndex).Item("codigo")
                cm.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = IIf(chkInicioExtra.Checked, dteInicioExtra.DateTime, CDate("01/01/1850"))
                cm.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = IIf(chkFinalExtra.Checked, dteFinalExtra.DateTime, CDate("31/12/2150"))
            End If
        End If
        cm.CommandText = "select clientes.codcli,clientes.nome,clientes.produtor from clientes where " & scl & " order by clientes.nome"

        Dim cmdendereco As New OleDb.OleDbCommand
        cmdendereco.Connection = cn
        cmdendereco.CommandText = "select tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep from enderecoscliente where codcli=@pcodcli order by padrao desc"
        cmdendereco.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdrelacao As New OleDb.OleDbCommand
        cmdrelacao.Connection = cn
        cmdrelacao.CommandText = "select * from relacaocliente where codcli=@pcodcli order by nome"
        cmdrelacao.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)

        ds.Tables("filtro").Clear()
        dbgFiltro.Rows.Clear()
        abrir_cn()
        Dim da As New OleDb.OleDbDataAdapter(cm)
        da.Fill(ds.Tables("filtro"))
        For Each dr As DataRow In ds.Tables("filtro").Rows
            If cmbBase.SelectedIndex <> 1 Then
                cmdendereco.Parameters("pcodcli").Value = dr("codcli")
                Dim dtend As New DataTable
                Dim daend As New OleDb.OleDbDataAdapter(cmdendereco)
                daend.Fill(dtend)
                inclui_filtro(dr, dr("nome"), If(dtend.Rows.Count > 0, dtend.Rows(0), Nothing), dr("codcli"))
            End If
            If cmbBase.SelectedIndex <> 0 Then
                cmdrelacao.Parameters("pcodcli").Value = dr("codcli")
                ds.Tables("filtrorelacao").Clear()
                Dim da2 As New OleDb.OleDbDataAdapter(cmdrelacao)
                da2.Fill(ds.Tables("filtrorelacao"))
                For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                    inclui_filtro(dr, rel("nome"), rel, -rel("chave"))
                Next
            End If
        Next
        cn.Close()
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            For j As Integer = 0 To dbgEnvio.Rows.Count - 1
                If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", j).Value Then
                    dbgFiltro.Item("STATUSF", i).Value = True
                    Exit For
                End If
            Next
        Next
    End Sub

    Private Sub inclui_filtro(ByVal dr As DataRow, ByVal wc_nome As Object, ByVal dre As DataRow, ByVal wn_dup As Integer)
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
        dbgFiltro.Item("STATUSF", x).Value = False
        dbgFiltro.Item("CODCLIENTEF", x).Value = dr("codcli")
        dbgFiltro.Item("DUPLICIDADEF", x).Value = wn_dup
        dbgFiltro.Item("DUPLICIDADEF2", x).Value = 0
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
        For Each wc_col As String In {"CLIENTE", "ENDERECO", "BAIRRO", "CIDADE", "ESTADO", "CEP", "SEGURADORA", "BEM", "DATA", "DIVERSO", "PRODUTOR", "PRODUTORASSINA", "EMAILPRODUTOR", "FONEPRODUTOR", "ASSINATURAPRODUTOR", "CODCLIENTE", "DUPLICIDADE"}
            dbgEnvio.Item(wc_col, n).Value = dbgFiltro.Item(wc_col & "F", x).Value
        Next
        dbgEnvio.Item("DUPLICIDADE2", n).Value = dbgFiltro.Item("DUPLICIDADEF2", x).Value
        Return True
    End Function

    ' One letter per row of dbgEnvio: date, addressee, title, text, the row's details and the signature.
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If dbgEnvio.Rows.Count = 0 Or cmbCarta.SelectedIndex < 0 Then Exit Sub
        Dim dsc As New CydeVel.dsCarta
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            Dim row As DataRow = dsc.Cartas.NewRow
            row("datacarta") = ds.Tables("parametros").Rows(0).Item("cidade") & ", " & formatdate(Today)
            row("Cliente") = dbgEnvio.Item("CLIENTE", i).Value
            row("Endereco") = dbgEnvio.Item("ENDERECO", i).Value
            row("Bairro") = dbgEnvio.Item("BAIRRO", i).Value
            row("Cidade") = dbgEnvio.Item("CIDADE", i).Value & " - " & dbgEnvio.Item("ESTADO", i).Value
            row("CEP") = dbgEnvio.Item("CEP", i).Value
            row("Tit1") = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("titulo")
            row("Des1") = Trim(ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & "")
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
    ' The list of the addressees with their addresses.
    Private Sub cmdRelatorioLicenciamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorioLicenciamento.Click
        If dbgEnvio.Rows.Count = 0 Then Exit Sub
        DsCarta.relatorio_licenciamento.Rows.Clear()
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            DsCarta.relatorio_licenciamento.Rows.Add(New Object() {dbgEnvio.Item("CLIENTE", i).Value, "", "", dbgEnvio.Item("ENDERECO", i).Value, dbgEnvio.Item("BAIRRO", i).Value, dbgEnvio.Item("CIDADE", i).Value, dbgEnvio.Item("ESTADO", i).Value, dbgEnvio.Item("CEP", i).Value})
        Next
        botao_imprimir(GridControl1, "Relação de Endereços - " & Trim(cmbCarta.Text), True)
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If dbgEnvio.Rows.Count = 0 Or dbgEnvio.CurrentRow Is Nothing Then Exit Sub
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", dbgEnvio.CurrentRow.Index).Value Then dbgFiltro.Item("STATUSF", i).Value = False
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

End Class
