Imports System.Data.OleDb

Public Class frmSeguradorasAgenda
    ''' <summary>
    ''' Code of the insurer whose contacts are listed. It is set on load and read by carrega_grid.
    ''' </summary>
    Public wn_codseg As Integer

    ' Contacts of the insurer focused in frmSeguradoras.GridView2.
    Private Sub frmSeguradorasAgenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmSeguradoras.DsetCadastro.seguradoras.Rows(wn_linhadev(frmSeguradoras.GridView2))
            wn_codseg = .Item("codseg")
            Me.Text = "Agenda Seguradoras - " & Trim(.Item("descricao").ToString)
        End With
        carrega_grid()
    End Sub

    ''' <summary>
    ''' Reloads seguradoras_agenda with the contacts of wn_codseg, sorted by name. It returns False
    ''' after showing the error and True otherwise.
    ''' </summary>
    Function carrega_grid() As Boolean
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select chagenda,codseg,nome,depto,fones,email,obs from seguradoras_agenda where codseg=@pcodseg order by nome"
        cm.Parameters.Add("pcodseg", OleDbType.Integer).Value = wn_codseg
        ' Cleared before filling so that a reload replaces the rows instead of appending to them.
        DsCadAux.seguradoras_agenda.Clear()
        Try
            Dim da As New OleDbDataAdapter(cm)
            da.Fill(DsCadAux.seguradoras_agenda)
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        Return True
    End Function

    ' frmSeguradorasAgendaManutencao loads the entry whose chagenda is wn_codaux; 0 finds none and starts a new one.
    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wn_codaux = 0
        ' Reset so that the grid reloads only when the dialog confirms a save.
        wl_confirma = False
        frmSeguradorasAgendaManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The maintenance form receives the chagenda of the focused contact through wn_codaux.
        wn_codaux = DsCadAux.seguradoras_agenda.Rows(wn_linhadev(GridView1))("chagenda")
        wl_confirma = False
        frmSeguradorasAgendaManutencao.ShowDialog()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Only the answer No stops here, and any other result goes on to delete.
        If MsgBox("Pode excluir o contato " & Trim(DsCadAux.seguradoras_agenda.Rows(wn_linhadev(GridView1))("nome").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from seguradoras_agenda where chagenda=@pchagenda"
        ' The key comes from the same focused row whose name was shown in the question.
        cm.Parameters.Add("pchagenda", OleDbType.Integer).Value = DsCadAux.seguradoras_agenda.Rows(wn_linhadev(GridView1))("chagenda")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' The grid is reloaded even when the delete failed, so the list shows what is stored.
        carrega_grid()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form name is passed to frmHelp through wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
