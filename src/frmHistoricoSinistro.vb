Imports System.Data.OleDb

''' <summary>
''' Lists the history entries of one claim and lets the user add, alter or delete them. The claim
''' key and caption come from the shared wn_auxvarint and wc_titulosinistro, which must be set
''' before the form loads. Add and alter open frmHistoricoManutencao through wc_auxoperacao and
''' reload when wl_confirma comes back True.
''' </summary>
Public Class frmHistoricoSinistro
    ''' <summary>
    ''' Taken from wn_auxvarint at load, so later changes to that shared value do not switch this
    ''' form to another claim.
    ''' </summary>
    Dim wn_chavesinistro As Integer

    Private Sub frmHistoricoSinistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wn_chavesinistro = wn_auxvarint
        lblItem.Text = wc_titulosinistro
        carrega_grid()
    End Sub

    Function carrega_grid()
        ' Passes this claim's key and the ordering by dthistorico and horahistorico; the delete
        ' below reads its key from DsSinistro.sinistro_historico1.
        carrega_tabela_pint("sinistro_historico1", "sinistro_historico", "dthistorico,horahistorico", DsSinistro, "chavesinistro", wn_chavesinistro)
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        ' Written back before the dialog opens, so the dialog sees this form's claim key even if
        ' wn_auxvarint changed since load.
        wn_auxvarint = wn_chavesinistro
        frmHistoricoManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmHistoricoManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        If MsgBox("Pode excluir esta ocorrência ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from sinistro_historico where chavehistorico=@pchavehistorico"
        ' The key comes from the focused grid row; the checks above guarantee that such a row
        ' exists.
        cm.Parameters.Add("pchavehistorico", OleDbType.Integer).Value = Me.DsSinistro.sinistro_historico1.Rows(wn_linhadev(Me.GridView1)).Item("chavehistorico")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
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
