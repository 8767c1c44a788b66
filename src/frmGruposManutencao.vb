''' <summary>
''' Dialog that inserts a new group into grupoconta or renames an existing one, choosing by
''' wc_auxoperacao: "I" inserts and any other value updates. In update mode it reads the name and
''' chavegrupo from frmGrupos at dbgApoio's current row index, so frmGrupos must be open with a row
''' selected. It sets wl_confirma to True only after the write succeeds, which tells the caller to
''' reload.
''' </summary>
Public Class frmGruposManutencao

    Private Sub frmGruposManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wc_auxoperacao = "I" Then
            txtNome.Text = ""
        Else
            ' The grid's current row index is used directly as the position in the grupos table,
            ' so both must list rows in the same order.
            txtNome.Text = Trim(frmGrupos.ds.Tables("grupos").Rows(frmGrupos.dbgApoio.CurrentRow.Index)("nomegrupo").ToString)
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtNome.Text) = "" Then
            mensagem("Nome do grupo deve ser preenchido.")
            txtNome.Focus()
            Exit Sub
        End If

        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        If wc_auxoperacao = "I" Then
            ' A new group goes to the end of the list order.
            cm.CommandText = "insert into grupoconta (nomegrupo,ordem) values (@pnomegrupo,@pordem)"
            cm.Parameters.Add("pnomegrupo", OleDb.OleDbType.VarChar).Value = Trim(txtNome.Text)
            ' Compute gives DBNull on an empty table, which is turned into 0 below. With ordem
            ' values 1 to 4 the new group gets 5, and the very first group gets 1.
            cm.Parameters.Add("pordem", OleDb.OleDbType.Integer).Value = frmGrupos.ds.Tables("grupos").Compute("max(ordem)", "")
            If IsDBNull(cm.Parameters("pordem").Value) Then cm.Parameters("pordem").Value = 0
            cm.Parameters("pordem").Value += 1
        Else
            cm.CommandText = "update grupoconta set nomegrupo=@pnomegrupo where chavegrupo=@pchavegrupo"
            cm.Parameters.Add("pnomegrupo", OleDb.OleDbType.VarChar).Value = Trim(txtNome.Text)
            cm.Parameters.Add("pchavegrupo", OleDb.OleDbType.Integer).Value = frmGrupos.ds.Tables("grupos").Rows(frmGrupos.dbgApoio.CurrentRow.Index)("chavegrupo")
        End If
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            wl_confirma = True
            ' On failure the dialog stays open and wl_confirma keeps the value the caller set.
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' The caller sees False and skips its reload.
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub txtNome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNome.KeyPress
        muda_enter(e, cmdConfirma)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
