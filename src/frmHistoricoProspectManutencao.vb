' Dialog that adds or edits one history entry for a prospect, chosen by the shared wc_auxoperacao
' flag: "I" inserts, and any other value edits. On load it fills the date, time and note fields
' with defaults, or from the grid row selected in frmHistoricoProspect, so that form must have a
' row selected before an edit. Confirm checks the note, builds an insert or update command on the
' shared connection cn, runs it, and sets wl_confirma to True only when the command succeeds.
Imports System.Data.OleDb

Public Class frmHistoricoProspectManutencao

    Private Sub frmHistoricoProspectManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblItem.Text = frmHistoricoProspect.lblItem.Text

        ' Insert starts from the current date and time with an empty note; edit reads the grid's
        ' selected row through wn_linhadev.
        If wc_auxoperacao = "I" Then
            dteData.DateTime = Today()
            tieHora.Time = Now()
            txtObs.Text = ""
        Else
            With frmHistoricoProspect
                dteData.DateTime = CDate(.DsetOutros.prospect_historico.Rows(wn_linhadev(.GridView1))("dthistorico"))
                tieHora.Time = CDate(.DsetOutros.prospect_historico.Rows(wn_linhadev(.GridView1))("horahistorico"))
                txtObs.Text = CStr(.DsetOutros.prospect_historico.Rows(wn_linhadev(.GridView1))("descrhistorico"))
            End With
        End If

    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click

        ' Cancel closes without writing anything and without setting wl_confirma.
        Me.Dispose()

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' An empty note blocks saving, and the dialog stays open with focus on the note box.
        If txtObs.Text = "" Then
            mensagem("Ocorrência deve ser informada.")
            txtObs.Focus()
            Exit Sub
        End If

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn

        If wc_auxoperacao = "I" Then
            cmd.CommandText = "insert into prospect_historico (tipoorigem,chaveprospect,dthistorico,horahistorico,descrhistorico) values (@ptipoorigem,@pchaveprospect,@pdthistorico,@phorahistorico,@pdescrhistorico)"
            ' OleDb binds parameters by position, not by name, so they are added in the same order
            ' as the placeholders in the insert text.
            cmd.Parameters.Add("ptipoorigem", OleDbType.Integer)
            cmd.Parameters.Add("pchaveprospect", OleDbType.Integer)
            cmd.Parameters.Add("pdthistorico", OleDbType.Date)
            cmd.Parameters.Add("phorahistorico", OleDbType.VarChar)
            cmd.Parameters.Add("pdescrhistorico", OleDbType.VarChar)
            ' Origin type is 1 when the calling form's prospect type is 1 and 2 for any other
            ' value, so 3 gives 2.
            cmd.Parameters("ptipoorigem").Value = IIf(frmHistoricoProspect.wn_tipoprospect = 1, 1, 2)
            cmd.Parameters("pchaveprospect").Value = frmHistoricoProspect.wn_chaveprospect
            cmd.Parameters("pdthistorico").Value = dteData.DateTime
            ' The time is stored as 24-hour text, so 2:05 PM becomes "14:05".
            cmd.Parameters("phorahistorico").Value = Format(tieHora.Time, "HH:mm")
            cmd.Parameters("pdescrhistorico").Value = txtObs.Text
        Else
            cmd.CommandText = "update prospect_historico set dthistorico=@pdthistorico,horahistorico=@phorahistorico,descrhistorico=@pdescrhistorico where chavehistorico=pchavehistorico"
            cmd.Parameters.Add("pdthistorico", OleDbType.Date)
            cmd.Parameters.Add("phorahistorico", OleDbType.VarChar)
            cmd.Parameters.Add("pdescrhistorico", OleDbType.VarChar)
            cmd.Parameters.Add("pchavehistorico", OleDbType.Integer)
            cmd.Parameters("pdthistorico").Value = dteData.DateTime
            cmd.Parameters("phorahistorico").Value = Format(tieHora.Time, "HH:mm")
            cmd.Parameters("pdescrhistorico").Value = txtObs.Text
            With frmHistoricoProspect
                ' The key comes from the same selected grid row that was used on load.
                cmd.Parameters("pchavehistorico").Value = .DsetOutros.prospect_historico.Rows(wn_linhadev(.GridView1))("chavehistorico")
            End With
        End If

        ' On failure the dialog stays open and wl_confirma keeps its previous value.
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        wc_formhelp = Trim(Me.Name)
        ' Show opens the help form modeless, so this dialog stays usable while it is open.
        frmHelp.Show()

    End Sub
End Class
