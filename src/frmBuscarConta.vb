''' <summary>
''' Searches accounts by part of their name and returns the chosen account and its group in
''' wn_auxconta and wn_auxgrupo, with wl_confirma True. Cancelling leaves wl_confirma False. The
''' search runs on load with empty text, which lists every account, and again whenever Enter is
''' pressed in the search box.
''' </summary>
Public Class frmBuscarConta
    ''' <summary>
    ''' Holds the "busca" table created on load, which the grid displays.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmBuscarConta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("busca", ds)
        wl_confirma = False
        txtBusca.Text = ""
        carrega_grid()
    End Sub

    Function carrega_grid()
        ' Accounts whose name contains the typed text, with their group.
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select conta.chaveconta, conta.chavegrupo, conta.descrconta, grupoconta.nomegrupo from conta inner join grupoconta on conta.chavegrupo = grupoconta.chavegrupo where conta.descrconta like @pdescr order by conta.descrconta"
        ' An empty search text becomes "%%", which matches every account.
        cm.Parameters.Add("pdescr", OleDb.OleDbType.VarChar).Value = "%" & Trim(txtBusca.Text) & "%"
        Try
            ' Cleared before each fill so results do not accumulate; an error leaves the grid
            ' empty.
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
            ' Marking the key as handled stops the Enter from reaching the text box.
            e.Handled = True
            carrega_grid()
            dbg.Focus()
        End If
    End Sub

    Private Sub cmdSelecionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelecionar.Click
        If dbg.Rows.Count = 0 OrElse dbg.CurrentRow Is Nothing Then Exit Sub
        ' The grid's current row index is used directly as the index into the busca table.
        With ds.Tables("busca").Rows(dbg.CurrentRow.Index)
            wn_auxgrupo = .Item("chavegrupo")
            wn_auxconta = .Item("chaveconta")
        End With
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub dbg_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellDoubleClick
        If e.RowIndex >= 0 Then cmdSelecionar.PerformClick()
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
