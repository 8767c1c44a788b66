' Adds a phone entry (type, number, note) to the contact selected in frmAgendaTelefone. Load fills
' the phone-type lookup and shows the contact's name. Confirm inserts a tel_det row through the
' shared connection cn, then copies the same row into frmAgendaTelefone's in-memory tel_det table
' and sets wl_confirma. Load and Confirm both find the header row through wn_linhadev over
' GridView1.
Imports System.Data.OleDb
Public Class frmIncluirTelefoneAgenda

    Private Sub frmIncluirTelefoneAgenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApoiofoneTableAdapter.Connection = cn
        ApoiofoneTableAdapter.Fill(DsetApoio.apoiofone)

        ' Starts on the first phone type, so EditValue has a value even if the user never opens
        ' the list.
        cmbTipoTelefone.ItemIndex = 0

        LabelControl1.Text = frmAgendaTelefone.SfdbDataSet.tel_cab.Rows(wn_linhadev(frmAgendaTelefone.GridView1))("nome")
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim row As DataRow

        If txtFones.Text = "" Then
            mensagem("Informe o telefone.")
            Exit Sub
        End If

        Dim cmd As New OleDbCommand

        cmd.Connection = cn
        ' OleDb binds parameters by position, not by name, so the Add calls below must follow the
        ' column order of the insert.
        cmd.CommandText = "insert into tel_det (chcabtel,tipofone,fone,obs) values (@pchcabtel,@ptipofone,@pfone,@pobs)"
        cmd.Parameters.Add("pchcabtel", OleDbType.Integer)
        cmd.Parameters.Add("ptipofone", OleDbType.Integer)
        cmd.Parameters.Add("pfone", OleDbType.VarChar)
        cmd.Parameters.Add("pobs", OleDbType.VarChar)

        cmd.Parameters("pchcabtel").Value = frmAgendaTelefone.SfdbDataSet.tel_cab.Rows(wn_linhadev(frmAgendaTelefone.GridView1))("chcabtel")
        cmd.Parameters("ptipofone").Value = cmbTipoTelefone.EditValue
        cmd.Parameters("pfone").Value = Trim(txtFones.Text)
        cmd.Parameters("pobs").Value = Trim(txtObs.Text)

        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The local row is built only after the insert succeeds, so the grid never shows an
            ' unsaved phone.
            row = frmAgendaTelefone.SfdbDataSet.tel_det.NewRow
            row("chcabtel") = frmAgendaTelefone.SfdbDataSet.tel_cab.Rows(wn_linhadev(frmAgendaTelefone.GridView1))("chcabtel")
            row("tipofone") = cmbTipoTelefone.EditValue
            row("fone") = Trim(txtFones.Text)
            row("obs") = Trim(txtObs.Text)

            frmAgendaTelefone.SfdbDataSet.tel_det.Rows.Add(row)
            ' Marks the new row as unchanged rather than Added, since the database already holds
            ' it.
            frmAgendaTelefone.SfdbDataSet.tel_det.AcceptChanges()

            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' On failure, nothing is added locally and the form stays open for another try.
            erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
