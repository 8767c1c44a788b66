''' <summary>
''' Edits one bank account of the client open in frmFichaCliente, working on that form's
''' contasdocliente table in memory. Each time the form becomes visible it refills the bank list.
''' Depending on the shared wc_auxoperacao, it then presets defaults for an insert or loads the row
''' at wn_linhadev(GridView6). Confirm checks bank and account number, appends or overwrites that
''' row, and reports the outcome through wl_confirmanivel2.
''' </summary>
Public Class frmConta

    Private Sub frmConta_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Hiding also raises VisibleChanged. Only the showing case loads data.
        If Not Me.Visible Then Exit Sub
        ApoiobancoTableAdapter.Connection = cn
        ApoiobancoTableAdapter.Fill(DsetApoio.apoiobanco)
        If wc_auxoperacao = "I" Then
            ' With banks available, an insert starts on the first one in the list.
            If DsetApoio.apoiobanco.Rows.Count <> 0 Then cmbBanco.EditValue = DsetApoio.apoiobanco.Rows(0).Item("codigo")
            cmbPessoa.SelectedIndex = 0
        Else
            With frmFichaCliente.DsetCliente.contasdocliente.Rows(wn_linhadev(frmFichaCliente.GridView6))
                cmbBanco.EditValue = .Item("codbanco")
                txtAgencia.Text = .Item("agencia").ToString
                txtConta.Text = .Item("conta").ToString
                cmbPessoa.SelectedIndex = IIf(.Item("pessoa").ToString = "J", 1, 0)
                txtCPF.Text = .Item("cpf").ToString
                txtCNPJ.Text = .Item("cnpj").ToString
                txtObs.Text = .Item("obs").ToString
            End With
        End If
        ' Called directly so the CPF/CNPJ fields match the loaded pessoa even when SelectedIndex
        ' did not change and the handler did not run.
        cmbPessoa_SelectedIndexChanged(cmbPessoa, EventArgs.Empty)
    End Sub

    Private Sub cmbPessoa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPessoa.SelectedIndexChanged
        ' Index 1 stores "J" and enables only CNPJ. Any other index, including -1, enables only
        ' CPF.
        txtCPF.Enabled = (cmbPessoa.SelectedIndex <> 1)
        txtCNPJ.Enabled = (cmbPessoa.SelectedIndex = 1)
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If cmbBanco.EditValue Is Nothing OrElse IsDBNull(cmbBanco.EditValue) Then
            mensagem("Banco deve ser informado.")
            cmbBanco.Focus()
            Exit Sub
        End If
        If Trim(txtConta.Text) = "" Then
            mensagem("Número da conta deve ser preenchido.")
            txtConta.Focus()
            Exit Sub
        End If
        Dim linhadoGrid As Integer
        If wc_auxoperacao = "I" Then
            frmFichaCliente.DsetCliente.contasdocliente.Rows.Add()
            linhadoGrid = frmFichaCliente.DsetCliente.contasdocliente.Rows.Count - 1
        Else
            linhadoGrid = wn_linhadev(frmFichaCliente.GridView6)
        End If
        With frmFichaCliente.DsetCliente.contasdocliente.Rows(linhadoGrid)
            .Item("codbanco") = cmbBanco.EditValue
            ' The bank code goes to both codbanco and codigo, with its text in descricao, so the
            ' client grid shows the bank without a reload.
            .Item("codigo") = cmbBanco.EditValue
            .Item("descricao") = cmbBanco.Text
            .Item("agencia") = Trim(txtAgencia.Text)
            .Item("conta") = Trim(txtConta.Text)
            .Item("pessoa") = IIf(cmbPessoa.SelectedIndex = 1, "J", "F")
            ' Both document fields are stored as typed, including the one that is disabled.
            .Item("cpf") = txtCPF.Text
            .Item("cnpj") = txtCNPJ.Text
            .Item("obs") = Trim(txtObs.Text)
        End With
        ' Uses wl_confirmanivel2 and leaves wl_confirma as it was.
        wl_confirmanivel2 = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirmanivel2 = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
