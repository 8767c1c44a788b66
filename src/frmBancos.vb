Imports System.Data.OleDb

Public Class frmBancos

    Private Sub frmBancos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    ''' <summary>
    ''' Refills apoiobanco through the shared connection cn. It is called on load and after each
    ''' confirmed insert, edit or delete, and always returns True.
    ''' </summary>
    Function carrega_grid()
        Me.ApoiobancoTableAdapter.Connection = cn
        Me.ApoiobancoTableAdapter.Fill(Me.DsetApoio.apoiobanco)
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        ' Reset before the dialog so a True left by an earlier dialog does not cause a reload when
        ' this one is cancelled.
        wl_confirma = False
        frmBancosManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        ' A negative handle means the focused row is not a data row, so there is nothing to edit.
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmBancosManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        ' This row is read once and then used for both usage checks, the prompt text and the
        ' delete parameter.
        Dim wDrow As DataRow = Me.DsetApoio.apoiobanco.Rows(wn_linhadev(Me.GridView1))
        ' A bank whose code is found in seg_parcelas or contascliente cannot be deleted. Or
        ' evaluates both checks even when the first is already True.
        If verifica_utilizacao("seg_parcelas", "codbanco", wDrow("codigo")) Or verifica_utilizacao("contascliente", "codbanco", wDrow("codigo")) Then
            mensagem("Banco está sendo utilizado. Não pode ser excluído.")
            Exit Sub
        End If
        If MsgBox("Pode excluir o banco " & Trim(wDrow("descricao")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from apoiobanco where codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", OleDbType.Integer).Value = wDrow("codigo")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' The grid is reloaded only after a successful delete. On any failure erro_comum runs
            ' instead and the list stays as it was.
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
