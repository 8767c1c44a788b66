' Moves client rows from the filter grid dbgFiltro into the send grid dbgEnvio, then builds and
' e-mails an HTML letter for each pending row. The include handlers screen rows and hand them to
' inclui_email, which copies the columns, rejects duplicates and works out the letter date.
' cmdEnviar_Click loads the shared form fields for logo, colors, font, title, alignment, signature
' and sender that monta_htm and envia_email read, so these must be set before either is called for
' a row. Each successful send sets STATUS to "ENVIADO" and logs a row through grava_envio.
Imports System.Data.OleDb
Imports System.Security.Cryptography


Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Drawing
Imports System.Drawing.Printing

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Net.Mail

Partial Public Class frmMalaPadrao
    Inherits System.Windows.Forms.Form

    'Monta Carta
    'Envia email

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' Only the selected row is handled, and the checks run in order. An empty e-mail exits
        ' silently, while the placeholder "(NÃO CADASTRADO)" shows a message.
        With dbgFiltro
            If .Rows.Count = 0 Then
                Exit Sub
            End If
            If .Item("EMAILF", .CurrentRow.Index).Value = "" Then
                Exit Sub
            End If
            ' inclui_email sets STATUSF to True once a row has been copied, so a second include of
            ' the same row is refused here.
            If .Item("STATUSF", .CurrentRow.Index).Value = True Then
                mensagem("Registro já foi incluído para envio.")
                Exit Sub
            End If
            If .Item("EMAILF", .CurrentRow.Index).Value = "(NÃO CADASTRADO)" Then
                mensagem("Cliente não tem email cadastrado.")
                Exit Sub
            End If
            inclui_email(.CurrentRow.Index)
        End With
    End Sub

    ''' <summary>
    ''' Applies the same three filters to every row of dbgFiltro. Rows that fail are skipped with no
    ''' message.
    ''' </summary>
    Private Sub cmdIncluirTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirTodos.Click
        Dim iii As Integer
        With dbgFiltro
            If .Rows.Count = 0 Then
                Exit Sub
            End If
            For iii = 0 To dbgFiltro.Rows.Count - 1
                If .Item("EMAILF", iii).Value <> "" And .Item("EMAILF", iii).Value <> "(NÃO CADASTRADO)" And .Item("STATUSF", iii).Value <> True Then
                    inclui_email(iii)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' x is a row index in dbgFiltro. A row counts as a duplicate only when both DUPLICIDADEF and
    ''' DUPLICIDADEF2 equal the DUPLICIDADE and DUPLICIDADE2 of one existing dbgEnvio row. A
    ''' duplicate changes nothing, not even STATUSF. The function returns True in every case.
    ''' </summary>
    Function inclui_email(ByVal x As Integer) As Boolean
        Dim wl_existe As Boolean = False
        With dbgFiltro
            If dbgEnvio.Rows.Count <> 0 Then
                Dim iii As Integer
                For iii = 0 To dbgEnvio.Rows.Count - 1
                    If .Item("DUPLICIDADEF", x).Value = dbgEnvio.Item("DUPLICIDADE", iii).Value And .Item("DUPLICIDADEF2", x).Value = dbgEnvio.Item("DUPLICIDADE2", iii).Value Then
                        wl_existe = True
                        Exit For
                    End If
                Next
            End If
            If wl_existe = False Then
                ' Marks the source row so later single or bulk includes skip it.
                .Item("STATUSF", x).Value = True
                ' Each assignment below writes to index Rows.Count - 1, the row just added.
                dbgEnvio.Rows.Add()
                dbgEnvio.Item("CLIENTE", dbgEnvio.Rows.Count - 1).Value = .Item("CLIENTEF", x).Value
                dbgEnvio.Item("EMAIL", dbgEnvio.Rows.Count - 1).Value = Trim(.Item("EMAILF", x).Value)
                dbgEnvio.Item("SEGURADORA", dbgEnvio.Rows.Count - 1).Value = .Item("SEGURADORAF", x).Value
                dbgEnvio.Item("BEM", dbgEnvio.Rows.Count - 1).Value = .Item("BEMF", x).Value
                dbgEnvio.Item("DATA", dbgEnvio.Rows.Count - 1).Value = .Item("DATAF", x).Value
                dbgEnvio.Item("DIVERSO", dbgEnvio.Rows.Count - 1).Value = .Item("DIVERSOF", x).Value
                dbgEnvio.Item("PRODUTOR", dbgEnvio.Rows.Count - 1).Value = .Item("PRODUTORF", x).Value
                dbgEnvio.Item("PRODUTORASSINA", dbgEnvio.Rows.Count - 1).Value = .Item("PRODUTORASSINAF", x).Value
                dbgEnvio.Item("EMAILPRODUTOR", dbgEnvio.Rows.Count - 1).Value = .Item("EMAILPRODUTORF", x).Value
                dbgEnvio.Item("FONEPRODUTOR", dbgEnvio.Rows.Count - 1).Value = .Item("FONEPRODUTORF", x).Value
                dbgEnvio.Item("ASSINATURAPRODUTOR", dbgEnvio.Rows.Count - 1).Value = .Item("ASSINATURAPRODUTORF", x).Value
                dbgEnvio.Item("CODCLIENTE", dbgEnvio.Rows.Count - 1).Value = .Item("CODCLIENTEF", x).Value
                dbgEnvio.Item("DUPLICIDADE", dbgEnvio.Rows.Count - 1).Value = .Item("DUPLICIDADEF", x).Value
                dbgEnvio.Item("DUPLICIDADE2", dbgEnvio.Rows.Count - 1).Value = .Item("DUPLICIDADEF2", x).Value
                dbgEnvio.Item("PARCELA", dbgEnvio.Rows.Count - 1).Value = .Item("PARCELAF", x).Value
                dbgEnvio.Item("VALOR", dbgEnvio.Rows.Count - 1).Value = .Item("VALORF", x).Value
                dbgEnvio.Item("FORMA", dbgEnvio.Rows.Count - 1).Value = .Item("FORMAF", x).Value
                Try
                    ' DATACARTA takes the day and month of NASCIMENTO with the current year,
                    ' giving day/month/year. Example: a January birthday while today is in
                    ' December takes the year after the current one, so the letter falls on the
                    ' coming birthday.
                    Dim ws_dia_client As String = strzeron(DateAndTime.Day(.Item("NASCIMENTO", x).Value), 2)
                    Dim ws_mes_client As String = strzeron(Month(.Item("NASCIMENTO", x).Value), 2)
                    Dim ws_ano_client As String
                    If Month(.Item("NASCIMENTO", x).Value) = 1 And Month(Today) = 12 Then
                        ws_ano_client = strzeron(Year(Today) + 1, 4)
                    Else
                        ws_ano_client = strzeron(Year(Today), 4)
                    End If
                    dbgEnvio.Item("DATACARTA", dbgEnvio.Rows.Count - 1).Value = ws_dia_client & "/" & ws_mes_client & "/" & ws_ano_client
                Catch ex As Exception
                    ' Reached when NASCIMENTO cannot be read as a date, for example when it is
                    ' null. The letter is then dated today.
                    dbgEnvio.Item("DATACARTA", dbgEnvio.Rows.Count - 1).Value = formatdate(Today)
                End Try
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Sends every dbgEnvio row whose STATUS is not "ENVIADO", so rows marked "FALHA" are retried
    ''' on the next click.
    ''' </summary>
    Private Sub cmdEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviar.Click
        Dim w_1 As Integer
        Dim wn_qtde As Integer

        If dbgEnvio.Rows.Count = 0 Then
            Exit Sub
        End If

        ' In demo mode the dialog frmEmailDemo must set wl_confirma to True, or nothing is sent.
        If wl_demo Then
            wl_confirma = False
            frmEmailDemo.ShowDialog()
            If wl_confirma = False Then Exit Sub
        Else
            If MsgBox("Confirma envio dos emails ?", MsgBoxStyle.YesNo, "Enviar") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        'CAMINHO DO LOGO DA CORRETORA
        wc_logoCorretora = ""
        ' The logo is used only when chkLogo is checked, a file name is set in nomelogoe and that
        ' file exists under LogoCorretora in wc_curdir. Any exception, such as a null nomelogoe in
        ' the comparison, leaves the letter without a logo.
        Try
            If ds.Tables("parametros").Rows(0).Item("nomelogoe") <> "" And chkLogo.Checked Then
                Dim fim As New FileInfo(wc_curdir & "\LogoCorretora\" & ds.Tables("parametros").Rows(0).Item("nomelogoe"))
                If fim.Exists Then
                    wc_logoCorretora = fim.ToString
                End If
            End If
        Catch ex As Exception
            wc_logoCorretora = ""
        End Try
        wc_RemetenteCorretora = ds.Tables("parametros").Rows(0).Item("email")
        'DEFINIR A BORDA
        With ds.Tables("cartas_cores").Rows(cmbCor.SelectedIndex)
            ' cmbCor.SelectedIndex is used directly as a row index in cartas_cores, so the combo
            ' order must match the table row order. The same holds for cmbCarta and cartas below.
            wc_borda = .Item("borda")
            wc_letracliente = .Item("letracliente")
            wc_letracarta = .Item("letracarta")
            wc_fundocliente = .Item("fundocliente")
            wc_fundocarta = .Item("fundocarta")
        End With
        If chkMoldura.Checked = False Then
            wc_borda = "white"
        End If

        'DEFINIR FUNDO / CORES DE LETRAS
        'DEFINIR FONTE EM PONTOS
        'DEFINIR TITULO
        'DEFINIR ALINHAMENTO
        With ds.Tables("cartas").Rows(cmbCarta.SelectedIndex)
            ' Str adds a leading space for positive numbers. The title font is the letter size
            ' plus 3: letra 12 gives " 12", Val turns it back into 12, and the result is " 15".
            wc_fonte = Str(.Item("letra"))
            wn_fontetitulo = Str(Val(wc_fonte) + 3)
            wc_titulo = .Item("titulo")
            ' Line breaks in the stored text become <br> for the HTML body.
            wc_carta = texto_enter(.Item("descricao"))
            wc_alinha = .Item("alinhamento")
            ' Maps the stored codes D, E, C and J to CSS alignment words. Any other code is kept
            ' unchanged.
            Select Case wc_alinha
                Case "D"
                    wc_alinha = "right"
                Case "E"
                    wc_alinha = "left"
                Case "C"
                    wc_alinha = "center"
                Case "J"
                    wc_alinha = "justify"
            End Select
        End With

        'MONTAR CIDADE E DATA
        wc_data = ds.Tables("parametros").Rows(0).Item("cidade") + ", " + formatdate(Today)

        'DEFINIR QUANTOS E-MAIL
        wn_qtde = 0
        ' A first pass counts the pending rows so that ProgressBar1.Maximum equals the number of
        ' increments made in the second loop.
        For w_1 = 0 To dbgEnvio.Rows.Count - 1
            If dbgEnvio.Item("STATUS", w_1).Value <> "ENVIADO" Then
                wn_qtde = wn_qtde + 1
            End If
        Next
        If wn_qtde = 0 Then
            mensagem("Todos os emails já foram enviado. Para fazer um novo envio, filtre os clientes novamente.")
            Exit Sub
        End If
        ProgressBar1.Maximum = wn_qtde
        For w_1 = 0 To dbgEnvio.Rows.Count - 1
            If dbgEnvio.Item("STATUS", w_1).Value <> "ENVIADO" Then

                ' Moves the grid selection to the row being sent so the user can follow progress.
                dbgEnvio.CurrentCell = dbgEnvio.Item(0, w_1)

                If Me.chkAssinatura.Checked Then
                    ' With optCorretora the broker's signature image and name are used. Otherwise
                    ' the producer columns of this row are used.
                    wc_Assinatura = IIf(Me.optCorretora.Checked, wc_AssinaturaCorretora, dbgEnvio.Item("ASSINATURAPRODUTOR", w_1).Value)
                    wc_NomeAssinatura = IIf(Me.optCorretora.Checked, wc_NomeAssinaturaCorretora, dbgEnvio.Item("PRODUTORASSINA", w_1).Value)
                Else
                    wc_Assinatura = ""
                    wc_NomeAssinatura = ""
                End If

                'CAMINHO DO LOGO DA ASSINATURA
                Try
                    If (Trim(wc_Assinatura) <> "") And Me.chkAssinatura.Checked Then
                        ' The signature is resolved to a full path under AssinaturaProdutor. A
                        ' missing file or an error clears it, and envia_email then attaches no
                        ' signature image.
                        Dim fim As New FileInfo(wc_curdir & "\AssinaturaProdutor\" & wc_Assinatura)
                        If fim.Exists Then
                            wc_Assinatura = fim.ToString
                        Else
                            wc_Assinatura = ""
                        End If
                    End If
                Catch ex As Exception
                    wc_Assinatura = ""
                End Try

                'DEFINIR O REMETENTE (CORRETORA OU PRODUTOR)
                If optCorretora.Checked Or Trim(dbgEnvio.Item("EMAILPRODUTOR", w_1).Value) = "" Then
                    wc_remetente = wc_RemetenteCorretora
                Else
                    wc_remetente = dbgEnvio.Item("EMAILPRODUTOR", w_1).Value
                End If

                'MONTAR A STRING CONFORME ALTERACOES DESEJADAS
                'ENVIAR E-MAIL
                monta_htm(w_1)
                If envia_email(w_1) Then
                    dbgEnvio.Item("STATUS", w_1).Value = "ENVIADO"
                    ' The send is logged with the letter code and the client code only on success.
                    ' A failed row is marked "FALHA" and left unlogged.
                    grava_envio(ds.Tables("cartas").Rows(cmbCarta.SelectedIndex).Item("codcarta"), dbgEnvio.Item("CODCLIENTE", w_1).Value)
                Else
                    dbgEnvio.Item("STATUS", w_1).Value = "FALHA"
                End If

                'ANDAMENTO DO PROGRESSBAR
                ProgressBar1.Value += 1
                dbgEnvio.Refresh()
            End If
        Next
        ' Resets the bar for the next run.
        ProgressBar1.Value = 0

    End Sub

    ''' <summary>
    ''' Walks the trimmed text one character at a time. Each carriage return becomes &lt;br&gt;, and
    ''' the counter is advanced one extra step to drop the character after it, the line feed of a CR
    ''' LF pair. Example: "a" CR LF "b" gives "a&lt;br&gt;b".
    ''' </summary>
    Function texto_enter(ByVal wc_texto As String) As String
        texto_enter = ""
        Dim w_1 As Long

        wc_texto = Trim(wc_texto)
        For w_1 = 1 To Len(wc_texto)
            If Mid(wc_texto, w_1, 1) = Chr(13) Then
                texto_enter = texto_enter + "<br>"
                w_1 = w_1 + 1
            Else
                texto_enter = texto_enter + Mid(wc_texto, w_1, 1)
            End If
        Next
    End Function

    ''' <summary>
    ''' Inserts one cartas_envio row with today's date. OleDb binds parameters by position, not by
    ''' name, so the Add order must match the order of the placeholders in the values list.
    ''' Exceptions are swallowed, and the function returns True in every case.
    ''' </summary>
    Shared Function grava_envio(ByVal carta As Integer, ByVal cliente As Integer)
        Dim cmdenvio As New OleDbCommand

        cmdenvio.Connection = cn
        cmdenvio.CommandText = "insert into cartas_envio" & _
                    " (codcarta,codcliente,dataemail)" & _
                    " values (@pcodcarta,@pcodcliente,@pdataemail)"
        cmdenvio.Parameters.Add("pcodcarta", OleDbType.Integer)
        cmdenvio.Parameters.Add("pcodcliente", OleDbType.Integer)
        cmdenvio.Parameters.Add("pdataemail", OleDbType.Date)

        cmdenvio.Parameters("pcodcarta").Value = carta
        cmdenvio.Parameters("pcodcliente").Value = cliente
        cmdenvio.Parameters("pdataemail").Value = Today

        Try
            ' abrir_cn opens the shared connection cn, which is closed again after the insert.
            abrir_cn()
            cmdenvio.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
        End Try

        Return True

    End Function


    ''' <summary>
    ''' mail and smtp are form-level objects reused for every row. Recipients, headers and views are
    ''' therefore cleared first, so nothing from the previous message remains. Any exception returns
    ''' False, which the caller records as "FALHA".
    ''' </summary>
    Public Function envia_email(ByVal x As Integer) As Object
        Try
            mail.To.Clear()
            mail.CC.Clear()
            mail.Bcc.Clear()
            mail.Headers.Clear()
            mail.AlternateViews.Clear()

            mail.From = New MailAddress(wc_remetente)
            ' In demo mode the message goes only to wc_emaildemo, with no BCC copy.
            If Not wl_demo Then
                mail.To.Add(dbgEnvio.Item("EMAIL", x).Value)


                With ds.Tables("parametros").Rows(0)
                    ' The BCC copy is added only when ecopia is both non-null and non-blank.
                    If Not IsDBNull(.Item("ecopia")) Then
                        If Trim(.Item("ecopia")) <> "" Then
                            mail.Bcc.Add(.Item("ecopia"))
                        End If
                    End If

                End With
            Else
                mail.To.Add(wc_emaildemo)
            End If

            If chkLeitura.Checked Then
                ' Asks the recipient's client to send a read receipt to the sender.
                mail.Headers.Add("Disposition-Notification-To", wc_remetente)
            End If

            mail.Subject = wc_titulo

            Dim htmlView As AlternateView
            htmlView = AlternateView.CreateAlternateViewFromString(htm, Nothing, "text/html")

            'anexar imagem na mensagem
            If wc_logoCorretora <> "" Then
                ' The ContentId values let the HTML body refer to the images as cid:logocorretora
                ' and cid:assinatura.
                Dim img As New LinkedResource(wc_logoCorretora)
                img.ContentId = "logocorretora"
                htmlView.LinkedResources.Add(img)
            End If

            If wc_Assinatura <> "" Then
                Dim img2 As New LinkedResource(wc_Assinatura)
                img2.ContentId = "assinatura"
                htmlView.LinkedResources.Add(img2)
            End If

            mail.AlternateViews.Add(htmlView)


            With ds.Tables("parametros").Rows(0)
                ' The value "A" in qualsmtp selects the preset account in the wc_smtp1 and related
                ' fields. Otherwise host, credentials, port and SSL come from parametros, with "x"
                ' and port 0 used for null values. A nonzero ssl value enables SSL.
                If .Item("qualsmtp") = "A" Then
                    Me.smtp.Host = wc_smtp1
                    Me.smtp.Credentials = New System.Net.NetworkCredential(wc_uconta1, wc_pconta1)
                    smtp.Port = wn_porta1
                    smtp.EnableSsl = wl_ssl1
                Else
                    If Not IsDBNull(.Item("esmtp")) Then
                        Me.smtp.Host = Trim(.Item("esmtp"))
                    Else
                        Me.smtp.Host = "x"
                    End If
                    Dim username As String = "x"
                    Dim password As String = "x"
                    If Not IsDBNull(.Item("eusername")) Then
                        username = Trim(.Item("eusername"))
                    End If
                    If Not IsDBNull(.Item("epassword")) Then
                        password = Trim(.Item("epassword"))
                    End If

                    smtp.Credentials = New System.Net.NetworkCredential(username, password)

                    If Not IsDBNull(.Item("porta")) Then
                        smtp.Port = .Item("porta")
                    Else
                        smtp.Port = 0
                    End If

                    If Not IsDBNull(.Item("ssl")) Then
                        smtp.EnableSsl = (.Item("ssl") <> 0)
                    Else
                        smtp.EnableSsl = False
                    End If

                End If
            End With


            ' The send is synchronous and blocks until the server answers or throws.
            smtp.Send(mail)

            Return True
        Catch ex As Exception
            Return False
        Finally
            ' Disposing the views releases the linked image files after each send, whether it
            ' succeeded or failed.
            For Each av As AlternateView In mail.AlternateViews
                av.Dispose()
            Next
            mail.AlternateViews.Clear()
        End Try

    End Function

End Class
