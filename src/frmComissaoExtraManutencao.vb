''' <summary>
''' Lets the user add or edit one extra commission entry in the seguradorasextra table, working
''' against the grid of frmComissaoExtra. The shared flag wc_auxoperacao must be set before the form
''' opens, because both Load and Confirm use it to choose between insert and update. In edit mode
''' both steps read the grid row picked by wn_linhadev, so that row must not change while this form
''' is open.
''' </summary>
Public Class frmComissaoExtraManutencao

    Private Sub frmComissaoExtraManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "I" starts an insert with a blank description and a zero value; any other value loads
        ' the selected row for editing.
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
            calValor.Value = 0D
        Else
            With frmComissaoExtra
                Dim Wdr As DataRow
                Wdr = .DsetCadastro.seguradorasextra.Rows(wn_linhadev(.GridView1))
                txtDescricao.Text = Wdr("descrextra")
                calValor.Value = Wdr("vlextra")
                Wdr = Nothing
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Only the description is checked, so a value of zero is accepted.
        If txtDescricao.Text = "" Then
            mensagem("Descrição ser informada.")
            txtDescricao.Focus()
            Return
        End If

        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn

        If wc_auxoperacao = "I" Then
            ' parametros inseridos na ordem em que eles estao na query
            cm.CommandText = "insert into seguradorasextra " & _
                "(codramo,codseg,descrextra,vlextra) values " & _
                "(@pcodramo,@pcodseg,@pdescrextra,@pvlextra)"
            cm.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            cm.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
            cm.Parameters.Add("pdescrextra", OleDb.OleDbType.VarChar)
            cm.Parameters.Add("pvlextra", OleDb.OleDbType.Single)
            cm.Parameters("pcodramo").Value = frmComissaoExtra.LookUpEdit1.EditValue
            cm.Parameters("pcodseg").Value = frmComissaoExtra.wn_codseg
            cm.Parameters("pdescrextra").Value = txtDescricao.Text
            cm.Parameters("pvlextra").Value = calValor.Value
        Else
            With frmComissaoExtra
                ' OleDb binds parameters by position, so they are added in placeholder order:
                ' description, value, then key.
                cm.CommandText = "update seguradorasextra " & _
                    "set descrextra=@pdescrextra,vlextra=@pvlextra where chave=@pchave"
                cm.Parameters.Add("pdescrextra", OleDb.OleDbType.VarChar)
                cm.Parameters.Add("pvlextra", OleDb.OleDbType.Decimal)
                cm.Parameters.Add("pchave", OleDb.OleDbType.Integer)
                cm.Parameters("pdescrextra").Value = txtDescricao.Text
                cm.Parameters("pvlextra").Value = calValor.Value
                ' The key is read from the same grid row that Load used, so the update hits the
                ' row that was shown.
                cm.Parameters("pchave").Value = .DsetCadastro.seguradorasextra.Rows(wn_linhadev(.GridView1))("chave")
            End With
        End If

        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' wl_confirma tells the caller a change was saved; if the command fails, erro_comum
            ' runs, the form stays open and the flag is left as it was.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Cancelling closes the form without setting wl_confirma.
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp passes this form's name to frmHelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
