''' <summary>
''' Lists suppliers from the fornecedor table, read into the ds table "fornecedores", in dbgApoio
''' with fantasia, razao and contato, and opens frmManutencaoFornecedor for insert or alter. The
''' mode goes out through wc_auxoperacao and success comes back through wl_confirma, after which
''' carrega_tab reloads ds and refills the grid. Deletion is refused for the indefinido supplier and
''' for a supplier reported in use in cabpagar; otherwise it runs here by codfor. The grid is filled
''' in table order, so CurrentRow.Index also indexes ds.
''' </summary>
Public Class frmFornecedores
    Public ds As New DataSet

    Private Sub frmFornecedores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("fornecedores", ds)
        carrega_tab()
        trava_grid(dbgApoio)
    End Sub

    Function carrega_tab()
        Try
            abrir_cn()
            carrega_tabela("fornecedores", "fornecedor", "fantasia", ds)
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Returns True even after erro_comum, so the result says nothing about success.
        Return True
    End Function

    Function carrega_grid()
        ' Clearing before adding keeps row i of the grid matched to row i of ds, which cmdExcluir
        ' relies on when it picks the row to delete.
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For i As Integer = 0 To ds.Tables("fornecedores").Rows.Count - 1
            dbgApoio.Rows.Add()
            dbgApoio.Item("FANTASIA", i).Value = ds.Tables("fornecedores").Rows(i)("fantasia")
            dbgApoio.Item("RAZAO", i).Value = ds.Tables("fornecedores").Rows(i)("razao")
            dbgApoio.Item("CONTATO", i).Value = ds.Tables("fornecedores").Rows(i)("contato")
        Next
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        frmManutencaoFornecedor.ShowDialog()
        If wl_confirma Then carrega_tab()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' Only an empty list is refused here. Unlike deletion, altering has no indefinido check,
        ' so the default supplier can still be altered.
        If ds.Tables("fornecedores").Rows.Count = 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmManutencaoFornecedor.ShowDialog()
        If wl_confirma Then carrega_tab()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If ds.Tables("fornecedores").Rows.Count = 0 Then Exit Sub
        ' The row is taken once by the grid's current index, so every check and the delete act on
        ' the same supplier.
        Dim wDrow As DataRow = ds.Tables("fornecedores").Rows(dbgApoio.CurrentRow.Index)
        ' The "not informed" supplier created with the payables tables stays.
        If wDrow("indefinido").ToString = "S" Then
            mensagem("Este fornecedor é padrão do sistema. Não pode ser excluído.")
            Exit Sub
        End If
        ' Deletion stops when verifica_utilizacao reports this codfor in use in cabpagar.codfor.
        If verifica_utilizacao("cabpagar", "codfor", wDrow("codfor")) Then
            mensagem("Fornecedor está sendo utilizado em lançamentos. Não pode ser excluído.")
            Exit Sub
        End If
        ' Answering No leaves everything unchanged; only Yes reaches the delete.
        If MsgBox("Pode excluir o fornecedor " & Trim(wDrow("fantasia").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from fornecedor where codfor=@pcodfor"
        cmd.Parameters.Add("pcodfor", OleDb.OleDbType.Integer).Value = wDrow("codfor")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The list is reloaded from the database instead of removing the ds row, which keeps
            ' the grid and ds aligned.
            carrega_tab()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp receives this form's trimmed name before frmHelp opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
