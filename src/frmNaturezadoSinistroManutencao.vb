''' <summary>
''' Adds or edits one row of the sinistro_natureza table on behalf of frmNaturezadoSinistro. The
''' shared flag wc_auxoperacao set to "I" means insert; any other value edits the row selected in
''' the parent grid. Confirming writes the trimmed description in a transaction on the shared
''' connection cn, then sets wl_confirma and disposes the form.
''' </summary>
Public Class frmNaturezadoSinistroManutencao
    ''' <summary>
    ''' Holds the code stored with new rows; it stays unset if the parent's combo index is outside 0
    ''' to 2.
    ''' </summary>
    Dim wc_tiporamo As String

    Private Sub frmNaturezadoSinistroManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Maps the parent's combo position to a stored code; for example, index 1 gives "R".
        Select Case frmNaturezadoSinistro.cmbRamo.SelectedIndex
            Case 0
                wc_tiporamo = "A"
            Case 1
                wc_tiporamo = "R"
            Case 2
                wc_tiporamo = "P"
        End Select
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
        Else
            ' wn_linhadev turns the grid's selection into a row index of the dataset table, and
            ' the same lookup supplies codigo on confirm.
            With frmNaturezadoSinistro.DsSinistro.sinistro_natureza.Rows(wn_linhadev(frmNaturezadoSinistro.GridView1))
                txtDescricao.Text = .Item("descricao")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim transacao As OleDb.OleDbTransaction
        ' The box is checked trimmed, as the text is saved trimmed.
        If Trim(txtDescricao.Text) = "" Then
            Call mensagem("Descrição da natureza deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim ComandoNatureza As New OleDb.OleDbCommand
        ComandoNatureza.Connection = cn
        If wc_auxoperacao = "I" Then
            ComandoNatureza.CommandText = "insert into sinistro_natureza (descricao,tiporamo) values (@pdescricao,@ptiporamo)"
            ComandoNatureza.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            ComandoNatureza.Parameters.Add("ptiporamo", OleDb.OleDbType.VarChar)
            ComandoNatureza.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
            ComandoNatureza.Parameters("ptiporamo").Value = wc_tiporamo
        Else
            ' Edits change only the description, so tiporamo keeps its stored value.
            ComandoNatureza.CommandText = "update sinistro_natureza set descricao=@pdescricao where codigo=@pcodigo"
            ComandoNatureza.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            ComandoNatureza.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
            ComandoNatureza.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
            ComandoNatureza.Parameters("pcodigo").Value = frmNaturezadoSinistro.DsSinistro.sinistro_natureza.Rows(wn_linhadev(frmNaturezadoSinistro.GridView1)).Item("codigo")
        End If
        Try
            Call abrir_cn()
        Catch ex As Exception
            Call erro_comum()
            Exit Sub
        End Try
        ' The transaction starts only after abrir_cn succeeds; on failure it is rolled back and
        ' the form stays open.
        transacao = cn.BeginTransaction
        ComandoNatureza.Transaction = transacao
        Try
            ComandoNatureza.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            ' The flag is set only after commit, so it stays unset on cancel or error.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            transacao.Rollback()
            Call erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name through wc_formhelp before frmHelp opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
