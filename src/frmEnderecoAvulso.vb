''' <summary>
''' Builds a list of typed-in addresses and prints them as envelopes. Incluir requires recipient,
''' address and city, appends the trimmed fields to dbgEnvio and clears the inputs, and Excluir
''' drops the current grid row. The envelope button needs at least one row and stops unless
''' frmSelecionaEnvelope sets wl_confirma, which is reset to False first. Each grid row becomes a
''' dsCarta.Cartas row, with city and state joined by " - " and Carne "S" when ticked. The page
''' takes the wn_env size globals and the address block is centred: height 1000, top band 100,
''' footer 100, block 200 gives (1000-600)/2-50 = 150, less wn_subir.
''' </summary>
Public Class frmEnderecoAvulso

    Private Sub frmEnderecoAvulso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbgEnvio.Rows.Clear()
        limpa_campos()
    End Sub

    Function limpa_campos()
        txtDestinatario.Clear()
        txtEndereco.Clear()
        txtBairro.Clear()
        txtCidade.Clear()
        txtEstado.Clear()
        txtCep.Clear()
        chkCarne.Checked = False
        txtDestinatario.Focus()
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        If Trim(txtDestinatario.Text) = "" Then
            mensagem("Informe o destinatário.")
            txtDestinatario.Focus()
            Exit Sub
        End If
        If Trim(txtEndereco.Text) = "" Or Trim(txtCidade.Text) = "" Then
            mensagem("Informe o endereço e a cidade.")
            txtEndereco.Focus()
            Exit Sub
        End If
        Dim i As Integer = dbgEnvio.Rows.Add()
        dbgEnvio.Item("DESTINATARIO", i).Value = Trim(txtDestinatario.Text)
        dbgEnvio.Item("ENDERECO", i).Value = Trim(txtEndereco.Text)
        dbgEnvio.Item("BAIRRO", i).Value = Trim(txtBairro.Text)
        dbgEnvio.Item("CIDADE", i).Value = Trim(txtCidade.Text)
        dbgEnvio.Item("ESTADO", i).Value = Trim(txtEstado.Text)
        dbgEnvio.Item("CEP", i).Value = Trim(txtCep.Text)
        dbgEnvio.Item("CARNE", i).Value = chkCarne.Checked
        limpa_campos()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If dbgEnvio.CurrentRow Is Nothing Then Exit Sub
        dbgEnvio.Rows.Remove(dbgEnvio.CurrentRow)
    End Sub

    Private Sub cmdEnvelope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnvelope.Click
        If dbgEnvio.Rows.Count = 0 Then
            mensagem("Inclua ao menos um endereço.")
            Exit Sub
        End If
        wl_confirma = False
        frmSelecionaEnvelope.ShowDialog()
        If Not wl_confirma Then Exit Sub

        Dim dsEnv As New dsCarta
        Dim rpt As New rptEnvelope
        For i As Integer = 0 To dbgEnvio.Rows.Count - 1
            dsEnv.Cartas.Rows.Add()
            dsEnv.Cartas.Rows(i).Item("Cliente") = dbgEnvio.Item("DESTINATARIO", i).Value
            dsEnv.Cartas.Rows(i).Item("Endereco") = dbgEnvio.Item("ENDERECO", i).Value
            dsEnv.Cartas.Rows(i).Item("Bairro") = dbgEnvio.Item("BAIRRO", i).Value
            dsEnv.Cartas.Rows(i).Item("Cidade") = dbgEnvio.Item("CIDADE", i).Value & " - " & dbgEnvio.Item("ESTADO", i).Value
            dsEnv.Cartas.Rows(i).Item("CEP") = dbgEnvio.Item("CEP", i).Value
            If dbgEnvio.Item("CARNE", i).Value = True Then dsEnv.Cartas.Rows(i).Item("Carne") = "S"
        Next
        rpt.DataSource = dsEnv


        Dim wr_par As DataRow = dsParametros.Tables("parametros").Rows(0)
        With rpt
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
            If wc_envimprimelogo = "S" And Trim(wr_par.Item("nomelogo").ToString) <> "" Then
                Try
                    .pctLogo.Image = New Bitmap(wc_curdir & "\LogoCorretora\" & Trim(wr_par.Item("nomelogo").ToString))
                Catch ex As Exception
                    mensagem("Arquivo com o logotipo da corretora ausente. Verifique as preferências.")
                End Try
            End If
            .celCorretora.Text = ""
            .celEndCorretora.Text = ""
            If wc_envimprimerodape = "S" Then
                If wc_envusacorretora = "S" Then
                    .celCorretora.Text = wr_par.Item("nome").ToString
                    .celEndCorretora.Text = Trim(wr_par.Item("endereco").ToString) & " - " & wr_par.Item("cidade").ToString & " - " & wr_par.Item("estado").ToString & " - " & wr_par.Item("cep").ToString
                Else
                    .celCorretora.Text = wc_envcorretora
                    .celEndCorretora.Text = wc_envendereco
                End If
                If wc_envimprimenome = "N" Then .celCorretora.Text = ""
            End If
            .tabRodape.Width = wn_envlargura - 200
            .tabRodape.Location = New System.Drawing.Point(0, 0)
        End With
        rpt.ShowPreview()
        rpt.ShowPreview()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
