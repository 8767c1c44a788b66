Partial Public Class frmMalaPersonalizada

    Dim wc_NomeAssinatura, wc_NomeAssinaturaCorretora As String

    Private Sub frmMalaPersonalizada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        cmbCor.SelectedIndex = Math.Max(0, posiciona_combo_dataset(ds, "cartas_cores", "codcor", Val(ds.Tables("parametros").Rows(0).Item("corpadraoemail") & "")))
        posiciona_preview()
        If ds.Tables("apoiotipocarta").Rows.Count > 0 Then lblTipo.Text = ds.Tables("apoiotipocarta").Rows(0).Item("descrtipocarta")
        txtCarta.Text = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("descricao") & ""
        dbgEnvio.Rows.Clear()
        dbgFiltro.Rows.Clear()
        If Trim(ds.Tables("parametros").Rows(0).Item("email") & "") = "" Then
            mensagem("Não há email cadastrado para a corretora, e esta informação será usada para o remetente da mensagem. Entre na opção PREFERÊNCIAS e cadastre o email da corretora antes de usar esta opção.")
            Me.Dispose()
        End If
    End Sub

    Public Function carrega_combos() As Boolean
        Dim cmdc As New OleDb.OleDbCommand
        cmdc.Connection = cn
        cmdc.CommandText = "select logoe,nomeassi from produtores where codprod=1"
        wc_AssinaturaCorretora = ""
        wc_NomeAssinaturaCorretora = ""
        abrir_cn()
        Dim dtrc As OleDb.OleDbDataReader = cmdc.ExecuteReader()
        If dtrc.Read Then
            If Not IsDBNull(dtrc.GetValue(0)) Then wc_AssinaturaCorretora = dtrc.GetString(0)
            If Not IsDBNull(dtrc.GetValue(1)) Then wc_NomeAssinaturaCorretora = dtrc.GetString(1)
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

        Dim cmdemail As New OleDb.OleDbCommand
        cmdemail.Connection = cn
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
            If cmbBase.SelectedIndex <> 1 Then
                cmdemail.Parameters("pcodcli").Value = dr("codcli")
                inclui_filtro(dr, dr("nome"), cmdemail.ExecuteScalar & "", dr("codcli"))
            End If
            If cmbBase.SelectedIndex <> 0 Then
                cmdrelacao.Parameters("pcodcli").Value = dr("codcli")
                ds.Tables("filtrorelacao").Clear()
                Dim da2 As New OleDb.OleDbDataAdapter(cmdrelacao)
                da2.Fill(ds.Tables("filtrorelacao"))
                For Each rel As DataRow In ds.Tables("filtrorelacao").Rows
                    inclui_filtro(dr, rel("nome"), rel("email") & "", -rel("chave"))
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

    Private Sub inclui_filtro(ByVal dr As DataRow, ByVal wc_nome As Object, ByVal wc_email As String, ByVal wn_dup As Integer)
        If Trim(wc_email) = "" And chkEmailCadastrado.Checked Then Exit Sub
        Dim x As Integer = dbgFiltro.Rows.Add()
        dbgFiltro.Item("CLIENTEF", x).Value = Trim(wc_nome & "")
        dbgFiltro.Item("EMAILF", x).Value = IIf(Trim(wc_email) = "", "(NÃO CADASTRADO)", Trim(wc_email))
        dbgFiltro.Item("STATUSF", x).Value = False
        dbgFiltro.Item("CODCLIENTEF", x).Value = dr("codcli")
        dbgFiltro.Item("DUPLICIDADEF", x).Value = wn_dup
        dbgFiltro.Item("DUPLICIDADEF2", x).Value = 0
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
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            If dbgFiltro.Item("DUPLICIDADEF", x).Value = dbgEnvio.Item("DUPLICIDADE", i).Value Then Return True
        Next
        dbgFiltro.Item("STATUSF", x).Value = True
        Dim n As Integer = dbgEnvio.Rows.Add()
        For Each wc_col As String In {"CLIENTE", "EMAIL", "PRODUTOR", "PRODUTORASSINA", "EMAILPRODUTOR", "FONEPRODUTOR", "ASSINATURAPRODUTOR", "CODCLIENTE", "DUPLICIDADE"}
            dbgEnvio.Item(wc_col, n).Value = dbgFiltro.Item(wc_col & "F", x).Value
        Next
        dbgEnvio.Item("DUPLICIDADE2", n).Value = dbgFiltro.Item("DUPLICIDADEF2", x).Value
        Return True
    End Function

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If dbgEnvio.Rows.Count = 0 Or dbgEnvio.CurrentRow Is Nothing Then Exit Sub
        For i As Integer = 0 To dbgFiltro.Rows.Count - 1
            If dbgFiltro.Item("DUPLICIDADEF", i).Value = dbgEnvio.Item("DUPLICIDADE", dbgEnvio.CurrentRow.Index).Value Then dbgFiltro.Item("STATUSF", i).Value = False
        Next
        dbgEnvio.Rows.Remove(dbgEnvio.CurrentRow)
    End Sub

    ' Sends the chosen letter to each row not yet sent, as frmMalaPadrao does.
    Private Sub cmdEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviar.Click
        If dbgEnvio.Rows.Count = 0 Or cmbCarta.SelectedIndex < 0 Then Exit Sub
        If wl_demo Then
            wl_confirma = False
            frmEmailDemo.ShowDialog()
            If wl_confirma = False Then Exit Sub
        ElseIf MsgBox("Confirma envio dos emails ?", MsgBoxStyle.YesNo, "Enviar") = MsgBoxResult.No Then
            Exit Sub
        End If
        wc_logoCorretora = ""
        Try
            If chkLogo.Checked And Trim(ds.Tables("parametros").Rows(0).Item("nomelogoe") & "") <> "" Then
                Dim fim As New IO.FileInfo(wc_curdir & "\LogoCorretora\" & Trim(ds.Tables("parametros").Rows(0).Item("nomelogoe")))
                If fim.Exists Then wc_logoCorretora = fim.ToString
            End If
        Catch ex As Exception
            wc_logoCorretora = ""
        End Try
        wc_RemetenteCorretora = ds.Tables("parametros").Rows(0).Item("email")
        With ds.Tables("cartas_cores").Rows(Math.Max(0, cmbCor.SelectedIndex))
            wc_borda = IIf(chkMoldura.Checked, .Item("borda"), "white")
            wc_letracliente = .Item("letracliente")
            wc_letracarta = .Item("letracarta")
            wc_fundocliente = .Item("fundocliente")
            wc_fundocarta = .Item("fundocarta")
        End With
        With ds.Tables("cartas").Rows(cmbCarta.SelectedIndex)
            wc_fonte = Str(.Item("letra"))
            wc_fontetitulo = Val(wc_fonte) + 3
            wc_titulo = .Item("titulo")
            wc_carta = Replace(Trim(.Item("descricao") & ""), vbCrLf, "<br>")
            wc_alinha = .Item("alinhamento") & ""
            Select Case wc_alinha
                Case "D" : wc_alinha = "right"
                Case "E" : wc_alinha = "left"
                Case "C" : wc_alinha = "center"
                Case "J" : wc_alinha = "justify"
            End Select
        End With
        wc_data = ds.Tables("parametros").Rows(0).Item("cidade") & ", " & formatdate(Today)
        Dim wc_qtde As Integer = 0
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            If dbgEnvio.Item("STATUS", i).Value <> "ENVIADO" Then wc_qtde += 1
        Next
        If wc_qtde = 0 Then
            mensagem("Todos os emails já foram enviado. Para fazer um novo envio, filtre os clientes novamente.")
            Exit Sub
        End If
        ProgressBar1.Maximum = wc_qtde
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            If dbgEnvio.Item("STATUS", i).Value = "ENVIADO" Then Continue For
            wc_Assinatura = ""
            wc_NomeAssinatura = ""
            If chkAssinatura.Checked Then
                wc_Assinatura = IIf(optCorretora.Checked, wc_AssinaturaCorretora, dbgEnvio.Item("ASSINATURAPRODUTOR", i).Value & "")
                wc_NomeAssinatura = IIf(optCorretora.Checked, wc_NomeAssinaturaCorretora, dbgEnvio.Item("PRODUTORASSINA", i).Value & "")
                If Trim(wc_Assinatura) <> "" AndAlso IO.File.Exists(wc_curdir & "\AssinaturaProdutor\" & wc_Assinatura) Then
                    wc_Assinatura = New IO.FileInfo(wc_curdir & "\AssinaturaProdutor\" & wc_Assinatura).ToString
                Else
                    wc_Assinatura = ""
                End If
            End If
            wc_remetente = IIf(optCorretora.Checked Or Trim(dbgEnvio.Item("EMAILPRODUTOR", i).Value & "") = "", wc_RemetenteCorretora, dbgEnvio.Item("EMAILPRODUTOR", i).Value & "")
            dbgEnvio.Item("STATUS", i).Value = IIf(envia_email(i), "ENVIADO", "FALHA")
            ProgressBar1.Value += 1
            dbgEnvio.Refresh()
        Next
        ProgressBar1.Value = 0
    End Sub

    Private Function linha_htm(ByVal texto As String, ByVal corletra As String, ByVal corfundo As String, ByVal alinha As String, ByVal wn_fonte As Integer) As String
        Return "<table border='1' width='620' cellpadding='10' bordercolorlight='" & wc_borda & "' bordercolordark='" & wc_borda & "' cellspacing='0' style='border-collapse: collapse'>" & _
            "<tr><td width='620' bgcolor='" & corfundo & "' bordercolor='" & wc_borda & "'><p align='" & alinha & "'><font face='Arial' color='" & corletra & "' style='font-size: " & IIf(wn_fonte > 0, wn_fonte, 9) & "pt'>" & texto & "</font></td></tr></table>" & vbCrLf
    End Function

    Public Function envia_email(ByVal x As Integer) As Boolean
        Try
            With ds.Tables("parametros").Rows(0)
                htm = "<html><head><meta http-equiv='Content-Type' content='text/html; charset=utf-8'><title>" & wc_titulo & "</title></head><body bgcolor='#FFFFFF'><div align='center'>" & vbCrLf
                htm &= "<table border='0' width='620'><tr><td><font face='Arial' size='1'><b>" & .Item("nome") & "</b><br>" & .Item("endereco") & "<br>" & .Item("cidade") & " - " & .Item("estado") & " - " & .Item("cep") & "<br>Email: " & wc_remetente & "</font></td>"
                If wc_logoCorretora <> "" Then htm &= "<td align='right'><img border='0' src='cid:logocorretora'></td>"
                htm &= "</tr></table><hr color='#000000' width='620' size='2'><p align='right'><font face='Arial' style='font-size: 9pt'>" & wc_data & "</font>" & vbCrLf
            End With
            htm &= linha_htm("<b>" & dbgEnvio.Item("CLIENTE", x).Value & "</b>", wc_letracliente, wc_fundocliente, "left", 9) & "&nbsp;"
            htm &= linha_htm("<b>" & wc_titulo & "</b>", wc_letracarta, wc_fundocarta, "center", wc_fontetitulo) & "&nbsp;"
            htm &= linha_htm(wc_carta, wc_letracarta, wc_fundocarta, wc_alinha, Val(wc_fonte))
            If wc_Assinatura <> "" Or Trim(wc_NomeAssinatura) <> "" Then
                htm &= "<p align='center'>" & IIf(wc_Assinatura <> "", "<img border='0' src='cid:assinatura'><br>", "") & "<font face='Arial' style='font-size: 9pt'>" & wc_NomeAssinatura & "</font>"
            End If
            htm &= "</div></body></html>"

            mail.To.Clear()
            mail.CC.Clear()
            mail.Bcc.Clear()
            mail.Headers.Clear()
            mail.AlternateViews.Clear()
            mail.From = New System.Net.Mail.MailAddress(wc_remetente)
            If wl_demo Then
                mail.To.Add(wc_emaildemo)
            Else
                mail.To.Add(dbgEnvio.Item("EMAIL", x).Value)
                If Trim(ds.Tables("parametros").Rows(0).Item("ecopia") & "") <> "" Then mail.Bcc.Add(Trim(ds.Tables("parametros").Rows(0).Item("ecopia")))
            End If
            If chkLeitura.Checked Then mail.Headers.Add("Disposition-Notification-To", wc_remetente)
            mail.Subject = wc_titulo
            Dim htmlView As System.Net.Mail.AlternateView = System.Net.Mail.AlternateView.CreateAlternateViewFromString(htm, Nothing, "text/html")
            If wc_logoCorretora <> "" Then htmlView.LinkedResources.Add(New System.Net.Mail.LinkedResource(wc_logoCorretora) With {.ContentId = "logocorretora"})
            If wc_Assinatura <> "" Then htmlView.LinkedResources.Add(New System.Net.Mail.LinkedResource(wc_Assinatura) With {.ContentId = "assinatura"})
            mail.AlternateViews.Add(htmlView)
            With ds.Tables("parametros").Rows(0)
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
            Return False
        End Try
    End Function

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
