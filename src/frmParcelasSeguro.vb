''' <summary>
''' Read-only window listing the instalments of one proposal, whose key comes from the
''' baixa_comissoes_tb row at frmBaixaComissoes.wn_indicegrid, while the caption takes the insured
''' name from the row focused in frmBaixaComissoes's grid. Closing disposes the form, and the help
''' picture passes the form name to frmHelp through wc_formhelp.
''' </summary>
Public Class frmParcelasSeguro

    Private Sub frmParcelasSeguro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the client's instalments of the proposal whose commission is focused in frmBaixaComissoes.
        Dim wDrow As DataRow = frmBaixaComissoes.DsDevFinanceiro.baixa_comissoes_tb.Rows(frmBaixaComissoes.wn_indicegrid)
        Me.Text = "Parcelas do Seguro - " & Trim(frmBaixaComissoes.DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(frmBaixaComissoes.GridView1))("segurado").ToString)
        Try
            Seg_parcelasTableAdapter.Connection = cn
            ' codchaveproposta is converted with CInt, so a null key throws inside the Try and is
            ' handled by erro_comum like any other load failure.
            Seg_parcelasTableAdapter.Fill(DsDevSeguros.seg_parcelas, CInt(wDrow("codchaveproposta")))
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
