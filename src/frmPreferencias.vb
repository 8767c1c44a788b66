' Edits the company settings in row 0 of parametros, including contact data, logo files, SMTP
' account, copy address and CEP mode, together with the S/N flags of parametros_opcoes, and can
' send a test email through the typed SMTP settings. Load fills ds and DsetOutros through
' carrega_tabs and then records the name and address as loaded. cmdSalvar_Click validates through
' consiste_campos and copies any newly picked logo files. It then runs its database updates in one
' transaction and reloads the shared dsParametros. The test button builds the global htm in
' monta_htm and sends it with envia_email, which reuses the form-level mail and smtp objects. The
' global wl_demo flag locks the SMTP and CEP choices in several handlers.
Imports System.Net
Imports System.Net.Mail
Imports DevExpress.XtraEditors.Mask

Public Class frmPreferencias
    ''' <summary>
    ''' Holds the parametros table that carrega_tabs fills; save reads the stored logo names from
    ''' its first table when no new file was picked.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Name and address as shown right after load; cmdSalvar_Click compares the trimmed text boxes
    ''' with these to decide whether the controle registration fields must be reset.
    ''' </summary>
    Dim wc_nomeatual As String
    Dim wc_enderecoatual As String
    ''' <summary>
    ''' Created once per form and reused by every test send; envia_email clears its lists and views
    ''' first so earlier recipients and bodies do not carry over.
    ''' </summary>
    Dim mail As New MailMessage
    Dim smtp As New SmtpClient
    Private Sub frmPreferencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The parametros table must exist in ds before carrega_tabs fills it and before the
        ' ceponline check below reads row 0.
        criar_tabela("parametros", ds)

        txtTeste.Text = ""

        ' Resets both logo previews before carrega_tabs decides whether to show a stored file.
        webLogoi.Navigate("")

        webLogoEmail.Navigate("")

        carrega_tabs()

        ' Captured after carrega_tabs so they hold the stored values, not the designer defaults.
        wc_nomeatual = txtNome.Text
        wc_enderecoatual = txtEndereco.Text

        ' In demo mode the provider frame stays visible but locked, the online/offline choice is
        ' forced to offline and the CEP check is disabled; otherwise the saved ceponline flag
        ' picks the option, with "S" meaning online and anything else offline.
        If wl_demo Then
            fraProvedor.Visible = True
            fraProvedor.Enabled = False
            fraGmail.Visible = False
            PanelControl1.Enabled = False
            optSmtpVelmerex.Checked = False
            optSmtpCorretora.Enabled = True
            optOnline.Enabled = False
            optOffline.Enabled = False
            cmdVerificaCEP.Enabled = False
            optOffline.Checked = True
        Else
            optOnline.Enabled = True
            optOffline.Enabled = True
            cmdVerificaCEP.Enabled = True
            If ds.Tables("parametros").Rows(0)("ceponline") = "S" Then
                optOnline.Checked = True
            Else
                optOffline.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads row 0 of parametros into the text boxes and options, and fills
    ''' DsetOutros.parametros_opcoes for the bound option list. It opens the shared cn and closes it
    ''' after both fills. The result is always True, and Load does not use it.
    ''' </summary>
    Function carrega_tabs()

        abrir_cn()

        carrega_tabela("parametros", "parametros", "nome", ds)

        Parametros_opcoesTableAdapter.Connection = cn
        Parametros_opcoesTableAdapter.Fill(DsetOutros.parametros_opcoes)

        cn.Close()

        Dim x As Integer = 0

        ' Each option row stores "S" or "N" in valor; the boolean ok column is what the form
        ' edits, so it is derived here and turned back into "S"/"N" on save. Any valor other than
        ' "S" becomes False.
        For x = 0 To DsetOutros.parametros_opcoes.Rows.Count - 1
            With DsetOutros.parametros_opcoes.Rows(x)

                .Item("ok") = (.Item("valor") = "S")

            End With
        Next

        With ds.Tables("parametros").Rows(0)
            txtNome.Text = .Item("nome").ToString
            txtEndereco.Text = .Item("endereco").ToString
            txtBairro.Text = .Item("bairro").ToString
            txtCidade.Text = .Item("cidade").ToString
            txtEstado.Text = .Item("estado").ToString
            txtCEP.Text = .Item("cep").ToString
            txtFOne.Text = .Item("fone").ToString
            txtFax.Text = .Item("fax").ToString
            txtWebsite.Text = .Item("website").ToString
            txtEmail.Text = .Item("email").ToString

            ' The registration label comes from the shared dsParametros controle row unless
            ' wl_demo is set without wl_camtasia, in which case a fixed demo caption is shown.
            If wl_camtasia Then
                lblRegistro.Text = dsParametros.Tables("controle").Rows(0)("registro")
            Else
                If wl_demo = False Then
                    lblRegistro.Text = dsParametros.Tables("controle").Rows(0)("registro")
                Else
                    lblRegistro.Text = "Versão Demo"
                End If
            End If

            ' A blank nomelogo means no print logo. Otherwise the file is looked up under
            ' wc_curdir\LogoCorretora; if found, the preview shows it and txtArqI gets the marker
            ' "OK", which cmdSalvar_Click reads as keep the stored name. If missing, the user is
            ' warned and txtArqI is left blank, which save also treats as keep.
            If Trim(.Item("nomelogo").ToString) = "" Then
                optSemLogoEnvelope.Checked = True
            Else

                optLogoEnvelope.Checked = True

                Dim wc_arquivo As String

                wc_arquivo = wc_curdir & "\LogoCorretora\" & .Item("nomelogo")

                Dim TestFile As System.IO.FileInfo
                TestFile = New System.IO.FileInfo(wc_arquivo)
                If TestFile.Exists = False Then
                    mensagem("O logotipo selecionado para impressão está ausente. Verifique se o arquivo " & .Item("nomelogo") & " esta na pasta RensaRa de seu Servidor.")
                    txtArqI.Text = ""
                Else
                    webLogoi.Navigate(wc_arquivo)
                    txtArqI.Text = "OK"
                End If

            End If

            ' Same lookup for the email logo, with txtLogoEmail carrying the "OK" marker.
            If Trim(.Item("nomelogoe").ToString) = "" Then
                optSemLogoEmail.Checked = True
            Else

                optLogoEmail.Checked = True

                Dim wc_arquivo As String

                wc_arquivo = wc_curdir & "\LogoCorretora\" & .Item("nomelogoe")

                Dim TestFile As System.IO.FileInfo
                TestFile = New System.IO.FileInfo(wc_arquivo)
                If TestFile.Exists = False Then
                    mensagem("O logotipo selecionado para email está ausente. Verifique se o arquivo " & .Item("nomelogoe") & " esta na pasta RensaRa de seu Servidor.")
                    txtLogoEmail.Text = ""
                Else
                    webLogoEmail.Navigate(wc_arquivo)
                    txtLogoEmail.Text = "OK"
                End If

            End If

            ' qualsmtp "N" selects optSmtpVelmerex and its frame; any other stored value, such as
            ' "C" or the "A" written in demo mode, selects optSmtpCorretora and the provider
            ' frame.
            If .Item("qualsmtp") = "N" Then
                optSmtpVelmerex.Checked = True
                fraGmail.Visible = True
                fraProvedor.Visible = False
            Else
                optSmtpCorretora.Checked = True
                fraGmail.Visible = False
                fraProvedor.Visible = True
            End If

            txtSMTP.Text = .Item("esmtp").ToString
            txtUsuario.Text = .Item("eusername").ToString
            txtSenha.Text = .Item("epassword").ToString
            txtPorta.Text = .Item("porta")

            ' Both integer flags read nonzero as checked; save writes them back as 1 or 0.
            chkSSL.Checked = (.Item("ssl") <> 0)

            If .Item("chkconfirmaemail") = 0 Then
                chkConfirmacao.Checked = False
            Else
                chkConfirmacao.Checked = True
            End If

            ' The copy controls are reset first so a null or blank ecopia leaves the copy option
            ' off; IsDBNull is tested before Trim because the column may be null.
            chkCopiaEmail.Checked = False
            fraCopia.Visible = False
            txtCopiaEmail.Text = ""

            If Not IsDBNull(.Item("ecopia")) Then
                If Trim(.Item("ecopia")) <> "" Then
                    chkCopiaEmail.Checked = True
                    fraCopia.Visible = True
                    txtCopiaEmail.Text = .Item("ecopia")
                End If
            End If

        End With

        Return True

    End Function

    ''' <summary>
    ''' Disposes the form without writing anything, and only after a Yes answer.
    ''' </summary>
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        If MsgBox("Pode sair sem salvar alterações ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then Dispose()
    End Sub

    Private Sub chkCopiaEmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCopiaEmail.CheckedChanged
        fraCopia.Visible = chkCopiaEmail.Checked
        If fraCopia.Visible Then
            txtCopiaEmail.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first missing field after telling the user which one. The four SMTP
    ''' fields are required only when optSmtpCorretora is selected outside demo mode; with
    ''' optSmtpVelmerex or in demo mode they may be blank. The copy address is required only while
    ''' chkCopiaEmail is checked.
    ''' </summary>
    Function consiste_campos() As Boolean

        If txtNome.Text = "" Then
            mensagem("Informe o nome da corretora.")
            Return False
        End If

        If optSmtpCorretora.Checked And Not wl_demo Then

            If txtSMTP.Text = "" Then
                mensagem("Informe o Servidor de SMTP da corretora.")
                Return False
            End If

            If txtUsuario.Text = "" Then
                mensagem("Informe o Usuário da Conta de Email da corretora.")
                Return False
            End If

            If txtSenha.Text = "" Then
                mensagem("Informe a Senha da Conta de Email da corretora.")
                Return False
            End If

            If txtPorta.Text = "" Then
                mensagem("Informe a Porta para envio de email. A porta padrão é 25.")
                Return False
            End If

        End If

        If chkCopiaEmail.Checked Then
            If txtCopiaEmail.Text = "" Then
                mensagem("Informe a conta para receber cópia das comunicações por email.")
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Validates, then builds four commands: the full parametros update, the controle registration
    ''' reset, the relatorio update and the per-option update. Logo files are copied before the
    ''' database is touched; the commands then run in one transaction, and the form closes
    ''' afterwards unless the outer handler exits early.
    ''' </summary>
    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click

        If consiste_campos() = False Then Exit Sub

        ' The serial is built from the month, day, hour, minute and second of the current moment,
        ' each passed through strzeron with 2, and soma_serial turns it into the relatorio value;
        ' both are written only if the registration reset below runs.
        Dim serial As String
        serial = strzeron(Month(Today), 2) & strzeron(DateAndTime.Day(Today), 2) & strzeron(Hour(Now), 2) & strzeron(Minute(Now), 2) & strzeron(Second(Now), 2)

        Dim wn_relatorio As Integer = soma_serial(serial)

        Dim cmd As New OleDb.OleDbCommand

        cmd.Connection = cn
        ' With no WHERE clause every row of parametros receives these values. OleDb binds
        ' parameters by position, not by name, so the Add calls below must stay in the same order
        ' as the placeholders in this text.
        cmd.CommandText = "update parametros set nome=@pnome,endereco=@pendereco,bairro=@pbairro,cidade=@pcidade,estado=@pestado,cep=@pcep,fone=@pfone,fax=@pfax,website=@pwebsite,email=@pemail,esmtp=@pesmtp,eusername=@peusername,epassword=@pepassword,chkconfirmaemail=@pchkconfirmaemail,ecopia=@pecopia,nomelogo=@pnomelogo,nomelogoe=@pnomelogoe,qualsmtp=@pqualsmtp,porta=@pporta,ssl=@pssl,ceponline=@pceponline"
        cmd.Parameters.Add("pnome", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pendereco", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pbairro", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pcidade", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pestado", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pcep", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pfone", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pfax", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pwebsite", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pemail", OleDb.OleDbType.VarChar)

        cmd.Parameters.Add("pesmtp", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("peusername", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pepassword", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pchkconfirmaemail", OleDb.OleDbType.Integer)
        cmd.Parameters.Add("pecopia", OleDb.OleDbType.VarChar)

        cmd.Parameters.Add("pnomelogo", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pnomelogoe", OleDb.OleDbType.VarChar)

        cmd.Parameters.Add("pqualsmtp", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pporta", OleDb.OleDbType.Integer)
        cmd.Parameters.Add("pssl", OleDb.OleDbType.Integer)

        cmd.Parameters.Add("pceponline", OleDb.OleDbType.VarChar)

        cmd.Parameters("pnome").Value = txtNome.Text
        cmd.Parameters("pendereco").Value = txtEndereco.Text
        cmd.Parameters("pbairro").Value = txtBairro.Text
        cmd.Parameters("pcidade").Value = txtCidade.Text
        cmd.Parameters("pestado").Value = txtEstado.Text
        cmd.Parameters("pcep").Value = txtCEP.Text
        cmd.Parameters("pfone").Value = txtFOne.Text
        cmd.Parameters("pfax").Value = txtFax.Text
        cmd.Parameters("pwebsite").Value = txtWebsite.Text
        cmd.Parameters("pemail").Value = txtEmail.Text

        cmd.Parameters("pesmtp").Value = txtSMTP.Text
        cmd.Parameters("peusername").Value = txtUsuario.Text
        cmd.Parameters("pepassword").Value = txtSenha.Text
        ' Booleans are stored as 1/0 integers, matching how carrega_tabs reads them back.
        cmd.Parameters("pchkconfirmaemail").Value = IIf(chkConfirmacao.Checked, 1, 0)

        If chkCopiaEmail.Checked Then
            cmd.Parameters("pecopia").Value = txtCopiaEmail.Text
        Else
            ' An unchecked copy option saves an empty ecopia, which reloads as unchecked.
            cmd.Parameters("pecopia").Value = ""
        End If

        ' Demo mode always stores "A"; otherwise "N" for optSmtpVelmerex and "C" for
        ' optSmtpCorretora, the values carrega_tabs maps back to the options.
        If wl_demo Then
            cmd.Parameters("pqualsmtp").Value = "A"
        Else
            cmd.Parameters("pqualsmtp").Value = IIf(optSmtpVelmerex.Checked, "N", "C")
        End If
        ' Val stops at the first non-digit, so "587" saves 587 and non-numeric text saves 0;
        ' consiste_campos only checks that the box is not empty.
        cmd.Parameters("pporta").Value = Val(txtPorta.Text)
        cmd.Parameters("pssl").Value = IIf(chkSSL.Checked, 1, 0)

        cmd.Parameters("pceponline").Value = IIf(optOnline.Checked, "S", "N")

        Dim cmd_contole As New OleDb.OleDbCommand

        cmd_contole.Connection = cn
        ' Marks the registration as not confirmed, stamps today's date and the new serial, and
        ' sets datawebservice seven days ahead, so a save on the 3rd of a month stores the 10th.
        ' Like the parametros update, it has no WHERE clause.
        cmd_contole.CommandText = "update controle set serialregistrada='N',datapregistro=@pdatapregistro,serial=@pserial,datawebservice=@pdatawebservice"
        cmd_contole.Parameters.Add("pdatapregistro", OleDb.OleDbType.Date)
        cmd_contole.Parameters.Add("pserial", OleDb.OleDbType.VarChar)
        cmd_contole.Parameters.Add("pdatawebservice", OleDb.OleDbType.Date)

        cmd_contole.Parameters("pdatapregistro").Value = Today
        cmd_contole.Parameters("pserial").Value = serial
        cmd_contole.Parameters("pdatawebservice").Value = Today.AddDays(7)

        Dim cmd_relatorio As New OleDb.OleDbCommand

        cmd_relatorio.Connection = cn
        cmd_relatorio.CommandText = "update parametros set relatorio=@prelatorio"
        cmd_relatorio.Parameters.Add("prelatorio", OleDb.OleDbType.Integer)
        cmd_relatorio.Parameters("prelatorio").Value = wn_relatorio

        Dim cmd_opcoes As New OleDb.OleDbCommand

        cmd_opcoes.Connection = cn
        cmd_opcoes.CommandText = "update parametros_opcoes set valor=@pvalor where codigo=@pcodigo"
        cmd_opcoes.Parameters.Add("pvalor", OleDb.OleDbType.Char)
        cmd_opcoes.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)

        ' Pushes any pending edit in the bound option list into DsetOutros before the loop below
        ' reads the ok column.
        ParametrosopcoesBindingSource.EndEdit()

        Dim x As Integer = 0

        Try

            ' A txtArqI value other than blank or "OK" is a path picked through
            ' cmdBuscaLogoI_Click, so a new file has to be copied.
            If optLogoEnvelope.Checked Then

                If Trim(txtArqI.Text) <> "OK" And Trim(txtArqI.Text) <> "" Then

                    Dim arqlogoi As New System.IO.FileInfo(txtArqI.Text)
                    Dim TestFile As System.IO.FileInfo

                    TestFile = New System.IO.FileInfo(txtArqI.Text)
                    If TestFile.Exists = False Then
                        mensagem("Arquivo selecionado como logotipo para impressão encontra-se ausente no momento. Verifique se o arquivo está na pasta selecionada. Caso tenha selecionado um arquivo de um outro computador, verifique sua conexão com a rede.")
                        ' Leaves without saving anything, and the form stays open.
                        Exit Sub
                    End If

                    ' The copy keeps only the last three characters of the picked path as its
                    ' extension: "C:\img\marca.gif" becomes logo_imp.gif. CopyTo with True
                    ' overwrites any earlier file of that name in the LogoCorretora folder.
                    Dim wc_nomelogoi As String = "logo_imp." & Mid(txtArqI.Text, Len(txtArqI.Text) - 2, 3)

                    cmd.Parameters("pnomelogo").Value = wc_nomelogoi

                    arqlogoi.CopyTo(wc_curdir & "\LogoCorretora\" & wc_nomelogoi, True)

                Else
                    ' No new file, so the name loaded at form open is kept; a txtArqI left blank
                    ' because the stored file was missing still saves that name.
                    cmd.Parameters("pnomelogo").Value = ds.Tables(0).Rows(0)("nomelogo")
                End If

            Else
                ' Choosing no logo clears the stored name; the file already in the folder is left
                ' in place.
                cmd.Parameters("pnomelogo").Value = ""
            End If

            ' Same handling for the email logo, which is copied as logo_email plus the last three
            ' characters of its path.
            If optLogoEmail.Checked Then
                If Trim(txtLogoEmail.Text) <> "OK" And Trim(txtLogoEmail.Text) <> "" Then

                    Dim arqlogoe As New System.IO.FileInfo(txtLogoEmail.Text)
                    Dim TestFile As System.IO.FileInfo

                    TestFile = New System.IO.FileInfo(txtLogoEmail.Text)
                    If TestFile.Exists = False Then
                        mensagem("Arquivo selecionado como logotipo para email encontra-se ausente no momento. Verifique se o arquivo está na pasta selecionada. Caso tenha selecionado um arquivo de um outro computador, verifique sua conexão com a rede.")
                        Exit Sub
                    End If

                    Dim wc_nomelogoe As String = "logo_email." & Mid(txtLogoEmail.Text, Len(txtLogoEmail.Text) - 2, 3)

                    cmd.Parameters("pnomelogoe").Value = wc_nomelogoe

                    arqlogoe.CopyTo(wc_curdir & "\LogoCorretora\" & wc_nomelogoe, True)

                Else
                    cmd.Parameters("pnomelogoe").Value = ds.Tables(0).Rows(0)("nomelogoe")
                End If
            Else
                cmd.Parameters("pnomelogoe").Value = ""
            End If

            abrir_cn()

            ' All four commands share this transaction, so a failure in any of them rolls back the
            ' parametros update and the option updates together.
            Dim tn As OleDb.OleDbTransaction = cn.BeginTransaction

            Try

                cmd.Transaction = tn
                cmd_contole.Transaction = tn
                cmd_relatorio.Transaction = tn
                cmd_opcoes.Transaction = tn

                cmd.ExecuteNonQuery()

                ' The registration reset runs only outside demo mode and only when the trimmed
                ' name or address differs from the values captured at load, so adding only a
                ' trailing space does not trigger it. The in-memory dsParametros rows are updated
                ' as well, so they match the reset at once.
                If wl_demo = False AndAlso (Trim(txtNome.Text) <> Trim(wc_nomeatual) Or Trim(txtEndereco.Text) <> Trim(wc_enderecoatual)) Then
                    cmd_contole.ExecuteNonQuery()
                    cmd_relatorio.ExecuteNonQuery()
                    dsParametros.Tables("parametros").Rows(0)("nome") = txtNome.Text
                    dsParametros.Tables("controle").Rows(0)("serialregistrada") = "N"
                    dsParametros.Tables("controle").Rows(0)("datapregistro") = Today
                End If

                ' Writes every option row back by codigo, turning ok True into "S" and anything
                ' else into "N".
                For x = 0 To DsetOutros.parametros_opcoes.Rows.Count - 1
                    With DsetOutros.parametros_opcoes.Rows(x)

                        If .Item("ok") = True Then
                            cmd_opcoes.Parameters("pvalor").Value = "S"
                        Else
                            cmd_opcoes.Parameters("pvalor").Value = "N"
                        End If

                        cmd_opcoes.Parameters("pcodigo").Value = .Item("codigo")

                        cmd_opcoes.ExecuteNonQuery()

                    End With
                Next

                tn.Commit()
                ' Clearing tn after the commit keeps the catch below from calling Rollback on a
                ' committed transaction if the reload fails.
                tn = Nothing

                ' The connection is closed and reopened before the shared dsParametros tables are
                ' refreshed from the saved data.
                cn.Close()
                abrir_cn()

                carrega_tabela("parametros_opcoes", "parametros_opcoes", "codigo", dsParametros)
                carrega_tabela("parametros", "parametros", "nome", dsParametros)

                cn.Close()

            Catch ex As Exception
                ' A failure inside the transaction is reported here and not rethrown, so execution
                ' continues to Me.Dispose and the form closes.
                If tn IsNot Nothing Then tn.Rollback()
                erro_comum()
            End Try

        Catch ex As Exception

            ' Reached from the logo checks and copies or from abrir_cn. When Err.Number is 57 the
            ' user gets the logo-location message with the support address read from dsParametros;
            ' any other error goes to erro_comum. Exit Sub keeps the form open in both cases.
            If Err.Number = 57 Then
                mensagem("Não foi possivel atualizar o logotipo da corretora. O logotipo não pode estar na Área de Trabalho (Desktop), bem como não pode ser um arquivo que esteja na pasta C:\RENSARA\LOGOCORRETORA. Caso o erro estiver ocorrendo memso assim, entre em contato com nosso suporte pelo email " & Trim(dsParametros.Tables("parametros").Rows(0)("suporte")) & ".")
            Else
                erro_comum()
            End If

            Exit Sub
        End Try

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' FileName is cleared before the dialog so that a cancelled dialog leaves it empty and nothing
    ''' changes. A chosen path replaces the "OK" marker in txtArqI, which makes cmdSalvar_Click copy
    ''' that file on save, and the preview shows it at once.
    ''' </summary>
    Private Sub cmdBuscaLogoI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscaLogoI.Click
        ofdLogoI.InitialDirectory = "c:\"
        ofdLogoI.Filter = "Imagens|(*.BMP;*.JPG;*.GIF;*.bmp;*.jpg;*.gif)"
        ofdLogoI.FilterIndex = 2
        ofdLogoI.FileName = ""
        ofdLogoI.ShowDialog()
        If ofdLogoI.FileName = "" Then
            Exit Sub
        End If
        txtArqI.Text = Trim(ofdLogoI.FileName)
        webLogoi.Navigate(txtArqI.Text)
    End Sub

    ''' <summary>
    ''' Uses the same ofdLogoI dialog as the print logo, filling txtLogoEmail and the email preview
    ''' instead.
    ''' </summary>
    Private Sub cmdLogoEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogoEmail.Click
        ofdLogoI.InitialDirectory = "c:\"
        ofdLogoI.Filter = "Imagens|(*.BMP;*.JPG;*.GIF;*.bmp;*.jpg;*.gif)"
        ofdLogoI.FilterIndex = 2
        ofdLogoI.FileName = ""
        ofdLogoI.ShowDialog()
        If ofdLogoI.FileName = "" Then
            Exit Sub
        End If
        txtLogoEmail.Text = Trim(ofdLogoI.FileName)
        webLogoEmail.Navigate(txtLogoEmail.Text)
    End Sub

    ''' <summary>
    ''' Shows the email logo picker frame only while this option is selected.
    ''' </summary>
    Private Sub optLogoEmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLogoEmail.CheckedChanged
        If optLogoEmail.Checked = True Then
            fraLogoEmail.Visible = True
        Else
            fraLogoEmail.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the print logo picker frame only while this option is selected.
    ''' </summary>
    Private Sub optLogoEnvelope_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLogoEnvelope.CheckedChanged
        If optLogoEnvelope.Checked = True Then
            fraLogoI.Visible = True
        Else
            fraLogoI.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Radio buttons raise CheckedChanged on the side that is checked and on the side that is
    ''' unchecked, so this one handler keeps the frames in step with either choice. In demo mode the
    ''' provider frame is always shown but disabled, as in Load.
    ''' </summary>
    Private Sub optSmtpVelmerex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSmtpVelmerex.CheckedChanged
        If wl_demo Then
            fraProvedor.Visible = True
            fraProvedor.Enabled = False
            fraGmail.Visible = False
        Else
            If optSmtpVelmerex.Checked = True Then
                fraProvedor.Visible = False
                fraGmail.Visible = True
            Else
                fraProvedor.Visible = True
                fraGmail.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores this form's name in the shared wc_formhelp before showing frmHelp.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    ''' <summary>
    ''' Checks the same four SMTP fields as consiste_campos, whichever SMTP option is selected, plus
    ''' a sender and a recipient for the test. htm is built first because envia_email sends whatever
    ''' the global htm holds. Both panels are shown only after a successful send.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        If txtSMTP.Text = "" Then
            mensagem("Informe o Servidor de SMTP da corretora.")
            Exit Sub
        End If

        If txtUsuario.Text = "" Then
            mensagem("Informe o Usuário da Conta de Email da corretora.")
            Exit Sub
        End If

        If txtSenha.Text = "" Then
            mensagem("Informe a Senha da Conta de Email da corretora.")
            Exit Sub
        End If

        If txtPorta.Text = "" Then
            mensagem("Informe a Porta para envio de email. A porta padrão é 25.")
            Exit Sub
        End If

        If Trim(txtRemeteTeste.Text) = "" Then
            mensagem("Informe o remetente do email de teste.")
            txtRemeteTeste.Focus()
            Exit Sub
        End If

        If Trim(txtTeste.Text) = "" Then
            mensagem("Informe o destinatário do email de teste.")
            txtTeste.Focus()
            Exit Sub
        End If

        monta_htm()

        If envia_email() Then

            PanelControl2.Visible = True
            PanelControl1.Visible = True
            mensagem("Email enviado com sucesso! Verifique se o destinatário recebeu a mensagem.")

        End If

    End Sub

    ''' <summary>
    ''' Sends the contents of htm from txtRemeteTeste to txtTeste using the typed server, account,
    ''' port and SSL setting. Any exception, such as a malformed address rejected by MailAddress, a
    ''' refused login or a timeout, is reported through erro_comum and turns into False.
    ''' </summary>
    Function envia_email() As Boolean

        Try

            ' mail is form-level, so recipients, headers and views from an earlier test are
            ' cleared before this one is built.
            mail.To.Clear()
            mail.CC.Clear()
            mail.Bcc.Clear()
            mail.Headers.Clear()
            mail.AlternateViews.Clear()

            mail.From = New MailAddress(txtRemeteTeste.Text)
            ' To.Add accepts a comma-separated list, so several test recipients can be typed in
            ' one box.
            mail.To.Add(txtTeste.Text)

            mail.Subject = "Teste de Envio RensaRa"

            Dim htmlView As AlternateView

            ' The body is sent only as an HTML alternate view with no explicit encoding.
            htmlView = AlternateView.CreateAlternateViewFromString(htm, Nothing, "text/html")
            mail.AlternateViews.Add(htmlView)

            smtp.Host = Trim(txtSMTP.Text)

            smtp.Credentials = New System.Net.NetworkCredential(txtUsuario.Text, txtSenha.Text)

            ' Val of non-numeric text gives 0, and SmtpClient rejects a port of 0 with an
            ' exception, which ends in the catch below.
            smtp.Port = Val(txtPorta.Text)

            smtp.EnableSsl = chkSSL.Checked

            ' Timeout is in milliseconds, so 600000 waits up to ten minutes before failing.
            smtp.Timeout = 600000

            smtp.Send(mail)

            Return True

        Catch ex As Exception

            erro_comum()
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Rebuilds the global htm from empty on each call, so repeated tests do not append to an
    ''' earlier body. The SMTP host and user name are inserted as typed. It always returns True.
    ''' </summary>
    Function monta_htm()

        htm = ""
        htm &= "<html><head>" & vbCrLf
        htm &= "<meta http-equiv='Content-Language' content='pt-br'>" & vbCrLf
        htm &= "<meta http-equiv='Content-Type' content='text/html; charset=utf-8'>" & vbCrLf

        htm &= "<META http-equiv=Content-Type content='text/html; charset=utf-8'>" & vbCrLf

        htm &= "<body bgcolor='#FFFFFF'>" & vbCrLf

        htm &= "<div align='center'>" & vbCrLf
        htm &= "<table border='0' width='600' cellpadding='0' cellspacing='0'>" & vbCrLf
        htm &= "<tr>" & vbCrLf
        htm &= "<td width='550' height='110' valign='top'>" & vbCrLf

        htm &= "<font face='Arial' size='3'>" & vbCrLf
        htm &= "<b>TESTE DE ENVIO DE EMAIL RENSARA</b>" & vbCrLf
        htm &= "<br>SMTP UTILIZADO: " & txtSMTP.Text & vbCrLf
        htm &= "<br>Usuário da Conta: " & txtUsuario.Text & " <br>" & vbCrLf
        htm &= "</td>" & vbCrLf
        htm &= "</tr>" & vbCrLf
        htm &= "</table>" & vbCrLf

        Return True

    End Function

    ''' <summary>
    ''' Probes the webdne service with a fixed consulta_cep call. Reaching the next line means the
    ''' service answered, so the online message is shown, and any exception shows the offline
    ''' message. The returned data set is not examined, and the online/offline option is not
    ''' changed.
    ''' </summary>
    Private Sub cmdVerificaCEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerificaCEP.Click

        Try

            Dim dsetWebservice As New DataSet

            Dim servico As New webdne.Service

            dsetWebservice = servico.consulta_cep(9821, 1, 2402400)

            MsgBox("Seu sistema está buscando a base de CEPs online, 100% atualizada.")

        Catch ex As Exception

            MsgBox("Seu sistema está utilizando a base de CEPs offline e pode estar desatualizada.")

        End Try

    End Sub
End Class
