Imports System.Data.OleDb

''' <summary>
''' VisibleChanged also fires when the form is hidden, so the query runs only on each showing, and
''' every showing reloads the list.
''' </summary>
Public Class frmImportarCliente
    ' In: wn_auxvarint = produtor (0 or less: all clients). Out: wn_auxvarint = codcli, wc_auxvarchar2 = nome, wl_confirmanivel3.
    Private tbClientes As New DataTable

    Private Sub frmImportarCliente_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        ' Cleared first so that closing the form any other way than confirming leaves the flag
        ' False.
        wl_confirmanivel3 = False
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' The WHERE clause and its parameter are added under the same wn_auxvarint > 0 test, so
        ' the placeholder and the parameter always match.
        cmd.CommandText = "select codcli, nome, cpf, cnpj from clientes" & IIf(wn_auxvarint > 0, " where produtor=@pprodutor", "") & " order by nome"
        If wn_auxvarint > 0 Then
            cmd.Parameters.Add("pprodutor", OleDbType.Integer)
            cmd.Parameters("pprodutor").Value = wn_auxvarint
        End If
        Try
            ' A new table on each showing keeps rows from an earlier showing from piling up. If
            ' Fill fails, the grid is bound to whatever rows it loaded, possibly none.
            tbClientes = New DataTable
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(tbClientes)
        Catch ex As Exception
            erro_comum()
        End Try
        GridControl1.DataSource = tbClientes
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The row is read from tbClientes, not from the grid, so the grid must still be bound to
        ' the table filled on the last showing.
        With tbClientes.Rows(wn_linhadev(GridView1))
            ' This overwrites the produtor filter that came in through the same variable.
            wn_auxvarint = .Item("codcli")
            wc_auxvarchar2 = Trim(.Item("nome").ToString)
        End With
        ' Set only after both outputs are written, so the caller should read them only when this
        ' is True.
        wl_confirmanivel3 = True
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Double-click goes through the same empty-grid and no-focus guards as the button.
        cmdConfirma_Click(cmdConfirma, EventArgs.Empty)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' On cancel, wn_auxvarint still holds the incoming produtor.
        wl_confirmanivel3 = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
