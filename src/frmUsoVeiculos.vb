Imports System.Data.OleDb

Public Class frmUsoVeiculos

    Private Sub frmUsoVeiculos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    Function carrega_grid()
        ' There is no handler here, so a Fill failure goes to the Load event or to the calling
        ' Try.
        Me.UsoveiculoTableAdapter.Connection = cn
        Me.UsoveiculoTableAdapter.Fill(Me.DsetAuto.usoveiculo)
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' wc_auxoperacao tells frmUsoVeiculoManutencao to insert or alter. wl_confirma is reset
        ' before the dialog opens, so the grid reloads only after a confirmed save.
        wc_auxoperacao = "I"
        wl_confirma = False
        frmUsoVeiculoManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmUsoVeiculoManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim wDrow As DataRow = Me.DsetAuto.usoveiculo.Rows(wn_linhadev(Me.GridView1))
        ' The delete is refused while seg_itensauto.uso holds this coduso.
        If verifica_utilizacao("seg_itensauto", "uso", wDrow("coduso")) Then
            mensagem("Uso está sendo utilizado. Não pode ser excluído.")
            Exit Sub
        End If
        ' Appending "" lets a DBNull descruso pass through Trim in the prompt.
        If MsgBox("Pode excluir o uso " & Trim(wDrow("descruso") & "") & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from usoveiculo where coduso=@pcoduso"
        cm.Parameters.Add("pcoduso", OleDbType.Integer).Value = wDrow("coduso")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCima_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCima.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' move_para_cima_dev gets the table, the key column, the order column, the database table
        ' name and the focused handle. Only when it returns True does the grid reload and focus
        ' move to wn_reg_move - 1.
        If move_para_cima_dev(Me.DsetAuto.usoveiculo, "coduso", "ordem", "usoveiculo", Me.GridView1.FocusedRowHandle) Then
            carrega_grid()
            Me.GridView1.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub

    Private Sub cmdBaixo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The same as moving up, but focus goes to wn_reg_move + 1.
        If move_para_baixo_dev(Me.DsetAuto.usoveiculo, "coduso", "ordem", "usoveiculo", Me.GridView1.FocusedRowHandle) Then
            carrega_grid()
            Me.GridView1.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
