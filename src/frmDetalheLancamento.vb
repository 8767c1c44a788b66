' Shows the installments of the entry selected in frmConsultaLancamento as a read-only grid. On
' load, the form prepares its detail and account tables, empties the grid and calls
' carrega_lancamento. That method takes the entry's type from the selected row and loads the
' installments in one of two ways. It then sets which columns are visible for that type and copies
' each installment into the grid.
Imports System.Data.OleDb
Public Class frmDetalheLancamento
    Dim ds As New DataSet
    Private Sub frmDetalheLancamento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("detpagar", ds)
        criar_tabela("contacorrente", ds)
        dbg.Rows.Clear()
        carrega_lancamento()
    End Sub
    Function carrega_lancamento()
        Dim cm As New OleDbCommand
        Dim da As OleDbDataAdapter
        Dim tipo, d, n As Integer
        Dim r As DataRow
        cm.Connection = cn
        cm.CommandText = "select detpagar.*,pagpagar.chaveppagar,pagpagar.codtipopagamento," & _
            "pagpagar.contadebitada,pagpagar.valor,pagpagar.chequepagto,pagpagar.chequecompensado" & _
            " from detpagar inner join pagpagar on detpagar.chavedpagar=pagpagar.chavedpagar " & _
            "where detpagar.chavecpagar=@pchavecpagar"
        'juncao entre detpagar e pagpagar, para carregar dados do cheque
        cm.Parameters.Add("pchavecpagar", OleDbType.Integer)
        da = New OleDbDataAdapter(cm)
        ds.Tables("detpagar").Clear()
        ' The grid's current row index is used directly as a row index into cabpagar, so the grid
        ' and the table must be in the same order, and a row must be selected.
        r = frmConsultaLancamento.ds.Tables("cabpagar").Rows(frmConsultaLancamento.dbg.CurrentRow.Index)
        tipo = r("tipolanca")
        abrir_cn()
        ' Type 2 uses the join query, which also brings the cheque and debited-account columns
        ' that the loop reads later. Other types load detpagar by chavecpagar through
        ' carrega_tabela_pint.
        If tipo = 2 Then
            cm.Parameters("pchavecpagar").Value = r("chavecpagar")
            da.Fill(ds.Tables("detpagar"))
        Else
            carrega_tabela_pint("detpagar", "detpagar", "nparcela", ds, "chavecpagar", _
                                r("chavecpagar"))
        End If
        carrega_tabela_cm("contacorrente", "contacorrente", "ordem", ds, "select chave,nome from contacorrente " & _
                        "where caixa='N' order by ordem")
        cn.Close()
        r = Nothing
        ' Any type other than 1, 2 or 3 leaves the column visibility as it already was.
        Select Case tipo
            Case 1
                dbg.Columns("documento").Visible = True
                dbg.Columns("conta").Visible = False
                dbg.Columns("cheque").Visible = False
                dbg.Columns("status").Visible = True
            Case 2
                dbg.Columns("documento").Visible = False
                dbg.Columns("conta").Visible = True
                dbg.Columns("cheque").Visible = True
                dbg.Columns("status").Visible = False
            Case 3
                dbg.Columns("documento").Visible = True
                dbg.Columns("conta").Visible = False
                dbg.Columns("cheque").Visible = False
                dbg.Columns("status").Visible = False
        End Select
        ' Row d of the grid matches row d of detpagar only because the grid was cleared on load
        ' before this loop.
        For d = 0 To ds.Tables("detpagar").Rows.Count - 1
            With ds.Tables("detpagar").Rows(d)
                dbg.Rows.Add()
                dbg.Item("PARCELA", d).Value = .Item("nparcela")
                dbg.Item("DOCUMENTO", d).Value = .Item("ndocd")
                dbg.Item("VENCIMENTO", d).Value = formatdate(.Item("dtvenc"))
                dbg.Item("VALOR", d).Value = Format(.Item("valord"), "##0.00")
                dbg.Item("STATUS", d).Value = .Item("recebido") = "S"
                ' Payment date and amount are filled only for installments with status P; the
                ' others leave those cells empty.
                If .Item("status") = "P" Then
                    dbg.Item("PAGAMENTO", d).Value = formatdate(.Item("dtpagto"))
                    dbg.Item("VALORPAGO", d).Value = Format(.Item("vlpago"), "##0.00")
                End If
                If tipo = 2 Then
                    dbg.Item("CHEQUE", d).Value = .Item("chequepagto")
                    ' A linear search of the accounts finds the name for contadebitada. If nothing
                    ' matches, CONTA stays empty.
                    For n = 0 To ds.Tables("contacorrente").Rows.Count - 1
                        If ds.Tables("contacorrente").Rows(n).Item("chave") = _
                            .Item("contadebitada") Then
                            dbg.Item("CONTA", d).Value = ds.Tables("contacorrente").Rows(n).Item("nome")
                            Exit For
                        End If
                    Next
                End If
            End With
        Next
        Return True
    End Function
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The shared wc_formhelp is set before frmHelp is shown, so it already holds this form's
        ' name when frmHelp opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
