Imports System.Data.OleDb

Public Class frmTipoCarta
    Public ds As New DataSet

    Private Sub frmTipoCarta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is created in ds before carrega_tab fills it, because carrega_tab reads
        ' ds.Tables("apoiotipocarta") by name.
        criar_tabela("apoiotipocarta", ds)
        carrega_tab()
        trava_grid(dbgApoio)
    End Sub

    Function carrega_tab()
        Try
            ' A failed load is reported, and the grid is still rebuilt from whatever ds holds.
            carrega_tabela("apoiotipocarta", "apoiotipocarta", "tipocarta", ds)
        Catch ex As Exception
            erro_comum()
        End Try
        ' The grid is cleared first so repeated loads do not append duplicate rows.
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For i As Integer = 0 To ds.Tables("apoiotipocarta").Rows.Count - 1
            dbgApoio.Rows.Add()
            ' Grid row i mirrors table row i, which cmdGravar relies on when it maps the current
            ' grid row back to the table.
            dbgApoio.Item("CODIGO", i).Value = ds.Tables("apoiotipocarta").Rows(i)("tipocarta")
            dbgApoio.Item("DESCRICAO", i).Value = ds.Tables("apoiotipocarta").Rows(i)("descrtipocarta")
        Next
        Return True
    End Function

    Private Sub dbgApoio_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbgApoio.SelectionChanged
        If dbgApoio.CurrentRow Is Nothing Then Exit Sub
        ' Convert.ToString turns a null or DBNull cell into an empty string, so Trim never sees
        ' DBNull.
        txtDescricao.Text = Trim(Convert.ToString(dbgApoio.Item("DESCRICAO", dbgApoio.CurrentRow.Index).Value))
    End Sub

    ' Os tipos são fixos (cada um atende uma rotina de mala direta): só a descrição é alterada.
    Private Sub cmdGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGravar.Click
        If dbgApoio.CurrentRow Is Nothing Then Exit Sub
        ' A blank description is refused with focus on the box, and nothing is written.
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Descrição do tipo de carta deve ser preenchida.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' The row index is saved because carrega_tab clears and rebuilds the grid, which loses the
        ' selection.
        Dim wn_linha As Integer = dbgApoio.CurrentRow.Index
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update apoiotipocarta set descrtipocarta=@pdescrtipocarta where codtipocarta=@pcodtipocarta"
        cm.Parameters.Add("pdescrtipocarta", OleDbType.VarChar)
        cm.Parameters.Add("pcodtipocarta", OleDbType.Integer)
        cm.Parameters("pdescrtipocarta").Value = Trim(txtDescricao.Text)
        cm.Parameters("pcodtipocarta").Value = ds.Tables("apoiotipocarta").Rows(wn_linha)("codtipocarta")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            carrega_tab()
            ' The selection returns to the same position only if that row still exists after the
            ' reload.
            If wn_linha < dbgApoio.Rows.Count Then dbgApoio.CurrentCell = dbgApoio.Item(0, wn_linha)
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
