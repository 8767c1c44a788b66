Imports System.Data.OleDb

Public Class frmRamos

    Private Sub frmRamos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The description column is computed by the DataTable from tiporamo: "A" shows AUTOMÓVEL,
        ' "P" shows PESSOAS and any other value shows RAMOS ELEMENTARES. It is added only if
        ' absent, since adding a column with an existing name throws.
        If Not Me.DsetCadastro.ramos.Columns.Contains("unb_tipo") Then Me.DsetCadastro.ramos.Columns.Add("unb_tipo", GetType(String), "IIF(tiporamo='A','AUTOMÓVEL',IIF(tiporamo='P','PESSOAS','RAMOS ELEMENTARES'))")
        carrega_grid()
    End Sub

    Function carrega_grid()
        ' The table adapter is pointed at the shared connection before every fill.
        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        frmRamosManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Editing opens the same dialog as adding; the two are told apart only by wc_auxoperacao.
        wc_auxoperacao = "A"
        wl_confirma = False
        frmRamosManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim wDrow As DataRow = Me.DsetCadastro.ramos.Rows(wn_linhadev(Me.GridView1))
        ' Lines marked excluir "N" come with the system; the endorsement types created with a new line go with it.
        If wDrow("excluir") & "" = "N" Then
            mensagem("Ramo padrão do sistema. Não pode ser excluído.")
            Exit Sub
        End If
        ' A line referenced by any seg_pasta record is never deleted.
        If verifica_utilizacao("seg_pasta", "codramo", wDrow("codramo")) Then
            mensagem("Ramo está sendo utilizado. Não pode ser excluído.")
            Exit Sub
        End If
        If MsgBox("Pode excluir o ramo " & Trim(wDrow("nomeramo")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand, ct As New OleDbCommand, tran As OleDbTransaction
        cm.Connection = cn
        cm.CommandText = "delete from ramos where codramo=@pcodramo"
        cm.Parameters.Add("pcodramo", OleDbType.Integer).Value = wDrow("codramo")
        ct.Connection = cn
        ct.CommandText = "delete from apoiotipoendosso where codramo=@pcodramo"
        ct.Parameters.Add("pcodramo", OleDbType.Integer).Value = wDrow("codramo")
        Try
            ' The connection is opened on its own, so a failure exits before BeginTransaction,
            ' which needs an open connection.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        tran = cn.BeginTransaction
        cm.Transaction = tran
        ct.Transaction = tran
        ' Endorsement types are deleted before the line itself. Both deletes share one
        ' transaction, so either both are committed or the rollback keeps both.
        Try
            ct.ExecuteNonQuery()
            cm.ExecuteNonQuery()
            tran.Commit()
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            tran.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCima_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCima.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Only a successful move reloads the grid. The reload resets the grid, so focus is then
        ' set again from wn_reg_move.
        If move_para_cima_dev(Me.DsetCadastro.ramos, "codramo", "ordem", "ramos", Me.GridView1.FocusedRowHandle) Then
            carrega_grid()
            Me.GridView1.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub

    Private Sub cmdBaixo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Works like moving up, with focus set one row below wn_reg_move instead of one above.
        If move_para_baixo_dev(Me.DsetCadastro.ramos, "codramo", "ordem", "ramos", Me.GridView1.FocusedRowHandle) Then
            carrega_grid()
            Me.GridView1.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
