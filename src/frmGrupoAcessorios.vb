Imports System.Data.OleDb

''' <summary>
''' Lists accessory groups from apoiogrupoacessorio in a grid and lets the user add, alter or delete
''' them. Adding and altering open frmGrupoAcessoriosManutencao as a modal dialog after setting the
''' shared flags wc_auxoperacao ("I" or "A") and wl_confirma. The grid is refilled only when
''' wl_confirma is True after the dialog closes. Deleting happens here directly, after a usage check
''' and a confirmation.
''' </summary>
Public Class frmGrupoAcessorios

    Private Sub frmGrupoAcessorios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    ''' <summary>
    ''' Points the table adapter at cn before each fill, so every refill reads through that shared
    ''' connection; returns True once the fill completes.
    ''' </summary>
    Function carrega_grid()
        Me.ApoiogrupoacessorioTableAdapter.Connection = cn
        Me.ApoiogrupoacessorioTableAdapter.Fill(Me.DsetApoio.apoiogrupoacessorio)
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        ' Cleared before the dialog opens, so a dialog closed without saving leaves the grid as it
        ' is.
        wl_confirma = False
        frmGrupoAcessoriosManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' Both checks ensure a data row is focused before the dialog works on it; a negative
        ' handle is not a data row.
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmGrupoAcessoriosManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim wDrow As DataRow = Me.DsetApoio.apoiogrupoacessorio.Rows(wn_linhadev(Me.GridView1))
        ' A group still referenced by any acessorios row through codgrupoacessorio is refused
        ' before the user is asked to confirm.
        If verifica_utilizacao("acessorios", "codgrupoacessorio", wDrow("codgrupoacessorio")) Then
            mensagem("Grupo está sendo utilizado. Não pode ser excluído.")
            Exit Sub
        End If
        If MsgBox("Pode excluir o grupo " & Trim(wDrow("descr") & "") & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from apoiogrupoacessorio where codgrupoacessorio=@pcodgrupoacessorio"
        cm.Parameters.Add("pcodgrupoacessorio", OleDbType.Integer).Value = wDrow("codgrupoacessorio")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' The grid is refilled only after a successful delete; on failure erro_comum runs and
            ' the row stays listed.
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
