''' <summary>
''' Lists the proposal-item extra fields of the line held in stRamo, filtering apoiocamposseguroitem
''' by its codramo. It follows the same flow as the header list, but passes wc_tipocampoextra "I" to
''' frmCamposSeguroManutencao and frmCamposSeguroAlterar. wl_confirmanivel2 is reset before each
''' dialog and decides the reload after it. Before a delete, verifica_utilizacao is asked about
''' camposseguroitem.codcampo. A hit, or a failure of that check, stops the delete. Otherwise the
''' chavecampo row is removed after confirmation.
''' </summary>
Public Class frmCamposSeguroItem

    Private Sub frmCamposSeguroItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The line was chosen in frmRamosSelecionar before this form opened.
        Me.Text = "Campos Extras - Item Proposta - " & Trim(stRamo.nomeramo)
        carrega_grid()
    End Sub

    Function carrega_grid()
        Try
            Me.ApoiocamposseguroitemTableAdapter.Connection = cn
            ' The line code from stRamo is the second Fill argument, so this form depends on
            ' stRamo being set before it opens.
            Me.ApoiocamposseguroitemTableAdapter.Fill(Me.DsetPropostas.apoiocamposseguroitem, stRamo.codramo)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' This must be reset here because the header list sets the same global to "C" before
        ' opening the same dialog.
        wc_tipocampoextra = "I"
        wl_confirmanivel2 = False
        frmCamposSeguroManutencao.ShowDialog()
        If wl_confirmanivel2 Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' frmCamposSeguroAlterar takes the field key in wn_auxvarint and its name in wc_auxvarchar.
        wc_tipocampoextra = "I"
        ' The dialog receives this key in wn_auxvarint and the trimmed descricao in wc_auxvarchar,
        ' both from the focused row.
        wn_auxvarint = Me.DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(Me.GridView1)).Item("chavecampo")
        wc_auxvarchar = Trim(Me.DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(Me.GridView1)).Item("descricao"))
        wl_confirmanivel2 = False
        frmCamposSeguroAlterar.ShowDialog()
        If wl_confirmanivel2 Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim ldrw As DataRow = Me.DsetPropostas.apoiocamposseguroitem.Rows(wn_linhadev(Me.GridView1))
        Try
            ' A failing check goes to the Catch, which stops the delete after erro_comum.
            If verifica_utilizacao("camposseguroitem", "codcampo", ldrw("chavecampo")) Then
                mensagem("Campo está sendo utilizado. Não pode ser excluído.")
                Exit Sub
            End If
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        If MsgBox("Pode excluir o campo " & Trim(ldrw("descricao")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' Only the item-field definition is deleted, after the usage check and the confirmation.
        cmd.CommandText = "delete from apoiocamposseguroitem where chavecampo=@pchavecampo"
        cmd.Parameters.Add("pchavecampo", OleDb.OleDbType.Integer)
        cmd.Parameters("pchavecampo").Value = ldrw("chavecampo")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The reload happens only on success.
            carrega_grid()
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
