Imports System.Data.OleDb

Public Class frmQuestionarios

    Private Sub frmQuestionarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_quest()
    End Sub

    Function carrega_quest() As Boolean
        ' The questionnaire table is emptied before the reload, so rows fetched again are not
        ' added on top of the old ones. carrega_perguntas then runs, so the question list follows
        ' whichever questionnaire has focus after the reload.
        DsPerfil.perfil_quest.Clear()
        carrega_tabela("perfil_quest", "perfil_quest", "nomequest", DsPerfil)
        carrega_perguntas()
        Return True
    End Function

    ' All questions, with unb_check marking those that belong to the focused questionnaire.
    Function carrega_perguntas() As Boolean
        ' Stays 0 when no questionnaire row is focused. In that case txtNome is left as it was and
        ' the link query runs with key 0.
        Dim wn_chavequest As Integer = 0
        If GridView1.RowCount > 0 And GridView1.FocusedRowHandle >= 0 Then
            wn_chavequest = DsPerfil.perfil_quest.Rows(wn_linhadev(GridView1))("chavequest")
            txtNome.Text = DsPerfil.perfil_quest.Rows(wn_linhadev(GridView1))("nomequest").ToString
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select chavepergunta,pergunta,tipopergunta,ativo from perfil_pergunta order by pergunta"
        Dim cq As New OleDbCommand
        cq.Connection = cn
        cq.CommandText = "select chavepergunta from perfil_questpergunta where chavequest=@pchavequest"
        cq.Parameters.Add("pchavequest", OleDbType.Integer).Value = wn_chavequest
        Dim lst_marcadas As New List(Of Integer)
        DsPerfil.perfil_pergunta.Clear()
        ' The data adapter opens the closed connection itself for Fill and closes it again, so
        ' abrir_cn is only needed for the reader that follows.
        Try
            Dim da As New OleDbDataAdapter(cm)
            da.Fill(DsPerfil.perfil_pergunta)
            abrir_cn()
            Dim dr As OleDbDataReader = cq.ExecuteReader
            While dr.Read
                lst_marcadas.Add(dr("chavepergunta"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        ' The check column is set from the list of linked keys. AcceptChanges then clears the
        ' Modified state these assignments leave on every row.
        For Each r As DataRow In DsPerfil.perfil_pergunta.Rows
            r("unb_check") = lst_marcadas.Contains(r("chavepergunta"))
        Next
        DsPerfil.perfil_pergunta.AcceptChanges()
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        carrega_perguntas()
    End Sub

    ''' <summary>
    ''' Saves the name in txtNome. Key 0 inserts a new questionnaire and any other key renames the
    ''' one with that key. A blank name is refused before any database work, and the list is
    ''' reloaded only after a successful write.
    ''' </summary>
    Function grava_quest(ByVal wn_chave As Integer) As Boolean
        If Trim(txtNome.Text) = "" Then
            mensagem("Informe o nome do questionário.")
            txtNome.Focus()
            Return False
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        If wn_chave = 0 Then
            cm.CommandText = "insert into perfil_quest (nomequest) values (@pnomequest)"
        Else
            cm.CommandText = "update perfil_quest set nomequest=@pnomequest where chavequest=@pchavequest"
        End If
        ' OleDb binds parameters by position, so the name is added before the key to match the
        ' placeholders of the update.
        cm.Parameters.Add("pnomequest", OleDbType.VarChar).Value = Trim(txtNome.Text)
        cm.Parameters.Add("pchavequest", OleDbType.Integer).Value = wn_chave
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        carrega_quest()
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        grava_quest(0)
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Renaming uses the key of the focused row. The new name is the text in txtNome, which
        ' carrega_perguntas filled when the focus changed.
        grava_quest(DsPerfil.perfil_quest.Rows(wn_linhadev(GridView1))("chavequest"))
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim wn_chave As Integer = DsPerfil.perfil_quest.Rows(wn_linhadev(GridView1))("chavequest")
        ' A questionnaire referenced in seg_itensauto is never deleted.
        If verifica_utilizacao("seg_itensauto", "chavequest", wn_chave) Then
            mensagem("Questionário está sendo utilizado. Não pode ser excluído.")
            Exit Sub
        End If
        If MsgBox("Pode excluir o questionário " & Trim(DsPerfil.perfil_quest.Rows(wn_linhadev(GridView1))("nomequest")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' One parameter serves all three statements. The question links and the perfil_seguradora
        ' rows are deleted before the questionnaire row they point to. The list is reloaded
        ' whether or not the deletes succeeded.
        cm.Parameters.Add("pchavequest", OleDbType.Integer).Value = wn_chave
        Try
            abrir_cn()
            cm.CommandText = "delete from perfil_questpergunta where chavequest=@pchavequest"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from perfil_seguradora where chavequest=@pchavequest"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from perfil_quest where chavequest=@pchavequest"
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        carrega_quest()
    End Sub

    ' Adds the focused question at the end of the questionnaire, or takes it out.
    Private Sub cmdMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMarcar.Click
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Exit Sub
        If GridView2.RowCount = 0 Or GridView2.FocusedRowHandle < 0 Then Exit Sub
        Dim wn_linha As Integer = GridView2.FocusedRowHandle
        Dim wr As DataRow = DsPerfil.perfil_pergunta.Rows(wn_linhadev(GridView2))
        ' Only adding is blocked for a question whose ativo is not 1. An inactive question already
        ' in the questionnaire can still be taken out.
        If wr("unb_check") = False And nulo_zero(wr("ativo")) <> 1 Then
            mensagem("Pergunta inativa não pode ser incluída.")
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        Try
            abrir_cn()
            If wr("unb_check") Then
                cm.CommandText = "delete from perfil_questpergunta where chavequest=@pchavequest and chavepergunta=@pchavepergunta"
                cm.Parameters.Add("pchavequest", OleDbType.Integer).Value = DsPerfil.perfil_quest.Rows(wn_linhadev(GridView1))("chavequest")
                cm.Parameters.Add("pchavepergunta", OleDbType.Integer).Value = wr("chavepergunta")
            Else
                ' The new link goes after the highest ordem this questionnaire already uses. With
                ' a largest ordem of 3 it gets 4. With no links, max returns DBNull and the first
                ' link gets 1.
                cm.CommandText = "select max(ordem) from perfil_questpergunta where chavequest=@pchavequest"
                cm.Parameters.Add("pchavequest", OleDbType.Integer).Value = DsPerfil.perfil_quest.Rows(wn_linhadev(GridView1))("chavequest")
                Dim wo_max As Object = cm.ExecuteScalar
                ' The chavequest parameter added for the max query stays on the command. Because
                ' it was added first, it fills the first placeholder of the insert.
                cm.CommandText = "insert into perfil_questpergunta (chavequest,chavepergunta,ordem) values (@pchavequest,@pchavepergunta,@pordem)"
                cm.Parameters.Add("pchavepergunta", OleDbType.Integer).Value = wr("chavepergunta")
                cm.Parameters.Add("pordem", OleDbType.Integer).Value = IIf(IsDBNull(wo_max), 0, wo_max) + 1
            End If
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Reloading rebuilds the question table, so the focused row index saved earlier is put
        ' back to keep the same position in the grid.
        carrega_perguntas()
        GridView2.FocusedRowHandle = wn_linha
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
