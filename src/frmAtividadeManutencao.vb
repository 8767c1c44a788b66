' Saves the description of an apoioatividade record, inserting a new record when wc_auxoperacao is
' "I" and otherwise updating the row selected in frmAtividade's grid. Load fills the text box from
' that row. Confirm validates the text, builds a parameterized command and runs it in a
' transaction on the shared connection cn. It then sets wl_confirmanivel2 and disposes the form.
Imports System.Data.OleDb

Public Class frmAtividadeManutencao

    Private Sub frmAtividadeManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any value other than "I" counts as an edit, so frmAtividade must have a grid row
        ' selected.
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else
            With frmAtividade
                txtDescricao.text = .DsetApoio.apoioatividade.Rows(wn_linhadev(.GridView1)).Item("descricao")
            End With
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Whitespace-only text is rejected, and the trimmed text is what gets saved.
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Informe a descrição.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim scm As New OleDbCommand()
        scm.Connection = cn
        If wc_auxoperacao = "I" Then
            scm.CommandText = "insert into apoioatividade (descricao) values (@pdescricao)"
            scm.Parameters.Add("pdescricao", OleDbType.VarChar)
            scm.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
        Else
            scm.CommandText = _
            "update apoioatividade set descricao=@pdescricao where codigo=@pcodigo"
            ' OleDb binds parameters by position, so they are added in the order the placeholders
            ' appear in the SQL.
            scm.Parameters.Add("pdescricao", OleDbType.VarChar)
            scm.Parameters.Add("pcodigo", OleDbType.Integer)
            scm.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
            With frmAtividade
                ' The key is read from the same grid row that Load used for the description.
                scm.Parameters("pcodigo").Value = .DsetApoio.apoioatividade.Rows(wn_linhadev(.GridView1)).Item("codigo")
            End With
        End If
        Rem começa a transacao
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' If abrir_cn fails, the method has already returned, so no transaction is started on a
        ' closed connection.
        Dim dbtr_Trans As OleDbTransaction = cn.BeginTransaction
        scm.Transaction = dbtr_Trans
        Try
            scm.ExecuteNonQuery()
            dbtr_Trans.Commit()
            cn.Close()
            ' This is set only after a successful commit, so it marks that the record was saved.
            wl_confirmanivel2 = True
            Me.Dispose()
        Catch ex As Exception
            ' After the rollback the form stays open with the typed text, so the user can try
            ' again.
            dbtr_Trans.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name is passed to frmHelp through the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
