''' <summary>
''' Dialog that either adds a grade or renames an existing one, chosen by wc_auxoperacao ("I" means
''' insert). On load it fills the description, in edit mode from the row selected in frmGrades'
''' grid. Confirm builds a parameterized OleDb command on the shared connection cn, runs it, sets
''' wl_confirma and disposes the form. Cancel disposes the form without setting the flag.
''' </summary>
Public Class frmGradesManutencao

    Private Sub frmGradesManutencao_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        txtDescricao.Focus()
        txtDescricao.SelectionLength = 0

    End Sub

    Private Sub frmGradesManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else
            ' The row index comes from wn_linhadev on frmGrades.GridView1, the same lookup used
            ' for the key at save time, so the grid selection must stay on one row while this form
            ' is open.
            txtDescricao.Text = frmGrades.DsetOutros.grades.Rows(wn_linhadev(frmGrades.GridView1)).Item("nomegrade")
        End If


    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click


        ' Only an empty string is rejected; text made only of spaces still passes.
        If txtDescricao.Text = "" Then
            mensagem("Nome da Grade deve ser informado.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim cmd = New OleDb.OleDbCommand

        cmd.Connection = cn
        If wc_auxoperacao = "I" Then
            ' OleDb binds parameters by position rather than by name, so the Add calls must follow
            ' the placeholder order in the SQL.
            cmd.CommandText = "insert into grades (codramo,codseg,nomegrade) values (@pcodramo,@pcodseg,@pnomegrade)"
            cmd.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            cmd.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
            cmd.Parameters.Add("pnomegrade", OleDb.OleDbType.VarChar)
            cmd.Parameters("pcodramo").Value = stRamo.codramo
            cmd.Parameters("pcodseg").Value = frmGrades.cmbSeguradoras.EditValue
            cmd.Parameters("pnomegrade").Value = txtDescricao.Text

        Else
            cmd.CommandText = "update grades set nomegrade=@pnomegrade where chavegrade=@pchavegrade"
            cmd.Parameters.Add("pnomegrade", OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pchavegrade", OleDb.OleDbType.Integer)
            cmd.Parameters("pnomegrade").Value = txtDescricao.Text
            cmd.Parameters("pchavegrade").Value = frmGrades.DsetOutros.grades.Rows(wn_linhadev(frmGrades.GridView1)).Item("chavegrade")

        End If
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The flag is set only after a successful execute; on an exception erro_comum runs and
            ' the form stays open for another try.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try

    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
