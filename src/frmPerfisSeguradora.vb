Imports System.Data.OleDb

Public Class frmPerfisSeguradora

    Private Sub frmPerfisSeguradora_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)
        If DsetCadastro.seguradoras.Rows.Count > 0 Then LookUpEdit1.EditValue = DsetCadastro.seguradoras.Rows(0)("codseg")
        carrega_grid()
    End Sub

    ' All questionnaires, with unb_check marking those chosen for the insurer.
    Function carrega_grid() As Boolean
        ' Stays 0 when no insurer is chosen, so the query looks up codseg 0 instead of binding a
        ' null value.
        Dim wn_codseg As Integer = 0
        If Not IsNothing(LookUpEdit1.EditValue) AndAlso Not IsDBNull(LookUpEdit1.EditValue) Then wn_codseg = LookUpEdit1.EditValue
        Dim cq As New OleDbCommand
        cq.Connection = cn
        cq.CommandText = "select chavequest from perfil_seguradora where codseg=@pcodseg"
        cq.Parameters.Add("pcodseg", OleDbType.Integer).Value = wn_codseg
        Dim lst_marcados As New List(Of Integer)
        Try
            ' The questionnaire list is reloaded on every call, and the marks are then derived
            ' again from perfil_seguradora.
            carrega_tabela("perfil_quest", "perfil_quest", "nomequest", DsPerfil)
            abrir_cn()
            Dim dr As OleDbDataReader = cq.ExecuteReader
            While dr.Read
                ' Collects the keys of the questionnaires already linked to the selected insurer.
                lst_marcados.Add(dr("chavequest"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        For Each r As DataRow In DsPerfil.perfil_quest.Rows
            ' A row is ticked exactly when its chavequest came back for the insurer, so with keys
            ' 2 and 5 linked only those two rows are ticked.
            r("unb_check") = lst_marcados.Contains(r("chavequest"))
        Next
        ' Accepts the flag values so this derivation leaves no pending edits in the table.
        DsPerfil.perfil_quest.AcceptChanges()
        Return True
    End Function

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        carrega_grid()
    End Sub

    ''' <summary>
    ''' Toggles the focused questionnaire for the selected insurer: a ticked row is unlinked, while
    ''' an unticked one is linked at the end of the insurer's order.
    ''' </summary>
    Private Sub cmdMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMarcar.Click
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then Exit Sub
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Saved before carrega_grid rebuilds the rows so focus can be restored afterwards.
        Dim wn_linha As Integer = GridView1.FocusedRowHandle
        Dim wr As DataRow = DsPerfil.perfil_quest.Rows(wn_linhadev(GridView1))
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' pcodseg is added first because it is the first placeholder in the delete, the select and
        ' the insert; the other parameters are added in placeholder order.
        cm.Parameters.Add("pcodseg", OleDbType.Integer).Value = LookUpEdit1.EditValue
        Try
            abrir_cn()
            If wr("unb_check") Then
                cm.CommandText = "delete from perfil_seguradora where codseg=@pcodseg and chavequest=@pchavequest"
                cm.Parameters.Add("pchavequest", OleDbType.Integer).Value = wr("chavequest")
            Else
                cm.CommandText = "select max(ordem) from perfil_seguradora where codseg=@pcodseg"
                ' For an insurer with no links the max is DBNull, so the new link gets ordem 1;
                ' with a max of 4 it gets 5.
                Dim wo_max As Object = cm.ExecuteScalar
                cm.CommandText = "insert into perfil_seguradora (codseg,chavequest,ordem) values (@pcodseg,@pchavequest,@pordem)"
                cm.Parameters.Add("pchavequest", OleDbType.Integer).Value = wr("chavequest")
                cm.Parameters.Add("pordem", OleDbType.Integer).Value = IIf(IsDBNull(wo_max), 0, wo_max) + 1
            End If
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Reloads even after a failure, so the ticks match what the database holds.
        carrega_grid()
        GridView1.FocusedRowHandle = wn_linha
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
