''' <summary>
''' Inserts or renames an account for the group selected on frmTipoConta, reading that form's ds
''' tables through its cmbGrupos index and its dbgApoio current row. When wc_auxoperacao is "I" the
''' dialog inserts; any other value alters the account under the current row. A successful write
''' sets wl_confirma True and closes the dialog, and cancel sets it False.
''' </summary>
Public Class frmTipoContaManutencao

    Private Sub frmTipoContaManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmTipoConta
            ' The group label and, when altering, the starting name come from frmTipoConta. That
            ' form must still have a group selected and, for alter, a current grid row.
            lblGrupo.Text = "Grupo: " & Trim(.ds.Tables("grupos").Rows(.cmbGrupos.SelectedIndex)("nomegrupo").ToString)
            If wc_auxoperacao = "I" Then
                txtConta.Text = ""
            Else
                txtConta.Text = Trim(.ds.Tables("contas").Rows(.dbgApoio.CurrentRow.Index)("descrconta").ToString)
            End If
        End With
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtConta.Text) = "" Then
            mensagem("Nome da conta deve ser preenchido.")
            txtConta.Focus()
            Exit Sub
        End If

        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        With frmTipoConta
            ' Insert ties the new account to the selected group's chavegrupo; update changes only
            ' descrconta, found by chaveconta.
            If wc_auxoperacao = "I" Then
                cm.CommandText = "insert into conta (chavegrupo,descrconta) values (@pchavegrupo,@pdescrconta)"
                cm.Parameters.Add("pchavegrupo", OleDb.OleDbType.Integer).Value = .ds.Tables("grupos").Rows(.cmbGrupos.SelectedIndex)("chavegrupo")
                cm.Parameters.Add("pdescrconta", OleDb.OleDbType.VarChar).Value = Trim(txtConta.Text)
            Else
                cm.CommandText = "update conta set descrconta=@pdescrconta where chaveconta=@pchaveconta"
                cm.Parameters.Add("pdescrconta", OleDb.OleDbType.VarChar).Value = Trim(txtConta.Text)
                cm.Parameters.Add("pchaveconta", OleDb.OleDbType.Integer).Value = .ds.Tables("contas").Rows(.dbgApoio.CurrentRow.Index)("chaveconta")
            End If
        End With
        ' On failure the error is reported and the dialog stays open for another try or cancel.
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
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

    Private Sub txtConta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConta.KeyPress
        muda_enter(e, cmdConfirma)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
