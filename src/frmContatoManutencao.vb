''' <summary>
''' Edits a phone-agenda contact (name, contact, notes) in table tel_cab, either as a new record or
''' as the row selected in frmAgendaTelefone's grid, depending on wc_auxoperacao. Load fills the
''' text boxes from the shared dataset row. Confirm writes to the database through the shared
''' connection cn, then mirrors the same values into frmAgendaTelefone's in-memory table so the grid
''' shows them. It sets wl_confirma before closing.
''' </summary>
Public Class frmContatoManutencao
    Private Sub frmContatoManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "I" means insert and starts with blank fields; any other value edits the dataset row at
        ' the index wn_linhadev returns for GridView1.
        If wc_auxoperacao = "I" Then
            txtNome.Text = ""
            txtContato.Text = ""
            txtObs.Text = ""
        Else
            With frmAgendaTelefone.SfdbDataSet.tel_cab.Rows(wn_linhadev(frmAgendaTelefone.GridView1))
                txtNome.Text = Trim(.Item("nome"))
                txtContato.Text = Trim(.Item("contato"))
                txtObs.Text = Trim(.Item("obs"))
            End With
        End If
    End Sub


    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes without touching wl_confirma, so cancelling is not reported as a confirmation.
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' A name of only spaces counts as empty, since it is trimmed before the test.
        If Trim(txtNome.Text) = "" Then
            mensagem("Informe o nome.")
            Exit Sub
        End If

        Dim wc_sql As String

        Dim sqlcmd As New OleDb.OleDbCommand
        sqlcmd.Connection = cn
        If wc_auxoperacao = "I" Then
            wc_sql = "insert into tel_cab (nome,contato,obs) values (@pnome,@pcontato,@pobs)"
            sqlcmd.CommandText = wc_sql
            ' OleDb binds parameters by position rather than by name, so the order of Add must
            ' follow the placeholder order in the SQL.
            sqlcmd.Parameters.Add("pnome", OleDb.OleDbType.VarChar)
            sqlcmd.Parameters.Add("pcontato", OleDb.OleDbType.VarChar)
            sqlcmd.Parameters.Add("pobs", OleDb.OleDbType.VarChar)

            sqlcmd.Parameters.Item("pnome").Value = Trim(txtNome.Text)
            sqlcmd.Parameters.Item("pcontato").Value = Trim(txtContato.Text)
            sqlcmd.Parameters.Item("pobs").Value = Trim(txtObs.Text)

        Else
            wc_sql = "update tel_cab set nome=@pnome,contato=@pcontato,obs=@pobs where chcabtel=@pchcabtel"
            sqlcmd.CommandText = wc_sql
            sqlcmd.Parameters.Add("pnome", OleDb.OleDbType.VarChar)
            sqlcmd.Parameters.Add("pcontato", OleDb.OleDbType.VarChar)
            sqlcmd.Parameters.Add("pobs", OleDb.OleDbType.VarChar)
            ' The key is added last because its placeholder is last, in the where clause.
            sqlcmd.Parameters.Add("pchcabtel", OleDb.OleDbType.Integer)

            sqlcmd.Parameters.Item("pnome").Value = Trim(txtNome.Text)
            sqlcmd.Parameters.Item("pcontato").Value = Trim(txtContato.Text)
            sqlcmd.Parameters.Item("pobs").Value = Trim(txtObs.Text)
            sqlcmd.Parameters.Item("pchcabtel").Value = frmAgendaTelefone.SfdbDataSet.tel_cab.Rows(wn_linhadev(frmAgendaTelefone.GridView1)).Item("chcabtel")

        End If
        Dim wr_tel_cab As DataRow

        Try
            ' The database is written first and the in-memory table only after ExecuteNonQuery
            ' succeeds, so a failure goes to erro_comum with the grid data unchanged.
            abrir_cn()

            sqlcmd.ExecuteNonQuery()
            cn.Close()


            If wc_auxoperacao = "I" Then
                wr_tel_cab = frmAgendaTelefone.SfdbDataSet.tel_cab.NewRow()
                With wr_tel_cab
                    .Item("nome") = Trim(txtNome.Text)
                    .Item("contato") = Trim(txtContato.Text)
                    .Item("obs") = Trim(txtObs.Text)
                End With
                frmAgendaTelefone.SfdbDataSet.tel_cab.Rows.Add(wr_tel_cab)
                ' Marks the locally added row as unchanged, so it is treated as already stored.
                frmAgendaTelefone.SfdbDataSet.tel_cab.AcceptChanges()

            Else

                With frmAgendaTelefone.SfdbDataSet.tel_cab.Rows(wn_linhadev(frmAgendaTelefone.GridView1))
                    .Item("nome") = Trim(txtNome.Text)
                    .Item("contato") = Trim(txtContato.Text)
                    .Item("obs") = Trim(txtObs.Text)
                End With

            End If

            ' Set only on the success path, just before the form closes.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name to frmHelp through wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
