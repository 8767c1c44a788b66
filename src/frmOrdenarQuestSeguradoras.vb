Imports System.Data.OleDb

''' <summary>
''' Lets the user reorder the questionnaires linked to the insurer chosen in LookUpEdit1.
''' carrega_grid loads that insurer's perfil_seguradora rows, joined to the questionnaire names and
''' sorted by ordem, so grid handles follow the stored order. The up and down buttons hand the
''' focused handle to move_para_cima_dev or move_para_baixo_dev. When that returns True, the grid is
''' reloaded and focus is set again from wn_reg_move.
''' </summary>
Public Class frmOrdenarQuestSeguradoras

    Private Sub frmOrdenarQuestSeguradoras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)
        ' The first insurer is preselected. With none, carrega_grid just leaves the grid empty.
        If DsetCadastro.seguradoras.Rows.Count > 0 Then LookUpEdit1.EditValue = DsetCadastro.seguradoras.Rows(0)("codseg")
        carrega_grid()
    End Sub

    Function carrega_grid() As Boolean
        ' Cleared before the key check, so an empty selection shows no rows from the previous
        ' insurer.
        DsPerfil.perfil_seguradora.Clear()
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then Return False
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select perfil_seguradora.chaveseguradora,perfil_seguradora.codseg,perfil_seguradora.chavequest,perfil_seguradora.ordem,perfil_quest.nomequest " & _
            "from perfil_seguradora inner join perfil_quest on perfil_seguradora.chavequest=perfil_quest.chavequest " & _
            "where perfil_seguradora.codseg=@pcodseg order by perfil_seguradora.ordem"
        ' codseg from the lookup filters the rows, and the order by ordem matches handles to
        ' positions.
        cm.Parameters.Add("pcodseg", OleDbType.Integer).Value = LookUpEdit1.EditValue
        Try
            Dim da As New OleDbDataAdapter(cm)
            da.Fill(DsPerfil.perfil_seguradora)
        Catch ex As Exception
            erro_comum()
            ' On a failed fill, the grid stays empty and False is returned.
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
        If move_para_cima_dev(DsPerfil.perfil_seguradora, "chaveseguradora", "ordem", "perfil_seguradora", Me.GridView1.FocusedRowHandle) = True Then
            carrega_grid()
            ' The reload resets focus, so it is set again from wn_reg_move: wn_reg_move 2 focuses
            ' handle 1, one row up.
            Me.GridView1.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub

    Private Sub cmdBaixo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        If move_para_baixo_dev(DsPerfil.perfil_seguradora, "chaveseguradora", "ordem", "perfil_seguradora", Me.GridView1.FocusedRowHandle) = True Then
            carrega_grid()
            ' One row down: wn_reg_move 2 focuses handle 3.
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
