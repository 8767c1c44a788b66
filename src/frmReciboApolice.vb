' Builds a policy receipt for one client: loading the form gathers the client record, default
' address, phones, producer name and the proposal focused in frmSegPropostas, and shows them in
' editable fields. The user picks a receipt model and which fields to include. Confirming copies
' the chosen values into a one-row dsRenovacoes.reciboapolice table and previews rptReciboApolice.
' The dataset ds is filled during load and read again on confirm, and both handlers read the same
' focused row of frmSegPropostas, so load must finish first.
Imports System.Data.OleDb
Imports System.Data
Public Class frmReciboApolice
    ''' <summary>
    ''' Holds the cliente, parametros, apoiotipodocumento, cidade, endereco and fones tables filled
    ''' in Load; cmdConfirma_Click reads cliente and parametros again.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmReciboApolice_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Focus moves to the confirm button every time the form is activated, not only the first
        ' time it is shown.
        cmdConfirma.Focus()
    End Sub

    Private Sub frmReciboApolice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Six inclusion checkboxes start checked; chkProdutor is not set here and keeps its
        ' designer state.
        chkCidade.Checked = True
        chkData.Checked = True
        chkRG.Checked = True
        chkCPF.Checked = True
        chkNome.Checked = True
        chkEndereco.Checked = True
        ' The named tables are created first so the fills below can find them in ds by name.
        Rotinas.criar_tabela("cliente", ds)
        Rotinas.criar_tabela("parametros", ds)
        Rotinas.criar_tabela("apoiotipodocumento", ds)
        Rotinas.criar_tabela("cidade", ds)
        Rotinas.criar_tabela("endereco", ds)
        Rotinas.criar_tabela("fones", ds)
        ' The commands take wn_codcli and wn_auxchaveproposta as they are when the form loads.
        Dim pcidade As New OleDbCommand
        pcidade.Connection = cn
        pcidade.CommandText = "select cidade from enderecoscliente where padrao='S' and codcli=@pcodcli"
        pcidade.Parameters.Add("pcodcli", OleDbType.Integer)
        pcidade.Parameters("pcodcli").Value = wn_codcli
        Dim pendereco As New OleDbCommand
        pendereco.Connection = cn
        pendereco.CommandText = "select tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep from enderecoscliente where padrao='S' and codcli=@pcodcli"
        pendereco.Parameters.Add("pcodcli", OleDbType.Integer)
        pendereco.Parameters("pcodcli").Value = wn_codcli
        Dim pfones As New OleDbCommand
        pfones.Connection = cn
        pfones.CommandText = "select apoiofone.descricao,fonescliente.telefone from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where codcli=@pcodcli"
        pfones.Parameters.Add("pcodcli", OleDbType.Integer)
        pfones.Parameters("pcodcli").Value = wn_codcli
        Dim ftelefones As String = ""
        Dim pprodutor As New OleDbCommand
        pprodutor.Connection = cn
        pprodutor.CommandText = "select produtores.nome from produtores inner join seg_proposta on produtores.codprod=seg_proposta.codprod where seg_proposta.chaveproposta=@pchaveproposta"
        pprodutor.Parameters.Add("pchaveproposta", OleDbType.Integer)
        pprodutor.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        ' The connection opens once here and closes only after the producer query, so every fill
        ' in between shares it.
        abrir_cn()
        carrega_tabela_pint("cliente", "clientes", "nome", ds, "codcli", wn_codcli)
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome,cidade from parametros")
        carrega_tabela("apoiotipodocumento", "apoiotipodocumento", "codigo", ds)
        Dim da As New OleDbDataAdapter(pcidade)
        da.Fill(ds.Tables("cidade"))
        ImprecibosTableAdapter.Connection = cn
        ' imprecibos must be filled before ItemIndex is set below, because the change handler
        ' indexes its rows.
        ImprecibosTableAdapter.Fill(DsDevSeguros.imprecibos)
        da = New OleDbDataAdapter(pendereco)
        da.Fill(ds.Tables("endereco"))
        da = New OleDbDataAdapter(pfones)
        da.Fill(ds.Tables("fones"))

        Dim i As Integer


        ' Each phone becomes "descricao telefone" followed by two spaces; for example, rows (Cel,
        ' 9999) and (Res, 3333) give "Cel 9999  Res 3333" once the trailing spaces are trimmed.
        For i = 0 To ds.Tables("fones").Rows.Count - 1
            ftelefones = ftelefones & ds.Tables("fones").Rows(i).Item("descricao") & " " & ds.Tables("fones").Rows(i).Item("telefone") & "  "
        Next i
        ftelefones = Trim(ftelefones)
        ' ExecuteScalar returns Nothing when no producer is linked to the proposal.
        txtProdutor.Text = CType(pprodutor.ExecuteScalar(), String)
        cn.Close()
        ' Picking the first receipt model makes LookUpEdit1_EditValueChanged copy its title and
        ' observation into the fields.
        LookUpEdit1.ItemIndex = 0
        ' A pessoa of "F" takes the CPF path with RG enabled; any other value shows the CNPJ and
        ' clears and disables RG.
        If ds.Tables("cliente").Rows.Item(0).Item("pessoa") = "F" Then
            chkRG.Enabled = True
            txtRG.Enabled = True
            lblCPF.Text = "CPF"
            txtCPF.Text = ds.Tables("cliente").Rows.Item(0).Item("cpf")
        Else
            chkRG.Enabled = False
            txtRG.Enabled = False
            txtRG.Text = ""
            lblCPF.Text = "CNPJ"
            txtCPF.Text = ds.Tables("cliente").Rows.Item(0).Item("cnpj")
        End If
        With frmSegPropostas
            ' FocusedRowHandle is used directly as a row index into the first table of
            ' dsPropostas.
            txtApolice.Text = .dsPropostas.Tables(0).Rows.Item(.GridView1.FocusedRowHandle)("NAPOLICE")
            txtProposta.Text = .dsPropostas.Tables(0).Rows.Item(.GridView1.FocusedRowHandle)("NPROPOSTA")
        End With
        ' Every document type is checked; the last one whose codigo matches the client's tipodoc
        ' sets the RG caption, and with no match the caption stays as designed.
        For i = 0 To ds.Tables("apoiotipodocumento").Rows.Count - 1
            If ds.Tables("apoiotipodocumento").Rows.Item(i).Item("codigo") = ds.Tables("cliente").Rows.Item(0).Item("tipodoc") Then
                lblRG.Text = ds.Tables("apoiotipodocumento").Rows.Item(i).Item("descricao")
            End If
        Next i
        ' When the client has no default address, the city falls back to the one in parametros.
        If ds.Tables("cidade").Rows.Count = 0 Then
            txtCidade.Text = ds.Tables("parametros").Rows.Item(0).Item("cidade")
        Else
            txtCidade.Text = ds.Tables("cidade").Rows.Item(0).Item("cidade")
        End If
        dteInicio.DateTime = Today
        txtRG.Text = ds.Tables("cliente").Rows.Item(0).Item("numdoc")
        txtNome.Text = ds.Tables("cliente").Rows.Item(0).Item("nome")
        pendereco.CommandText = "select tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep from enderecoscliente where padrao='S' and codcli=@pcodcli"
        Dim enderecocliente As String = ""
        If ds.Tables("endereco").Rows.Count <> 0 Then
            ' Parts are joined only when tipologradouro is present; each non-null part is trimmed
            ' and followed by a space. For example, "Rua", "A", "10", a null complemento and
            ' "Centro" give "Rua A 10 Centro".
            With ds.Tables("endereco").Rows.Item(0)
                If Not (IsDBNull(.Item("tipologradouro"))) Then
                    If Not (IsDBNull(.Item("tipologradouro"))) Then
                        enderecocliente = enderecocliente & Trim(.Item("tipologradouro")) & " "
                    End If
                    enderecocliente = enderecocliente & Trim(.Item("logradouro")) & " "
                    If Not (IsDBNull(.Item("numero"))) Then
                        enderecocliente = enderecocliente & Trim(.Item("numero")) & " "
                    End If
                    If Not (IsDBNull(.Item("complemento"))) Then
                        enderecocliente = enderecocliente & Trim(.Item("complemento")) & " "
                    End If
                    If Not (IsDBNull(.Item("bairro"))) Then
                        enderecocliente = enderecocliente & Trim(.Item("bairro")) & " "
                    End If
                    If Not (IsDBNull(.Item("cidade"))) Then
                        enderecocliente = enderecocliente & Trim(.Item("cidade")) & " "
                    End If
                    If Not (IsDBNull(.Item("estado"))) Then
                        enderecocliente = enderecocliente & Trim(.Item("estado")) & " "
                    End If
                    If Not (IsDBNull(.Item("cep"))) Then
                        enderecocliente = enderecocliente & Trim(.Item("cep")) & " "
                    End If
                    enderecocliente = Trim(enderecocliente)
                End If
            End With
        End If
        ' Address and phones go on separate lines when both exist; when both are empty,
        ' txtEndereco keeps whatever text it already had.
        If Trim(enderecocliente) <> "" Then
            If Trim(ftelefones) <> "" Then
                txtEndereco.Text = enderecocliente & vbCrLf & ftelefones
            Else
                txtEndereco.Text = enderecocliente
            End If

        Else
            If Trim(ftelefones) <> "" Then
                txtEndereco.Text = ftelefones
            End If
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Cancelling disposes the form without building a report.
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' The receipt is a single row; fields whose checkbox is cleared are never assigned and
        ' stay unset.
        Dim dsrecibo As New dsRenovacoes
        dsrecibo.reciboapolice.Rows.Add()
        dsrecibo.reciboapolice.Rows.Item(0).Item("nome") = ds.Tables("cliente").Rows.Item(0).Item("nome")
        If chkCPF.Checked = True Then
            dsrecibo.reciboapolice.Rows.Item(0).Item("cpf") = txtCPF.Text
        End If
        With frmSegPropostas
            ' An automatic proposal prints only its start date after "A PARTIR DE:"; any other
            ' prints "start a end".
            If .dsPropostas.Tables(0).Rows.Item(.GridView1.FocusedRowHandle)("automatica") = "S" Then
                dsrecibo.reciboapolice.Rows.Item(0).Item("vigencia") = "A PARTIR DE: " + formatdate(.dsPropostas.Tables(0).Rows.Item(.GridView1.FocusedRowHandle)("DTINICIOVIG"))
            Else
                dsrecibo.reciboapolice.Rows.Item(0).Item("vigencia") = formatdate(.dsPropostas.Tables(0).Rows.Item(.GridView1.FocusedRowHandle)("DTINICIOVIG")) + " a " + formatdate(.dsPropostas.Tables(0).Rows.Item(.GridView1.FocusedRowHandle)("DTFINALVIG"))
            End If
            ' descricao comes from DsDevSeguros.proposta using the same row handle, so that table
            ' must share the grid's row order.
            dsrecibo.reciboapolice.Rows.Item(0).Item("descricao") = .DsDevSeguros.proposta.Rows.Item(.GridView1.FocusedRowHandle)("descricao")
            dsrecibo.reciboapolice.Rows.Item(0).Item("seguradora") = .dsPropostas.Tables(0).Rows.Item(.GridView1.FocusedRowHandle)("nome_seguradora")
        End With
        dsrecibo.reciboapolice.Rows.Item(0).Item("apolice") = txtApolice.Text
        dsrecibo.reciboapolice.Rows.Item(0).Item("proposta") = txtProposta.Text
        dsrecibo.reciboapolice.Rows.Item(0).Item("ramo") = stRamo.nomeramo
        If chkCidade.Checked = True Then
            dsrecibo.reciboapolice.Rows.Item(0).Item("cidade") = txtCidade.Text
        End If
        If chkData.Checked = True Then
            dsrecibo.reciboapolice.Rows.Item(0).Item("data") = formatdate(dteInicio.DateTime)
        End If
        If chkNome.Checked = True Then
            dsrecibo.reciboapolice.Rows.Item(0).Item("nomeassina") = txtNome.Text
        End If
        If chkRG.Checked = True Then
            dsrecibo.reciboapolice.Rows.Item(0).Item("rg") = txtRG.Text
        End If
        Dim rel As New rptReciboApolice
        ' Any failure loading the logo is ignored, so the preview still opens without an image.
        Try
            rel.pctLogo.Image = New Bitmap(logo_relatorio())
        Catch ex As Exception
        End Try
        rel.DataSource = dsrecibo
        rel.lblDataHora.Text = formatdate(Today) + " - " + hora_atual() + " - " + "Página:"
        ' The producer is appended to the brokerage name only when chkProdutor is checked and the
        ' producer text is not blank.
        If chkProdutor.Checked = True And Trim(txtProdutor.Text) <> "" Then
            rel.lblCorretora.Text = Trim(ds.Tables("parametros").Rows.Item(0).Item("nome")) + " - " + Trim(txtProdutor.Text)
        Else
            rel.lblCorretora.Text = ds.Tables("parametros").Rows.Item(0).Item("nome")
        End If

        ' Only the "F" case gives XrTableCell22 a bottom border and fills XrTableCell24 with the
        ' RG caption.
        If ds.Tables("cliente").Rows.Item(0).Item("pessoa") = "F" Then
            rel.XrTableCell4.Text = "CPF"
            rel.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            rel.XrTableCell24.Text = lblRG.Text
        Else
            rel.XrTableCell4.Text = "CNPJ"
            rel.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.None
            rel.XrTableCell24.Text = ""
        End If
        ' Unchecking CPF disposes XrTableCell3 and XrTableCell4, so they are left out of the
        ' report.
        If chkCPF.Checked = False Then
            rel.XrTableCell3.Dispose()
            rel.XrTableCell4.Dispose()
        End If
        rel.lblTitulo.Text = txtTitulo.Text
        rel.lblObs.Text = menObs.Text()
        ' Without chkEndereco, XrLabel1 keeps its designer text.
        If chkEndereco.Checked Then
            rel.XrLabel1.Text = Trim(txtEndereco.Text)
        End If
        rel.ShowPreview()
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        ' ItemIndex is used as a row index into imprecibos, so the lookup list must follow the
        ' table's order; ToString turns a DBNull value into an empty string.
        txtTitulo.Text() = DsDevSeguros.imprecibos.Rows.Item(LookUpEdit1.ItemIndex)("titulorecibo").ToString
        menObs.Text() = DsDevSeguros.imprecibos.Rows.Item(LookUpEdit1.ItemIndex)("obsrecibo").ToString
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads wc_formhelp, so it is set to this form's name before frmHelp is
        ' shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
