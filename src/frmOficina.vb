Imports System.Data.OleDb

''' <summary>
''' Maintains the repair shops in the oficinas table. carrega_grid reads them, blanks Null text and
''' builds the address the grid shows. Incluir and Alterar open frmOficinaManutencao by way of the
''' shared wc_auxoperacao3 and wl_confirmanivel2 values, and the grid reloads only when the flag
''' comes back True. Excluir deletes a shop after checking the two tables that can reference it.
''' </summary>
Public Class frmOficina

    Private Sub frmOficina_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    Function carrega_grid()
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select chaveoficina,nomeoficina as nome,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,fones,email,contato,obs from oficinas order by nomeoficina"
        ' Clearing first makes the refill drop rows deleted since the last load instead of keeping
        ' them.
        Me.DsSinistro.oficinas.Clear()
        Try
            Dim dadp As New OleDbDataAdapter(cm)
            dadp.Fill(Me.DsSinistro.oficinas)
        Catch ex As Exception
            erro_comum()
        End Try
        ' frmOficinaManutencao reads the text columns straight into its fields, so Nulls become "";
        ' the address is shown joined the way that form joins it.
        For Each wDrow As DataRow In Me.DsSinistro.oficinas.Rows
            ' This has to run before the address is built, because Trim on a DBNull logradouro
            ' would raise an error. endereco is not in the query, so it starts as Null and is also
            ' blanked here when it is a String column.
            For Each wCol As DataColumn In Me.DsSinistro.oficinas.Columns
                If wCol.DataType Is GetType(String) AndAlso IsDBNull(wDrow(wCol)) Then wDrow(wCol) = ""
            Next
            ' Parts are joined with single spaces even when empty, so "Rua", "A", "10", an empty
            ' complemento and "Centro" give "Rua A 10  Centro …" with a double space. Rows with a
            ' blank logradouro keep endereco empty.
            If Trim(wDrow("logradouro")) <> "" Then wDrow("endereco") = wDrow("tipologradouro") & " " & wDrow("logradouro") & " " & wDrow("numero") & " " & wDrow("complemento") & " " & wDrow("bairro") & " " & wDrow("cidade") & " " & wDrow("estado") & " " & wDrow("cep")
        Next
        ' AcceptChanges marks the blanked and joined values as unchanged, so this display work
        ' leaves no pending edits in the table.
        Me.DsSinistro.oficinas.AcceptChanges()
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao3 = "I"
        ' Reset so that a True left by an earlier dialog cannot trigger a reload when this one is
        ' cancelled.
        wl_confirmanivel2 = False
        frmOficinaManutencao.ShowDialog()
        If wl_confirmanivel2 Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao3 = "A"
        wl_confirmanivel2 = False
        frmOficinaManutencao.ShowDialog()
        If wl_confirmanivel2 Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim wDrow As DataRow = Me.DsSinistro.oficinas.Rows(wn_linhadev(Me.GridView1))
        ' A True from verifica_utilizacao for either sinistro_processo or sinistro_terceiros
        ' blocks the delete, because both tables reference shops through codoficina.
        If verifica_utilizacao("sinistro_processo", "codoficina", wDrow("chaveoficina")) Or verifica_utilizacao("sinistro_terceiros", "codoficina", wDrow("chaveoficina")) Then
            mensagem("Oficina está sendo utilizada. Não pode ser excluída.")
            Exit Sub
        End If
        If MsgBox("Pode excluir a oficina " & Trim(wDrow("nome")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from oficinas where chaveoficina=@pchaveoficina"
        ' OleDb binds by position, so this value fills the single placeholder.
        cm.Parameters.Add("pchaveoficina", OleDbType.Integer).Value = wDrow("chaveoficina")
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
