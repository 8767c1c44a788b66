Imports System.Data.OleDb

Public Class frmCadastrodeRecibos

    Private Sub frmCadastrodeRecibos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    ''' <summary>
    ''' This Fill has no Try, so an exception here reaches the caller, including the Load event.
    ''' </summary>
    Function carrega_grid()
        Me.ImprecibosTableAdapter.Connection = cn
        Me.ImprecibosTableAdapter.Fill(Me.DsDevSeguros.imprecibos)
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    ' frmCadastrodeRecibosManutencao saves through this form's table and adapter; the reload brings the new keys.
    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        ' No confirmation flag is used here: the grid always reloads once the dialog closes,
        ' whether it saved or was cancelled.
        frmCadastrodeRecibosManutencao.ShowDialog()
        carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Only the mode is set here; no key is placed in a global before the dialog opens.
        wc_auxoperacao = "A"
        frmCadastrodeRecibosManutencao.ShowDialog()
        carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim wDrow As DataRow = Me.DsDevSeguros.imprecibos.Rows(wn_linhadev(Me.GridView1))
        ' The & "" turns a null nomerecibo into an empty string before Trim.
        If MsgBox("Pode excluir o recibo " & Trim(wDrow("nomerecibo") & "") & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' The delete runs against the recibos table by chaverecibo, while the grid reads
        ' imprecibos. OleDb binds parameters by position, so the name only labels the single
        ' value.
        cm.CommandText = "delete from recibos where chaverecibo=@pchaverecibo"
        cm.Parameters.Add("pchaverecibo", OleDbType.Integer).Value = wDrow("chaverecibo")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            ' cn is closed and the grid reloaded only after a successful delete. A failure goes to
            ' erro_comum and leaves the list as it was.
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
