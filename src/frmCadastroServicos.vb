''' <summary>
''' Lists the service codes of nfe_codigoservico in a grid and passes inclusion and alteration to
''' frmCadastroServicosManutencao through globals. wc_auxoperacao carries the mode, "I" or "A".
''' wl_confirma is cleared before each dialog, so the grid reloads only when the dialog sets it to
''' True. Deletion happens on this form. It is refused while verifica_utilizacao reports the codigo
''' in nfe_rps.cod_servico. Otherwise, after a Yes, the row is deleted in the typed table, saved
''' through the table adapter and the grid reloaded.
''' </summary>
Public Class frmCadastroServicos

    Private Sub frmCadastroServicos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    Function carrega_grid()
        Try
            ' The adapter is pointed at cn before every Fill. A failure goes to erro_comum, and
            ' the function returns True in either case.
            Nfe_codigoservicoTableAdapter.Connection = cn
            Nfe_codigoservicoTableAdapter.Fill(DsNFE.nfe_codigoservico)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        frmCadastroServicosManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' Both guards stop wn_linhadev from being asked for a row when the grid is empty or no
        ' data row has focus.
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The maintenance form loads the record by this key.
        wn_auxvarint = DsNFE.nfe_codigoservico.Rows(wn_linhadev(GridView1))("codigo")
        wc_auxoperacao = "A"
        wl_confirma = False
        frmCadastroServicosManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim wDrow As DataRow = DsNFE.nfe_codigoservico.Rows(wn_linhadev(GridView1))
        If verifica_utilizacao("nfe_rps", "cod_servico", wDrow("codigo")) Then
            mensagem("Serviço está sendo utilizado em RPS. Não pode ser excluído.")
            Exit Sub
        End If
        If MsgBox("Pode excluir o serviço " & Trim(wDrow("descricao").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Try
            wDrow.Delete()
            ' Update sends the row's pending delete to the database. carrega_grid below runs
            ' whether or not Update succeeded.
            Nfe_codigoservicoTableAdapter.Update(DsNFE.nfe_codigoservico)
        Catch ex As Exception
            erro_comum()
        End Try
        carrega_grid()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
