''' <summary>
''' Creates or edits a single coverage record in the coberturas table, depending on the shared flag
''' wc_auxoperacao ("I" means insert; any other value means edit), which must be set before the form
''' loads. In edit mode, both loading and saving read the row of frmCoberturas.DsetCadastro at the
''' index wn_linhadev returns for frmCoberturas.GridView1. Confirming opens the connection and runs
''' every command in one transaction. On success it sets wl_confirmanivel2 to True and disposes the
''' form.
''' </summary>
Public Class frmCoberturasManutencao
    Private Sub frmCoberturasManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Insert mode starts with an empty description and a value of 0. Edit mode copies descr
        ' and vlpadrao from the selected grid row.
        If wc_auxoperacao = "I" Then
            txtDescricao.Text = ""
            calValor.Value = 0
        Else
            Dim rword = frmCoberturas.DsetCadastro.coberturas.Rows(wn_linhadev(frmCoberturas.GridView1))
            txtDescricao.Text = rword.Item("descr")
            calValor.Value = rword.Item("vlpadrao")
            rword = Nothing
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' An empty description stops the save before any command is built or the connection is
        ' opened.
        If txtDescricao.Text = "" Then
            mensagem("Descrição da cobertura deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim comando As New OleDb.OleDbCommand
        Dim comando_ultima As New OleDb.OleDbCommand
        Dim comando_ordem As New OleDb.OleDbCommand
        comando.Connection = cn
        If wc_auxoperacao = "I" Then
            ' The key is not supplied; new rows always start with usopadrao 'N'.
            comando.CommandText = "insert into coberturas (codramo,descr,vlpadrao,usopadrao) values (@pcodramo,@pdescr,@pvlpadrao,'N')"
            comando.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            comando.Parameters.Add("pdescr", OleDb.OleDbType.VarChar)
            comando.Parameters.Add("pvlpadrao", OleDb.OleDbType.Single)
            comando.Parameters.Item("pcodramo").Value = stRamo.codramo
            comando.Parameters.Item("pdescr").Value = txtDescricao.Text
            comando.Parameters.Item("pvlpadrao").Value = calValor.Value
            'recupera a chave da cobertura
            comando_ultima.Connection = cn
            ' Returns the highest chavecobertura for the same codramo. It runs after the insert,
            ' inside the same transaction, so it reads the new row's key.
            comando_ultima.CommandText = "select top 1 chavecobertura from coberturas where codramo=@pcodramo order by chavecobertura desc"
            comando_ultima.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            comando_ultima.Parameters.Item("pcodramo").Value = stRamo.codramo
            'fim recupera a chave da cobertura
            comando_ordem.Connection = cn
            ' The new row's ordem is set to its own key value.
            comando_ordem.CommandText = "update coberturas set ordem=@pordem where chavecobertura=@pordem"
            comando_ordem.Parameters.Add("pordem", OleDb.OleDbType.Integer)

        Else
            comando.CommandText = "update coberturas set descr=@pdescr,vlpadrao=@pvlpadrao where chavecobertura=@pchavecobertura"
            comando.Parameters.Add("pdescr", OleDb.OleDbType.VarChar)
            comando.Parameters.Add("pvlpadrao", OleDb.OleDbType.Single)
            comando.Parameters.Add("pchavecobertura", OleDb.OleDbType.Integer)
            comando.Parameters.Item("pdescr").Value = txtDescricao.Text
            comando.Parameters.Item("pvlpadrao").Value = calValor.Value
            ' The row to update is found by the chavecobertura of the grid row that was loaded.
            Dim rword = frmCoberturas.DsetCadastro.coberturas.Rows(wn_linhadev(frmCoberturas.GridView1))
            comando.Parameters.Item("pchavecobertura").Value = rword.Item("chavecobertura")
            rword = Nothing
        End If
        Try
            ' If the connection fails, the form stays open with the typed values kept.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' The insert and the ordem update are committed together or rolled back together.
        Dim stran = cn.BeginTransaction
        comando.Transaction = stran
        comando_ultima.Transaction = stran
        comando_ordem.Transaction = stran
        Try
            comando.ExecuteNonQuery()
            If wc_auxoperacao = "I" Then
                ' inserção da ordem
                comando_ordem.Parameters.Item("pordem").Value = comando_ultima.ExecuteScalar
                comando_ordem.ExecuteNonQuery()
                ' fim inserção da ordem
            End If
            stran.Commit()
            cn.Close()
            ' Only a successful commit sets this flag. A rollback leaves the form open and the
            ' flag unchanged.
            wl_confirmanivel2 = True
            Me.Dispose()
        Catch ex As Exception
            stran.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes without saving and without setting wl_confirmanivel2.
        Me.Dispose()
    End Sub

    Private Sub calValor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor.KeyPress
        ' The value returned by teclas_campo_numerico decides whether the keystroke is discarded.
        e.Handled = teclas_campo_numerico(e)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form name is stored before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
