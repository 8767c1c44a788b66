''' <summary>
''' Records a history note against the pending request selected in frmConsultaPendencia's GridView1,
''' or edits the note selected in GridView2, depending on wc_auxoperacao. Load reads the request's
''' key, description and closing type from the shared dataset, and the confirm handler validates
''' through valida_campos_historico. It then builds all four commands up front and runs only the
''' ones that the mode and checkboxes select, inside one transaction. In insert mode the note can
''' also close the request or move its resolution date forward, and the two checkboxes exclude each
''' other. On success wl_confirma is set to True and the form disposes itself.
''' </summary>
Public Class frmIncluirHistorico
    ''' <summary>
    ''' Key of the request row read at Load; the insert and both request updates target it.
    ''' </summary>
    Private wn_chavepedido As Integer

    Private Sub frmIncluirHistorico_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so the cursor lands in the note with no text selected and the
        ' first keystroke does not replace existing text.
        txtHistorico.Focus()
        txtHistorico.SelectionLength = 0
    End Sub
    Private Sub frmIncluirHistorico_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pr As DataRow
        ' Reads the pen_pedido row at the position wn_linhadev gives for GridView1, so
        ' frmConsultaPendencia must already have its dataset loaded.
        pr = frmConsultaPendencia.DsetPendencia.pen_pedido.Rows(wn_linhadev(frmConsultaPendencia.GridView1))
        wn_chavepedido = pr("chavepedido")
        lblPendencia.Text = pr("DESCRICAO")
        chkFechar.Checked = False
        chkProrrogar.Checked = False
        dteProrrogar.EditValue = Nothing

        ' With closing type "R" the close option is disabled, so an insert can only add a note or
        ' extend the date.
        If pr("TIPOFECHAMENTO") = "R" Then '#DISPENSAR COM RESOLUCAO
            chkFechar.Enabled = False
        Else
            chkFechar.Enabled = True
        End If
        ' The date panel starts hidden and is shown only through chkProrrogar_CheckedChanged.
        fraProrroga.Visible = False
        ' Insert mode clears the text and shows the close/extend options; other modes leave the
        ' text box and fraCheck in their existing state.
        If wc_auxoperacao = "I" Then
            txtHistorico.Text = ""
            fraCheck.Visible = True
        End If
        pr = Nothing
    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        If MsgBox("Pode sair sem gravar?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
            ' Disposes without touching the database, so wl_confirma is not set here.
            Me.Dispose()
        End If
    End Sub
    Private Sub chkProrrogar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProrrogar.CheckedChanged
        fraProrroga.Visible = chkProrrogar.Checked
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Validation runs before any command is built, so a failed check writes nothing.
        If valida_campos_historico() = False Then Exit Sub
        Dim cmd_hist As New OleDb.OleDbCommand
        cmd_hist.Connection = cn
        cmd_hist.CommandText = "insert into pen_historico (chavepedido,datahistorico,horahistorico,descricao,cadastradopor) values (@pchavepedido,@pdatahistorico,@phorahistorico,@pdescricao,@pcadastradopor)"
        cmd_hist.Parameters.Add("pchavepedido", OleDb.OleDbType.Integer)
        cmd_hist.Parameters.Add("pdatahistorico", OleDb.OleDbType.Date)
        cmd_hist.Parameters.Add("phorahistorico", OleDb.OleDbType.VarChar)
        cmd_hist.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        cmd_hist.Parameters.Add("pcadastradopor", OleDb.OleDbType.Integer)
        cmd_hist.Parameters("pchavepedido").Value = wn_chavepedido
        ' Date and time go into separate columns: the date through formatdate, the time as text
        ' from hora_atual.
        cmd_hist.Parameters("pdatahistorico").Value = formatdate(Today())
        cmd_hist.Parameters("phorahistorico").Value = hora_atual()
        cmd_hist.Parameters("pdescricao").Value = Trim(txtHistorico.Text)
        cmd_hist.Parameters("pcadastradopor").Value = stUsuario.CODUSUARIO

        Dim cmd_pend As New OleDb.OleDbCommand
        cmd_pend.Connection = cn
        cmd_pend.CommandText = "update pen_pedido set status=@pstatus where chavepedido=@pchavepedido"
        cmd_pend.Parameters.Add("pstatus", OleDb.OleDbType.Integer)
        cmd_pend.Parameters.Add("pchavepedido", OleDb.OleDbType.Integer)
        cmd_pend.Parameters("pchavepedido").Value = wn_chavepedido
        cmd_pend.Parameters("pstatus").Value = 3
        ' altera a data de resolução do Pedido na opção prorogar
        Dim cmd_pen_t_prg As New OleDb.OleDbCommand
        cmd_pen_t_prg.Connection = cn
        cmd_pen_t_prg.CommandText = "update pen_pedido set dataresolucao=@pdataresolucao where chavepedido=@pchavepedido"
        cmd_pen_t_prg.Parameters.Add("pdataresolucao", OleDb.OleDbType.Date)
        cmd_pen_t_prg.Parameters.Add("pchavepedido", OleDb.OleDbType.Integer)
        cmd_pen_t_prg.Parameters("pchavepedido").Value = wn_chavepedido
        ' The value is read from the editor even when the command is not used; it runs only with
        ' chkProrrogar checked, after validation has compared it with the current dataresolucao.
        cmd_pen_t_prg.Parameters("pdataresolucao").Value = dteProrrogar.DateTime
        ' fim da alteração da data de resolução do Pedido na opção prorogar
        Dim cmd_hist_altera As New OleDb.OleDbCommand
        cmd_hist_altera.Connection = cn
        cmd_hist_altera.CommandText = "update pen_historico set descricao=@pdescricao where chavehistorico=@pchavehistorico"
        cmd_hist_altera.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        cmd_hist_altera.Parameters.Add("pchavehistorico", OleDb.OleDbType.Integer)
        cmd_hist_altera.Parameters("pdescricao").Value = Trim(txtHistorico.Text)
        If wc_auxoperacao = "A" Then
            ' The history key is set only in "A" mode, while the update runs in any mode other
            ' than "I".
            cmd_hist_altera.Parameters("pchavehistorico").Value = frmConsultaPendencia.DsetPendencia.pen_historico.Rows(wn_linhadev(frmConsultaPendencia.GridView2))("chavehistorico")
        End If
        Dim cnTran As OleDb.OleDbTransaction
        ' If the connection cannot be opened, the error is reported and the handler exits before a
        ' transaction exists.
        Try : abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' All four commands share one transaction, so the note and any status or date change
        ' commit or roll back together.
        cnTran = cn.BeginTransaction
        cmd_hist.Transaction = cnTran
        cmd_pend.Transaction = cnTran
        cmd_pen_t_prg.Transaction = cnTran
        cmd_hist_altera.Transaction = cnTran
        Try
            If wc_auxoperacao = "I" Then
                cmd_hist.ExecuteNonQuery()
                ' Closing is checked first, and chkFechar_CheckedChanged unchecks chkProrrogar, so
                ' at most one request update runs.
                If chkFechar.Checked Then
                    cmd_pend.ExecuteNonQuery()
                ElseIf chkProrrogar.Checked Then
                    cmd_pen_t_prg.ExecuteNonQuery()
                End If
            Else
                cmd_hist_altera.ExecuteNonQuery()
            End If
            cnTran.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' Rollback also undoes the inserted note if the follow-up update failed, and the form
            ' stays open.
            cnTran.Rollback()
            erro_comum()
        End Try
    End Sub
    ''' <summary>
    ''' Returns False at the first failing check, after showing a message and focusing that field.
    ''' The date checks run only in "I" mode with chkProrrogar checked. For example, with
    ''' dataresolucao on day 10, day 9 is rejected and day 10 passes, because the comparison is
    ''' strictly less-than.
    ''' </summary>
    Public Function valida_campos_historico() As Boolean
        If Trim(txtHistorico.Text) = "" Then
            mensagem("Histórico deve ser informado.")
            txtHistorico.Focus()
            Return False
        Else
            If wc_auxoperacao = "I" Then
                If chkProrrogar.Checked = True Then
                    If Not myisdate(CStr(dteProrrogar.DateTime)) Then
                        mensagem("Data de prorrogação inválida.")
                        dteProrrogar.Focus()
                        Return False
                    Else
                        If dteProrrogar.DateTime < frmConsultaPendencia.DsetPendencia.pen_pedido.Rows(wn_linhadev(frmConsultaPendencia.GridView1))("dataresolucao") Then
                            mensagem("Data de prorrogação não pode ser menor que a data atual de resolução.")
                            dteProrrogar.Focus()
                            Return False
                        End If
                    End If
                End If
            End If
            Return True
        End If
    End Function
    Private Sub chkFechar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFechar.CheckedChanged
        ' Checking close clears and locks extend; unchecking only unlocks it and leaves it
        ' unchecked.
        If chkFechar.Checked Then
            chkProrrogar.Checked = False
            chkProrrogar.Enabled = False
        Else
            chkProrrogar.Enabled = True
        End If
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form passes its own name through wc_formhelp before showing frmHelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
