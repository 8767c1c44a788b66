''' <summary>
''' Edits one third-party row of the sinistro_terceiros1 table in frmAberturaSinistro's dataset. On
''' load the lookup combos are filled and all fields cleared; when wc_auxoperacao2 is "A" the
''' controls are then filled from the grid's selected row. Confirm writes the controls back to that
''' same row, or to a new row appended to the table, and then disposes the form. Shared globals
''' carry the mode between forms: wc_auxoperacao2 for this form, and wc_auxoperacao3 with
''' wl_confirmanivel2 for the workshop dialog.
''' </summary>
Public Class frmTerceiros

    Private Sub frmTerceiros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_combos()
        txtNome.Text = ""
        txtFones.Text = ""
        txtVeiculo.Text = ""
        mskPlaca.Text = ""
        txtDescrTerceiros.Text = ""
        txtDanosTerceiros.Text = ""
        txtContato.Text = ""
        txtAviso.Text = ""
        ' This runs after carrega_combos, which sets the combos to their defaults, so in edit mode
        ' the stored codes replace those defaults.
        If wc_auxoperacao2 = "A" Then
            ' The row index comes from wn_linhadev on GridView3, the same call cmdConfirma_Click
            ' uses, so the row read here is the row written back.
            With frmAberturaSinistro.DsSinistro.sinistro_terceiros1.Rows(wn_linhadev(frmAberturaSinistro.GridView3))
                txtNome.Text = .Item("nome")
                txtFones.Text = .Item("fones")
                txtVeiculo.Text = .Item("veiculo")
                mskPlaca.Text = .Item("placa")
                cmbCor.EditValue = .Item("codcor")
                cmbSeguradora.EditValue = .Item("codseg")
                txtAviso.Text = .Item("aviso")
                txtDescrTerceiros.Text = .Item("descricao")
                txtDanosTerceiros.Text = .Item("danos")
                txtContato.Text = .Item("contato")
                cmbOficinas.EditValue = .Item("codoficina")
                cmbStatus.EditValue = .Item("status")
            End With
        End If
    End Sub
    Public Function carrega_combos()

        Oficinas_sinistroTableAdapter.Connection = cn
        Oficinas_sinistroTableAdapter.Fill(DsSinistro.oficinas_sinistro)
        ' A key-0 "NÃO INFORMADO" row is added to the in-memory table after Fill, so the combo can
        ' show "not informed" when no workshop applies.
        DsSinistro.oficinas_sinistro.Rows.Add()
        DsSinistro.oficinas_sinistro.Rows(DsSinistro.oficinas_sinistro.Rows.Count - 1).Item("chaveoficina") = 0
        DsSinistro.oficinas_sinistro.Rows(DsSinistro.oficinas_sinistro.Rows.Count - 1).Item("nomeoficina") = "NÃO INFORMADO"
        ' EditValue 0 selects the placeholder row added above.
        cmbOficinas.EditValue = 0

        'Carrega Cores
        CoresTableAdapter.Connection = cn
        CoresTableAdapter.Fill(DsetAuto.cores)
        ' The colours table has no placeholder row, so the first colour is the default.
        cmbCor.ItemIndex = 0

        'Carrega Seguradoras
        SeguradorasTableAdapter.Connection = cn
        SeguradorasTableAdapter.Fill(DsetCadastro.seguradoras)
        ' This is the same key-0 placeholder pattern as the workshops, so an unknown insurer can
        ' be stored as code 0.
        DsetCadastro.seguradoras.Rows.Add()
        DsetCadastro.seguradoras.Rows(DsetCadastro.seguradoras.Rows.Count - 1).Item("codseg") = 0
        DsetCadastro.seguradoras.Rows(DsetCadastro.seguradoras.Rows.Count - 1).Item("descricao") = "NÃO INFORMADO"
        cmbSeguradora.EditValue = 0

        ApoiostatussinistroTableAdapter.Connection = cn
        ApoiostatussinistroTableAdapter.Fill(DsSinistro.apoiostatussinistro)
        cmbStatus.ItemIndex = 0

        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Cancelling closes the form without changing the dataset.
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' The name is the only field checked, so any other field may be saved empty.
        If txtNome.Text = "" Then
            mensagem("Informe o nome do terceiro.")
            txtNome.Focus()
            Exit Sub
        End If
        Dim wn_linha As Integer
        If wc_auxoperacao2 = "A" Then
            wn_linha = wn_linhadev(frmAberturaSinistro.GridView3)
        Else
            frmAberturaSinistro.DsSinistro.sinistro_terceiros1.Rows.Add()
            ' The new row is the last one in the table, so its index is Count - 1.
            wn_linha = frmAberturaSinistro.DsSinistro.sinistro_terceiros1.Rows.Count - 1
        End If
        With frmAberturaSinistro.DsSinistro.sinistro_terceiros1.Rows(wn_linha)
            .Item("nome") = txtNome.Text
            .Item("fones") = txtFones.Text
            .Item("placa") = mskPlaca.Text
            .Item("veiculo") = txtVeiculo.Text
            .Item("codcor") = cmbCor.EditValue
            .Item("codseg") = cmbSeguradora.EditValue
            .Item("descricao") = txtDescrTerceiros.Text
            .Item("danos") = txtDanosTerceiros.Text
            .Item("contato") = txtContato.Text
            .Item("codoficina") = cmbOficinas.EditValue
            .Item("aviso") = txtAviso.Text
            .Item("status") = cmbStatus.EditValue
            ' AcceptChanges leaves the row in the Unchanged state after the edit.
            .AcceptChanges()
            Me.Dispose()
        End With
    End Sub

    Private Sub cmdOficina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOficina.Click
        ' The workshop dialog opens in "I" mode. The flag is cleared first so that only a
        ' confirmation in that dialog triggers the reload below.
        wc_auxoperacao3 = "I"
        wl_confirmanivel2 = False
        frmOficinaManutencao.ShowDialog()
        If wl_confirmanivel2 Then
            Oficinas_sinistroTableAdapter.Connection = cn
            Oficinas_sinistroTableAdapter.Fill(DsSinistro.oficinas_sinistro)
            DsSinistro.oficinas_sinistro.Rows.Add()
            DsSinistro.oficinas_sinistro.Rows(DsSinistro.oficinas_sinistro.Rows.Count - 1).Item("chaveoficina") = 0
            DsSinistro.oficinas_sinistro.Rows(DsSinistro.oficinas_sinistro.Rows.Count - 1).Item("nomeoficina") = "NÃO INFORMADO"
            ' The highest key is taken to be the workshop just inserted. For example, with keys 3
            ' and 7 plus the placeholder 0, MAX gives 7.
            cmbOficinas.EditValue = DsSinistro.oficinas_sinistro.Compute("MAX(CHAVEOFICINA)", "")
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form gets this form's name through wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
