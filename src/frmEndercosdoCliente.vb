''' <summary>
''' Lists the addresses of client wn_codcli, filled into DsetCliente each time the form is shown,
''' and hands the chosen one back through the shared stEndereco structure. confirma is set False on
''' showing and on cancel, and True only at the end of devolve_endereco after every field is copied,
''' so it tells a pick from a cancel. devolve_endereco is Friend Shared and takes any DataRow with
''' these columns, which lets the relationship address form reuse it on its own table. Confirming
''' needs a focused row, double-click does the same, and both paths dispose the form.
''' </summary>
Public Class frmEndercosdoCliente

    Private Sub frmEndercosdoCliente_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        stEndereco.confirma = False
        EnderecosclienteTableAdapter.Connection = cn
        Try
            EnderecosclienteTableAdapter.Fill(DsetCliente.enderecoscliente, wn_codcli)
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        devolve_endereco(DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1)))
        Me.Dispose()
    End Sub

    Friend Shared Sub devolve_endereco(ByVal dr As DataRow)
        stEndereco.tipoendereco = dr("codtipoendereco")
        stEndereco.tipoenderecodescr = dr("TIPOENDERECO").ToString
        stEndereco.cep = dr("cep").ToString
        stEndereco.tipologradouro = dr("tipologradouro").ToString
        stEndereco.logradouro = dr("logradouro").ToString
        stEndereco.numero = dr("numero").ToString
        stEndereco.complemento = dr("complemento").ToString
        stEndereco.bairro = dr("bairro").ToString
        stEndereco.cidade = dr("cidade").ToString
        stEndereco.estado = dr("estado").ToString
        stEndereco.confirma = True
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
