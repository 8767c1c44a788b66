Imports System.Data.OleDb

Public Class frmCEPIncompleto

    ''' <summary>
    ''' Each time the form is shown, it lists every street whose CEPRUA equals wc_auxvarchar and
    ''' resets stEndereco.confirma until a row is chosen.
    ''' </summary>
    Private Sub frmCEPIncompleto_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        stEndereco.confirma = False
        ' Shows the known part followed by a blank suffix, for example "12345-___".
        lblCEP.Text = "Logradouros do CEP " & wc_auxvarchar & "-___"
        Dim cmdcep As New OleDbCommand
        cmdcep.Connection = cnCEP
        cmdcep.CommandText = "select TIPORUA,NOMERUA,NOMERUAC,NOMEBAIRRO,NOMECIDADE,CODIGOUF,CEPRUA,CEPRUAC from (ceprua inner join cepcidade on ceprua.CODIGOCIDADE=cepcidade.CODIGOCIDADE) inner join cepbairro on ceprua.CODIGOBAIRRO=cepbairro.CODIGOBAIRRO where CEPRUA=@pCEPRUA order by NOMERUA"
        cmdcep.Parameters.Add("pCEPRUA", OleDbType.VarChar)
        ' This is an exact match, unlike the LIKE search in frmBuscaCEP.
        cmdcep.Parameters("pCEPRUA").Value = wc_auxvarchar
        ' The rows are made in a table apart and then added to the grid's table.
        Dim tb As New dsetCEP.cepIncompletoDataTable
        Try
            Dim dacep As New OleDbDataAdapter(cmdcep)
            dacep.Fill(tb)
        Catch ex As Exception
            erro_comum()
        End Try
        For Each row As DataRow In tb.Rows
            ' Uses the same display format as frmBuscaCEP: "12345" with suffix "7" gives
            ' "12345-007".
            row("Expr1000") = row("CEPRUA") & "-" & Format(Val(row("CEPRUAC").ToString), "000")
        Next
        ' Old rows are cleared before the merge, and the merged rows are marked unchanged.
        DsetCEP.cepIncompleto.Rows.Clear()
        DsetCEP.cepIncompleto.Merge(tb)
        DsetCEP.cepIncompleto.AcceptChanges()
        ' Also shown when the query failed, because the table then stays empty.
        If DsetCEP.cepIncompleto.Rows.Count = 0 Then mensagem("CEP não encontrado.")
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        With DsetCEP.cepIncompleto.Rows(wn_linhadev(GridView1))
            ' Fields are truncated and uppercased as in frmBuscaCEP before being handed back
            ' through stEndereco.
            stEndereco.cep = .Item("Expr1000")
            stEndereco.tipologradouro = UCase(Mid(.Item("TIPORUA").ToString, 1, 10))
            stEndereco.logradouro = UCase(Mid(.Item("NOMERUA").ToString, 1, 60))
            stEndereco.bairro = UCase(Mid(.Item("NOMEBAIRRO").ToString, 1, 40))
            stEndereco.cidade = UCase(Mid(.Item("NOMECIDADE").ToString, 1, 40))
            stEndereco.estado = .Item("CODIGOUF").ToString
        End With
        stEndereco.confirma = True
        Me.Dispose()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        cmdConfirma_Click(cmdConfirma, EventArgs.Empty)
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        stEndereco.confirma = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
