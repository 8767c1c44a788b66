''' <summary>
''' Shows the apoionaorenova records in a grid and lets the user add, change and delete them. Adding
''' and changing both go through the shared frmApoioManutencao dialog. That dialog reads the
''' operation ("I" or "A") from wc_auxoperacao and the value 6 from wn_auxvarint, and it reports a
''' save by setting wl_confirma, which is the only case that reloads the grid. Deleting refuses rows
''' marked excluir = 'N' and rows whose codigo appears in seg_proposta.motivonaorenova. It then asks
''' for confirmation, deletes by codigo and reloads.
''' </summary>
Public Class frmApoioNaoRenova

    Private Sub frmApoioNaoRenova_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    ''' <summary>
    ''' The adapter is pointed at the shared connection cn before filling. It returns True even when
    ''' the fill fails, and a failure only shows through erro_comum.
    ''' </summary>
    Function carrega_grid()
        Try
            Me.ApoionaorenovaTableAdapter.Connection = cn
            Me.ApoionaorenovaTableAdapter.Fill(Me.DsetApoio.apoionaorenova)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub manutencao(ByVal wc_operacao As String)
        wc_auxoperacao = wc_operacao
        wn_auxvarint = 6
        ' Reset before the dialog opens, so a True left over from an earlier dialog cannot trigger
        ' a reload when this one is cancelled.
        wl_confirma = False
        frmApoioManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        manutencao("I")
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' A negative handle means no data row is focused, so there is nothing to change.
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        manutencao("A")
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The DataRow comes from the index wn_linhadev returns for the grid. A null excluir
        ' becomes text through the appended empty string, so such rows count as deletable.
        Dim ldrw As DataRow = Me.DsetApoio.apoionaorenova.Rows(wn_linhadev(Me.GridView1))
        ' Rows shipped with the system carry excluir = 'N'.
        If Trim(ldrw("excluir") & "") = "N" Then
            mensagem("Registro padrão do sistema. Não pode ser excluído.")
            Exit Sub
        End If
        Try
            ' If the usage check itself fails, the deletion is abandoned rather than risking
            ' removal of a record still in use.
            If verifica_utilizacao("seg_proposta", "motivonaorenova", ldrw("codigo")) Then
                mensagem("Registro está sendo utilizado. Não pode ser excluído.")
                Exit Sub
            End If
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        If MsgBox("Pode excluir " & Trim(ldrw("descricao")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' OleDb binds parameters by position, so the one parameter added below fills @pcodigo.
        cmd.CommandText = "delete from apoionaorenova where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
        cmd.Parameters("pcodigo").Value = ldrw("codigo")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            ' The connection is closed before the reload. The table adapter opens and closes a
            ' closed connection on its own during Fill.
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
