''' <summary>
''' Prints an envelope for one address of client wn_codcli. On load the form lists the client's
''' addresses and focuses the default one. Printing first shows frmSelecionaEnvelope and stops
''' unless wl_confirma comes back True. It then fills a one-row dsCarta, sizes and lays out
''' rptEnvelope from the envelope globals and the parameters table, and opens the preview.
''' </summary>
Public Class frmBuscaEnvelope

    Private Sub frmBuscaEnvelope_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblCliente.Text = wc_subtituloatalhorapido
        EnderecosclienteTableAdapter.Connection = cn
        Try
            EnderecosclienteTableAdapter.Fill(DsetCliente.enderecoscliente, wn_codcli)
        Catch ex As Exception
            erro_comum()
        End Try
        ' The default address comes first in focus.
        For i As Integer = 0 To DsetCliente.enderecoscliente.Rows.Count - 1
            ' If several addresses are marked "S", the last one in the table keeps the focus.
            If DsetCliente.enderecoscliente.Rows(i).Item("padrao").ToString = "S" Then GridView1.FocusedRowHandle = i
        Next
    End Sub

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then
            mensagem("Cliente sem endereço cadastrado.")
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        ' frmSelecionaEnvelope sets the envelope size and options in the wn_env*/wc_env* globals.
        wl_confirma = False
        frmSelecionaEnvelope.ShowDialog()
        If Not wl_confirma Then Exit Sub

        Dim dsEnv As New dsCarta
        Dim rpt As New rptEnvelope
        With DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))
            dsEnv.Cartas.Rows.Add()
            dsEnv.Cartas.Rows(0).Item("Cliente") = wc_subtituloatalhorapido
            ' The inner Trim removes the gap left by a blank street name, and the outer one
            ' removes the trailing space left by an empty complement. For example, "RUA", "A",
            ' "10" and "" give "RUA A 10".
            dsEnv.Cartas.Rows(0).Item("Endereco") = Trim(Trim(.Item("tipologradouro").ToString & " " & .Item("logradouro").ToString) & " " & .Item("numero").ToString & " " & .Item("complemento").ToString)
            dsEnv.Cartas.Rows(0).Item("Bairro") = .Item("bairro").ToString
            dsEnv.Cartas.Rows(0).Item("Cidade") = Trim(.Item("cidade").ToString) & " - " & .Item("estado").ToString
            dsEnv.Cartas.Rows(0).Item("CEP") = .Item("cep").ToString
            If chkCarne.Checked Then dsEnv.Cartas.Rows(0).Item("Carne") = "S"
        End With
        rpt.DataSource = dsEnv

        ' Broker name, address and logo file name come from the first row of the parameters table.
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
            ' Centres the address block vertically in the space left after header, footer, block
            ' and 200 units, then raises it by 50. With height 1000, header 100, footer 100 and
            ' block 200: (1000-100-100-200-200)/2-50 = 150. wn_subir moves the block further up,
            ' and the / result is rounded to Integer on assignment.
            Dim posend As Integer = (wn_envaltura - .PagTopo.Height - .pagRodape.Height - .tabEndereco.Height - 200) / 2 - 50
            Dim poslin As Integer = (wn_envlargura - .tabEndereco.Width - 200) / 2
            .tabEndereco.Location = New System.Drawing.Point(poslin, posend - wn_subir)
            ' The booklet picture sits just under the address block, 100 units in from the block's
            ' right edge.
            .pctCarne.Location = New System.Drawing.Point(poslin + .tabEndereco.Width - 100, posend + .tabEndereco.Height)
            .pctLogo.Image = Nothing
            ' A missing or unreadable logo file only shows a message; the envelope still prints,
            ' without the logo.
            If wc_envimprimelogo = "S" And Trim(wr_par.Item("nomelogo").ToString) <> "" Then
                Try
                    .pctLogo.Image = New Bitmap(wc_curdir & "\LogoCorretora\" & Trim(wr_par.Item("nomelogo").ToString))
                Catch ex As Exception
                    mensagem("Arquivo com o logotipo da corretora ausente. Verifique as preferências.")
                End Try
            End If
            ' Footer texts are cleared first, so they stay empty unless footer printing is on.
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
                ' "N" keeps the address line but blanks the broker name.
                If wc_envimprimenome = "N" Then .celCorretora.Text = ""
            End If
            .tabRodape.Width = wn_envlargura - 200
            .tabRodape.Location = New System.Drawing.Point(0, 0)
        End With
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
