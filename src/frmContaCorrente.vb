''' <summary>
''' Lists the current accounts and deletes them, passing inserts and edits to
''' frmContaCorrenteManutencao. The rows are held in the public DataSet ds and copied by hand into
''' the dbgApoio grid in the same order. After each reload, grid row i shows table row i, and both
''' forms rely on this to find the selected record through dbgApoio.CurrentRow.Index. After each
''' dialog or delete that succeeds, the table and the grid are reloaded together.
''' </summary>
Public Class frmContaCorrente
    ''' <summary>
    ''' Public because frmContaCorrenteManutencao reads the selected row and the highest ordem from
    ''' it.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmContaCorrente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("contacorrente", ds)
        carrega_tab()
        trava_grid(dbgApoio)
    End Sub

    Function carrega_tab()
        Try
            abrir_cn()
            carrega_tabela("contacorrente", "contacorrente", "ordem", ds)
            cn.Close()
            ' Inside the Try, so a failed load leaves the grid as it was.
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Function carrega_grid()
        ' The grid is cleared and rebuilt row by row, which keeps grid indexes equal to table
        ' indexes.
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For i As Integer = 0 To ds.Tables("contacorrente").Rows.Count - 1
            With ds.Tables("contacorrente").Rows(i)
                dbgApoio.Rows.Add()
                dbgApoio.Item("NOME", i).Value = .Item("nome")
                dbgApoio.Item("BANCO", i).Value = .Item("codbanco")
                dbgApoio.Item("AGENCIA", i).Value = .Item("agencia")
                dbgApoio.Item("CONTA", i).Value = .Item("conta")
                ' A caixa of "S" shows SIM. Anything else, including null, shows NÃO.
                dbgApoio.Item("CAIXA", i).Value = IIf(.Item("caixa").ToString = "S", "SIM", "NÃO")
            End With
        Next
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        frmContaCorrenteManutencao.ShowDialog()
        If wl_confirma Then carrega_tab()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' Editing needs at least one account. The dialog then reads the row at the grid's current
        ' index.
        If ds.Tables("contacorrente").Rows.Count = 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmContaCorrenteManutencao.ShowDialog()
        If wl_confirma Then carrega_tab()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If ds.Tables("contacorrente").Rows.Count = 0 Then Exit Sub
        ' The record is picked by the grid's current row index, which matches the table index.
        Dim wDrow As DataRow = ds.Tables("contacorrente").Rows(dbgApoio.CurrentRow.Index)
        ' Refuses the delete when verifica_utilizacao reports this key in pagpagar.contadebitada.
        If verifica_utilizacao("pagpagar", "contadebitada", wDrow("chave")) Then
            mensagem("Conta corrente está sendo utilizada em pagamentos. Não pode ser excluída.")
            Exit Sub
        End If
        If MsgBox("Pode excluir a conta corrente " & Trim(wDrow("nome").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from contacorrente where chave=@pchave"
        cmd.Parameters.Add("pchave", OleDb.OleDbType.Integer).Value = wDrow("chave")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' Reloads only after the delete succeeded. On error the grid keeps its rows.
            carrega_tab()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
