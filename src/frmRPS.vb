''' <summary>
''' Lists issued receipts from nfe_rps with the names of their provider, taker and service, and lets
''' the user add, edit or delete them. Adding and editing both go through the modal
''' frmRPSManutencao. The shared wc_auxoperacao tells it the operation ("I" or "A"), wn_auxvarint
''' carries the key for an edit, and the grid is reloaded only when the dialog leaves wl_confirma
''' True. Adding is refused until at least one provider and one service exist.
''' </summary>
Public Class frmRPS
    Public ds As New DataSet

    Private Sub frmRPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("rps", ds)
        carrega_grid()
    End Sub

    Function carrega_grid()
        ' Issued receipts with the names of provider, taker and service.
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        ' Left joins keep receipts whose provider, taker or service row is missing, and those
        ' names come back null. The newest emission date comes first, and within a date the
        ' highest number comes first.
        cm.CommandText = "select nfe_rps.chave, nfe_rps.nrps, nfe_rps.serie, nfe_rps.dtemissao, nfe_rps.mesref, nfe_rps.anoref, nfe_rps.valor, " & _
            "nfe_prestadores.razao as prestador, nfe_tomadores.razao as tomador, nfe_codigoservico.descricao as servico " & _
            "from ((nfe_rps left join nfe_prestadores on nfe_rps.cod_prestador=nfe_prestadores.chave) " & _
            "left join nfe_tomadores on nfe_rps.cod_tomador=nfe_tomadores.chave) " & _
            "left join nfe_codigoservico on nfe_rps.cod_servico=nfe_codigoservico.codigo order by nfe_rps.dtemissao desc, nfe_rps.nrps desc"
        Try
            ' Fill adds to what the table already holds, so clearing first makes each reload
            ' replace the rows.
            ds.Tables("rps").Rows.Clear()
            Dim adp As New OleDb.OleDbDataAdapter(cm)
            adp.Fill(ds.Tables("rps"))
            ' The column is added only on the first load. Each row then gets month and year as
            ' text: mesref 3 and anoref 2021 give "03/2021", and an empty month gives "00".
            If Not ds.Tables("rps").Columns.Contains("referencia") Then ds.Tables("rps").Columns.Add("referencia", GetType(String))
            For Each wDrow As DataRow In ds.Tables("rps").Rows
                wDrow("referencia") = Format(Val(wDrow("mesref").ToString), "00") & "/" & wDrow("anoref").ToString
            Next
            GridControl1.DataSource = ds.Tables("rps")
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        If Not verifica_registro("nfe_prestadores", "Cadastre o prestador antes de emitir o RPS.") Then Exit Sub
        If Not verifica_registro("nfe_codigoservico", "Cadastre o serviço antes de emitir o RPS.") Then Exit Sub
        wc_auxoperacao = "I"
        ' wl_confirma is reset before the dialog, so a True left over from an earlier dialog does
        ' not trigger a reload.
        wl_confirma = False
        frmRPSManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Function verifica_registro(ByVal wc_tabela As String, ByVal wc_msg As String) As Boolean
        ' frmRPSManutencao proposes the first provider and service, so both must exist.
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        ' The table name is put into the SQL text as given. A failed query returns False, just as
        ' an empty table does.
        cm.CommandText = "select count(*) from " & wc_tabela
        Try
            abrir_cn()
            Dim wn_qtd As Integer = cm.ExecuteScalar
            cn.Close()
            If wn_qtd = 0 Then
                mensagem(wc_msg)
                Return False
            End If
        Catch ex As Exception
            erro_comum()
            Return False
        End Try
        Return True
    End Function

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wn_auxvarint = ds.Tables("rps").Rows(wn_linhadev(GridView1))("chave")
        wc_auxoperacao = "A"
        wl_confirma = False
        frmRPSManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim wDrow As DataRow = ds.Tables("rps").Rows(wn_linhadev(GridView1))
        If MsgBox("Pode excluir o RPS " & wDrow("nrps").ToString & " série " & Trim(wDrow("serie").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from nfe_rps where chave=@pchave"
        ' The grid reloads only when the delete succeeds; on error the row stays listed.
        cm.Parameters.Add("pchave", OleDb.OleDbType.Integer).Value = wDrow("chave")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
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
