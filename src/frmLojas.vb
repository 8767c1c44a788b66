' Lists cost centers from the centrocusto table in a grid and lets the user add, edit or delete
' them. On load, the DataSet table "lojas" is created and filled, and its rows are copied into the
' grid. Add and edit share state with frmLojasManutencao through wc_auxoperacao and wl_confirma,
' and reload only when that dialog sets wl_confirma to True. Delete first checks for use in
' cabpagar, then asks for confirmation.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Data.OleDb

Public Class frmLojas
    ''' <summary>
    ''' Holds the "lojas" table, whose row order matches the grid's rows. Edit and delete rely on
    ''' this.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmLojas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("lojas", ds)
        carrega_tab()
        trava_grid(Me.dbgApoio)
    End Sub
    Function carrega_tab()
        Try
            abrir_cn()
            ' The shared connection cn is opened before the fill and closed after it.
            Call carrega_tabela("lojas", "centrocusto", "codigo", ds)
            cn.Close()
            Call carrega_grid()
        Catch ex As Exception
            Call erro_comum()
        End Try
        Return True
    End Function
    Function carrega_grid()
        ' The grid is cleared first, so a reload does not append duplicate rows.
        If Me.dbgApoio.Rows.Count <> 0 Then Me.dbgApoio.Rows.Clear()
        Dim contador As Integer
        For contador = 0 To ds.Tables("lojas").Rows.Count - 1
            Me.dbgApoio.Rows.Add()
            Me.dbgApoio.Item("NOME", contador).Value = ds.Tables("lojas").Rows(contador)("nome")
            Me.dbgApoio.Item("CODIGO", contador).Value = ds.Tables("lojas").Rows(contador)("codigo")
        Next
        Return True
    End Function
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        ' The flag is reset before the dialog opens, so closing the dialog without confirming
        ' skips the reload.
        wl_confirma = False
        frmLojasManutencao.ShowDialog()
        If wl_confirma = True Then carrega_tab()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' There is nothing to edit when the table is empty.
        If ds.Tables("lojas").Rows.Count = 0 Then Exit Sub

        wc_auxoperacao = "A"
        wl_confirma = False
        frmLojasManutencao.ShowDialog()
        If wl_confirma = True Then carrega_tab()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        Dim cmd As OleDbCommand, wn_chave As Integer
        If ds.Tables("lojas").Rows.Count = 0 Then Exit Sub
        ' The grid row index is used directly as the DataSet row index, since carrega_grid added
        ' the rows in the same order.
        wn_chave = ds.Tables("lojas").Rows(dbgApoio.CurrentRow.Index)("chave")
        ' A cost center whose key appears in cabpagar.chavecusto cannot be deleted.
        If verifica_utilizacao("cabpagar", "chavecusto", wn_chave) = True Then
            mensagem("Centro de Custo está sendo utilizado. Não pode ser excluído.")
            Exit Sub
        End If

        If MsgBox("Pode excluir o centro de custo " & Trim(ds.Tables("lojas").Rows(dbgApoio.CurrentRow.Index)("nome")) & " ?", _
                vbYesNo, "Excluir") = vbNo Then Exit Sub

        cmd = New OleDbCommand
        cmd.CommandText = "delete from centrocusto where chave=@pchave"
        cmd.Parameters.Add("pchave", OleDbType.Integer)
        cmd.Parameters.Item("pchave").Value = wn_chave
        cmd.Connection = cn
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            carrega_tab()
        Catch ex As Exception
            Call erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form name is passed to frmHelp through the shared variable wc_formhelp.
        wc_formhelp = Trim(Name.ToString)
        frmHelp.Show()
    End Sub
End Class
