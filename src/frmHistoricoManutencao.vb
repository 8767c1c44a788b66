' Dialog for adding or editing one occurrence (date, time, text) in the sinistro_historico table,
' opened from frmHistoricoSinistro. When wc_auxoperacao is "I" it inserts a new row for the key in
' wn_auxvarint. Otherwise it edits the row selected in the parent form's GridView1. That row is
' read once on load and again on confirm. A successful write sets wl_confirma and closes the form.
Imports System.Data
Imports System.Data.OleDb

Public Class frmHistoricoManutencao

    Private Sub frmHistoricoManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The item caption is copied from the parent form, so that form must already be loaded.
        lblItem.Text = My.Forms.frmHistoricoSinistro.lblItem.Text

        ' Insert mode starts with today's date, the current time and an empty text. Any other
        ' value loads the selected parent row.
        If wc_auxoperacao = "I" Then
            Me.dteData.DateTime = Today
            Me.tieHora.Time = Now
            Me.txtObs.Text = ""
        Else
            ' The row index comes from wn_linhadev applied to the parent grid. Confirm uses the
            ' same lookup to find the key to update.
            Dim LinhaSinistroHistorico As DataRow = My.Forms.frmHistoricoSinistro.DsSinistro.sinistro_historico1.Rows(wn_linhadev(My.Forms.frmHistoricoSinistro.GridView1))
            Me.dteData.DateTime = CDate(LinhaSinistroHistorico.Item("dthistorico"))
            Me.tieHora.Time = CDate(LinhaSinistroHistorico.Item("horahistorico"))
            Me.txtObs.Text = CStr(LinhaSinistroHistorico.Item("descrhistorico"))
            LinhaSinistroHistorico = Nothing
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes without touching the database, leaving wl_confirma unchanged.
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Only an empty string is rejected; whitespace-only text passes.
        If Me.txtObs.Text = "" Then
            mensagem("Ocorrência deve ser informada.")
            Me.txtObs.Focus()
            Exit Sub
        End If
        Dim comando As New OleDbCommand
        comando.Connection = cn
        If wc_auxoperacao = "I" Then
            comando.CommandText = "insert into sinistro_historico (chavesinistro,dthistorico,horahistorico,descrhistorico) " & _
                    "values (@pchavesinistro,@pdthistorico,@phorahistorico,@pdescrhistorico)"

            ' Parameters are added in placeholder order because OleDb binds them by position, not
            ' by name.
            comando.Parameters.Add("pchavesinistro", OleDbType.Integer)
            comando.Parameters.Add("pdthistorico", OleDbType.Date)
            comando.Parameters.Add("phorahistorico", OleDbType.VarChar)
            comando.Parameters.Add("pdescrhistorico", OleDbType.VarChar)

            comando.Parameters.Item("pchavesinistro").Value = wn_auxvarint
            comando.Parameters.Item("pdthistorico").Value = Me.dteData.DateTime
            ' The time is stored as text without seconds, e.g. 14:05:37 becomes "14:05".
            comando.Parameters.Item("phorahistorico").Value = Format(Me.tieHora.Time, "HH:mm")
            comando.Parameters.Item("pdescrhistorico").Value = Me.txtObs.Text
        Else
            comando.CommandText = "update sinistro_historico set " & _
            "dthistorico=@pdthistorico,horahistorico=@phorahistorico,descrhistorico=@pdescrhistorico " & _
            "where chavehistorico=pchavehistorico"

            comando.Parameters.Add("pdthistorico", OleDbType.Date)
            comando.Parameters.Add("phorahistorico", OleDbType.VarChar)
            comando.Parameters.Add("pdescrhistorico", OleDbType.VarChar)
            comando.Parameters.Add("pchavehistorico", OleDbType.Integer)

            comando.Parameters.Item("pdthistorico").Value = Me.dteData.DateTime
            comando.Parameters.Item("phorahistorico").Value = Format(Me.tieHora.Time, "HH:mm")
            comando.Parameters.Item("pdescrhistorico").Value = Me.txtObs.Text

            Dim LinhaSinistroHistorico As DataRow = My.Forms.frmHistoricoSinistro.DsSinistro.sinistro_historico1.Rows(wn_linhadev(My.Forms.frmHistoricoSinistro.GridView1))
            comando.Parameters.Item("pchavehistorico").Value = LinhaSinistroHistorico.Item("chavehistorico")
            LinhaSinistroHistorico = Nothing
        End If
        Try
            ' On success the connection is closed, wl_confirma is set and the form is disposed.
            ' Any exception goes to erro_comum and the form stays open for retry.
            abrir_cn()
            comando.ExecuteNonQuery()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' frmHelp reads the trimmed form name from wc_formhelp, so it is set before the help form
        ' is shown.
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub


End Class
