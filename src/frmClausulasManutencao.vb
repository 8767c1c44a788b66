' Inserts a new clause for the current branch or edits the description of the clause selected in
' frmClausulas, depending on wc_auxoperacao. Load fills the text box from the grid's selected row
' when not inserting. Confirm builds the commands, then runs them in one transaction on the shared
' connection cn. An insert takes two more steps: it reads back the highest chaveclausula for the
' branch, then writes that key into the row's ordem.
Imports System.data.oledb
Public Class frmClausulasManutencao
  
    Private Sub frmClausulasManutencao_Load(ByVal sender As System.Object, _
  ByVal e As System.EventArgs) Handles MyBase.Load
        ' "I" means insert, so the box starts empty; any other value loads descr from the dataset
        ' row that wn_linhadev maps from the grid's current selection.
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else
            txtDescricao.Text = frmClausulas.DsetCadastro.clausulas.Rows(wn_linhadev(frmClausulas.GridView1))("descr")
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' An empty description stops the save before any command is built or the connection is
        ' opened.
        If txtDescricao.Text = "" Then
            mensagem("Descrição da cláusula deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim cmdo As New OleDbCommand
        Dim cmdp As New OleDbCommand
        Dim cmdx As New OleDbCommand
        cmdo.Connection = cn
        If wc_auxoperacao = "I" Then
            cmdo.CommandText = "insert into clausulas (codramo,descr,usopadrao) values (@pcodramo,@pdescr,'N')"
            cmdo.Parameters.Add("pcodramo", OleDbType.Integer)
            cmdo.Parameters.Add("pdescr", OleDbType.VarChar)
            cmdo.Parameters("pcodramo").Value = stRamo.codramo
            cmdo.Parameters("pdescr").Value = txtDescricao.Text
            cmdp.Connection = cn
            ' Right after the insert, the branch's highest chaveclausula is taken as the new row's
            ' key.
            cmdp.CommandText = "select top 1 chaveclausula from clausulas where codramo=@pcodramo " & _
            "order by chaveclausula desc"
            cmdp.Parameters.Add("pcodramo", OleDbType.Integer)
            cmdp.Parameters("pcodramo").Value = stRamo.codramo
            cmdx.Connection = cn
            ' The key read by cmdp serves both as the new ordem and as the row filter, so a clause
            ' inserted with key 57 gets ordem 57.
            cmdx.CommandText = "update clausulas set ordem=@pordem where " & _
            "chaveclausula=@pordem"
            cmdx.Parameters.Add("pordem", OleDbType.Integer)
        Else
            cmdo.CommandText = "update clausulas set descr=@pdescr where " & _
            "chaveclausula=@pchaveclausula"
            cmdo.Parameters.Add("pdescr", OleDbType.VarChar)
            cmdo.Parameters.Add("pchaveclausula", OleDbType.Integer)
            cmdo.Parameters("pdescr").Value = txtDescricao.Text
            cmdo.Parameters("pchaveclausula").Value = _
            frmClausulas.DsetCadastro.clausulas.Rows(wn_linhadev(frmClausulas.GridView1))("chaveclausula")

        End If
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        Dim transacao As OleDbTransaction
        transacao = cn.BeginTransaction
        cmdo.Transaction = transacao
        cmdp.Transaction = transacao
        cmdx.Transaction = transacao
        Try
            cmdo.ExecuteNonQuery()
            If wc_auxoperacao = "I" Then
                ' ExecuteScalar runs after cmdo inside the same transaction, so it can see the row
                ' just inserted.
                cmdx.Parameters("pordem").Value = cmdp.ExecuteScalar
                cmdx.ExecuteNonQuery()
            End If
            transacao.Commit()
            cn.Close()
            ' wl_confirmanivel2 becomes True only after a successful commit; cancel and failure
            ' leave it untouched.
            wl_confirmanivel2 = True
            Me.Dispose()
        Catch ex As Exception
            transacao.Rollback()
            erro_comum()
            Exit Sub
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp is set to this form's name before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
