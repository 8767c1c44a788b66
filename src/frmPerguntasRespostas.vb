Imports System.Data.OleDb

Public Class frmPerguntasRespostas

    ''' <summary>
    ''' Defaults for the edit fields; carrega_respostas overwrites them once a question is focused.
    ''' </summary>
    Private Sub frmPerguntasRespostas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbTipo.SelectedIndex = 0
        chkAtivo.Checked = True
        carrega_perguntas()
    End Sub

    ''' <summary>
    ''' Reloads every question, derives its display columns, then shows the focused question's
    ''' answers and fields.
    ''' </summary>
    Function carrega_perguntas() As Boolean
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select chavepergunta,pergunta,tipopergunta,ativo from perfil_pergunta order by pergunta"
        ' Answers are cleared as well, so if the fill fails the answer grid stays empty instead of
        ' showing another question's rows.
        DsPerfil.perfil_resposta.Clear()
        DsPerfil.perfil_pergunta.Clear()
        Try
            Dim da As New OleDbDataAdapter(cm)
            da.Fill(DsPerfil.perfil_pergunta)
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        For Each r As DataRow In DsPerfil.perfil_pergunta.Rows
            ' tipo is the text of the combo entry for the stored type, and unb_check mirrors ativo
            ' = 1; null values pass through nulo_zero first.
            r("tipo") = descricao_tipo(nulo_zero(r("tipopergunta")))
            r("unb_check") = (nulo_zero(r("ativo")) = 1)
        Next
        ' Accepts the derived values so they don't stand as pending edits.
        DsPerfil.perfil_pergunta.AcceptChanges()
        carrega_respostas()
        Return True
    End Function

    ''' <summary>
    ''' Maps stored types 1 to 4 to the combo item at index type - 1, so type 3 shows Items(2); any
    ''' other value, such as 0 from a null, gives an empty string.
    ''' </summary>
    Function descricao_tipo(ByVal wn_tipo As Integer) As String
        If wn_tipo >= 1 And wn_tipo <= 4 Then Return cmbTipo.Properties.Items(wn_tipo - 1).ToString
        Return ""
    End Function

    ' Answers of the focused question only, so frmIncluirResposta and the delete read the rows shown.
    Function carrega_respostas() As Boolean
        ' With nothing focused, the answer grid is emptied and the edit fields keep their last
        ' values.
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then
            DsPerfil.perfil_resposta.Clear()
            Return False
        End If
        With DsPerfil.perfil_pergunta.Rows(wn_linhadev(GridView1))
            carrega_tabela_pint("perfil_resposta", "perfil_resposta", "chaveresposta", DsPerfil, "chavepergunta", .Item("chavepergunta"))
            txtPergunta.Text = .Item("pergunta").ToString
            ' Inverse of the save step: stored type 3 selects combo index 2, while 0 or null
            ' leaves the combo unchanged.
            If nulo_zero(.Item("tipopergunta")) >= 1 Then cmbTipo.SelectedIndex = .Item("tipopergunta") - 1
            chkAtivo.Checked = (nulo_zero(.Item("ativo")) = 1)
        End With
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        carrega_respostas()
    End Sub

    ''' <summary>
    ''' Saves the edit fields as a new question when wn_chave is 0, otherwise as an update of that
    ''' key, and reloads the list only on success.
    ''' </summary>
    Function grava_pergunta(ByVal wn_chave As Integer) As Boolean
        ' Blank text stops here, before any database work.
        If Trim(txtPergunta.Text) = "" Then
            mensagem("Informe a pergunta.")
            txtPergunta.Focus()
            Return False
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        If wn_chave = 0 Then
            cm.CommandText = "insert into perfil_pergunta (pergunta,tipopergunta,ativo) values (@ppergunta,@ptipopergunta,@pativo)"
        Else
            cm.CommandText = "update perfil_pergunta set pergunta=@ppergunta,tipopergunta=@ptipopergunta,ativo=@pativo where chavepergunta=@pchavepergunta"
        End If
        cm.Parameters.Add("ppergunta", OleDbType.VarChar).Value = Trim(txtPergunta.Text)
        ' Stores the combo index plus one, so index 0 is saved as type 1.
        cm.Parameters.Add("ptipopergunta", OleDbType.Integer).Value = cmbTipo.SelectedIndex + 1
        ' ativo is stored as 1 or 0 to match the = 1 test made when loading.
        cm.Parameters.Add("pativo", OleDbType.Integer).Value = IIf(chkAtivo.Checked, 1, 0)
        cm.Parameters.Add("pchavepergunta", OleDbType.Integer).Value = wn_chave
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        ' Reached only on success; a failed save leaves the grid as it was.
        carrega_perguntas()
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        grava_pergunta(0)
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Passing the focused row's key makes grava_pergunta update that question with the current
        ' edit field values.
        grava_pergunta(DsPerfil.perfil_pergunta.Rows(wn_linhadev(GridView1))("chavepergunta"))
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim wn_chave As Integer = DsPerfil.perfil_pergunta.Rows(wn_linhadev(GridView1))("chavepergunta")
        ' A question still referenced by seg_itensperfil or perfil_questpergunta is refused before
        ' any confirmation is asked.
        If verifica_utilizacao("seg_itensperfil", "chavepergunta", wn_chave) Or verifica_utilizacao("perfil_questpergunta", "chavepergunta", wn_chave) Then
            mensagem("Pergunta está sendo utilizada. Não pode ser excluída.")
            Exit Sub
        End If
        If MsgBox("Pode excluir a pergunta " & Trim(DsPerfil.perfil_pergunta.Rows(wn_linhadev(GridView1))("pergunta")) & " e suas respostas ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.Parameters.Add("pchavepergunta", OleDbType.Integer).Value = wn_chave
        Try
            abrir_cn()
            ' Answers are deleted first, then the question, both on the same open connection with
            ' the same key parameter.
            cm.CommandText = "delete from perfil_resposta where chavepergunta=@pchavepergunta"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from perfil_pergunta where chavepergunta=@pchavepergunta"
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Reloads whether or not the deletes succeeded.
        carrega_perguntas()
    End Sub

    Private Sub cmdIncluirResposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirResposta.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Types 0 to 2 are rejected here, so only types 3 and 4 keep a list of answers.
        If nulo_zero(DsPerfil.perfil_pergunta.Rows(wn_linhadev(GridView1))("tipopergunta")) < 3 Then
            mensagem("Pergunta de resposta livre não tem respostas cadastradas.")
            Exit Sub
        End If
        ' Cleared before the dialog so only a confirmation made inside it triggers the reload.
        wl_confirma = False
        frmIncluirResposta.ShowDialog()
        If wl_confirma Then carrega_respostas()
    End Sub

    Private Sub cmdExcluirResposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirResposta.Click
        If GridView2.RowCount = 0 Then Exit Sub
        If GridView2.FocusedRowHandle < 0 Then Exit Sub
        Dim wn_chave As Integer = DsPerfil.perfil_resposta.Rows(wn_linhadev(GridView2))("chaveresposta")
        ' An answer still referenced by seg_itensperfil can't be deleted.
        If verifica_utilizacao("seg_itensperfil", "chaveresposta", wn_chave) Then
            mensagem("Resposta está sendo utilizada. Não pode ser excluída.")
            Exit Sub
        End If
        If MsgBox("Pode excluir a resposta " & Trim(DsPerfil.perfil_resposta.Rows(wn_linhadev(GridView2))("resposta")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from perfil_resposta where chaveresposta=@pchaveresposta"
        cm.Parameters.Add("pchaveresposta", OleDbType.Integer).Value = wn_chave
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Only the answers are reloaded; the question list is unchanged.
        carrega_respostas()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
