Imports System.Data.OleDb

''' <summary>
''' Lists claim natures for the branch chosen in cmbRamo and lets the user add, edit or delete them.
''' Adding and editing go through frmNaturezadoSinistroManutencao by way of the shared
''' wc_auxoperacao and wl_confirma values: the handlers set them before ShowDialog, and they reload
''' the grid only when wl_confirma comes back True. Deletion happens here, after a usage check
''' against sinistro_processo and a confirmation.
''' </summary>
Public Class frmNaturezadoSinistro

    Private Sub frmNaturezadoSinistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cmbRamo.SelectedIndex = 0
        carrega_grid()
    End Sub

    Function carrega_grid()
        ' The combo's order (automóvel, ramos elementares, pessoas) is the one frmNaturezadoSinistroManutencao reads.
        Me.Sinistro_naturezaTableAdapter.Connection = cn
        ' Mid takes one letter of "ARP" by combo position, the letter passed to Fill_tiporamo:
        ' index 0 gives "A", 1 gives "R", 2 gives "P".
        Me.Sinistro_naturezaTableAdapter.Fill_tiporamo(Me.DsSinistro.sinistro_natureza, Mid("ARP", Me.cmbRamo.SelectedIndex + 1, 1))
        Return True
    End Function

    Private Sub cmbRamo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRamo.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, and Mid with a start of 0 raises an error,
        ' so the reload is skipped.
        If Me.cmbRamo.SelectedIndex >= 0 Then carrega_grid()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        ' Reset so that a True left by an earlier dialog cannot trigger a reload when this one is
        ' cancelled.
        wl_confirma = False
        frmNaturezadoSinistroManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmNaturezadoSinistroManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        ' The DataRow is taken at the index wn_linhadev returns for GridView1, so its codigo and
        ' descricao belong to the focused grid row.
        Dim wDrow As DataRow = Me.DsSinistro.sinistro_natureza.Rows(wn_linhadev(Me.GridView1))
        ' A True from verifica_utilizacao for this code in sinistro_processo.naturezasinistro
        ' blocks the delete before the user is asked.
        If verifica_utilizacao("sinistro_processo", "naturezasinistro", wDrow("codigo")) Then
            mensagem("Natureza está sendo utilizada. Não pode ser excluída.")
            Exit Sub
        End If
        If MsgBox("Pode excluir a natureza " & Trim(wDrow("descricao")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from sinistro_natureza where codigo=@pcodigo"
        ' OleDb binds parameters by position, not by name, so this value fills the single
        ' placeholder.
        cm.Parameters.Add("pcodigo", OleDbType.Integer).Value = wDrow("codigo")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' Reloading removes the deleted nature from the grid.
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
