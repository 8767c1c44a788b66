''' <summary>
''' Inserts or updates one current account directly in the database, then sets wl_confirma so
''' frmContaCorrente reloads. Load fills the bank lookup. For any wc_auxoperacao other than "I", it
''' also copies into the controls the row of frmContaCorrente.ds at that form's
''' dbgApoio.CurrentRow.Index. Confirm checks the fields and builds a parameterised insert or
''' update. The form closes only when the command runs without error.
''' </summary>
Public Class frmContaCorrenteManutencao

    Private Sub frmContaCorrenteManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApoiobancoTableAdapter.Connection = cn
        ApoiobancoTableAdapter.Fill(DsetApoio.apoiobanco)
        ' On insert every control is reset one by one to a blank state.
        If wc_auxoperacao = "I" Then
            txtNome.Text = ""
            chkCaixa.Checked = False
            cmbBanco.EditValue = Nothing
            txtAgencia.Text = ""
            txtConta.Text = ""
            cmbPessoa.SelectedIndex = 0
            txtCPFCNPJ.Text = ""
        Else
            With frmContaCorrente.ds.Tables("contacorrente").Rows(frmContaCorrente.dbgApoio.CurrentRow.Index)
                txtNome.Text = Trim(.Item("nome").ToString)
                chkCaixa.Checked = (.Item("caixa").ToString = "S")
                cmbBanco.EditValue = .Item("codbanco")
                txtAgencia.Text = Trim(.Item("agencia").ToString)
                txtConta.Text = Trim(.Item("conta").ToString)
                cmbPessoa.SelectedIndex = IIf(.Item("pessoa").ToString = "J", 1, 0)
                ' A single text box holds CPF or CNPJ, and which column fills it follows pessoa.
                txtCPFCNPJ.Text = Trim(IIf(.Item("pessoa").ToString = "J", .Item("cnpj").ToString, .Item("cpf").ToString))
            End With
        End If
    End Sub

    Private Sub chkCaixa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCaixa.CheckedChanged
        ' A cash account has no bank data.
        cmbBanco.Enabled = Not chkCaixa.Checked
        txtAgencia.Enabled = Not chkCaixa.Checked
        txtConta.Enabled = Not chkCaixa.Checked
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtNome.Text) = "" Then
            mensagem("Nome da conta corrente deve ser preenchido.")
            txtNome.Focus()
            Exit Sub
        End If
        ' A bank is required only for accounts that are not cash accounts.
        If Not chkCaixa.Checked AndAlso cmbBanco.ItemIndex = -1 Then
            mensagem("Selecione o banco da conta corrente.")
            cmbBanco.Focus()
            Exit Sub
        End If

        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        ' OLE DB parameters bind by position, so they are added in the order of the placeholders.
        ' pordem comes last for the insert, and pchave comes last for the update, matching its
        ' where clause.
        If wc_auxoperacao = "I" Then
            cm.CommandText = "insert into contacorrente (nome,codbanco,agencia,conta,pessoa,cpf,cnpj,caixa,ordem) values (@pnome,@pcodbanco,@pagencia,@pconta,@ppessoa,@pcpf,@pcnpj,@pcaixa,@pordem)"
        Else
            cm.CommandText = "update contacorrente set nome=@pnome,codbanco=@pcodbanco,agencia=@pagencia,conta=@pconta,pessoa=@ppessoa,cpf=@pcpf,cnpj=@pcnpj,caixa=@pcaixa where chave=@pchave"
        End If
        cm.Parameters.Add("pnome", OleDb.OleDbType.VarChar).Value = Trim(txtNome.Text)
        ' A cash account, or one with no bank selected, stores 0 as codbanco. Agency and account
        ' number are stored as empty strings for cash accounts.
        cm.Parameters.Add("pcodbanco", OleDb.OleDbType.Integer).Value = IIf(chkCaixa.Checked Or cmbBanco.ItemIndex = -1, 0, cmbBanco.EditValue)
        cm.Parameters.Add("pagencia", OleDb.OleDbType.VarChar).Value = IIf(chkCaixa.Checked, "", Trim(txtAgencia.Text))
        cm.Parameters.Add("pconta", OleDb.OleDbType.VarChar).Value = IIf(chkCaixa.Checked, "", Trim(txtConta.Text))
        cm.Parameters.Add("ppessoa", OleDb.OleDbType.VarChar).Value = IIf(cmbPessoa.SelectedIndex = 1, "J", "F")
        ' Only the field matching pessoa keeps the typed text. The other is stored empty.
        cm.Parameters.Add("pcpf", OleDb.OleDbType.VarChar).Value = IIf(cmbPessoa.SelectedIndex = 1, "", Trim(txtCPFCNPJ.Text))
        cm.Parameters.Add("pcnpj", OleDb.OleDbType.VarChar).Value = IIf(cmbPessoa.SelectedIndex = 1, Trim(txtCPFCNPJ.Text), "")
        cm.Parameters.Add("pcaixa", OleDb.OleDbType.VarChar).Value = IIf(chkCaixa.Checked, "S", "N")
        With frmContaCorrente.ds.Tables("contacorrente")
            ' The next ordem is computed over the loaded table, not the database. With ordens 1, 2
            ' and 5 the new account gets 6, and an empty table gives DBNull and so 1.
            If wc_auxoperacao = "I" Then
                ' A new account goes to the end of the list order.
                cm.Parameters.Add("pordem", OleDb.OleDbType.Integer).Value = IIf(IsDBNull(.Compute("max(ordem)", "")), 0, .Compute("max(ordem)", "")) + 1
            Else
                ' The update is keyed by the chave of the row selected in the list form.
                cm.Parameters.Add("pchave", OleDb.OleDbType.Integer).Value = .Rows(frmContaCorrente.dbgApoio.CurrentRow.Index)("chave")
            End If
        End With
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' Set only after success. On error the form stays open with the user's input.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
