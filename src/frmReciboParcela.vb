' Builds and previews a payment receipt for one installment of the proposal focused in
' frmSegPropostas' grid. Load opens the connection, fills ds with the client, parameters, document
' types, default city and print defaults, and sets up the form fields. cmdConfirma then copies the
' form into a one-row reciboapolice table and sets up rptReciboParcela. It saves the typed title
' and notes back as print defaults and shows the preview. ds and the two cached client fields are
' filled in Load and read later by the click handlers, so Load must run first.
Imports System.Math
Imports System.Data.OleDb
Public Class frmReciboParcela
    ''' <summary>
    ''' Holds the tables filled in Load. Both click handlers read row 0 of cliente, parametros and
    ''' padroesimpressao, so each must have at least one row.
    ''' </summary>
    Private ds As New DataSet
    Private Sub frmReciboParcela_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus, so focus returns to the confirm button
        ' each time.
        cmdConfirma.Focus()
    End Sub
    Private Sub frmReciboParcela_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wi As Integer
        ' City, date and signer name start out printed; unchecking a box leaves that receipt
        ' column unset.
        chkCidade.Checked = True
        chkData.Checked = True
        chkNome.Checked = True
        ' Hidden until payment form 2 is chosen; see lookForma_EditValueChanged.
        pnlBanco.Visible = False
        criar_tabela("cliente", ds)
        criar_tabela("parametros", ds)
        criar_tabela("apoiotipodocumento", ds)
        criar_tabela("cidade", ds)
        criar_tabela("padroesimpressao", ds)
        Dim cmm As New OleDbCommand
        cmm.Connection = cn
        ' City from the client's default address (padrao='S'). When no row matches, the city
        ' stored in parametros is used further down.
        cmm.CommandText = "select cidade from enderecoscliente where padrao='S' and codcli=@pcodcli"
        cmm.Parameters.Add("pcodcli", OleDbType.Integer)
        cmm.Parameters("pcodcli").Value = wn_codcli
        ' The fills from here to cn.Close all share this one open connection.
        abrir_cn()
        carrega_tabela_pint("cliente", "clientes", "nome", ds, "codcli", wn_codcli)
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome,cidade from parametros")
        carrega_tabela("apoiotipodocumento", "apoiotipodocumento", "codigo", ds)
        Dim da As New OleDbDataAdapter(cmm)
        da.Fill(ds.Tables("cidade"))
        Seg_parcelasTableAdapter.Connection = cn
        ' Installments are filtered by CHAVEPROPOSTA of the proposal row, found by using the
        ' grid's focused row handle as the index into dsPropostas.Tables(0).
        Seg_parcelasTableAdapter.Fill(DsDevSeguros.seg_parcelas, CInt(frmSegPropostas.dsPropostas.Tables(0).Rows(frmSegPropostas.GridView1.FocusedRowHandle).Item("CHAVEPROPOSTA")))
        ApoiobancoTableAdapter.Connection = cn
        ApoiobancoTableAdapter.Fill(Me.DsDevSeguros.apoiobanco)
        ApoioformapagTableAdapter.Connection = cn
        ApoioformapagTableAdapter.Fill(Me.DsDevSeguros.apoioformapag)
        carrega_tabela_cm("padroesimpressao", "padroesimpressao", "titreciboparcela", ds, "select titreciboparcela,obsreciboparcela from padroesimpressao")
        cn.Close()
        ' The broker is the default signer. The client's name and document are cached below for
        ' when the other option is picked.
        optCorretora.Checked = True
        chkRG.Checked = False
        wc_nomeclienteaux = ""
        wc_rgclienteaux = ""
        ' Only clients with pessoa "F" can print the document number; for any other value the
        ' field is disabled and blanked.
        If ds.Tables("cliente").Rows(0).Item("pessoa") = "F" Then
            chkRG.Enabled = True
            txtRG.Enabled = True
        Else
            chkRG.Enabled = False
            txtRG.Enabled = False
            txtRG.Text = ""
        End If
        With frmSegPropostas
            txtApolice.Text = .dsPropostas.Tables(0).Rows(.GridView1.FocusedRowHandle).Item("NAPOLICE")
            txtProposta.Text = .dsPropostas.Tables(0).Rows(.GridView1.FocusedRowHandle).Item("NPROPOSTA")
        End With
        ' The label takes the description of the type whose code equals the client's tipodoc. If
        ' several match, the last one wins; if none match, the label keeps its current text.
        For wi = 0 To ds.Tables("apoiotipodocumento").Rows.Count - 1
            If ds.Tables("apoiotipodocumento").Rows(wi).Item("codigo") = ds.Tables("cliente").Rows(0).Item("tipodoc") Then
                lblRG.Text = ds.Tables("apoiotipodocumento").Rows(wi).Item("descricao")
            End If
        Next

        If ds.Tables("cidade").Rows.Count = 0 Then
            txtCidade.Text = ds.Tables("parametros").Rows(0).Item("cidade")
        Else
            txtCidade.Text = ds.Tables("cidade").Rows(0).Item("cidade")
        End If
        dteInicio.DateTime = Today
        ' Cached so optCorretora_CheckedChanged can restore the client's name and document when
        ' the signer is switched away from the broker.
        wc_nomeclienteaux = ds.Tables("cliente").Rows(0).Item("nome")
        wc_rgclienteaux = ds.Tables("cliente").Rows(0).Item("numdoc")
        txtNome.Text = ds.Tables("parametros").Rows(0).Item("nome")
        txtRG.Text = ""
        lookForma.ItemIndex = 0
        lookBanco.ItemIndex = 0
        txtAgencia.Text = ""
        txtConta.Text = ""
        txtCheque.Text = ""
        ' Title and notes come from the defaults that cmdConfirma_Click writes back on each
        ' confirm.
        txtTitulo.Text = ds.Tables("padroesimpressao").Rows(0).Item("titreciboparcela")
        menObs.Text = ds.Tables("padroesimpressao").Rows(0).Item("obsreciboparcela")
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim wds As New dsRenovacoes
        Dim wrpt As rptReciboParcela
        Dim wc_forma As String
        ' A single row is added, and every Item below writes to row 0.
        wds.reciboapolice.Rows.Add()
        wds.reciboapolice.Rows(0).Item("nome") = ds.Tables("cliente").Rows(0).Item("nome")

        ' The cpf column holds the CNPJ for non-"F" clients; the report's header cell is
        ' relabelled to match further down.
        If ds.Tables("cliente").Rows(0).Item("pessoa") = "F" Then
            wds.reciboapolice.Rows(0).Item("cpf") = ds.Tables("cliente").Rows(0).Item("cpf")
        Else
            wds.reciboapolice.Rows(0).Item("cpf") = ds.Tables("cliente").Rows(0).Item("cnpj")
        End If

        With frmSegPropostas
            wds.reciboapolice.Rows(0).Item("vigencia") = formatdate(.dsPropostas.Tables(0).Rows(.GridView1.FocusedRowHandle).Item("DTINICIOVIG")) & " a " & formatdate(.dsPropostas.Tables(0).Rows(.GridView1.FocusedRowHandle).Item("DTFINALVIG"))
            ' The description comes from DsDevSeguros.proposta, indexed by the same focused row
            ' handle as dsPropostas.
            wds.reciboapolice.Rows(0).Item("descricao") = .DsDevSeguros.proposta.Rows(.GridView1.FocusedRowHandle).Item("descricao")
            wds.reciboapolice.Rows(0).Item("seguradora") = .dsPropostas.Tables(0).Rows(.GridView1.FocusedRowHandle).Item("nome_seguradora")
        End With
        wds.reciboapolice.Rows(0).Item("apolice") = txtApolice.Text
        wds.reciboapolice.Rows(0).Item("proposta") = txtProposta.Text
        wds.reciboapolice.Rows(0).Item("ramo") = stRamo.nomeramo
        If chkCidade.Checked Then wds.reciboapolice.Rows(0).Item("cidade") = txtCidade.Text
        If chkData.Checked Then wds.reciboapolice.Rows(0).Item("data") = formatdate(dteInicio.DateTime)
        If chkNome.Checked Then wds.reciboapolice.Rows(0).Item("nomeassina") = txtNome.Text
        If chkRG.Checked Then wds.reciboapolice.Rows(0).Item("rg") = txtRG.Text
        wc_forma = ""
        ' For example, 1234.5 gives "R$ 1.234,50" under a Brazilian culture, followed on a new
        ' line by the amount in words in parentheses. Abs keeps the words unsigned while the
        ' figure keeps its sign.
        wds.reciboapolice.Rows(0).Item("valor") = "R$ " & Format(calValor.Value, "###,###,##0.00") & vbCrLf & "(" & Extenso(Abs(calValor.Value)) & ")"
        wds.reciboapolice.Rows(0).Item("vencimento") = formatdate(dteVencimento.DateTime)
        wds.reciboapolice.Rows(0).Item("parcela") = txtParcela.Text
        wds.reciboapolice.Rows(0).Item("titulo") = txtNtitulo.Text

        wc_forma = lookForma.Text
        ' Form code 2 appends a second line with the bank, branch, account and cheque. The same
        ' code shows pnlBanco.
        If lookForma.EditValue = 2 Then
            wc_forma = wc_forma & vbCrLf & "Banco: " & lookBanco.Text & " - Agência: " & txtAgencia.Text & " - Conta: " & txtConta.Text & " - Nº do Cheque: " & txtCheque.Text
        End If
        wds.reciboapolice.Rows(0).Item("forma") = wc_forma
        wrpt = New rptReciboParcela
        Try
            ' Any failure to load the logo is swallowed, so the report is still built without it.
            wrpt.pctLogo.Image = New Bitmap(logo_relatorio())
        Catch exw As Exception
        End Try
        wrpt.DataSource = wds
        wrpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        wrpt.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")
        ' The header reads CPF or CNPJ. Only "F" clients get the document-type label and an
        ' underlined cell for it.
        If ds.Tables("cliente").Rows(0).Item("pessoa") = "F" Then
            wrpt.XrTableCell4.Text = "CPF"
            wrpt.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            wrpt.XrTableCell24.Text = lblRG.Text
        Else
            wrpt.XrTableCell4.Text = "CNPJ"
            wrpt.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.None
            wrpt.XrTableCell24.Text = ""
        End If
        wrpt.lblTitulo.Text = txtTitulo.Text
        wrpt.lblObs.Text = menObs.Text
        ' An unchecked RG box overrides the "F" case, blanking the document cell and removing its
        ' underline.
        If chkRG.Checked = False Then
            wrpt.XrTableCell24.Text = ""
            wrpt.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' The update has no WHERE clause, so every padroesimpressao row gets the typed title and
        ' notes; Load reads them back from row 0.
        cm.CommandText = "update padroesimpressao set titreciboparcela=@ptitreciboparcela,obsreciboparcela=@pobsreciboparcela"
        cm.Parameters.Add("ptitreciboparcela", OleDbType.VarChar)
        cm.Parameters.Add("pobsreciboparcela", OleDbType.VarChar)
        cm.Parameters("ptitreciboparcela").Value = txtTitulo.Text
        cm.Parameters("pobsreciboparcela").Value = menObs.Text

        ' A failed save is ignored apart from closing the connection, and the preview is still
        ' shown.
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
        Catch exex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
        End Try
        wrpt.ShowPreview()

    End Sub
    Private Sub lookForma_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lookForma.EditValueChanged
        ' Keeps pnlBanco's visibility in step with the bank-detail line that cmdConfirma adds for
        ' form 2.
        If lookForma.EditValue = 2 Then
            pnlBanco.Visible = True
        Else
            pnlBanco.Visible = False
        End If
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name through the shared wc_formhelp before opening the help form.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
    Dim wc_nomeclienteaux As String
    Dim wc_rgclienteaux As String
    Private Sub optCorretora_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCorretora.CheckedChanged
        ' Broker signing uses the parameters name, with the document cleared and not printed.
        ' Client signing restores the cached name, and restores and checks the document only when
        ' its field is enabled, which happens for "F" clients only.
        If optCorretora.Checked = True Then
            txtNome.Text = ds.Tables("parametros").Rows(0).Item("nome")
            txtRG.Text = ""
            chkRG.Checked = False
        Else
            txtNome.Text = wc_nomeclienteaux
            If txtRG.Enabled = True Then
                txtRG.Text = wc_rgclienteaux
                chkRG.Checked = True
            End If
        End If

    End Sub
End Class
