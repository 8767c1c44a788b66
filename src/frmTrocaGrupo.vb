''' <summary>
''' Moves the account that is current in frmTipoConta to another group. It reads frmTipoConta's
''' dataset, grid and group combo directly, so that form must be open with an account row current
''' while this one runs. Confirming updates conta and cabpagar in one transaction and sets
''' wl_confirma to True before closing. Cancel sets it to False, so the caller can tell whether
''' anything changed.
''' </summary>
Public Class frmTrocaGrupo

    Private Sub frmTrocaGrupo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The groups are the ones frmTipoConta already loaded, in the same order.
        With frmTipoConta
            ' The contas row is picked by the grid's current row index, so the grid order must
            ' match the table order.
            lblConta.Text = "Conta: " & Trim(.ds.Tables("contas").Rows(.dbgApoio.CurrentRow.Index)("descrconta").ToString)
            preenche_combo(cmbGrupos, "grupos", "nomegrupo", .ds)
            ' The combo opens on the account's current group.
            cmbGrupos.SelectedIndex = .cmbGrupos.SelectedIndex
        End With
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If cmbGrupos.SelectedIndex = -1 Then
            mensagem("Selecione o novo grupo da conta.")
            cmbGrupos.Focus()
            Exit Sub
        End If
        ' Equal indexes mean the same group, because both combos list the same grupos rows in the
        ' same order.
        If cmbGrupos.SelectedIndex = frmTipoConta.cmbGrupos.SelectedIndex Then
            mensagem("A conta já pertence a este grupo.")
            cmbGrupos.Focus()
            Exit Sub
        End If

        Dim wn_grupo, wn_conta As Integer
        wn_grupo = frmTipoConta.ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex)("chavegrupo")
        wn_conta = frmTipoConta.ds.Tables("contas").Rows(frmTipoConta.dbgApoio.CurrentRow.Index)("chaveconta")

        ' The account's postings carry the group too, so they move with the account.
        Dim cmc As New OleDb.OleDbCommand, cmp As New OleDb.OleDbCommand
        cmc.Connection = cn
        cmc.CommandText = "update conta set chavegrupo=@pchavegrupo where chaveconta=@pchaveconta"
        cmc.Parameters.Add("pchavegrupo", OleDb.OleDbType.Integer).Value = wn_grupo
        cmc.Parameters.Add("pchaveconta", OleDb.OleDbType.Integer).Value = wn_conta
        cmp.Connection = cn
        cmp.CommandText = "update cabpagar set chavegrupo=@pchavegrupo where chaveconta=@pchaveconta"
        cmp.Parameters.Add("pchavegrupo", OleDb.OleDbType.Integer).Value = wn_grupo
        cmp.Parameters.Add("pchaveconta", OleDb.OleDbType.Integer).Value = wn_conta

        Dim tr As OleDb.OleDbTransaction
        Try
            ' If the connection fails to open, no transaction has started and the form stays open.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' Both updates share tr, so they are committed together or not at all.
        tr = cn.BeginTransaction
        cmc.Transaction = tr
        cmp.Transaction = tr
        Try
            cmc.ExecuteNonQuery()
            cmp.ExecuteNonQuery()
            tr.Commit()
            cn.Close()
            ' Setting wl_confirma only after the commit tells the caller that the move was saved.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' The rollback undoes the conta update if the cabpagar update fails, and the form
            ' stays open for another try.
            tr.Rollback()
            cn.Close()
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
