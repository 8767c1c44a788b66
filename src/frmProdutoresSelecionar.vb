''' <summary>
''' Lists the producers and hands the one chosen back to the caller through shared variables.
''' Double-clicking the grid does the same as the select button, and Voltar closes without setting
''' wl_confirma.
''' </summary>
Public Class frmProdutoresSelecionar

    ' The choice goes back in wn_auxcodprodutor, wc_auxnomeprodutor and wn_auxcomissaoprodutor, with wl_confirma True.
    Private Sub frmProdutoresSelecionar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProdutoresTableAdapter.Connection = cn
        Me.ProdutoresTableAdapter.Fill(Me.DsetCadastro.produtores)
    End Sub

    Private Sub cmdSelecionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelecionar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        ' A negative handle means no data row is focused, such as a group row.
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The table row is taken at the index wn_linhadev returns for GridView1.
        With DsetCadastro.produtores.Rows(wn_linhadev(GridView1))
            wn_auxcodprodutor = .Item("codprod")
            wc_auxnomeprodutor = .Item("nome").ToString
            ' A null percentage is returned as 0.
            wn_auxcomissaoprodutor = IIf(IsDBNull(.Item("porcentagem")), 0, .Item("porcentagem"))
        End With
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        cmdSelecionar.PerformClick()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
