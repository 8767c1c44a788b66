''' <summary>
''' Offers a pick among the addresses held by frmFichaCliente and returns it in stEndereco through
''' frmEndercosdoCliente.devolve_endereco, with the same confirma flag: False when shown or
''' cancelled, True once copied. The grid is bound to a copy taken on each showing, so nothing done
''' here touches the client form's table, and the index from wn_linhadev is applied to that copy.
''' Double-click confirms like the button.
''' </summary>
Public Class frmEndercosdoClienteRelacionamento
    Private tbEnderecos As DataTable

    Private Sub frmEndercosdoClienteRelacionamento_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        stEndereco.confirma = False
        ' The addresses offered are the ones on the client record being edited, saved or not.
        tbEnderecos = frmFichaCliente.DsetCliente.enderecoscliente.Copy()
        GridControl1.DataSource = tbEnderecos
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        frmEndercosdoCliente.devolve_endereco(tbEnderecos.Rows(wn_linhadev(GridView1)))
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        cmdConfirma_Click(cmdConfirma, EventArgs.Empty)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        stEndereco.confirma = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
