' Lets the user email a selection of the digital documents listed on frmArqDigital as attachments
' to a formatted HTML message. On load it reads the parameters table and the colour schemes, then
' copies the document list into DsDigital.email with the current grid row preselected.
' carrega_email then works out the producer, the client recipient, the sender addresses, the
' phones and the signature data for the record that opened the form. cmdEnviar validates the
' fields, and enviar_email_arquivo resolves the image paths and colours. monta_htm then writes the
' body into the shared VariaveisPublicas.htm, and envia_email sends it over SMTP with the images
' embedded by content ID.
Imports System.IO
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Net
Imports DevExpress.XtraReports.UI

Public Class frmArqDigitalEmail

    ''' <summary>
    ''' Holds the parametros table loaded in Load. Every method reads only its first row, so the
    ''' table must have at least one row.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Colour names for the HTML body, copied from the chosen cartas_cores row in
    ''' enviar_email_arquivo just before monta_htm uses them.
    ''' </summary>
    Dim wc_borda As String
    Dim wc_letracliente As String
    Dim wc_letracarta As String
    Dim wc_fundocliente As String
    Dim wc_fundocarta As String
    ''' <summary>
    ''' City and today's date shown at the top right of the message; set at send time.
    ''' </summary>
    Dim wc_data As String
    ''' <summary>
    ''' Full path of the brokerage logo file, or empty when the logo is off or missing. Both
    ''' monta_htm and envia_email test it against empty to decide whether to include the logo.
    ''' </summary>
    Dim wc_logoCorretora As String
    ''' <summary>
    ''' Signature image in use. verifica_corretora puts the bare file name here, then
    ''' enviar_email_arquivo replaces it with the full path or with empty.
    ''' </summary>
    Dim wc_LogoAssinatura As String
    ''' <summary>
    ''' Signature file names and signer names read in carrega_email for the brokerage (producer 1)
    ''' and for the resolved producer. verifica_corretora copies one of the two pairs into the
    ''' active fields.
    ''' </summary>
    Dim wc_LogoAssinaturaCorretora As String
    Dim wc_LogoAssinaturaProdutor As String
    Dim wc_NomeAssinatura As String
    Dim wc_NomeAssinaturaCorretora As String
    Dim wc_NomeAssinaturaProdutor As String
    Dim wc_AssinaturaCorretora As String
    Dim wc_Remetente As String
    ''' <summary>
    ''' Phone text shown in the header, taken from wc_FoneCorretora or wc_FoneProdutor by
    ''' verifica_corretora.
    ''' </summary>
    Dim wc_Fone As String
    Dim wc_EmailCorretora As String
    Dim wc_FoneCorretora As String
    Dim wc_NomeProdutor As String
    Dim wc_EmailProdutor As String
    Dim wc_FoneProdutor As String
    Dim wc_NomeCliente As String
    ''' <summary>
    ''' The message and client live as long as the form and are reused by every send attempt. This
    ''' is why envia_email empties the collections first and disposes views and attachments in its
    ''' Finally block.
    ''' </summary>
    Dim mail As New MailMessage
    Dim smtp As New System.Net.Mail.SmtpClient

    ''' <summary>
    ''' Runs each time the form gets focus, so the cursor returns to the message body.
    ''' </summary>
    Private Sub frmArqDigitalEmail_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Me.txtTexto.Focus()
    End Sub


    ''' <summary>
    ''' Order matters here. parametros must be loaded before the colour lookup and carrega_email
    ''' read its first row, and the colour table must be filled before posiciona_preview indexes it.
    ''' </summary>
    Private Sub frmArqDigitalEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        limpa_campos()

        pnlAguarde.Visible = False
        GroupControl8.Visible = True
        PanelControl2.Visible = True
        PanelControl1.Visible = True

        Rotinas.criar_tabela("parametros", ds)
        Rotinas.carrega_tabela("parametros", "parametros", "nome", ds)

        Me.Cartas_coresTableAdapter.Connection = VariaveisPublicas.cn
        Me.Cartas_coresTableAdapter.Fill(Me.DsetApoio.cartas_cores)


        ' Selects the default colour scheme by value. If no item has that value, ItemIndex is -1
        ' and the first scheme is used instead, which keeps later Rows(ItemIndex) lookups in
        ' range.
        Me.LookUpEdit1.EditValue = ds.Tables("parametros").Rows(0).Item("corpadraoemail")
        If Me.LookUpEdit1.ItemIndex = -1 Then
            Me.LookUpEdit1.ItemIndex = 0
        End If

        posiciona_preview()

        carrega_Arquivos()
        carrega_email()


        ' In demo mode the recipient boxes are emptied after carrega_email filled them, so the
        ' user has to type the addresses.
        If VariaveisPublicas.wl_demo Then
            Me.txtPara.Text = ""
            Me.txtCopia.Text = ""
        End If


    End Sub


    ''' <summary>
    ''' Resets the address, subject and body boxes and gives the subject a fixed default text. It
    ''' always returns True.
    ''' </summary>
    Function limpa_campos()

        txtDE.Text = ""
        txtPara.Text = ""
        txtCopia.Text = ""
        txtAssunto.Text = "ENVIO DE DOCUMENTOS DIGITAIS"
        txtTexto.Text = ""
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds DsDigital.email as a copy of frmArqDigital's arquivodigital table, one row per
    ''' document in the same order, so row wn_x here matches row wn_x there.
    ''' </summary>
    Function carrega_Arquivos()
        Dim wn_x As Integer

        DsDigital.email.Rows.Clear()
        Dim dtb As CydeVel.dsDigital.arquivodigitalDataTable = frmArqDigital.DsDigital1.arquivodigital

        For wn_x = 0 To dtb.Rows.Count() - 1
            DsDigital.email.Rows.Add()
            ' A document starts checked only when its index equals the row that
            ' Rotinas.wn_linhadev reports for frmArqDigital.GridView1. The user can tick other
            ' rows in the grid.
            If Rotinas.wn_linhadev(frmArqDigital.GridView1) = wn_x Then
                DsDigital.email.Rows(wn_x).Item("anexar") = True
            Else
                DsDigital.email.Rows(wn_x).Item("anexar") = False
            End If
            DsDigital.email.Rows(wn_x).Item("TIPODOC") = dtb.Rows(wn_x).Item("descricaodoc")
            DsDigital.email.Rows(wn_x).Item("DESCRICAO") = dtb.Rows(wn_x).Item("descricao")
            DsDigital.email.Rows(wn_x).Item("ARQUIVO") = dtb.Rows(wn_x).Item("nomearquivo")
            ' Full path later used as the attachment source: the folder and file name, each
            ' trimmed, joined with a backslash. For example, folder D and file f.pdf give D\f.pdf.
            DsDigital.email.Rows(wn_x).Item("NOMECOMPLETO") = Trim(dtb.Rows(wn_x).Item("localarmazenamento")) & _
                                                              "\" & _
                                                              Trim(dtb.Rows(wn_x).Item("nomearquivo"))
        Next

        dtb = Nothing

        ' Marks the copied rows as unchanged, so the rebuilt list starts with no pending changes.
        DsDigital.email.AcceptChanges()
        Return True
    End Function


    ''' <summary>
    ''' Prepares every command first, then opens the connection once and runs them in order. It
    ''' finds the producer code and client address for the origin record, then the producer email,
    ''' the brokerage and producer signature data and the phones. It then closes the connection and
    ''' builds the phone texts before verifica_corretora fills the sender fields.
    ''' </summary>
    Function carrega_email()
        Dim wk_cmdcorretora As New OleDbCommand
        wk_cmdcorretora.Connection = VariaveisPublicas.cn
        wk_cmdcorretora.CommandText = "select logoe,nomeassi from produtores where codprod=@pcodprod"
        wk_cmdcorretora.Parameters.Add("pcodprod", OleDbType.Integer)
        ' The brokerage's logo and signer name are read from the producers row with code 1.
        wk_cmdcorretora.Parameters("pcodprod").Value = "1"

        Dim wk_cmdprodutor As New OleDbCommand
        wk_cmdprodutor.Connection = VariaveisPublicas.cn
        wk_cmdprodutor.CommandText = "select logoe,nomeassi from produtores where codprod=@pcodprod"
        wk_cmdprodutor.Parameters.Add("pcodprod", OleDbType.Integer)

        Dim wk_cmdemailprod As New OleDbCommand
        wk_cmdemailprod.Connection = VariaveisPublicas.cn
        wk_cmdemailprod.CommandText = "select internet from internetprodutor " & _
                                      "where padrao='S' and codtipointernet=1 and codprod=@pcodprod"

        wk_cmdemailprod.Parameters.Add("pcodprod", OleDbType.Integer)

        Dim wk_cmdfoneprod As New OleDbCommand
        wk_cmdfoneprod.Connection = VariaveisPublicas.cn
        wk_cmdfoneprod.CommandText = "select telefone from fonesprodutor " & _
                                      "where codprod=@pcodprod"
        wk_cmdfoneprod.Parameters.Add("pcodprod", OleDbType.Integer)

        Dim wk_cmdemailcli As New OleDbCommand
        wk_cmdemailcli.Connection = VariaveisPublicas.cn
        wk_cmdemailcli.CommandText = "select internet from internetcliente " & _
                                     "where padrao='S' and codtipointernet=1 " & _
                                     "and codcli=@pcodcli"

        wk_cmdemailcli.Parameters.Add("pcodcli", OleDbType.Integer)

        Dim wk_cmdnome As New OleDbCommand
        wk_cmdnome.Connection = VariaveisPublicas.cn
        wk_cmdnome.CommandText = "select nome from clientes where codcli=@pcocli"
        wk_cmdnome.Parameters.Add("pcodcli", OleDbType.Integer)

        Dim wk_cmdcliproposta As New OleDbCommand
        wk_cmdcliproposta.Connection = VariaveisPublicas.cn
        wk_cmdcliproposta.CommandText = "select seg_pasta.codcli from seg_proposta " & _
                                          "inner join seg_pasta on " & _
                                          "seg_proposta.chavepasta=seg_pasta.chavepasta " & _
                                          "where seg_proposta.chaveproposta=@pchaveproposta"
        wk_cmdcliproposta.Parameters.Add("pchaveproposta", OleDbType.Integer)

        Dim wk_cmdprodproposta As New OleDbCommand
        wk_cmdprodproposta.Connection = VariaveisPublicas.cn
        wk_cmdprodproposta.CommandText = "select codprod from seg_proposta " & _
                                          "where chaveproposta=@pchaveproposta"
        wk_cmdprodproposta.Parameters.Add("pchaveproposta", OleDbType.Integer)

        Dim wk_cmdprodcli As New OleDbCommand
        wk_cmdprodcli.Connection = VariaveisPublicas.cn
        wk_cmdprodcli.CommandText = "select produtor from clientes where codcli=@pcodcli"
        wk_cmdprodcli.Parameters.Add("pcodcli", OleDbType.Integer)

        Abrir_cn()

        ' Both sender addresses start as the parameters email; only the producer one can be
        ' replaced below by a stored address.
        wc_EmailProdutor = ds.Tables("parametros").Rows(0).Item("email")
        wc_EmailCorretora = ds.Tables("parametros").Rows(0).Item("email")

        Dim wk_codprod As Integer

        ' wn_digitalorigem says what kind of record wn_digitalcodorigem identifies. Each case
        ' turns it into a producer code and, for client records, a recipient address.
        Select Case VariaveisPublicas.wn_digitalorigem

            ' The origin code is a client code here. The producer comes from the client's produtor
            ' column, and the recipient from the client's default internet row of type 1. txtPara
            ' is left unchanged when that row is missing or null.
            Case 30, 100 'cliente ou clm
                wk_cmdprodcli.Parameters("pcodcli").Value = VariaveisPublicas.wn_digitalcodorigem
                ' When no row comes back, ExecuteScalar returns Nothing, which VB converts to 0
                ' for the Integer.
                wk_codprod = wk_cmdprodcli.ExecuteScalar

                wk_cmdemailcli.Parameters("pcodcli").Value = VariaveisPublicas.wn_digitalcodorigem
                Dim wr_dr As OleDbDataReader = wk_cmdemailcli.ExecuteReader
                If wr_dr.Read Then
                    If Not IsDBNull(wr_dr.GetValue(0)) Then
                        txtPara.Text = wr_dr.GetString(0)
                    End If
                End If
                wr_dr.Close()

                ' The client name for the message title comes from the current row of the client
                ' grid on frmInicial, not from the database.
                wc_NomeCliente = frmInicial.DsDevClientes.clientes.Rows(Rotinas.wn_linhadev(frmInicial.GridView1)).Item("nome")


            ' The origin code is a proposal key here. The producer is read from the proposal, and
            ' the client through the proposal's folder, before the same address lookup as in the
            ' case above.
            Case 31 'cliente, seguro

                wk_cmdprodproposta.Parameters("pchaveproposta").Value = VariaveisPublicas.wn_digitalcodorigem
                wk_codprod = wk_cmdprodproposta.ExecuteScalar

                wk_cmdcliproposta.Parameters("pchaveproposta").Value = VariaveisPublicas.wn_digitalcodorigem
                Dim wn_codcli As Integer = wk_cmdcliproposta.ExecuteScalar

                wk_cmdemailcli.Parameters("pcodcli").Value = wn_codcli
                Dim wr_dr As OleDbDataReader = wk_cmdemailcli.ExecuteReader
                If wr_dr.Read Then
                    If Not IsDBNull(wr_dr.GetValue(0)) Then
                        txtPara.Text = wr_dr.GetString(0)
                    End If
                End If
                wr_dr.Close()

                wc_NomeCliente = frmInicial.DsDevClientes.clientes.Rows(Rotinas.wn_linhadev(frmInicial.GridView1)).Item("nome")


            ' Any other origin uses the producer code of the logged-in user and leaves txtPara and
            ' the client name as they were.
            Case Else
                wk_codprod = VariaveisPublicas.stUsuario.CODPRODUTOR
        End Select

        wk_cmdemailprod.Parameters("pcodprod").Value = wk_codprod

        Dim wr_drprod As OleDbDataReader = wk_cmdemailprod.ExecuteReader

        ' Only the first row is read. If several default rows exist, the order in which the
        ' database returns them decides which address is used.
        If wr_drprod.Read Then
            If Not IsDBNull(wr_drprod.GetValue(0)) Then
                wc_EmailProdutor = wr_drprod.GetString(0)
            End If
        End If

        wr_drprod.Close()

        wk_cmdprodutor.Parameters("pcodprod").Value = wk_codprod

        wc_LogoAssinaturaCorretora = ""
        wc_NomeAssinaturaCorretora = ""
        ' wk_cmdcorretora always reads producer 1 and uses that row as the brokerage's logo and signature
        ' name. wk_cmdprodutor reads the resolved producer.
        wr_drprod = wk_cmdcorretora.ExecuteReader
        If wr_drprod.Read Then
            If Not IsDBNull(wr_drprod.GetValue(0)) Then
                wc_LogoAssinaturaCorretora = wr_drprod.GetString(0)
                wc_NomeAssinaturaCorretora = wr_drprod.GetString(1)
            End If
        End If
        wr_drprod.Close()

        wc_LogoAssinaturaProdutor = ""
        wc_NomeAssinaturaProdutor = ""


        ' Same query for the resolved producer. Both signature fields stay empty when the row is
        ' missing or its logo column is null.
        wr_drprod = wk_cmdprodutor.ExecuteReader

        If wr_drprod.Read Then
            If Not IsDBNull(wr_drprod.GetValue(0)) Then
                wc_LogoAssinaturaProdutor = wr_drprod.GetString(0)
                wc_NomeAssinaturaProdutor = wr_drprod.GetString(1)
            End If
        End If
        wr_drprod.Close()

        wk_cmdfoneprod.Parameters("pcodprod").Value = wk_codprod
        wc_FoneProdutor = ""

        wr_drprod = wk_cmdfoneprod.ExecuteReader
        ' Every non-null phone row is trimmed and joined with ' - '. For example, rows A and B
        ' give 'A - B', which becomes 'Fone: A - B' further down.
        Do While wr_drprod.Read
            If Not IsDBNull(wr_drprod.GetValue(0)) Then
                If wc_FoneProdutor = "" Then
                    wc_FoneProdutor = Trim(wr_drprod.GetString(0))
                Else
                    wc_FoneProdutor = wc_FoneProdutor & " - " & Trim(wr_drprod.GetString(0))
                End If
            End If
        Loop
        wr_drprod.Close()

        ' All readers are closed by this point, so the connection can be closed before the
        ' remaining string work.
        cn.Close()

        ' Brokerage phone text from the parameters. With fone F and fax X it reads 'Fone: F - Fax:
        ' X'; with only one of them, only that part appears. With both blank, the field keeps its
        ' earlier value.
        If Trim(ds.Tables("parametros").Rows(0).Item("fone")) <> "" And _
           Trim(ds.Tables("parametros").Rows(0).Item("fax")) <> "" Then
            wc_FoneCorretora = "Fone: " & ds.Tables("parametros").Rows(0).Item("fone") & _
                               " - Fax: " & ds.Tables("parametros").Rows(0).Item("fax")
        ElseIf Trim(ds.Tables("parametros").Rows(0).Item("fone")) <> "" Then
            wc_FoneCorretora = "Fone: " & ds.Tables("parametros").Rows(0).Item("fone")
        ElseIf Trim(ds.Tables("parametros").Rows(0).Item("fax")) <> "" Then
            wc_FoneCorretora = "Fax: " & ds.Tables("parametros").Rows(0).Item("fax")
        End If

        ' A producer with no phone rows falls back to the brokerage phone text.
        If wc_FoneProdutor <> "" Then
            wc_FoneProdutor = "Fone: " & wc_FoneProdutor
        Else
            wc_FoneProdutor = wc_FoneCorretora
        End If


        ' Fills txtDE and the active phone and signature fields for whichever radio button is
        ' checked now. It has to run after every value above is set.
        verifica_corretora()

        Return True
    End Function

    ''' <summary>
    ''' Disposes the form directly, closing it without sending.
    ''' </summary>
    Private Sub cmdCancelar_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancelar.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks sender, recipient and subject in that order and focuses the first empty box. It then
    ''' requires at least one checked document and a Yes confirmation before sending.
    ''' </summary>
    Private Sub cmdEnviar_Click(sender As System.Object, e As System.EventArgs) Handles cmdEnviar.Click
        Dim wn_linha As Integer
        Dim wl_marcado As Boolean = False

        If txtDE.Text = "" Then
            mensagem("Informe o endereço de email do remetende da mensagem.")
            txtDE.Focus()
            Exit Sub
        End If

        If txtPara.Text = "" Then
            mensagem("Informe o endereço de email do destinatário da mensagem.")
            txtPara.Focus()
            Exit Sub
        End If

        If txtAssunto.Text = "" Then
            mensagem("Informe o assunto da mensagem.")
            txtAssunto.Focus()
            Exit Sub
        End If

        ' Stops at the first checked row, since one is enough to continue.
        For wn_linha = 0 To DsDigital.email.Rows.Count - 1
            If DsDigital.email.Rows(wn_linha).Item("ANEXAR") = True Then
                wl_marcado = True
                Exit For
            End If
        Next

        If wl_marcado = False Then
            mensagem("Você deve selecionar pelo menos um documento digital para envio.")
            Exit Sub
        End If

        If MsgBox("Confirma envio do email ?", MsgBoxStyle.YesNo, "Enviar") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Hides the editing panels and fills the form with the waiting panel. Update repaints it
        ' now, because the send that follows blocks the UI thread until it finishes.
        GroupControl8.Visible = False
        PanelControl2.Visible = False
        PanelControl1.Visible = False
        pnlAguarde.Visible = True
        pnlAguarde.Dock = DockStyle.Fill
        pnlAguarde.Update()


        enviar_email_arquivo()

    End Sub

    ''' <summary>
    ''' Sets the fields that monta_htm and envia_email read (logo path, colours, date line and
    ''' signature path), then builds the HTML and sends. On success it restores the panels, reports
    ''' and closes the form. On failure envia_email has already restored the panels, and the form
    ''' stays open for another try.
    ''' </summary>
    Function enviar_email_arquivo() As Boolean
        wc_logoCorretora = ""
        Try
            ' The logo file sits in the LogoCorretora folder under wc_curdir. It is used only if
            ' the checkbox is on and the file exists; any error here simply drops the logo.
            If ds.Tables("parametros").Rows(0).Item("nomelogoe") <> "" And chkLogo.Checked = True Then
                Dim logo As New System.IO.FileInfo(VariaveisPublicas.wc_curdir & "\LogoCorretora\" & ds.Tables("parametros").Rows(0).Item("nomelogoe"))
                If logo.Exists = True Then
                    wc_logoCorretora = logo.ToString()
                End If
            End If
        Catch ex As Exception
            wc_logoCorretora = ""
        End Try

        ' CORES
        With DsetApoio.cartas_cores.Rows(Me.LookUpEdit1.ItemIndex)
            ' Colours come from the cartas_cores row at the lookup's current index, the same row
            ' the preview shows.
            wc_borda = .Item("borda")
            wc_letracliente = .Item("letracliente")
            wc_letracarta = .Item("letracarta")
            wc_fundocliente = .Item("fundocliente")
            wc_fundocarta = .Item("fundocarta")
        End With

        ' Date line: for city C it reads 'C, ' followed by the text Rotinas.formatdate returns for
        ' today.
        wc_data = ds.Tables("parametros").Rows(0).Item("cidade") + ", " + Rotinas.formatdate(Today)

        ' The signature file is chosen again here from the checkbox and radio buttons, so an
        ' unchecked box always means no signature.
        If chkAssinatura.Checked = False Then
            wc_LogoAssinatura = ""
        ElseIf optCorretora.Checked Then
            wc_LogoAssinatura = wc_LogoAssinaturaCorretora
        Else
            wc_LogoAssinatura = wc_LogoAssinaturaProdutor
        End If

        Try
            If Trim(wc_LogoAssinatura) <> "" And chkAssinatura.Checked Then
                ' The signature name becomes a full path in the AssinaturaProdutor folder for both
                ' brokerage and producer. A missing file or any error clears it, which also
                ' removes the signature block from the HTML.
                Dim ass As New System.IO.FileInfo(VariaveisPublicas.wc_curdir & "\AssinaturaProdutor\" & wc_LogoAssinatura)
                If ass.Exists = True Then
                    wc_LogoAssinatura = ass.ToString()
                Else
                    wc_LogoAssinatura = ""
                End If
            End If
        Catch ex As Exception
            wc_LogoAssinatura = ""

        End Try


        ' monta_htm must run before envia_email, which sends whatever VariaveisPublicas.htm holds.
        monta_htm()

        If envia_email() Then
            pnlAguarde.Visible = False
            GroupControl8.Visible = True
            PanelControl2.Visible = True
            PanelControl1.Visible = True
            mensagem("Arquivo(s) enviado(s) com sucesso!")
            Me.Dispose()
        End If


    End Function

    ''' <summary>
    ''' Paints the preview panels with the scheme's colour names the same way monta_htm uses them.
    ''' borda colours the lines, letracliente and fundocliente the title, and letracarta and
    ''' fundocarta the text. Errors, such as an index of -1, are ignored and leave the preview as it
    ''' was.
    ''' </summary>
    Function posiciona_preview()
        Try

            With DsetApoio.cartas_cores.Rows(Me.LookUpEdit1.ItemIndex)
                pnlLinha1.BackColor = Color.FromName(.Item("borda"))
                pnlLinha2.BackColor = Color.FromName(.Item("borda"))
                pnlLinha3.BackColor = Color.FromName(.Item("borda"))
                pnlColuna1.BackColor = Color.FromName(.Item("borda"))
                pnlColuna2.BackColor = Color.FromName(.Item("borda"))

                lblTit.ForeColor = Color.FromName(.Item("letracliente"))
                lblDes.ForeColor = Color.FromName(.Item("letracarta"))

                pnlTit.BackColor = Color.FromName(.Item("fundocliente"))
                pnlDes.BackColor = Color.FromName(.Item("fundocarta"))
            End With

        Catch ex As Exception

        End Try

        Return True
    End Function


    ''' <summary>
    ''' Fills the reused message from the form, embeds the images, picks the SMTP settings, attaches
    ''' the checked files and sends synchronously. It returns True on success. On any exception it
    ''' restores the editing panels, calls erro_comum and returns False.
    ''' </summary>
    Function envia_email() As Boolean
        Try
            Dim wc_arquivo As String
            Dim wn_x As Integer
            Dim wa_anexo As System.Net.Mail.Attachment

            ' The message object is kept between attempts, so every collection is emptied before
            ' refilling; otherwise a retry would repeat recipients, headers and attachments.
            mail.To.Clear()
            mail.CC.Clear()
            mail.Bcc.Clear()
            mail.Headers.Clear()
            mail.AlternateViews.Clear()
            mail.Attachments.Clear()

            mail.From = New System.Net.Mail.MailAddress(txtDE.Text)
            ' MailAddressCollection.Add accepts a comma-separated list, so one box can hold
            ' several recipients. An invalid address throws and lands in the Catch.
            mail.To.Add(txtPara.Text)

            If txtCopia.Text <> "" Then
                mail.CC.Add(txtCopia.Text)
            End If

            With ds.Tables("parametros").Rows(0)
                ' A non-blank ecopia parameter is added as a blind copy on every message.
                If Not IsDBNull(.Item("ecopia")) Then
                    If Trim(.Item("ecopia")) <> "" Then
                        mail.Bcc.Add(.Item("ecopia"))
                    End If
                End If
            End With

            If chkLeitura.Checked Then
                ' Asks the recipient's mail program to send a read receipt to the sender address.
                mail.Headers.Add("Disposition-Notification-To", txtDE.Text)
            End If


            mail.Subject = txtAssunto.Text

            Dim avHtml As System.Net.Mail.AlternateView


            ' The HTML body is sent as an alternate view. The images are attached to this view so
            ' that the cid: references written by monta_htm resolve inside the message.
            avHtml = System.Net.Mail.AlternateView.CreateAlternateViewFromString(VariaveisPublicas.htm, Nothing, System.Net.Mime.MediaTypeNames.Text.Html)


            If wc_logoCorretora <> "" Then
                Dim pic As System.Net.Mail.LinkedResource = New System.Net.Mail.LinkedResource(wc_logoCorretora)
                ' These content IDs must match the 'cid:logocorretora' and 'cid:assinatura'
                ' sources written by monta_htm.
                pic.ContentId = "logocorretora"
                avHtml.LinkedResources.Add(pic)
            End If

            If wc_LogoAssinatura <> "" Then
                Dim pic_assinatura As System.Net.Mail.LinkedResource = New System.Net.Mail.LinkedResource(wc_LogoAssinatura)
                pic_assinatura.ContentId = "assinatura"
                avHtml.LinkedResources.Add(pic_assinatura)
            End If


            mail.AlternateViews.Add(avHtml)
            With ds.Tables("parametros").Rows(0)
                ' A qualsmtp value of 'A' selects the account held in VariaveisPublicas. Any other
                ' value reads host, user, password, port and SSL from the parameters row, using
                ' 'x' for a null host or credential, port 0 for a null port and SSL off for a null
                ' flag.
                If .Item("qualsmtp") = "A" Then
                    smtp.Host = VariaveisPublicas.wc_smtp1
                    smtp.Credentials = New NetworkCredential(VariaveisPublicas.wc_uconta1, VariaveisPublicas.wc_pconta1)
                    smtp.Port = VariaveisPublicas.wn_porta1
                    smtp.EnableSsl = VariaveisPublicas.wl_ssl1
                Else
                    If Not IsDBNull(.Item("esmtp")) Then
                        smtp.Host = Trim(.Item("esmtp"))
                    Else
                        smtp.Host = "x"
                    End If

                    Dim username As String = "x"
                    Dim password As String = "x"

                    If Not IsDBNull(.Item("eusername")) Then
                        username = Trim(.Item("eusername"))
                    End If
                    If Not IsDBNull(.Item("epassword")) Then
                        password = Trim(.Item("epassword"))
                    End If


                    smtp.Credentials = New NetworkCredential(username, password)

                    If Not IsDBNull(.Item("porta")) Then
                        smtp.Port = .Item("porta")
                    Else
                        smtp.Port = 0
                    End If

                    If Not IsDBNull(.Item("ssl")) Then
                        ' Any non-zero ssl value turns SSL on.
                        smtp.EnableSsl = IIf(.Item("ssl") = 0, False, True)
                    Else
                        smtp.EnableSsl = False

                    End If
                End If

            End With

            wa_anexo = Nothing

            ' Uses the same ANEXAR filter as monta_htm's document table, so each listed file is
            ' attached from its NOMECOMPLETO path. A missing file throws and cancels the whole
            ' send.
            For wn_x = 0 To DsDigital.email.Rows.Count - 1
                If DsDigital.email.Rows(wn_x).Item("ANEXAR") = True Then

                    wc_arquivo = DsDigital.email.Rows(wn_x).Item("NOMECOMPLETO")
                    wa_anexo = New System.Net.Mail.Attachment(wc_arquivo)
                    mail.Attachments.Add(wa_anexo)

                End If
            Next

            ' Timeout is in milliseconds, so 600000 allows up to ten minutes.
            smtp.Timeout = 600000
            smtp.Send(mail)

            Return True

        Catch ex As Exception

            pnlAguarde.Visible = False
            GroupControl8.Visible = True
            PanelControl2.Visible = True
            PanelControl1.Visible = True


            erro_comum()
            Return False
        Finally
            ' Disposing the views and attachments releases the image and document files opened for
            ' this attempt, after success or failure, and leaves the reused message empty.
            For Each wv_item As System.Net.Mail.AlternateView In mail.AlternateViews
                wv_item.Dispose()
            Next
            mail.AlternateViews.Clear()
            For Each wa_item As System.Net.Mail.Attachment In mail.Attachments
                wa_item.Dispose()
            Next
            mail.Attachments.Clear()
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the whole message in VariaveisPublicas.htm from scratch. It writes a header with
    ''' brokerage data and logo, a title and date, the client bar, the optional body text, a table
    ''' of the checked documents and an optional signature block. It reads fields set by
    ''' verifica_corretora and enviar_email_arquivo, so it must run after both.
    ''' </summary>
    Function monta_htm()
        VariaveisPublicas.htm = ""
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<html><head>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<meta http-equiv='Content-Language' content='pt-br'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<meta http-equiv='Content-Type' content='text/html; charset=utf-8'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<META http-equiv=Content-Type content='text/html; charset=utf-8'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<title>DOCUMENTOS DIGITAIS</title></head>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<body bgcolor='#FFFFFF'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<div align='center'>" & vbCrLf

        Dim wn_altura As Integer
        Dim wn_largura As Integer
        Dim wc_altura As String
        Dim wc_largura As String
        Dim wn_fator As Double
        Dim i As Integer

        ' TOPO COM LOGO
        Dim wk_row As DataRow = ds.Tables("parametros").Rows(0)

        VariaveisPublicas.htm = VariaveisPublicas.htm & "<table border='0' width='620' cellpadding='0' cellspacing='0'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<tr>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<td width='310' height='110' valign='top'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<font face='Arial' size='1'>" & vbCrLf

        VariaveisPublicas.htm = VariaveisPublicas.htm & "<b>" & wk_row.Item("nome") & "</b>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<br>" & wk_row.Item("endereco") & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<br>" & wk_row.Item("cidade") & " - " & _
                                                                wk_row.Item("estado") & " - " & _
                                                                wk_row.Item("cep") & " <br>" & vbCrLf


        VariaveisPublicas.htm = VariaveisPublicas.htm & "</font>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<font face='Arial' style='font-size: 7pt'>" & vbCrLf


        If optProdutor.Checked AndAlso Trim(wc_NomeProdutor) <> "" Then
            VariaveisPublicas.htm = VariaveisPublicas.htm & "<br>Contato: " & wc_NomeProdutor & vbCrLf
        End If

        ' wc_Fone already carries its 'Fone:' or 'Fax:' prefix from carrega_email.
        If wc_Fone <> "" Then
            VariaveisPublicas.htm = VariaveisPublicas.htm & "<br>" & wc_Fone & vbCrLf
        End If

        ' The sender address in the header is whatever txtDE holds at send time, including manual
        ' edits.
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<br>Email: <a href='mailto:" & txtDE.Text & "'>" & txtDE.Text & "</a>" & vbCrLf
        If Trim(wk_row.Item("website")) <> "" Then
            VariaveisPublicas.htm = VariaveisPublicas.htm & "<br>Site: <a href='http://" & wk_row.Item("website") & "'>" & _
                                                     wk_row.Item("website") & "</a>" & vbCrLf
        End If

        VariaveisPublicas.htm = VariaveisPublicas.htm & "</font>" & vbCrLf

        VariaveisPublicas.htm = VariaveisPublicas.htm & "</td>" & vbCrLf

        ' The right-hand logo cell is written only when a logo path was resolved, which matches
        ' the LinkedResource added in envia_email.
        If wc_logoCorretora <> "" Then

            VariaveisPublicas.htm = VariaveisPublicas.htm & "<td bgcolor='#FFFFFF' width='310' height='110' align='right'>" & vbCrLf

            ' The image is opened only to read its size and is disposed at once, releasing the
            ' file before envia_email opens it again.
            Using wi_logo As System.Drawing.Image = System.Drawing.Image.FromFile(wc_logoCorretora)
                wn_largura = wi_logo.Width
                wn_altura = wi_logo.Height
            End Using

            ' Scales the image to fit 200 wide by 100 high, keeping its proportions. An image more
            ' than twice as wide as tall is limited by width: 600x150 gives a factor of 1/3 and
            ' 200x50. Otherwise it is limited by height: 300x400 gives 0.25 and 75x100. Smaller
            ' images keep their size.
            If ((wn_largura / 2) > wn_altura) Then
                ' GRANDES LARGURA
                If wn_largura > 200 Then
                    wn_fator = 200 / wn_largura
                    wn_largura = 200
                    wn_altura = wn_altura * wn_fator
                End If
            Else
                ' GRANDES ALTURAS
                If wn_altura > 100 Then
                    wn_fator = 100 / wn_altura
                    wn_altura = 100
                    wn_largura = wn_largura * wn_fator
                End If
            End If
            ' Str puts a leading space before non-negative numbers, so the attribute reads width='
            ' 200'.
            wc_largura = Str(wn_largura)
            wc_altura = Str(wn_altura)

            VariaveisPublicas.htm = VariaveisPublicas.htm & "<img border='0' src='cid:logocorretora' width='" & wc_largura & "' height='" & wc_altura & "'>" & vbCrLf
            VariaveisPublicas.htm = VariaveisPublicas.htm & "</td>" & vbCrLf
        End If

        VariaveisPublicas.htm = VariaveisPublicas.htm & "</tr>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "</table>" & vbCrLf
        wk_row = Nothing

        ' linha
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<hr color='#000000' width='620' size='2'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<p><b><font face='Arial' style='font-size: 12pt'>DOCUMENTOS DIGITAIS</font></b></p>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<table border='0' width='620' cellpadding='2' cellspacing='0'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<tr><td>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<p align='right'><font face='Arial' style='font-size: 9pt'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & wc_data
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<br>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "</font></td></tr>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "</table>" & vbCrLf
        ' TITULO CLIENTE
        linha1(wc_NomeCliente, wc_letracliente, wc_fundocliente, "left", "S")

        VariaveisPublicas.htm = VariaveisPublicas.htm & "&nbsp;"

        ' The body text becomes a justified, non-bold block, with its line breaks turned into <br>
        ' by texto_enter.
        If txtTexto.Text <> "" Then
            linha1(texto_enter(txtTexto.Text), wc_letracarta, wc_fundocarta, "justify", "N")
            VariaveisPublicas.htm = VariaveisPublicas.htm & "&nbsp;"
        End If

        ' Opens the documents table; linha2 adds its rows, and the table is closed after the loop.
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<table border='1' width='620' cellpadding='10' bordercolorlight='" & wc_borda & "' bordercolordark='" & _
                                wc_borda & "' cellspacing='0' style='border-collapse: collapse'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<tr><td colspan='3' width='620' height='30' bgcolor='" & wc_fundocliente & "' bordercolor='" & wc_borda & "' " & _
                                "bordercolorlight='" & wc_borda & "' bordercolordark='" & wc_borda & "'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<p align='center'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<font face='Arial' color='" & wc_letracliente & "' style='font-size: 8pt'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<b>RELAÇÃO DE DOCUMENTOS</b>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "</font></td></tr>" & vbCrLf


        linha2("Nome do Arquivo", "Tipo", "Observações", "S")

        ' Lists only checked documents, the same rows envia_email attaches.
        For i = 0 To DsDigital.email.Rows.Count - 1
            If DsDigital.email.Rows(i).Item("ANEXAR") = True Then
                linha2(DsDigital.email.Rows(i).Item("ARQUIVO"), DsDigital.email.Rows(i).Item("TIPODOC"), DsDigital.email.Rows(i).Item("DESCRICAO"), "N")
            End If
        Next

        VariaveisPublicas.htm = VariaveisPublicas.htm & "</table>"


        ' The signature block appears only when enviar_email_arquivo resolved an existing
        ' signature file, since it clears the field otherwise.
        If Trim(wc_LogoAssinatura) <> "" Then
            VariaveisPublicas.htm = VariaveisPublicas.htm & "<table border='0' width='620' cellpadding='2' cellspacing='0'><tr><td>" & vbCrLf

            VariaveisPublicas.htm = VariaveisPublicas.htm & "<div align='left'><table border='0' width='200' cellspacing='0' cellpadding='0'><tr>" & _
                                    "<td>" & vbCrLf

            VariaveisPublicas.htm = VariaveisPublicas.htm & "<p align='center'>" & _
                                    "<br>" & vbCrLf


            Using wi_assinatura As System.Drawing.Image = System.Drawing.Image.FromFile(wc_LogoAssinatura)
                wn_largura = wi_assinatura.Width
                wn_altura = wi_assinatura.Height
            End Using


            ' Same 200 by 100 fit as the logo, applied to the signature image.
            If ((wn_largura / 2) > wn_altura) Then
                ' GRANDES LARGURA
                If wn_largura > 200 Then
                    wn_fator = 200 / wn_largura
                    wn_largura = 200
                    wn_altura = wn_altura * wn_fator
                End If
            Else
                ' GRANDES ALTURAS
                If wn_altura > 100 Then
                    wn_fator = 100 / wn_altura
                    wn_altura = 100
                    wn_largura = wn_largura * wn_fator
                End If
            End If
            wc_largura = Str(wn_largura)
            wc_altura = Str(wn_altura)

            VariaveisPublicas.htm = VariaveisPublicas.htm & "<img border='0' src='cid:assinatura' width='" & wc_largura & "' height='" & wc_altura & "'>" & vbCrLf

            VariaveisPublicas.htm = VariaveisPublicas.htm & "<font face='Arial' color='#000000' style='font-size: 7pt'>" & vbCrLf
            VariaveisPublicas.htm = VariaveisPublicas.htm & "________________________________________<br>" & vbCrLf

            ' Signer name set by verifica_corretora from the brokerage or producer row.
            VariaveisPublicas.htm = VariaveisPublicas.htm & wc_NomeAssinatura & vbCrLf


            VariaveisPublicas.htm = VariaveisPublicas.htm & "</font></td></tr></table>" & vbCrLf


        End If


        VariaveisPublicas.htm = VariaveisPublicas.htm & "</div></td></tr></table></div></body></html>" & vbCrLf

        Return True
    End Function

    ''' <summary>
    ''' Adds a one-cell table 620 wide, using the shared border colour and the given text colour,
    ''' background and alignment. A negrito value of 'S' wraps the text in bold. The text goes in as
    ''' HTML, which lets texto_enter's &lt;br&gt; tags take effect.
    ''' </summary>
    Function linha1(ByVal texto As String, ByVal corletra As String, ByVal corfundo As String, _
                    ByVal alinha As String, ByVal negrito As String)

        VariaveisPublicas.htm = VariaveisPublicas.htm & "<table border='1' width='620' cellpadding='10' bordercolorlight='" & wc_borda & "' bordercolordark='" & _
                                 wc_borda & "' cellspacing='0' style='border-collapse: collapse'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<tr><td width='620'height='30' bgcolor='" & corfundo & "' bordercolor='" & wc_borda & "' " & _
                                "bordercolorlight='" & wc_borda & "' bordercolordark='" & wc_borda & "'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<p align='" & alinha & "'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<font face='Arial' color='" & corletra & "' style='font-size: 9pt'>" & vbCrLf
        If negrito = "S" Then
            texto = "<b>" & texto & "</b>" & vbCrLf
        End If
        VariaveisPublicas.htm = VariaveisPublicas.htm & texto
        VariaveisPublicas.htm = VariaveisPublicas.htm & "</font></td></tr></table>" & vbCrLf

        Return True
    End Function
    ''' <summary>
    ''' Adds one three-cell row (150, 150 and 320 wide) in the body colours to the table the caller
    ''' opened. A negrito value of 'S' bolds all three texts; monta_htm uses this for the header
    ''' row.
    ''' </summary>
    Function linha2(ByVal texto1 As String, ByVal texto2 As String, ByVal texto3 As String, ByVal negrito As String)

        VariaveisPublicas.htm = VariaveisPublicas.htm & "<tr><td width='150' height='30' bgcolor='" & wc_fundocarta & "' bordercolor='" & wc_borda & "' " & _
                                "bordercolorlight='" & wc_borda & "' bordercolordark='" & wc_borda & "'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<p align='center'><font face='Arial' style='font-size:  8pt' color='" & wc_letracarta & "'>" & vbCrLf
        If negrito = "S" Then
            texto1 = "<b>" & texto1 & "</b>" & vbCrLf
        End If
        VariaveisPublicas.htm = VariaveisPublicas.htm & texto1
        VariaveisPublicas.htm = VariaveisPublicas.htm & "</font></td>" & vbCrLf


        VariaveisPublicas.htm = VariaveisPublicas.htm & "<td width='150' height='30' bgcolor='" & wc_fundocarta & "' bordercolor='" & wc_borda & "' " & _
                                "bordercolorlight='" & wc_borda & "' bordercolordark='" & wc_borda & "'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<p align='center'><font face='Arial' style='font-size:  8pt' color='" & wc_letracarta & "'>" & vbCrLf
        If negrito = "S" Then
            texto2 = "<b>" & texto2 & "</b>" & vbCrLf
        End If
        VariaveisPublicas.htm = VariaveisPublicas.htm & texto2
        VariaveisPublicas.htm = VariaveisPublicas.htm & "</font></td>" & vbCrLf


        VariaveisPublicas.htm = VariaveisPublicas.htm & "<td width='320' height='30' bgcolor='" & wc_fundocarta & "' bordercolor='" & wc_borda & "' " & _
                                "bordercolorlight='" & wc_borda & "' bordercolordark='" & wc_borda & "'>" & vbCrLf
        VariaveisPublicas.htm = VariaveisPublicas.htm & "<p align='center'><font face='Arial' style='font-size:  8pt' color='" & wc_letracarta & "'>" & vbCrLf
        If negrito = "S" Then
            texto3 = "<b>" & texto3 & "</b>" & vbCrLf
        End If
        VariaveisPublicas.htm = VariaveisPublicas.htm & texto3
        VariaveisPublicas.htm = VariaveisPublicas.htm & "</font></td></tr>" & vbCrLf

        Return True
    End Function
    ''' <summary>
    ''' Turns the trimmed text into HTML line breaks. Each CR becomes &lt;br&gt; and the character
    ''' right after it is skipped, so a CR LF pair gives one &lt;br&gt;: 'a' CR LF 'b' gives
    ''' 'a&lt;br&gt;b'. A lone LF is copied unchanged.
    ''' </summary>
    Function texto_enter(ByVal wc_texto As String) As String
        Dim wn_x As Long

        Dim wc_retorno As String = ""

        wc_texto = Trim(wc_texto)

        For wn_x = 1 To Len(wc_texto)

            If Mid(wc_texto, wn_x, 1) = Chr(13) Then
                wc_retorno = wc_retorno & "<br>"
                ' Raising the For counter skips the next character, and the loop's own step then
                ' moves past it.
                wn_x = wn_x + 1
            Else
                wc_retorno = wc_retorno & Mid(wc_texto, wn_x, 1)
            End If

        Next

        Return wc_retorno

    End Function

    ''' <summary>
    ''' When the choice flips, both radio buttons raise CheckedChanged, so verifica_corretora may
    ''' run twice. It only copies fields, so the result is the same.
    ''' </summary>
    Private Sub optCorretora_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optCorretora.CheckedChanged
        verifica_corretora()
    End Sub

    Private Sub optProdutor_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optProdutor.CheckedChanged
        verifica_corretora()
    End Sub


    ''' <summary>
    ''' Copies either the brokerage set or the producer set of sender address, phone, signature file
    ''' and signer name into the active fields, overwriting any address typed into txtDE.
    ''' </summary>
    Function verifica_corretora()
        If optCorretora.Checked Then
            txtDE.Text = wc_EmailCorretora
            wc_Fone = wc_FoneCorretora
            wc_LogoAssinatura = wc_LogoAssinaturaCorretora
            wc_NomeAssinatura = wc_NomeAssinaturaCorretora
        Else
            txtDE.Text = wc_EmailProdutor
            wc_Fone = wc_FoneProdutor
            wc_LogoAssinatura = wc_LogoAssinaturaProdutor
            wc_NomeAssinatura = wc_NomeAssinaturaProdutor
        End If
        Return True
    End Function

    ''' <summary>
    ''' wc_formhelp is set to this form's name before frmHelp is shown.
    ''' </summary>
    Private Sub pctHelp_Click(sender As System.Object, e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    ''' <summary>
    ''' Repaints the preview whenever another colour scheme is picked.
    ''' </summary>
    Private Sub LookUpEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        posiciona_preview()
    End Sub
End Class
