''' <summary>
''' Captures or edits one customer service record: on load it fills the type and status lookups and
''' either prepares a blank entry or loads an existing record, and on confirm it writes that entry
''' back with a parameterized OleDb command. The shared flag wc_auxoperacao chooses the mode and
''' must be set before the form opens: "I" inserts for customer wn_codcli, and any other value edits
''' the record keyed by wn_auxvarint. Only when the flag is "A" does a successful save also patch
''' the matching row in frmAtendimentosCliente's grid.
''' </summary>
Public Class frmAtenderCliente

    Private Sub frmAtenderCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The lookup adapters are pointed at the shared connection before filling, so LookTipo and
        ' LookStatus have their rows before the mode-specific code sets ItemIndex or EditValue.
        ApoioatendimentoTableAdapter.Connection = cn
        Me.ApoioatendimentoTableAdapter.Fill(Me.DsCadAux.apoioatendimento)
        ApoiostatusatendimentoTableAdapter.Connection = cn
        Me.ApoiostatusatendimentoTableAdapter.Fill(Me.DsCadAux.apoiostatusatendimento)
        If wc_auxoperacao = "I" Then
            ' The displayed name comes from the row selected in frmInicial's grid, but the insert
            ' saves wn_codcli, so both must refer to the same customer.
            lblCliente.Text = frmInicial.DsDevClientes.clientes.Rows(Rotinas.wn_linhadev(frmInicial.GridView1)).Item("nome")
            dteData.DateTime = Today
            ' The time is built as hour, a colon and minute, each passed through strzeron with
            ' width 2, which is the same form the save writes to hora.
            timeAtendimento.EditValue = Rotinas.strzeron(Hour(Now), 2) & ":" & Rotinas.strzeron(Minute(Now), 2)
            LookStatus.ItemIndex = 0
            LookTipo.ItemIndex = 0
            txtHistorico.Text = ""

        Else
            Me.AtendimentoclienteTableAdapter.Connection = cn
            ' Fill_chave loads by key, and only Rows(0) is read, so the key is expected to match
            ' one record.
            Me.AtendimentoclienteTableAdapter.Fill_chave(Me.DsDevClientes.atendimentocliente, wn_auxvarint)
            With DsDevClientes.atendimentocliente.Rows(0)
                lblCliente.Text = .Item("nomecliente")
                dteData.DateTime = .Item("data")
                timeAtendimento.EditValue = .Item("hora")
                LookStatus.EditValue = .Item("codigostatus")
                LookTipo.EditValue = .Item("codigotipo")
                txtHistorico.Text = .Item("historico")
            End With
        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes the form without touching the database or the calling grid.
        Me.Dispose()

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' A history made only of trailing spaces counts as empty, and the form stays open so the
        ' user can fix it.
        If RTrim(txtHistorico.Text) = "" Then
            mensagem("Informe o histórico do atendimento.")
            Exit Sub
        End If
        Dim cm As New OleDb.OleDbCommand

        cm.Connection = cn

        If wc_auxoperacao = "I" Then
            cm.CommandText = "insert into atendimentocliente " & _
                                     "(codcli,codigotipo,codigostatus,codigousuario,data,hora,historico) " & _
                             "values (@pcodcli,@pcodigotipo,@pcodigostatus,@pcodigousuario,@pdata,@phora,@phistorico)"
            ' OleDb binds parameters by position, so these Add calls follow the placeholder order
            ' in the SQL text.
            cm.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
            cm.Parameters.Add("pcodigotipo", OleDb.OleDbType.Integer)
            cm.Parameters.Add("pcodigostatus", OleDb.OleDbType.Integer)
            cm.Parameters.Add("pcodigousuario", OleDb.OleDbType.Integer)
            cm.Parameters.Add("pdata", OleDb.OleDbType.Date)
            cm.Parameters.Add("phora", OleDb.OleDbType.VarChar)
            cm.Parameters.Add("phistorico", OleDb.OleDbType.VarChar)

            cm.Parameters("pcodcli").Value = wn_codcli
            cm.Parameters("pcodigotipo").Value = LookTipo.EditValue
            cm.Parameters("pcodigostatus").Value = LookStatus.EditValue
            cm.Parameters("pcodigousuario").Value = stUsuario.CODUSUARIO
            cm.Parameters("pdata").Value = dteData.DateTime
            cm.Parameters("phora").Value = Rotinas.strzeron(Hour(timeAtendimento.EditValue), 2) & ":" & Rotinas.strzeron(Minute(timeAtendimento.EditValue), 2)
            cm.Parameters("phistorico").Value = Trim(txtHistorico.Text)
        Else
            ' The update changes only type, status, date, time and history, and keeps the customer
            ' and the user who created the record.
            cm.CommandText = "update atendimentocliente " & _
                             "set codigotipo=@pcodigotipo," & _
                                 "codigostatus=@pcodigostatus," & _
                                 "data=@pdata," & _
                                 "hora=@phora," & _
                                 "historico=@phistorico " & _
                             "where chave=@pchave"
            cm.Parameters.Add("pcodigotipo", OleDb.OleDbType.Integer)
            cm.Parameters.Add("pcodigostatus", OleDb.OleDbType.Integer)
            cm.Parameters.Add("pdata", OleDb.OleDbType.Date)
            cm.Parameters.Add("phora", OleDb.OleDbType.VarChar)
            cm.Parameters.Add("phistorico", OleDb.OleDbType.VarChar)
            cm.Parameters.Add("pchave", OleDb.OleDbType.Integer)

            cm.Parameters("pcodigotipo").Value = LookTipo.EditValue
            cm.Parameters("pcodigostatus").Value = LookStatus.EditValue
            cm.Parameters("pdata").Value = dteData.DateTime
            cm.Parameters("phora").Value = Rotinas.strzeron(Hour(timeAtendimento.EditValue), 2) & ":" & Rotinas.strzeron(Minute(timeAtendimento.EditValue), 2)
            cm.Parameters("phistorico").Value = Trim(txtHistorico.Text)
            cm.Parameters("pchave").Value = wn_auxvarint
        End If
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()

            'se estiver alterando o atendimento, altera as informações no grid
            If wc_auxoperacao = "A" Then
                ' The calling grid's row is changed in memory so the list shows the edit without
                ' reloading from the database.
                With frmAtendimentosCliente.DsDevClientes.atendimentocliente.Rows(Rotinas.wn_linhadev(frmAtendimentosCliente.GridView1))
                    .Item("data") = Rotinas.formatdate(dteData.DateTime)
                    .Item("hora") = Rotinas.strzeron(Hour(timeAtendimento.EditValue), 2) & ":" & Rotinas.strzeron(Minute(timeAtendimento.EditValue), 2)
                    .Item("descricaostatus") = LookStatus.Text
                    .Item("descricaotipo") = LookTipo.Text
                    .Item("historico") = Trim(txtHistorico.Text)
                End With
            End If

            ' Dispose runs only after a successful save, so if an error occurs the form stays open
            ' with the user's input.
            Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub


    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads this form's name from wc_formhelp, so it must be set before frmHelp
        ' is shown.
        wc_formhelp = Trim(Name.ToString)
        frmHelp.Show()
    End Sub

End Class
