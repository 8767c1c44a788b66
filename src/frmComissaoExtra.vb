Imports System.Data.OleDb

Public Class frmComissaoExtra
    ''' <summary>
    ''' Insurer code taken at load. Every grid reload filters by it as well as by the chosen ramo,
    ''' so it must be set before carrega_grid first runs.
    ''' </summary>
    Public wn_codseg As Integer

    ' Extra commissions of the insurer focused in frmSeguradoras.GridView2, by ramo.
    Private Sub frmComissaoExtra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the row at wn_linhadev(frmSeguradoras.GridView2) of that form's seguradoras table,
        ' so that grid must still point at an insurer when this form opens.
        With frmSeguradoras.DsetCadastro.seguradoras.Rows(wn_linhadev(frmSeguradoras.GridView2))
            wn_codseg = .Item("codseg")
            Me.Text = "Comissão Extra - " & Trim(.Item("descricao").ToString)
        End With
        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)
        ' With no ramos the lookup stays empty, and carrega_grid then returns False without
        ' filling the extras table.
        If DsetCadastro.ramos.Rows.Count > 0 Then Me.LookUpEdit1.EditValue = Me.DsetCadastro.ramos.Rows(0).Item("codramo")
        carrega_grid()
    End Sub

    Function carrega_grid() As Boolean
        ' No ramo chosen means no query runs, so the extras already in the table stay as they
        ' were.
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then Return False
        Me.SeguradorasextraTableAdapter.Connection = cn
        ' Filters by ramo first, then insurer. For example, ramo 3 with insurer 12 lists only the
        ' extras of that pair.
        Me.SeguradorasextraTableAdapter.Fill(Me.DsetCadastro.seguradorasextra, Me.LookUpEdit1.EditValue, wn_codseg)
        Return True
    End Function

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        carrega_grid()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then Exit Sub
        wc_auxoperacao = "I"
        ' Reset before the dialog so the grid reloads only when wl_confirma comes back True from
        ' this call.
        wl_confirma = False
        frmComissaoExtraManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        ' A negative handle means no data row is focused, so there is nothing to edit.
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmComissaoExtraManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        If MsgBox("Pode excluir a comissão extra " & Trim(DsetCadastro.seguradorasextra.Rows(wn_linhadev(GridView1))("descrextra").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from seguradorasextra where chave=@pchave"
        ' The delete targets only the chave of the focused extra, and that key is read before the
        ' connection is opened.
        cm.Parameters.Add("pchave", OleDbType.Integer).Value = DsetCadastro.seguradorasextra.Rows(wn_linhadev(GridView1))("chave")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Runs whether the delete worked or failed, so the grid shows what the database now holds.
        carrega_grid()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
