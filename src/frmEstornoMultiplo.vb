''' <summary>
''' Reverses, in one step, a set of bill payments that were settled together. On load it takes the
''' detail row selected in frmConsultaPagas and finds every payment row with the same debited
''' account and payment cheque. It lists those rows in the grid with the total paid, and fills the
''' account, payment type, date and cheque fields. On confirmation it updates each detail row and
''' deletes its payment row inside one transaction, so either all of them are reversed or none is.
''' The grid index and the "pagpagar" table index must stay aligned, because the reversal reads keys
''' by table row.
''' </summary>
Public Class frmEstornoMultiplo
    Dim ds As New DataSet
    Private Sub frmEstornoMultiplo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is cleared before filling, so grid row i matches row i of the "pagpagar" table
        ' in carrega_dataset.
        dbg.Rows.Clear()
        criar_tabela("detpagar", ds)
        criar_tabela("pagpagar", ds)
        criar_tabela("contacorrente", ds)
        criar_tabela("tipopagamento", ds)
        carrega_dataset()
        trava_grid(dbg)
    End Sub
    Function carrega_dataset()
        Dim cmddetpagar, cmd As New OleDb.OleDbCommand
        cmddetpagar.Connection = cn
        cmddetpagar.CommandText = "select * from detpagar inner join pagpagar on detpagar.chavedpagar=pagpagar.chavedpagar where detpagar.chavedpagar=@pchavedpagar"
        cmddetpagar.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)
        cmd.Connection = cn
        ' The alias gives the detail key an unambiguous name, because select * over these joins
        ' returns more than one chavedpagar column; cmdEditar_Click reads this alias.
        cmd.CommandText = "select detpagar.chavedpagar as chavedpagaruso,* from ((((((pagpagar inner join detpagar on pagpagar.chavedpagar=detpagar.chavedpagar) inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) inner join tipolanca on cabpagar.tipolanca=tipolanca.codigo) inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo) inner join conta on cabpagar.chaveconta=conta.chaveconta) inner join fornecedor on cabpagar.codfor=fornecedor.codfor where contadebitada=@pcontadebitada and chequepagto=@pchavepagto order by chaveppagar"
        cmd.Parameters.Add("pcontadebitada", OleDb.OleDbType.Integer)
        cmd.Parameters.Add("pchavepagto", OleDb.OleDbType.VarChar)
        abrir_cn()
        Try
        With frmConsultaPagas
            ' The selected grid row in frmConsultaPagas is used as an index into its "cabpagar"
            ' table, so both must be in the same order and a row must be selected.
            cmddetpagar.Parameters("pchavedpagar").Value = .ds.Tables("cabpagar").Rows(.dbg.CurrentRow.Index).Item("chavedpagar")
        End With

        Dim da As New OleDb.OleDbDataAdapter(cmddetpagar)
        da.Fill(ds.Tables("detpagar"))
        ' If no detail row matched, Rows(0) throws; the Finally still closes the connection and
        ' the exception leaves this method.
        cmd.Parameters("pcontadebitada").Value = ds.Tables("detpagar").Rows(0).Item("contadebitada")
        cmd.Parameters("pchavepagto").Value = ds.Tables("detpagar").Rows(0).Item("chequepagto")
        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("pagpagar"))
        carrega_tabela_pint("contacorrente", "contacorrente", "chave", ds, "chave", ds.Tables("detpagar").Rows(0).Item("contadebitada"))
        carrega_tabela_pint("tipopagamento", "tipopagamento", "chavetipopagto", ds, "chavetipopagto", ds.Tables("detpagar").Rows(0).Item("codtipopagamento"))

        Finally
            cn.Close()
        End Try
        Dim f As Decimal = 0
        For i = 0 To ds.Tables("pagpagar").Rows.Count - 1
            With ds.Tables("pagpagar").Rows(i)
                dbg.Rows.Add()
                ' Each grid row is written by the same index i as its table row, for example table
                ' row 2 goes to grid row 2.
                dbg("conta2", i).Value = .Item("nomegrupo") & vbNewLine & .Item("descrconta")
                dbg("fornecedor2", i).Value = .Item("fantasia") & vbNewLine & .Item("ndocd")
                dbg("valor2", i).Value = Format(.Item("valord"), "###,##0.00")
                dbg("vencimento2", i).Value = formatdate(.Item("dtvenc"))
                ' The instalment shows as number over last, for example 2/5.
                dbg("parcela2", i).Value = .Item("nparcela") & "/" & .Item("ultimaparcela")
                dbg("valorpago", i).Value = .Item("vlpago")
                ' Sums the paid amounts into a Decimal for the total, e.g. 100.00 + 50.50 shows as
                ' 150.50 in the current culture's separators.
                f = f + valorc(.Item("vlpago"))
            End With
        Next
        txtContaDebitada.Text = ds.Tables("contacorrente").Rows(0).Item("nome")
        txtForma.Text = ds.Tables("tipopagamento").Rows(0).Item("descrtipo")
        txtPagto.Text = formatdate(ds.Tables("detpagar").Rows(0).Item("dtpagto"))
        txtCheque.Text = ds.Tables("detpagar").Rows(0).Item("chequepagto")
        ' The total is built from the same vlpago values shown per row in the grid.
        txtValor.Text = Format(f, "###,###,##0.00")

        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub
    Private Sub cmdEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditar.Click

    Dim cmdupddetpagar, cmd As New OleDb.OleDbCommand
    cmdupddetpagar.Connection = cn
    cmdupddetpagar.CommandText = "update detpagar set dtpagto=@pdtpagto,vlpago=@pvlpago,status='A' where chavedpagar=@pchavedpagar"
    ' OleDb binds parameters by position, so they are added in the order of the placeholders:
    ' date, amount, key.
    cmdupddetpagar.Parameters.Add("pdtpagto", OleDb.OleDbType.Date)
    cmdupddetpagar.Parameters.Add("pvlpago", OleDb.OleDbType.Double)
    cmdupddetpagar.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)
    cmdupddetpagar.Parameters("pdtpagto").Value = DBNull.Value
    cmdupddetpagar.Parameters("pvlpago").Value = DBNull.Value
    cmd.Connection = cn
    cmd.CommandText = "delete from pagpagar where chaveppagar=@pchaveppagar"
    cmd.Parameters.Add("pchaveppagar", OleDb.OleDbType.Integer)

    Dim pergunta As String
    pergunta = "Confirma o estorno do pagamento de todas as contas relacionadas ?"
    Dim estilo As MsgBoxStyle
    Dim titulo As String
    Dim resposta As Short
    estilo = MsgBoxStyle.YesNo
    titulo = "Estornar Baixa"
    resposta = MsgBox(pergunta, estilo, titulo)

    ' Answering No leaves the data untouched.
    If resposta = MsgBoxResult.No Then
      Exit Sub
    Else
      Try
        abrir_cn()
      Catch ex As Exception
        erro_comum()
        Exit Sub
      End Try

      Dim tra As OleDb.OleDbTransaction
      tra = cn.BeginTransaction
      cmdupddetpagar.Transaction = tra
      cmd.Transaction = tra
      Try
        ' For each listed row, the detail row is reset first (date and amount cleared, status
        ' 'A'), then its payment row is deleted by chaveppagar.
        For i = 0 To ds.Tables("pagpagar").Rows.Count - 1
          cmdupddetpagar.Parameters("pchavedpagar").Value = ds.Tables("pagpagar").Rows(i).Item("chavedpagaruso")
          cmdupddetpagar.ExecuteNonQuery()
          cmd.Parameters("pchaveppagar").Value = ds.Tables("pagpagar").Rows(i).Item("chaveppagar")
          cmd.ExecuteNonQuery()
        Next
        tra.Commit()
        cn.Close()
        ' wl_confirma is set to True only after the commit succeeds.
        wl_confirma = True
        mensagem("Estorno efetuado com sucesso.")
        Dispose()
      Catch ex As Exception
        ' Any failing row rolls back all rows done so far, and the form stays open.
        tra.Rollback()
        erro_comum()
        Exit Sub
      End Try
    End If
    End Sub
    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form name is stored before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
