Imports System.Data.OleDb

Public Class frmStatusAtendimento

    Private Sub frmStatusAtendimento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    Function carrega_grid()
        ' The adapter is pointed at the shared connection cn before each fill, so reloads after a
        ' write read the same database.
        Me.ApoiostatusatendimentoTableAdapter.Connection = cn
        Me.ApoiostatusatendimentoTableAdapter.Fill(Me.DsCadAux.apoiostatusatendimento)
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' The description box shows the focused row, ready to be altered.
        If Me.GridView1.FocusedRowHandle >= 0 Then Me.txtDescricao.Text = Trim(Me.DsCadAux.apoiostatusatendimento.Rows(wn_linhadev(Me.GridView1)).Item("descricao") & "")
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' Insert passes Nothing, so the command carries only the description parameter.
        grava("insert into apoiostatusatendimento (descricao) values (@pdescricao)", Nothing)
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' Alter needs rows and a focused data row; a negative handle is not a data row.
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        grava("update apoiostatusatendimento set descricao=@pdescricao where codigo=@pcodigo", Me.DsCadAux.apoiostatusatendimento.Rows(wn_linhadev(Me.GridView1)).Item("codigo"))
    End Sub

    ''' <summary>
    ''' Shared save for insert and alter: rejects a blank description with focus on the box, binds
    ''' the trimmed text, runs wc_sql and reloads the grid. Returns False when the text is blank or
    ''' the write fails, and True otherwise.
    ''' </summary>
    Function grava(ByVal wc_sql As String, ByVal wn_valor As Object) As Boolean
        If Trim(Me.txtDescricao.Text) = "" Then
            mensagem("Descrição deve ser informada.")
            Me.txtDescricao.Focus()
            Return False
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = wc_sql
        ' OleDb binds parameters by position, not by name, so the description is added first to
        ' match its placeholder, which comes first in both statements.
        cm.Parameters.Add("pdescricao", OleDbType.VarChar).Value = Trim(Me.txtDescricao.Text)
        ' The key (alter) or the order (insert) goes second; a plain insert has none.
        If wn_valor IsNot Nothing Then cm.Parameters.Add("pvalor", OleDbType.Integer).Value = wn_valor
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' The grid is refilled only after a successful write; on failure it keeps the rows it
            ' had.
            carrega_grid()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        Return True
    End Function

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim wDrow As DataRow = Me.DsCadAux.apoiostatusatendimento.Rows(wn_linhadev(Me.GridView1))
        ' A status still referenced by atendimentocliente.codigostatus is refused before the user
        ' is even asked.
        If verifica_utilizacao("atendimentocliente", "codigostatus", wDrow("codigo")) Then
            mensagem("Status está sendo utilizado. Não pode ser excluído.")
            Exit Sub
        End If
        ' Only Yes goes on, and the row and its codigo were captured before the prompt.
        If MsgBox("Pode excluir o status " & Trim(wDrow("descricao") & "") & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from apoiostatusatendimento where codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", OleDbType.Integer).Value = wDrow("codigo")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' When the delete fails the reload is skipped, so the row stays in the grid.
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
