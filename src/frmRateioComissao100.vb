''' <summary>
''' Splits the commission of the focused installment in frmFaturaDetalhe among up to six producers,
''' as percentages that must add up to 100. Load turns each producer's share, prod01 to prod06, into
''' a percentage of the commission. Confirm turns the percentages back into shares and writes them,
''' with the commission, to the focused installment and to every later one not yet paid.
''' </summary>
Public Class frmRateioComissao100
    Dim wtab As New DataTable("rateio")
    Dim wn_comissao As Double

    Private Sub frmRateioComissao100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wtab_produtores As DataTable = frmFaturaDetalhe.ds.Tables("produtores")
        wtab.Columns.Add("nome", GetType(String))
        wtab.Columns.Add("percentual", GetType(Double))
        With frmFaturaDetalhe.DsDevSeguros.fatura_detalhe.Rows(wn_linhadev(frmFaturaDetalhe.GridView1))
            wn_comissao = nulo_zero(.Item("comissao"))
            lblComissao.Text = "Comissão da parcela: " & Format(wn_comissao, "0.00") & " %"
            For i = 0 To Math.Min(wtab_produtores.Rows.Count, 6) - 1
                ' For example, a commission of 10 with prod01 = 6 and prod02 = 4 shows 60 and 40.
                ' Producers are taken in the order of the produtores table.
                wtab.Rows.Add(New Object() {wtab_produtores.Rows(i)("nome"), Math.Round(nulo_zero(.Item("prod0" & (i + 1))) / wn_comissao * 100, 2)})
            Next
        End With
        GridControl1.DataSource = wtab
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim wn_soma As Double = 0
        For Each wr As DataRow In wtab.Rows
            wn_soma += nulo_zero(wr("percentual"))
        Next
        ' The sum is rounded to two places before the check, so 33.33 + 33.33 + 33.34 passes.
        If Math.Round(wn_soma, 2) <> 100 Then
            mensagem("A soma dos percentuais deve ser 100%.")
            Exit Sub
        End If
        With frmFaturaDetalhe.DsDevSeguros.fatura_detalhe
            For j = wn_linhadev(frmFaturaDetalhe.GridView1) To .Rows.Count - 1
                If frmFaturaDetalhe.nulo_ou_vazio(.Rows(j)("dtpagto")) Then
                    For i = 0 To wtab.Rows.Count - 1
                        ' This reverses the load step: 10 × 60 / 100 gives 6 again, kept to four
                        ' places.
                        .Rows(j)("prod0" & (i + 1)) = Math.Round(wn_comissao * nulo_zero(wtab.Rows(i)("percentual")) / 100, 4)
                    Next
                    .Rows(j)("comissao") = wn_comissao
                End If
            Next
        End With
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Function nulo_zero(ByVal wo_obj As Object) As Double
        If IsDBNull(wo_obj) OrElse wo_obj Is Nothing Then Return 0
        Return CDbl(wo_obj)
    End Function

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
