Imports System.Data.OleDb

Public Class frmBuscaCEP

    ''' <summary>
    ''' Runs every time the form is shown, so each visit starts with no results and with
    ''' stEndereco.confirma False until a row is chosen.
    ''' </summary>
    Private Sub frmBuscaCEP_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        stEndereco.confirma = False
        DsetCEP.cepBusca.Rows.Clear()
    End Sub

    Private Sub cmdBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscar.Click
        ' The rows are made in a table apart, where the CEP column (read-only in the typed table) is written.
        Dim tb As New dsetCEP.cepBuscaDataTable
        tb.Expr1000Column.ReadOnly = False
        DsetCEP.cepBusca.Rows.Clear()
        ' The mask leaves "_" in unfilled positions. A CEP therefore counts as complete only when
        ' none remain and the trimmed text is 9 characters long.
        If InStr(txtCEP.Text, "_") = 0 And Len(Trim(txtCEP.Text)) = 9 Then
            ' A complete CEP goes through the program's lookup (web service or ceps.mdb).
            Dim tbRua As New dsetCEP.cepRUADataTable
            popular_tabela_cep(txtCEP.Text, 1, tbRua)
            For Each r As DataRow In tbRua.Rows
                ' Values are placed by column position, so this array must follow cepBusca's
                ' column order. The typed CEP fills the first column, and the columns passed
                ' Nothing stay empty.
                tb.Rows.Add(New Object() {txtCEP.Text, Nothing, Nothing, r("nomebairro"), r("nomecidade"), r("codigouf"), Nothing, Nothing, r("tiporua"), r("nomerua")})
            Next
        Else
            ' Without a complete CEP, at least a city or a street is required; a blank state alone
            ' would match every state.
            If Trim(txtCidade.Text) = "" And Trim(txtLogradouro.Text) = "" Then
                mensagem("Informe o CEP, ou a cidade e o logradouro.")
                txtCEP.Focus()
                Exit Sub
            End If
            Dim cmdcep As New OleDbCommand
            cmdcep.Connection = cnCEP
            cmdcep.CommandText = "select TIPORUA,NOMERUA,NOMERUAC,NOMEBAIRRO,NOMECIDADE,CODIGOUF,CEPRUA,CEPRUAC from (ceprua inner join cepcidade on ceprua.CODIGOCIDADE=cepcidade.CODIGOCIDADE) inner join cepbairro on ceprua.CODIGOBAIRRO=cepbairro.CODIGOBAIRRO where CODIGOUF like @pUF and NOMECIDADE like @pCIDADE and NOMERUA like @pRUA order by NOMECIDADE,NOMERUA"
            cmdcep.Parameters.Add("pUF", OleDbType.VarChar)
            cmdcep.Parameters.Add("pCIDADE", OleDbType.VarChar)
            cmdcep.Parameters.Add("pRUA", OleDbType.VarChar)
            ' A blank state becomes "%", which LIKE matches against any value, and city and street
            ' are searched as substrings. The parameters are added in placeholder order because
            ' OleDb binds them by position.
            cmdcep.Parameters("pUF").Value = IIf(Trim(txtEstado.Text) = "", "%", Trim(txtEstado.Text))
            cmdcep.Parameters("pCIDADE").Value = "%" & Trim(txtCidade.Text) & "%"
            cmdcep.Parameters("pRUA").Value = "%" & Trim(txtLogradouro.Text) & "%"
            Try
                Dim dacep As New OleDbDataAdapter(cmdcep)
                dacep.Fill(tb)
            Catch ex As Exception
                erro_comum()
            End Try
            For Each row As DataRow In tb.Rows
                ' Builds the displayed CEP from its two parts and pads the suffix to three digits.
                ' CEPRUA "12345" with CEPRUAC "7" gives "12345-007", and an empty suffix gives
                ' "-000".
                row("Expr1000") = row("CEPRUA") & "-" & Format(Val(row("CEPRUAC").ToString), "000")
            Next
        End If
        ' Rows are copied into the grid's table and then marked unchanged.
        DsetCEP.cepBusca.Merge(tb)
        DsetCEP.cepBusca.AcceptChanges()
        If DsetCEP.cepBusca.Rows.Count = 0 Then mensagem("CEP não encontrado.")
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        With DsetCEP.cepBusca.Rows(wn_linhadev(GridView1))
            stEndereco.cep = .Item("Expr1000")
            ' Each field is cut to a fixed length (10, 60, 40 and 40) and uppercased before being
            ' handed back through stEndereco.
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
        ' A double-click on the grid goes through the same checks and handover as the confirm
        ' button.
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
