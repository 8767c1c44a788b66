''' <summary>
''' Edits one supplier: wc_auxoperacao "I" starts with empty fields for an insert, while any other
''' value loads the row selected in frmFornecedores' grid and confirming updates that row by its
''' codfor. Both the load and the save use the index of dbgApoio's current row to reach
''' frmFornecedores.ds, so the grid order must match the table and the selection must not change
''' while this form is open. A successful save sets wc_novafantasia and wl_confirma True before
''' disposing; cancelling sets wl_confirma False.
''' </summary>
Public Class frmManutencaoFornecedor

    Private Sub frmManutencaoFornecedor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wc_auxoperacao = "I" Then
            txtFantasia.Text = ""
            txtRazao.Text = ""
            txtContato.Text = ""
            txtObs.Text = ""
        Else
            With frmFornecedores.ds.Tables("fornecedores").Rows(frmFornecedores.dbgApoio.CurrentRow.Index)
                txtFantasia.Text = Trim(.Item("fantasia").ToString)
                txtRazao.Text = Trim(.Item("razao").ToString)
                txtContato.Text = Trim(.Item("contato").ToString)
                txtObs.Text = .Item("obs").ToString
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtFantasia.Text) = "" Then
            mensagem("Nome fantasia do fornecedor deve ser preenchido.")
            txtFantasia.Focus()
            Exit Sub
        End If
        ' An empty razão takes the fantasia name, so both columns are always filled.
        If Trim(txtRazao.Text) = "" Then txtRazao.Text = txtFantasia.Text

        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        If wc_auxoperacao = "I" Then
            ' New suppliers always get indefinido 'N'; the update leaves that column unchanged.
            cm.CommandText = "insert into fornecedor (fantasia,razao,contato,obs,indefinido) values (@pfantasia,@prazao,@pcontato,@pobs,'N')"
        Else
            cm.CommandText = "update fornecedor set fantasia=@pfantasia,razao=@prazao,contato=@pcontato,obs=@pobs where codfor=@pcodfor"
        End If
        ' OleDb binds by position, so the parameters are added in placeholder order, and pcodfor
        ' comes last to match the where clause.
        cm.Parameters.Add("pfantasia", OleDb.OleDbType.VarChar).Value = Trim(txtFantasia.Text)
        cm.Parameters.Add("prazao", OleDb.OleDbType.VarChar).Value = Trim(txtRazao.Text)
        cm.Parameters.Add("pcontato", OleDb.OleDbType.VarChar).Value = Trim(txtContato.Text)
        cm.Parameters.Add("pobs", OleDb.OleDbType.VarChar).Value = txtObs.Text
        If wc_auxoperacao <> "I" Then
            cm.Parameters.Add("pcodfor", OleDb.OleDbType.Integer).Value = frmFornecedores.ds.Tables("fornecedores").Rows(frmFornecedores.dbgApoio.CurrentRow.Index)("codfor")
        End If
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' The posting screens select a supplier registered from their search by this name.
            wc_novafantasia = Trim(txtFantasia.Text)
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' On failure the form stays open, and wl_confirma keeps whatever value it had.
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub txtFantasia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFantasia.KeyPress
        muda_enter(e, txtRazao)
    End Sub

    Private Sub txtRazao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRazao.KeyPress
        muda_enter(e, txtContato)
    End Sub

    Private Sub txtContato_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtContato.KeyPress
        muda_enter(e, txtObs)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
