Partial Public Class frmMalaPadrao

    ' Filter panel in its initial state; the grid shows the columns the letter type uses.
    Function monta_filtro()
        ' Each optional filter starts unchecked with its selector disabled, so the panel opens
        ' with no criterion active apart from the producer rule below and the registered-email
        ' check.
        chkRamo.Checked = False
        cmbRamo.Enabled = False
        chkSeguradora.Checked = False
        cmbSeguradora.Enabled = False
        ' For a producer user, the producer filter is forced on and its check box is locked, so it
        ' cannot be unchecked. Other users start with it off.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            chkProdutor.Enabled = False
            chkProdutor.Checked = True
            cmbProdutor.Enabled = True
        Else
            chkProdutor.Enabled = True
            chkProdutor.Checked = False
            cmbProdutor.Enabled = False
        End If
        chkBase.Checked = False
        cmbBase.Enabled = False
        chkDia.Checked = False
        cmbDia.Enabled = False
        ' The index is the day of the month minus one, so on the 15th item 14 is selected. cmbDia
        ' must list the days in order, starting at 1.
        cmbDia.SelectedIndex = Today.Day - 1
        chkInicio.Checked = False
        chkFinal.Checked = False
        dteInicio.EditValue = Today
        ' The default date range runs from today to thirty days ahead. Both pickers stay disabled
        ' until their check boxes are ticked.
        dteFinal.EditValue = Today.AddDays(30)
        dteInicio.Enabled = False
        dteFinal.Enabled = False
        ' The current month is preselected only when cmbMes holds the twelve months filled in
        ' carrega_combos. For example, March selects index 2. Type 5 lists apoiorastreador rows
        ' instead, so it is left alone.
        If wn_tipocarta <> 5 And cmbMes.Items.Count = 12 Then cmbMes.SelectedIndex = Today.Month - 1
        chkEmailCadastrado.Checked = True

        ' The columns of both grids are toggled in the same way. Type 6 shows the instalment,
        ' value and payment method columns. Types 1, 3, 5 and 6 show the insurer and the item. The
        ' date column also shows for type 4, and the birth date shows only for type 2.
        Dim wl_parcela As Boolean = (wn_tipocarta = 6)
        Dim wl_seguro As Boolean = (wn_tipocarta = 1 Or wn_tipocarta = 3 Or wn_tipocarta = 5 Or wn_tipocarta = 6)
        PARCELAF.Visible = wl_parcela
        VALORF.Visible = wl_parcela
        FORMAF.Visible = wl_parcela
        SEGURADORAF.Visible = wl_seguro
        BEMF.Visible = wl_seguro
        DATAF.Visible = wl_seguro Or wn_tipocarta = 4
        NASCIMENTO.Visible = (wn_tipocarta = 2)
        PARCELA.Visible = wl_parcela
        VALOR.Visible = wl_parcela
        FORMA.Visible = wl_parcela
        SEGURADORA.Visible = wl_seguro
        BEM.Visible = wl_seguro
        DATA.Visible = wl_seguro Or wn_tipocarta = 4
        Return True
    End Function

    ' Colours of cmbCor on the preview panels (an error leaves the preview as it was).
    Function posiciona_preview()
        Try
            With ds.Tables("cartas_cores").Rows(cmbCor.SelectedIndex)
                ' Without a frame, the preview border is white, which matches what cmdEnviar_Click
                ' sends. A SelectedIndex of -1 makes Rows throw, and the Catch leaves the preview
                ' unchanged.
                Dim wc_cor As String = IIf(chkMoldura.Checked, .Item("borda"), "white")
                pnlLinha1.BackColor = Color.FromName(wc_cor)
                pnlLinha2.BackColor = Color.FromName(wc_cor)
                pnlLinha3.BackColor = Color.FromName(wc_cor)
                pnlColuna1.BackColor = Color.FromName(wc_cor)
                pnlColuna2.BackColor = Color.FromName(wc_cor)
                lblTit.ForeColor = Color.FromName(.Item("letracliente"))
                lblDes.ForeColor = Color.FromName(.Item("letracarta"))
                pnlTit.BackColor = Color.FromName(.Item("fundocliente"))
                pnlDes.BackColor = Color.FromName(.Item("fundocarta"))
            End With
        Catch ex As Exception
        End Try
        Return True
    End Function

    ' The HTML letter (htm) for row x of dbgEnvio, from what cmdEnviar_Click sets; images by content id.
    Function monta_htm(ByVal x As Integer)
        ' The first parametros row supplies the brokerage header: name, address, phone and
        ' website.
        Dim wk_row As DataRow = ds.Tables("parametros").Rows(0)
        Dim wc_datacarta As String = wc_data
        ' For type 2, the date line uses the DATACARTA that inclui_email stored, giving "city,
        ' dd/mm/yyyy". AndAlso ensures that the cell is read only for that type. Every other type
        ' keeps wc_data, the city and today's date.
        If wn_tipocarta = 2 AndAlso Trim(Convert.ToString(dbgEnvio.Item("DATACARTA", x).Value)) <> "" Then
            wc_datacarta = wk_row.Item("cidade").ToString & ", " & dbgEnvio.Item("DATACARTA", x).Value
        End If
        ' Plain assignment restarts the shared htm buffer, so each row's letter replaces the
        ' previous one before envia_email reads it.
        htm = "<html><head>" & vbCrLf
        htm &= "<meta http-equiv='Content-Type' content='text/html; charset=utf-8'>" & vbCrLf
        htm &= "<title>" & wc_titulo & "</title></head>" & vbCrLf
        htm &= "<body bgcolor='#FFFFFF'><div align='center'>" & vbCrLf

        ' TOPO: dados da corretora e logotipo
        htm &= "<table border='0' width='620' cellpadding='0' cellspacing='0'><tr>" & vbCrLf
        htm &= "<td width='310' height='110' valign='top'><font face='Arial' size='1'>" & vbCrLf
        htm &= "<b>" & wk_row.Item("nome").ToString & "</b>" & vbCrLf
        htm &= "<br>" & wk_row.Item("endereco").ToString & vbCrLf
        htm &= "<br>" & wk_row.Item("cidade").ToString & " - " & wk_row.Item("estado").ToString & " - " & wk_row.Item("cep").ToString & vbCrLf
        If Trim(wk_row.Item("fone").ToString) <> "" Then htm &= "<br>" & wk_row.Item("fone").ToString & vbCrLf
        ' The address shown is wc_remetente, which may be the producer's email rather than the
        ' brokerage's.
        htm &= "<br>Email: <a href='mailto:" & wc_remetente & "'>" & wc_remetente & "</a>" & vbCrLf
        If Trim(wk_row.Item("website").ToString) <> "" Then
            htm &= "<br>Site: <a href='http://" & Trim(wk_row.Item("website").ToString) & "'>" & Trim(wk_row.Item("website").ToString) & "</a>" & vbCrLf
        End If
        ' The contact line appears only when the producer option is chosen and the row has a
        ' producer name.
        If optProdutor.Checked AndAlso Trim(Convert.ToString(dbgEnvio.Item("PRODUTOR", x).Value)) <> "" Then
            htm &= "<br>Contato: " & dbgEnvio.Item("PRODUTOR", x).Value & " " & Convert.ToString(dbgEnvio.Item("FONEPRODUTOR", x).Value) & vbCrLf
        End If
        htm &= "</font></td>" & vbCrLf
        ' The logo cell exists only when a logo file was found. Its cid:logocorretora must match
        ' the ContentId given in envia_email, and it is scaled to fit 200 x 100.
        If wc_logoCorretora <> "" Then
            htm &= "<td width='310' height='110' align='right'><img border='0' src='cid:logocorretora' " & tamanho_imagem(wc_logoCorretora, 200, 100) & "></td>" & vbCrLf
        End If
        htm &= "</tr></table>" & vbCrLf
        htm &= "<hr color='#000000' width='620' size='2'>" & vbCrLf
        htm &= "<table border='0' width='620' cellpadding='2' cellspacing='0'><tr><td>" & vbCrLf
        htm &= "<p align='right'><font face='Arial' style='font-size: 9pt'>" & wc_datacarta & "</font></td></tr></table>" & vbCrLf

        ' CLIENTE, TÍTULO E TEXTO
        linha1("<b>" & dbgEnvio.Item("CLIENTE", x).Value & "</b>", wc_letracliente, wc_fundocliente, "left", 9)
        htm &= "&nbsp;" & vbCrLf
        ' The title uses wn_fontetitulo, which is the body size plus three. The body uses
        ' wc_fonte. Val turns both strings into numbers.
        linha1("<b>" & wc_titulo & "</b>", wc_letracarta, wc_fundocarta, "center", Val(wn_fontetitulo))
        htm &= "&nbsp;" & vbCrLf
        linha1(wc_carta & detalhes_htm(x), wc_letracarta, wc_fundocarta, wc_alinha, Val(wc_fonte))

        ' ASSINATURA
        If wc_Assinatura <> "" Or Trim(wc_NomeAssinatura) <> "" Then
            ' The signature block is written when there is either an image or a signer name. The
            ' name line appears even without an image.
            htm &= "<table border='0' width='620' cellpadding='10' cellspacing='0'><tr><td align='center'>" & vbCrLf
            If wc_Assinatura <> "" Then htm &= "<img border='0' src='cid:assinatura' " & tamanho_imagem(wc_Assinatura, 250, 100) & "><br>" & vbCrLf
            htm &= "<font face='Arial' style='font-size: 9pt'>" & wc_NomeAssinatura & "</font></td></tr></table>" & vbCrLf
        End If
        htm &= "</div></body></html>" & vbCrLf
        Return True
    End Function

    ' Dados do seguro, da parcela ou do item que a rotina traz para o cliente.
    Function detalhes_htm(ByVal x As Integer) As String
        Dim wc_det As String = ""
        Dim wc_rotulo As String = "Data"
        Select Case wn_tipocarta
            Case 1
                wc_rotulo = "Vencimento do seguro"
            Case 3
                wc_rotulo = "Mês de licenciamento"
            Case 4
                wc_rotulo = "Validade da CNH"
            Case 6
                wc_rotulo = "Vencimento"
        End Select
        ' The array holds pairs of a dbgEnvio column and its label, and Step 2 walks those pairs.
        ' DIVERSO has an empty label, so its value is printed without a prefix.
        Dim wc_campos() As String = {"SEGURADORA", "Seguradora", "BEM", "Bem Segurado", "DATA", wc_rotulo, "PARCELA", "Parcela", "VALOR", "Valor", "FORMA", "Forma de Pagamento", "DIVERSO", ""}
        For i As Integer = 0 To wc_campos.Length - 1 Step 2
            ' Convert.ToString turns Nothing and DBNull into "", so empty cells add no line.
            Dim wc_valor As String = Trim(Convert.ToString(dbgEnvio.Item(wc_campos(i), x).Value))
            If wc_valor <> "" Then wc_det &= "<br>" & IIf(wc_campos(i + 1) = "", "", wc_campos(i + 1) & ": ") & wc_valor
        Next
        ' The extra break puts a blank line between the letter text and the details. For example,
        ' an insurer "X" alone gives "<br><br>Seguradora: X".
        If wc_det <> "" Then wc_det = "<br>" & wc_det
        Return wc_det
    End Function

    Function linha1(ByVal texto As String, ByVal corletra As String, ByVal corfundo As String, ByVal alinha As String, ByVal wn_fonte As Integer)
        ' Each call appends one bordered one-cell table to htm, and wc_borda sets every border
        ' colour.
        htm &= "<table border='1' width='620' cellpadding='10' bordercolorlight='" & wc_borda & "' bordercolordark='" & wc_borda & "' cellspacing='0' style='border-collapse: collapse'>" & vbCrLf
        htm &= "<tr><td width='620' bgcolor='" & corfundo & "' bordercolor='" & wc_borda & "'>" & vbCrLf
        ' A size of zero or less falls back to 9pt. For example, an empty wc_fonte gives Val 0,
        ' which becomes 9.
        htm &= "<p align='" & alinha & "'><font face='Arial' color='" & corletra & "' style='font-size: " & IIf(wn_fonte > 0, wn_fonte, 9) & "pt'>" & vbCrLf
        htm &= texto & "</font></td></tr></table>" & vbCrLf
        Return True
    End Function

    ' Width and height attributes that fit the image into wn_maxlargura x wn_maxaltura.
    Function tamanho_imagem(ByVal wc_arquivo As String, ByVal wn_maxlargura As Integer, ByVal wn_maxaltura As Integer) As String
        Try
            ' Using disposes the image, so the file is not held open after its size is read.
            Using img As System.Drawing.Image = System.Drawing.Image.FromFile(wc_arquivo)
                ' The factor is the smaller of the width and height ratios, capped at 1 so that
                ' small images are never enlarged. For example, a 400 x 100 image in a 200 x 100
                ' box gives ratios 0.5 and 1, a factor of 0.5, and a result of width 200 and
                ' height 50.
                Dim wn_fator As Double = Math.Min(1, Math.Min(wn_maxlargura / img.Width, wn_maxaltura / img.Height))
                Return "width='" & CInt(img.Width * wn_fator) & "' height='" & CInt(img.Height * wn_fator) & "'"
            End Using
        Catch ex As Exception
            ' When the file cannot be read, no size attributes are written, and the image keeps
            ' its natural size.
            Return ""
        End Try
    End Function

End Class
