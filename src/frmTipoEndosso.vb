Imports System.Data.OleDb

Public Class frmTipoEndosso

    Private Sub frmTipoEndosso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same screen keeps endorsement types ("N") and cancellation types ("S"), by wc_auxtipoendosso.
        If wc_auxtipoendosso = "N" Then
            ' Window title and column caption follow the kind, and any value other than "N" is
            ' treated as cancellation.
            Me.Text = "Tipos de Endosso"
            Me.coldescricao.Caption = "Descrição do Endosso"
        Else
            Me.Text = "Tipos de Cancelamento"
            Me.coldescricao.Caption = "Descrição do Cancelamento"
        End If
        ' Lines are loaded and the first one preselected so carrega_grid has a line code to filter
        ' by.
        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)
        If Me.DsetCadastro.ramos.Rows.Count <> 0 Then Me.LookUpEdit1.EditValue = Me.DsetCadastro.ramos.Rows(0).Item("codramo")
        carrega_grid()
    End Sub

    Function carrega_grid()
        Me.ApoiotipoendossoTableAdapter.Connection = cn
        ' The grid shows the types of the selected line and kind; with no line selected,
        ' CInt(Nothing) gives 0.
        Me.ApoiotipoendossoTableAdapter.Fill(Me.DsetApoio.apoiotipoendosso, CInt(Me.LookUpEdit1.EditValue), wc_auxtipoendosso)
        Return True
    End Function

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        ' Choosing another line refills the grid for it.
        carrega_grid()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' Including is refused while no line is selected.
        If Me.LookUpEdit1.EditValue Is Nothing Then
            mensagem("Ramo deve ser informado.")
            Exit Sub
        End If
        wc_auxoperacao = "I"
        ' Cleared before the modal dialog, so the grid reloads only if the dialog sets it True.
        wl_confirma = False
        frmTipoEndossoManutencao.ShowDialog()
        ' ShowDialog blocks, so wl_confirma is read only after the dialog has closed.
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        ' Alter needs a focused data row, and a negative handle is not one.
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmTipoEndossoManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        ' Proposals of the line pick from these types, so the last one of a line stays.
        If Me.DsetApoio.apoiotipoendosso.Rows.Count = 1 Then
            mensagem("Último registro não pode ser excluido. Cadastre um novo antes de excluir este.")
            Exit Sub
        End If
        Dim wDrow As DataRow = Me.DsetApoio.apoiotipoendosso.Rows(wn_linhadev(Me.GridView1))
        ' A type referenced by seg_proposta.tipoendosso is refused before the prompt.
        If verifica_utilizacao("seg_proposta", "tipoendosso", wDrow("codtipoendosso")) Then
            mensagem("Tipo está sendo utilizado. Não pode ser excluído.")
            Exit Sub
        End If
        If MsgBox("Pode excluir o tipo " & Trim(wDrow("descricaotipoendosso")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from apoiotipoendosso where codtipoendosso=@pcodtipoendosso"
        ' The key comes from the row captured before the prompt.
        cm.Parameters.Add("pcodtipoendosso", OleDbType.Integer).Value = wDrow("codtipoendosso")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' The reload keeps the current line and kind, so the list shown keeps the same filter.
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
