Imports System.Data.OleDb

''' <summary>
''' Shows the contact history of the prospect focused in frmProspect and lets the user add, alter or
''' delete entries. Each time the form becomes visible it copies tipo and origem from that
''' frmProspect row into the public fields, sets the caption, and reloads prospect_historico for
''' that origin. Add and alter open frmHistoricoProspectManutencao through the shared wc_auxoperacao
''' and wl_confirma flags, and the list reloads only when the dialog confirms.
''' </summary>
Public Class frmHistoricoProspect
    ' tipo 1: contact from a proposal (origem = chaveproposta); otherwise from prospect_extra (origem = chaveprospect).
    Public wn_tipoprospect As Integer
    ''' <summary>
    ''' Matched against prospect_historico.chaveprospect; it comes from the prospect row's origem.
    ''' </summary>
    Public wn_chaveprospect As Integer

    Private Sub frmHistoricoProspect_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Hiding the form raises this event too, so only becoming visible reloads, always from
        ' whichever row frmProspect has focused at that moment.
        If Not Me.Visible Then Exit Sub
        With frmProspect.DsetOutros.prospect.Rows(wn_linhadev(frmProspect.GridView1))
            wn_tipoprospect = .Item("tipo")
            wn_chaveprospect = .Item("origem")
            lblItem.Text = Trim(.Item("cliente").ToString) & " - " & Trim(.Item("descricao").ToString)
        End With
        carrega_historico()
    End Sub

    ''' <summary>
    ''' Clears the table before filling, so rows from a previously shown prospect do not remain;
    ''' entries come ordered by date, then time.
    ''' </summary>
    Function carrega_historico() As Boolean
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from prospect_historico where tipoorigem=@ptipoorigem and chaveprospect=@pchaveprospect order by dthistorico, horahistorico"
        cmd.Parameters.Add("ptipoorigem", OleDbType.Integer)
        cmd.Parameters.Add("pchaveprospect", OleDbType.Integer)
        ' Any tipo other than 1 is queried as tipoorigem 2.
        cmd.Parameters("ptipoorigem").Value = IIf(wn_tipoprospect = 1, 1, 2)
        cmd.Parameters("pchaveprospect").Value = wn_chaveprospect
        Try
            DsetOutros.prospect_historico.Rows.Clear()
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(DsetOutros.prospect_historico)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        frmHistoricoProspectManutencao.ShowDialog()
        If wl_confirma Then carrega_historico()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmHistoricoProspectManutencao.ShowDialog()
        If wl_confirma Then carrega_historico()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        If MsgBox("Pode excluir a ocorrência selecionada?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from prospect_historico where chavehistorico=@pchavehistorico"
        cmd.Parameters.Add("pchavehistorico", OleDbType.Integer)
        cmd.Parameters("pchavehistorico").Value = DsetOutros.prospect_historico.Rows(wn_linhadev(GridView1))("chavehistorico")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Runs after the delete whether it succeeded or not, so the list always reflects the
        ' database.
        carrega_historico()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
