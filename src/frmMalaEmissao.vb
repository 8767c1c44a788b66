Imports System.Data.OleDb
Imports System.Net.Mail

Public Class frmMalaEmissao
    ''' <summary>
    ''' ds holds parametros, cartas and produtores. The cartas and produtores rows line up with the
    ''' cmbCarta and cmbProdutor indexes.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmMalaEmissao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("parametros", ds)
        criar_tabela("cartas", ds)
        criar_tabela("produtores", ds)
        Try
            carrega_tabela("parametros", "parametros", "nome", ds)
            ' Only letters whose tipocarta is 7 are loaded into this form.
            carrega_tabela_pint("cartas", "cartas", "titulo", ds, "tipocarta", 7)
            ' A producer-profile user loads only the row for its own producer code, so cmbProdutor
            ' holds that single producer.
            If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
                carrega_tabela_pint("produtores", "produtores", "ordem", ds, "codprod", stUsuario.CODPRODUTOR)
            Else
                carrega_tabela("produtores", "produtores", "ordem", ds)
            End If
        Catch ex As Exception
            ' After a load error, execution continues to the checks below with whatever was
            ' loaded.
            erro_comum()
        End Try
        If ds.Tables("cartas").Rows.Count = 0 Then
            mensagem("Não existem cartas cadastradas para esta rotina. Cadastre uma carta e tente novamente.")
            Me.Close()
            Exit Sub
        End If
        ' The corretora e-mail becomes the From address of every message in cmdEnviar_Click.
        If Trim(ds.Tables("parametros").Rows(0).Item("email").ToString) = "" Then
            mensagem("Não há email cadastrado para a corretora, e esta informação será usada para o remetente da mensagem. Entre na opção PREFERÊNCIAS e cadastre o email da corretora antes de usar esta opção.")
            Me.Close()
            Exit Sub
        End If
        preenche_combo(cmbCarta, "cartas", "titulo", ds)
        preenche_combo(cmbProdutor, "produtores", "nome", ds)
        chkProdutor.Checked = (stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor)
        chkProdutor.Enabled = (stUsuario.TIPOUSUARIO <> enumTipoPerfil.Produtor)
        cmbProdutor.Enabled = chkProdutor.Checked
        ' The default period is the last seven days, up to and including today.
        dteInicio.Value = Today.AddDays(-7)
        dteFinal.Value = Today
        chkLogo.Checked = True
        DsCarta.emissaoapolice.Clear()
    End Sub

    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub

    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        ' Only the date parts are compared, so the same day chosen for both dates is accepted.
        If dteInicio.Value.Date > dteFinal.Value.Date Then
            mensagem("A data inicial deve ser menor ou igual à data final.")
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' Inner joins drop any policy whose folder, client, ramo, seguradora or producer row is
        ' missing. The emission date must fall in the period and the proposal status must be 1.
        cm.CommandText = "select clientes.codcli,clientes.nome,seg_proposta.napolice,seg_proposta.dtfinalvig,ramos.nomeramo,seguradoras.descricao,produtores.codprod,produtores.nome as nomeprodutor " & _
            "from ((((seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) " & _
            "inner join ramos on seg_pasta.codramo=ramos.codramo) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) " & _
            "inner join produtores on clientes.produtor=produtores.codprod " & _
            "where seg_proposta.dtemissao>=@pinicio and seg_proposta.dtemissao<=@pfinal and seg_proposta.status=1"
        ' Parameters are added in the order their markers appear in the text: pinicio, pfinal,
        ' then the optional pprodutor. This matters because OleDb binds them by position.
        cm.Parameters.Add("pinicio", OleDbType.Date)
        cm.Parameters.Add("pfinal", OleDbType.Date)
        cm.Parameters("pinicio").Value = dteInicio.Value.Date
        cm.Parameters("pfinal").Value = dteFinal.Value.Date
        If chkProdutor.Checked And cmbProdutor.SelectedIndex >= 0 Then
            cm.CommandText &= " and clientes.produtor=@pprodutor"
            cm.Parameters.Add("pprodutor", OleDbType.Integer)
            cm.Parameters("pprodutor").Value = ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex)("codprod")
        End If
        ' order by is appended last, after the optional producer condition, so that condition
        ' stays inside the WHERE.
        cm.CommandText &= " order by clientes.nome"
        Dim cme As New OleDbCommand
        cme.Connection = cn
        cme.CommandText = "select internet from internetcliente where codcli=@pcodcli and codtipointernet=1 order by padrao desc"
        cme.Parameters.Add("pcodcli", OleDbType.Integer)
        Dim dt As New DataTable
        DsCarta.emissaoapolice.Clear()
        Try
            Dim da As New OleDbDataAdapter(cm)
            ' Fill opens and closes cn itself when it is closed. abrir_cn is then needed so the
            ' ExecuteScalar calls in the loop have an open connection.
            da.Fill(dt)
            abrir_cn()
            For Each dr As DataRow In dt.Rows
                cme.Parameters("pcodcli").Value = dr("codcli")
                ' Convert.ToString turns both Nothing and DBNull into "", so a client with no
                ' e-mail row gets "".
                Dim wc_email As String = Trim(Convert.ToString(cme.ExecuteScalar()))
                DsCarta.emissaoapolice.Rows.Add()
                ' The row just added is always the last one, so it is filled through the last
                ' index.
                With DsCarta.emissaoapolice.Rows(DsCarta.emissaoapolice.Rows.Count - 1)
                    ' A row is pre-checked only when it has an e-mail. Rows without one show SEM
                    ' EMAIL, and marca_todos never checks them.
                    .Item("check") = (wc_email <> "")
                    .Item("status") = IIf(wc_email = "", "SEM EMAIL", "")
                    .Item("destinatario") = Trim(dr("nome").ToString)
                    .Item("napolice") = Trim(dr("napolice").ToString)
                    .Item("nomeramo") = Trim(dr("nomeramo").ToString)
                    .Item("descricao") = Trim(dr("descricao").ToString)
                    ' vencimento is left null when dtfinalvig is not a date. monta_htm prints it
                    ' through formatdatenull.
                    If IsDate(dr("dtfinalvig")) Then .Item("vencimento") = dr("dtfinalvig")
                    .Item("email") = wc_email
                    .Item("emailcliente") = wc_email
                    .Item("produtor") = Trim(dr("nomeprodutor").ToString)
                    .Item("codigocliente") = dr("codcli")
                    .Item("codigoprodutor") = dr("codprod")
                End With
            Next
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' This message also appears when the query failed and erro_comum already ran.
        If DsCarta.emissaoapolice.Rows.Count = 0 Then mensagem("Nenhuma apólice emitida no período.")
    End Sub

    ''' <summary>
    ''' Marking checks only the rows that have an e-mail, while unmarking clears every row. The
    ''' returned True is not used by the callers shown.
    ''' </summary>
    Function marca_todos(ByVal wl_marca As Boolean)
        For Each dr As DataRow In DsCarta.emissaoapolice.Rows
            dr("check") = wl_marca And Trim(dr("email").ToString) <> ""
        Next
        Return True
    End Function

    Private Sub cmdMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMarcar.Click
        marca_todos(True)
    End Sub

    Private Sub cmdDesmarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDesmarcar.Click
        marca_todos(False)
    End Sub

    Private Sub cmdCopiarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopiarEmail.Click
        wc_nomeform = "frmMalaEmissao"
        frmCopiarEmail.ShowDialog()
    End Sub

    Private Sub cmdEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviar.Click
        ' EndEdit commits a check box still being edited in the grid, so the count below sees it.
        dbgEmissao.EndEdit()
        Dim wn_qtde As Integer = 0
        ' The count uses the same test as the send loop, so it equals the number of progress-bar
        ' steps.
        For Each dr As DataRow In DsCarta.emissaoapolice.Rows
            If dr("check") = True And Trim(dr("email").ToString) <> "" And dr("status").ToString <> "ENVIADO" Then wn_qtde += 1
        Next
        If wn_qtde = 0 Then
            mensagem("Marque ao menos um cliente com email para o envio.")
            Exit Sub
        End If
        If MsgBox("Confirma envio dos emails ?", MsgBoxStyle.YesNo, "Enviar") = MsgBoxResult.No Then Exit Sub

        Dim wr_par As DataRow = ds.Tables("parametros").Rows(0)
        Dim wc_logo As String = ""
        ' The logo is attached only when the option is on and the named file exists under
        ' LogoCorretora in wc_curdir.
        If chkLogo.Checked And Trim(wr_par.Item("nomelogoe").ToString) <> "" Then
            If IO.File.Exists(wc_curdir & "\LogoCorretora\" & Trim(wr_par.Item("nomelogoe").ToString)) Then wc_logo = wc_curdir & "\LogoCorretora\" & Trim(wr_par.Item("nomelogoe").ToString)
        End If
        Dim smtp As New SmtpClient
        ' qualsmtp "A" uses the shared account settings. Any other value uses the server stored in
        ' parametros, with credentials only when a user name is set.
        If wr_par.Item("qualsmtp").ToString = "A" Then
            smtp.Host = wc_smtp1
            smtp.Credentials = New System.Net.NetworkCredential(wc_uconta1, wc_pconta1)
            smtp.Port = wn_porta1
            smtp.EnableSsl = wl_ssl1
        Else
            smtp.Host = Trim(wr_par.Item("esmtp").ToString)
            If Trim(wr_par.Item("eusername").ToString) <> "" Then smtp.Credentials = New System.Net.NetworkCredential(Trim(wr_par.Item("eusername").ToString), Trim(wr_par.Item("epassword").ToString))
            ' Val of an empty port gives 0. A non-zero ssl value turns SSL on.
            smtp.Port = Val(wr_par.Item("porta").ToString)
            smtp.EnableSsl = (Val(wr_par.Item("ssl").ToString) <> 0)
        End If

        ProgressBar1.Maximum = wn_qtde
        ProgressBar1.Value = 0
        For Each dr As DataRow In DsCarta.emissaoapolice.Rows
            If dr("check") = True And Trim(dr("email").ToString) <> "" And dr("status").ToString <> "ENVIADO" Then
                Try
                    Using mail As New MailMessage()
                        mail.From = New MailAddress(Trim(wr_par.Item("email").ToString))
                        ' In demo mode every message goes to wc_emaildemo, and the Bcc copy below
                        ' is skipped.
                        mail.To.Add(IIf(wl_demo, wc_emaildemo, Trim(dr("email").ToString)))
                        If Not wl_demo And Trim(wr_par.Item("ecopia").ToString) <> "" Then mail.Bcc.Add(Trim(wr_par.Item("ecopia").ToString))
                        ' A read receipt is requested to the corretora address.
                        If chkLeitura.Checked Then mail.Headers.Add("Disposition-Notification-To", Trim(wr_par.Item("email").ToString))
                        mail.Subject = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("titulo").ToString
                        ' The HTML refers to the logo as cid:logocorretora, so the LinkedResource
                        ' ContentId must match that text for the image to show.
                        Dim htmlView As AlternateView = AlternateView.CreateAlternateViewFromString(monta_htm(dr, wc_logo <> ""), Nothing, "text/html")
                        If wc_logo <> "" Then
                            Dim img As New LinkedResource(wc_logo)
                            img.ContentId = "logocorretora"
                            htmlView.LinkedResources.Add(img)
                        End If
                        mail.AlternateViews.Add(htmlView)
                        ' Using disposes the message, and the linked logo with it, after each
                        ' send.
                        smtp.Send(mail)
                    End Using
                    ' Status and the record are written only after Send returns. Any exception
                    ' while building or sending marks the row FALHA, and the loop moves on.
                    dr("status") = "ENVIADO"
                    frmMalaPadrao.grava_envio(ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("codcarta"), dr("codigocliente"))
                Catch ex As Exception
                    dr("status") = "FALHA"
                End Try
                ProgressBar1.Value += 1
                ' The refresh lets each status show while the loop is still running.
                dbgEmissao.Refresh()
            End If
        Next
        ProgressBar1.Value = 0
    End Sub

    ' Carta de aviso de emissão para a apólice da linha dr.
    Function monta_htm(ByVal dr As DataRow, ByVal wl_logo As Boolean) As String
        Dim wr_par As DataRow = ds.Tables("parametros").Rows(0)
        ' The letter is read from cmbCarta.SelectedIndex, so a letter must be selected when this
        ' runs.
        Dim wr_carta As DataRow = ds.Tables("cartas").Rows(cmbCarta.SelectedIndex)
        Dim wc_alinha As String = "left"
        ' The alignment codes D, C and J map to right, center and justify. Any other value keeps
        ' left.
        Select Case wr_carta.Item("alinhamento").ToString
            Case "D"
                wc_alinha = "right"
            Case "C"
                wc_alinha = "center"
            Case "J"
                wc_alinha = "justify"
        End Select
        ' A letra of 0, empty or non-numeric gives 10pt. The title uses the size plus 3, so 10
        ' gives 13pt.
        Dim wn_fonte As Integer = IIf(Val(wr_carta.Item("letra").ToString) > 0, Val(wr_carta.Item("letra").ToString), 10)
        Dim wc_htm As String = "<html><head><meta http-equiv='Content-Type' content='text/html; charset=utf-8'></head><body bgcolor='#FFFFFF'><div align='center'>" & vbCrLf
        wc_htm &= "<table border='0' width='620'><tr><td valign='top'><font face='Arial' size='1'><b>" & wr_par.Item("nome").ToString & "</b><br>" & wr_par.Item("endereco").ToString & _
                  "<br>" & wr_par.Item("cidade").ToString & " - " & wr_par.Item("estado").ToString & "<br>" & wr_par.Item("fone").ToString & "</font></td>" & vbCrLf
        If wl_logo Then wc_htm &= "<td align='right'><img border='0' src='cid:logocorretora'></td>" & vbCrLf
        wc_htm &= "</tr></table><hr color='#000000' width='620' size='2'>" & vbCrLf
        wc_htm &= "<table border='0' width='620' cellpadding='4'><tr><td align='right'><font face='Arial' style='font-size: 9pt'>" & wr_par.Item("cidade").ToString & ", " & formatdate(Today) & "</font></td></tr>" & vbCrLf
        wc_htm &= "<tr><td><font face='Arial' style='font-size: " & wn_fonte & "pt'><b>" & dr("destinatario").ToString & "</b></font></td></tr>" & vbCrLf
        wc_htm &= "<tr><td align='center'><font face='Arial' style='font-size: " & wn_fonte + 3 & "pt'><b>" & wr_carta.Item("titulo").ToString & "</b></font></td></tr>" & vbCrLf
        ' CRLF pairs are replaced before lone LFs, so each line break in the text yields one <br>,
        ' not two.
        wc_htm &= "<tr><td><p align='" & wc_alinha & "'><font face='Arial' style='font-size: " & wn_fonte & "pt'>" & Trim(wr_carta.Item("descricao").ToString).Replace(vbCrLf, "<br>").Replace(vbLf, "<br>") & "</font></td></tr>" & vbCrLf
        wc_htm &= "<tr><td><font face='Arial' style='font-size: " & wn_fonte & "pt'>Apólice: " & dr("napolice").ToString & "<br>Ramo: " & dr("nomeramo").ToString & _
                  "<br>Seguradora: " & dr("descricao").ToString & "<br>Vigência até: " & formatdatenull(dr("vencimento")) & "</font></td></tr>" & vbCrLf
        ' The footer shows the producer's name, followed by the closing tags.
        wc_htm &= "<tr><td><font face='Arial' style='font-size: 9pt'>" & dr("produtor").ToString & "</font></td></tr></table></div></body></html>"
        Return wc_htm
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
