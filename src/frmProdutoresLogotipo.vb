' Lets the user view and change the print and email signature images, their two checkboxes and the
' signature name for the producer row selected in frmProdutores.GridView2. On load, carrega_logos
' reads that row, stores its codprod in wn_codpro and shows any stored image found in
' wc_curdir\AssinaturaProdutor. The browse buttons put a chosen path in txtArqI or txtLogoEmail.
' These boxes act as markers for cmdSalvar_Click: "OK" means the stored file exists, an empty box
' means no usable file, and any other text is a new path to copy in. Saving runs two UPDATEs on cn
' keyed by wn_codpro and then copies the values into the grid's DataRow.
Imports System.IO
Imports System.Data.OleDb
Public Class frmProdutoresLogotipo
    ''' <summary>
    ''' Key of the producer being edited, set in carrega_logos and used as the WHERE value of both
    ''' UPDATEs, so loading must happen before saving.
    ''' </summary>
    Dim wn_codpro As Integer

    Private Sub frmProdutoresLogotipo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts both viewers on a blank page, so a missing or empty stored file leaves nothing
        ' displayed.
        webLogoi.Navigate("")
        webLogoEmail.Navigate("")
        carrega_logos()
    End Sub

    ''' <summary>
    ''' Always returns True, and the caller ignores the result. Because it reads another form's
    ''' dataset, frmProdutores must be open with a row selected.
    ''' </summary>
    Function carrega_logos()
        Dim arquivo As FileInfo
        Dim imagem_selecionada As String

        Dim arquivo_e As FileInfo
        Dim imagem_selecionada_e As String

        Dim linha As DataRow

        ' The row index comes from Rotinas.wn_linhadev for frmProdutores.GridView2.
        ' cmdSalvar_Click looks it up the same way again, so the grid selection must not change
        ' while this form is open.
        linha = frmProdutores.DsetCadastro.produtores.Rows(Rotinas.wn_linhadev(frmProdutores.GridView2))
        wn_codpro = linha.Item("codprod")
        'Carregando a logo de impressão
        If Not IsDBNull(linha.Item("logoi")) Then
            ' If the stored name is an empty string, the file check is skipped and txtArqI keeps
            ' whatever text it had.
            If linha.Item("logoi") <> "" Then
                imagem_selecionada = wc_curdir & "\AssinaturaProdutor\" & linha.Item("logoi")
                arquivo = New FileInfo(imagem_selecionada)
                If Not arquivo.Exists Then
                    mensagem("A assinatura selecionada para impressão está ausente. Verifique se o arquivo " & linha.Item("logoi") & " esta na pasta RensaRa\AssinaturaProdutor de seu Servidor.")
                    ' Clearing the marker tells cmdSalvar_Click there is nothing new to copy, so
                    ' the stored name kept in txtArqAtualI is written back unchanged.
                    txtArqI.Text = ""
                Else
                    webLogoi.Navigate(imagem_selecionada)
                    txtArqI.Text = "OK"
                End If
            End If
            ' The stored file name is kept here so that saving without choosing a new image
            ' rewrites the same value.
            txtArqAtualI.Text = linha.Item("logoi")
        Else
            txtArqAtualI.Text = ""
        End If
        'Carregando logo de email
        If Not IsDBNull(linha.Item("logoe")) Then
            If linha.Item("logoe") <> "" Then
                imagem_selecionada_e = wc_curdir & "\AssinaturaProdutor\" & linha.Item("logoe")
                arquivo_e = New FileInfo(imagem_selecionada_e)
                If Not arquivo_e.Exists Then
                    mensagem("A assinatura selecionada para email está ausente. Verifique se o arquivo " & linha.Item("logoe") & " esta na pasta RensaRa\AssinaturaProdutor de seu Servidor.")
                    txtLogoEmail.Text = ""
                Else
                    webLogoEmail.Navigate(imagem_selecionada_e)
                    txtLogoEmail.Text = "OK"
                End If
            End If
            txtArqAtualE.Text = linha.Item("logoe")
        Else
            txtArqAtualE.Text = ""
        End If

        ' Any nonzero value counts as checked. Saving writes only 1 or 0 back.
        If linha.Item("chkassi") = 0 Then
            chkAssI.Checked = False
        Else
            chkAssI.Checked = True
        End If
        If linha.Item("chkasse") = 0 Then
            chkAssE.Checked = False
        Else
            chkAssE.Checked = True
        End If

        If Not IsDBNull(linha.Item("nomeassi")) Then
            txtnomeassi.Text = linha.Item("nomeassi")
        Else
            txtnomeassi.Text = ""
        End If

        linha = Nothing
        Return True
    End Function

    Private Sub cmdBuscaLogoI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscaLogoI.Click
        ofdLogoI.InitialDirectory = "c:\"
        ofdLogoI.Filter = "Imagens|*.BMP;*.JPG;*.GIF;*.bmp;*.jpg;*.gif"
        ofdLogoI.FilterIndex = 2
        ofdLogoI.FileName = ""
        ofdLogoI.ShowDialog()

        ' FileName is reset before the dialog opens, so a cancelled dialog leaves it empty and the
        ' current marker and preview stay as they were.
        If ofdLogoI.FileName = "" Then
            Exit Sub
        Else
            ' Any path other than "OK" or empty marks the print image as new for cmdSalvar_Click.
            txtArqI.Text = Trim(ofdLogoI.FileName)
            webLogoi.Navigate(txtArqI.Text)
        End If
    End Sub
    ''' <summary>
    ''' Shares the ofdLogoI dialog with the print button, so it resets the same settings before use.
    ''' </summary>
    Private Sub cmdLogoEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogoEmail.Click
        ofdLogoI.InitialDirectory = "c:\"
        ofdLogoI.Filter = "Imagens|*.BMP;*.JPG;*.GIF;*.bmp;*.jpg;*.gif"
        ofdLogoI.FilterIndex = 2
        ofdLogoI.FileName = ""
        ofdLogoI.ShowDialog()

        If ofdLogoI.FileName = "" Then
            Exit Sub
        Else
            txtLogoEmail.Text = Trim(ofdLogoI.FileName)
            webLogoEmail.Navigate(txtLogoEmail.Text)
        End If
    End Sub
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        If MsgBox("Pode sair sem salvar ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then

            ' Closes the form without writing anything to the database or the grid row.
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        Dim arquivo_i As FileInfo
        Dim arquivo_e As FileInfo

        ' OleDb binds parameters by position, so the order of the Add calls must match the order
        ' of the placeholders in CommandText.
        Dim cmd_atualiza As New OleDbCommand   'Instancia cmd_atualiza como OleDbCommand
        cmd_atualiza.Connection = cn           'Conexao de cmd à cn
        'Cria marcadores para atualização logoi e chk associados a assinatura para impressão
        cmd_atualiza.CommandText = "update produtores set logoi=@plogoi,chkassi=@pchkassi,nomeassi=@pnomeassi where codprod=@pcodprod"
        cmd_atualiza.Parameters.Add("plogoi", OleDbType.VarChar)
        cmd_atualiza.Parameters.Add("pchkassi", OleDbType.Integer)
        cmd_atualiza.Parameters.Add("pnomeassi", OleDbType.VarChar)
        cmd_atualiza.Parameters.Add("pcodprod", OleDbType.Integer)
        cmd_atualiza.Parameters("pchkassi").Value = IIf(chkAssI.Checked, 1, 0)
        cmd_atualiza.Parameters("pnomeassi").Value = txtnomeassi.Text
        cmd_atualiza.Parameters("pcodprod").Value = wn_codpro

        Dim cmd_atualiza_e As New OleDbCommand   'Instancia cmd_atualiza_e como OleDbCommand
        cmd_atualiza_e.Connection = cn           'Conexao de cmd à cn
        'Cria marcadores para atualização logoe e chk associados a assinatura para email
        cmd_atualiza_e.CommandText = "update produtores set logoe=@plogoe,chkasse=@pchkasse where codprod=@pcodprod"
        cmd_atualiza_e.Parameters.Add("plogoe", OleDbType.VarChar)
        cmd_atualiza_e.Parameters.Add("pchkasse", OleDbType.Integer)
        cmd_atualiza_e.Parameters.Add("pcodprod", OleDbType.Integer)
        cmd_atualiza_e.Parameters("pchkasse").Value = IIf(chkAssE.Checked, 1, 0)
        cmd_atualiza_e.Parameters("pcodprod").Value = wn_codpro

        Dim arq_logo_i As String
        Dim arq_logo_e As String
        Dim arq_ass_i As String
        Dim arq_ass_e As String

        If txtArqI.Text = "" Then
            arq_ass_i = "C:"
        Else
            arq_ass_i = txtArqI.Text
        End If
        If txtLogoEmail.Text = "" Then
            arq_ass_e = "C:"
        Else
            arq_ass_e = txtLogoEmail.Text
        End If

        arquivo_i = New FileInfo(arq_ass_i)
        arquivo_e = New FileInfo(arq_ass_e)

        ' Only a newly chosen path is checked. This stops the save before any update runs if the
        ' file has vanished since it was picked.
        If Trim(txtArqI.Text) <> "OK" And Trim(txtArqI.Text) <> "" Then
            If Not arquivo_i.Exists Then
                mensagem("Arquivo selecionado como assinatura para impressão encontra-se ausente no momento. Verifique se o arquivo está na pasta selecionada. Caso tenha selecionado um arquivo de um outro computador, verifique sua conexão com a rede.")
                Exit Sub
            End If
        End If
        If Trim(txtLogoEmail.Text) <> "OK" And Trim(txtLogoEmail.Text) <> "" Then
            If Not arquivo_e.Exists Then
                mensagem("Arquivo selecionado como assinatura para email encontra-se ausente no momento. Verifique se o arquivo está na pasta selecionada. Caso tenha selecionado um arquivo de um outro computador, verifique sua conexão com a rede.")
                Exit Sub
            End If
        End If


        Try
            abrir_cn()
            'atualizando a logo de impressão
            If Trim(txtArqI.Text) <> "OK" And Trim(txtArqI.Text) <> "" Then
                ' The stored name is built from the producer code plus "i" and the last three
                ' characters of the path. For example, with code 42 and "C:\img\logo.jpg" (15
                ' characters), Mid(text, 13, 3) gives "jpg", so the name is "p" & strzeron(42, 5)
                ' & "i.jpg". The dialog filter lists only three-letter extensions.
                arq_logo_i = "p" & strzeron(wn_codpro, 5) & "i." & Mid(txtArqI.Text, Len(txtArqI.Text) - 2, 3)
                ' Overwriting is allowed, so saving again with the same extension replaces the
                ' earlier copy under the same name.
                arquivo_i.CopyTo(wc_curdir & "\AssinaturaProdutor\" & arq_logo_i, True) 'copiando o arquivo para a pasta AssinaturaProdutor do sistema
                cmd_atualiza.Parameters("plogoi").Value = arq_logo_i
                cmd_atualiza.ExecuteNonQuery()

                'atualizando o nome da imagem na grid após clicar no botão salva.

                Dim linha_i As DataRow
                ' Writes the new name into the grid's row so frmProdutores shows it without
                ' reloading from the database.
                linha_i = frmProdutores.DsetCadastro.produtores.Rows(Rotinas.wn_linhadev(frmProdutores.GridView2))
                linha_i.Item("logoi") = arq_logo_i
                linha_i = Nothing
            Else
                ' The UPDATE still runs when the image is unchanged, because this same command
                ' also saves chkassi and nomeassi.
                cmd_atualiza.Parameters("plogoi").Value = txtArqAtualI.Text
                cmd_atualiza.ExecuteNonQuery()
            End If

            'atualizando a logo de email
            If Trim(txtLogoEmail.Text) <> "OK" And Trim(txtLogoEmail.Text) <> "" Then
                arq_logo_e = "p" & strzeron(wn_codpro, 5) & "e." & Mid(txtLogoEmail.Text, Len(txtLogoEmail.Text) - 2, 3)
                arquivo_e.CopyTo(wc_curdir & "\AssinaturaProdutor\" & arq_logo_e, True) 'copiando o arquivo para a pasta AssinaturaProdutor do sistema
                cmd_atualiza_e.Parameters("plogoe").Value = arq_logo_e
                cmd_atualiza_e.ExecuteNonQuery()

                'atualizando o nome da imagem na grid após clicar no botão salva.

                Dim linha_e As DataRow
                linha_e = frmProdutores.DsetCadastro.produtores.Rows(Rotinas.wn_linhadev(frmProdutores.GridView2))
                linha_e.Item("logoe") = arq_logo_e
                linha_e = Nothing
            Else
                ' As above, this runs so that chkasse is saved even when the email image is not
                ' replaced.
                cmd_atualiza_e.Parameters("plogoe").Value = txtArqAtualE.Text
                cmd_atualiza_e.ExecuteNonQuery()
            End If

            ' The grid row is updated only after both UPDATEs finish, so a failure leaves the
            ' checkboxes and name in the grid as they were.
            cn.Close()
            'atualizando as opções de assinatura na grid após clicar no botão salva.
            Dim linha As DataRow
            linha = frmProdutores.DsetCadastro.produtores.Rows(Rotinas.wn_linhadev(frmProdutores.GridView2))
            linha.Item("chkassi") = IIf(chkAssI.Checked, 1, 0)
            linha.Item("chkasse") = IIf(chkAssE.Checked, 1, 0)
            linha.Item("nomeassi") = txtnomeassi.Text
            linha = Nothing

        Catch ex As Exception
            ' The connection is closed here because the error may occur after abrir_cn has opened
            ' it.
            If cn.State = ConnectionState.Open Then cn.Close()
            ' Err is filled from the caught exception. This error number gets a specific message
            ' that includes the support contact from row 0 of the parametros table.
            If Err.Number = 57 Then
                mensagem("Não foi possivel atualizar a assinatura do produtor. O arquivo com a assinatura não pode estar na Área de Trabalho (Desktop), bem como não pode ser um arquivo que esteja na pasta C:\RENSARA\ASSINATURAPRODUTOR. Caso o erro estiver ocorrendo memso assim, entre em contato com nosso suporte pelo email " & Trim(dsParametros.Tables("parametros").Rows(0).Item("suporte")) & ".")
            Else
                mensagem_erro(Err.Description, Err.Number)
            End If
            ' On any error the form stays open with its inputs intact, so the user can try again.
            Exit Sub
        End Try

        ' Closes the form only after a fully successful save.
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name to frmHelp through the shared wc_formhelp variable before
        ' showing it.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
