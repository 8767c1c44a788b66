Imports System.Data.OleDb

''' <summary>
''' Lets the user reorder the questions of the questionnaire chosen in LookUpEdit1. carrega_grid
''' loads that questionnaire's perfil_questpergunta rows, joined to their question text and sorted
''' by ordem, so grid row handles follow the stored order. The up and down buttons pass the focused
''' handle to move_para_cima_dev or move_para_baixo_dev. When that returns True, the grid is
''' reloaded and focus is set again from wn_reg_move.
''' </summary>
Public Class frmOrdenarPerguntas

    Private Sub frmOrdenarPerguntas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_tabela("perfil_quest", "perfil_quest", "nomequest", DsPerfil)
        ' The first questionnaire is preselected. When there is none, EditValue stays empty and
        ' carrega_grid only clears the grid.
        If DsPerfil.perfil_quest.Rows.Count > 0 Then LookUpEdit1.EditValue = DsPerfil.perfil_quest.Rows(0)("chavequest")
        carrega_grid()
    End Sub

    Function carrega_grid() As Boolean
        ' The grid is cleared before the key check, so an empty selection does not leave the
        ' previous questionnaire's questions on screen.
        DsPerfil.perfil_questpergunta.Clear()
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then Return False
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select perfil_questpergunta.chavequestpergunta,perfil_questpergunta.chavequest,perfil_questpergunta.chavepergunta,perfil_questpergunta.ordem,perfil_pergunta.pergunta " & _
            "from perfil_questpergunta inner join perfil_pergunta on perfil_questpergunta.chavepergunta=perfil_pergunta.chavepergunta " & _
            "where perfil_questpergunta.chavequest=@pchavequest order by perfil_questpergunta.ordem"
        ' The selected chavequest filters the rows, and the order by ordem makes row handle n the
        ' n-th question in the stored order.
        cm.Parameters.Add("pchavequest", OleDbType.Integer).Value = LookUpEdit1.EditValue
        Try
            Dim da As New OleDbDataAdapter(cm)
            da.Fill(DsPerfil.perfil_questpergunta)
        Catch ex As Exception
            erro_comum()
            ' A failed fill returns False with the grid already cleared.
            Return False
        End Try
        Return True
    End Function

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        carrega_grid()
    End Sub

    Private Sub cmdCima_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCima.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        If move_para_cima_dev(DsPerfil.perfil_questpergunta, "chavequestpergunta", "ordem", "perfil_questpergunta", Me.GridView1.FocusedRowHandle) = True Then
            carrega_grid()
            ' The reload resets focus, so it is set again from wn_reg_move: with wn_reg_move 3,
            ' focus moves to handle 2, one row up.
            Me.GridView1.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub

    Private Sub cmdBaixo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        If move_para_baixo_dev(DsPerfil.perfil_questpergunta, "chavequestpergunta", "ordem", "perfil_questpergunta", Me.GridView1.FocusedRowHandle) = True Then
            carrega_grid()
            ' Same as moving up, but one row down: with wn_reg_move 3, focus goes to handle 4.
            Me.GridView1.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
