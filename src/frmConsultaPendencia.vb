Imports System.Data.OleDb

''' <summary>
''' Lists the open requests (status 1) tied to the logged user, and the history of the focused one.
''' Both are reloaded each time the form becomes visible.
''' </summary>
Public Class frmConsultaPendencia
    ' wc_pendps: "P" pendências a resolver (destinatário), "S" aguardando retorno (remetente).

    Private Sub frmConsultaPendencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each wc_col As String In New String() {"nomeremetente", "nomedestinatario", "descrtipopendencia"}
            ' Each column is checked with Contains first, because adding a column whose name
            ' already exists raises an exception.
            If Not DsetPendencia.pen_pedido.Columns.Contains(wc_col) Then DsetPendencia.pen_pedido.Columns.Add(wc_col, GetType(String))
        Next
        If Not DsetPendencia.pen_historico.Columns.Contains("nomeusuario") Then DsetPendencia.pen_historico.Columns.Add("nomeusuario", GetType(String))
    End Sub

    Private Sub frmConsultaPendencia_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The callers show the same instance again, with wc_pendps set anew.
        If Not Me.Visible Then Exit Sub
        Me.Text = IIf(wc_pendps = "P", "Pendências - A Resolver", "Pendências - Aguardando Retorno")
        ' Editing is allowed only on the list of requests the user sent.
        cmdEditar.Enabled = (wc_pendps = "S")
        carrega_pedidos()
    End Sub

    Function carrega_pedidos() As Boolean
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' Only the filtered column changes with wc_pendps: destinatario for "P", remetente
        ' otherwise. The user code goes in as a parameter. Results are sorted by resolution date,
        ' then by request key.
        cmd.CommandText = "select pen_pedido.*, r.nomeusuario as nomeremetente, d.nomeusuario as nomedestinatario, pen_tipo.descrtipopendencia from ((pen_pedido left join usuarios r on pen_pedido.remetente=r.codusuario) left join usuarios d on pen_pedido.destinatario=d.codusuario) left join pen_tipo on pen_pedido.codtipopendencia=pen_tipo.codtipopendencia where pen_pedido." & IIf(wc_pendps = "P", "destinatario", "remetente") & "=@pusuario and pen_pedido.status=1 order by pen_pedido.dataresolucao, pen_pedido.chavepedido"
        cmd.Parameters.Add("pusuario", OleDbType.Integer)
        cmd.Parameters("pusuario").Value = stUsuario.CODUSUARIO
        Try
            ' Rows are cleared first so a reload replaces the previous result instead of adding to
            ' it.
            DsetPendencia.pen_pedido.Rows.Clear()
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(DsetPendencia.pen_pedido)
        Catch ex As Exception
            erro_comum()
        End Try
        ' The history is reloaded even when the fill failed, so it follows whichever row is now
        ' focused.
        carrega_historico()
        Return True
    End Function

    Function carrega_historico() As Boolean
        DsetPendencia.pen_historico.Rows.Clear()
        ' Clearing happens before this check, so with no focused request the history grid is empty
        ' rather than showing an older request.
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Return False
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select pen_historico.*, usuarios.nomeusuario from pen_historico left join usuarios on pen_historico.cadastradopor=usuarios.codusuario where chavepedido=@pchavepedido order by chavehistorico"
        cmd.Parameters.Add("pchavepedido", OleDbType.Integer)
        ' Key of the focused request, read from the row at wn_linhadev(GridView1).
        cmd.Parameters("pchavepedido").Value = DsetPendencia.pen_pedido.Rows(wn_linhadev(GridView1))("chavepedido")
        Try
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(DsetPendencia.pen_historico)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        carrega_historico()
    End Sub

    Private Sub cmdHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHistorico.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "I"
        wl_confirma = False
        frmIncluirHistorico.ShowDialog()
        If wl_confirma Then
            ' After a new history entry, both grids are reloaded and atualizar_pendencias(True) is
            ' called.
            carrega_pedidos()
            atualizar_pendencias(True)
        End If
    End Sub

    Private Sub cmdEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Reset first so that only a confirmation from this dialog triggers the reload.
        wl_confirma = False
        frmEditarTopico.ShowDialog()
        If wl_confirma Then carrega_pedidos()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
