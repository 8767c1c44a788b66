''' <summary>
''' Searches suppliers by trade or company name and returns the chosen code in wn_auxcodfor, with
''' wl_confirma True. It can also open frmManutencaoFornecedor to register a new supplier, and that
''' outcome is signalled through wl_confirmafornecedor.
''' </summary>
Public Class frmBuscarFornecedor
    Public ds As New DataSet

    Private Sub frmBuscarFornecedor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("busca", ds)
        wl_confirma = False
        wl_confirmafornecedor = False
        txtBusca.Text = ""
        carrega_grid()
    End Sub

    Function carrega_grid()
        ' Suppliers whose trade or company name contains the typed text.
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select codfor, fantasia, razao from fornecedor where fantasia like @pnome or razao like @pnome2 order by fantasia"
        cm.Parameters.Add("pnome", OleDb.OleDbType.VarChar).Value = "%" & Trim(txtBusca.Text) & "%"
        ' OleDb binds parameters by position, so the same text is added twice, once for each
        ' placeholder.
        cm.Parameters.Add("pnome2", OleDb.OleDbType.VarChar).Value = "%" & Trim(txtBusca.Text) & "%"
        Try
            ds.Tables("busca").Rows.Clear()
            Dim adp As New OleDb.OleDbDataAdapter(cm)
            adp.Fill(ds.Tables("busca"))
            dbg.DataSource = ds.Tables("busca")
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub txtBusca_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBusca.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            carrega_grid()
            dbg.Focus()
        End If
    End Sub

    Private Sub cmdSelecionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelecionar.Click
        If dbg.Rows.Count = 0 OrElse dbg.CurrentRow Is Nothing Then Exit Sub
        ' The grid's current row index is used directly as the index into the busca table.
        wn_auxcodfor = ds.Tables("busca").Rows(dbg.CurrentRow.Index)("codfor")
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub dbg_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellDoubleClick
        If e.RowIndex >= 0 Then cmdSelecionar.PerformClick()
    End Sub

    Private Sub cmdNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovo.Click
        ' A supplier registered here is handed back by name (wc_novafantasia, set by the maintenance form).
        wc_auxoperacao = "I"
        wl_confirma = False
        frmManutencaoFornecedor.ShowDialog()
        If wl_confirma Then
            ' wl_confirma is True here as well, so wl_confirmafornecedor is the flag that
            ' separates a new supplier from one picked in the grid.
            wl_confirmafornecedor = True
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Both flags are cleared so that neither outcome is reported.
        wl_confirma = False
        wl_confirmafornecedor = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
