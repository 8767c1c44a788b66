''' <summary>
''' Lists the digital document types of one origin, taken from wn_auxvarint when the form loads, and
''' adds, edits or deletes them. Insert and alter both open frmDocDigitalManutencao as a modal
''' dialog, passing the origin back in wn_auxvarint and the operation in wc_auxoperacao. The grid is
''' refilled only when that dialog leaves wl_confirma True. Delete refuses types still referenced by
''' digital.coddoc.
''' </summary>
Public Class frmTipoDocumentoDigital
    ' Origin (digital_doc.tipouso) chosen in frmInicial through wn_auxvarint.
    Dim wn_tipouso As Integer

    Private Sub frmTipoDocumentoDigital_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Kept in a field so manutencao can put the origin back into wn_auxvarint each time,
        ' whatever other code has set it since.
        wn_tipouso = wn_auxvarint
        carrega_grid()
    End Sub

    Function carrega_grid()
        Try
            Me.Digital_docTableAdapter.Connection = cn
            ' The fill takes wn_tipouso as its argument, so the grid holds the types of one
            ' origin.
            Me.Digital_docTableAdapter.Fill(Me.DsDigital.digital_doc, wn_tipouso)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub manutencao(ByVal wc_operacao As String)
        ' frmDocDigitalManutencao saves the new type with tipouso = wn_auxvarint.
        wn_auxvarint = wn_tipouso
        wc_auxoperacao = wc_operacao
        ' Reset before the modal dialog so a True left from an earlier dialog cannot trigger a
        ' reload.
        wl_confirma = False
        frmDocDigitalManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        manutencao("I")
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        manutencao("A")
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim ldrw As DataRow = Me.DsDigital.digital_doc.Rows(wn_linhadev(Me.GridView1))
        ' A failed usage lookup stops the delete rather than deleting unchecked.
        Try
            If verifica_utilizacao("digital", "coddoc", ldrw("codigo")) Then
                mensagem("Tipo de documento está sendo utilizado. Não pode ser excluído.")
                Exit Sub
            End If
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        If MsgBox("Pode excluir o tipo de documento " & Trim(ldrw("descricao")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from digital_doc where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
        cmd.Parameters("pcodigo").Value = ldrw("codigo")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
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
