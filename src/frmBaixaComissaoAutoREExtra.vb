''' <summary>
''' Records the receipt of one commission, the row of frmBaixaComissoes' grid at its wn_indicegrid.
''' On load it takes the withheld tax and expected net amount from that row and works back to the
''' gross, and editing gross or tax recomputes the net through calcula_valores. On confirmation it
''' marks the commission installment as received and, inside one transaction, appends a statement
''' entry with a running balance. The entry goes either to each producer in com_rateio by percentage
''' or, when the row's rateioigual is "N", to the single codprodextra producer. On success it sets
''' the shared wl_confirma flag and disposes the form.
''' </summary>
Public Class frmBaixaComissaoAutoREExtra
    Dim wn_auxliquido As Single
    ''' <summary>
    ''' Zero means the net is split through com_rateio, and any other value is the one producer
    ''' credited with the whole net.
    ''' </summary>
    Dim wn_auxprodutorextra As Integer
    Private Sub frmBaixaComissaoAutoREExtra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wn_imposto As Single
        Dim wn_bruto As Single

        dteData.DateTime = Today

        With frmBaixaComissoes
            wn_imposto = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid)("impostoretido")
            wn_auxliquido = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid)("vlprevisto")
            ' Reset before the check so that a row with rateioigual other than "N" always takes
            ' the split path.
            wn_auxprodutorextra = 0
            If .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid)("rateioigual") = "N" Then
                wn_auxprodutorextra = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid)("codprodextra")
            End If
        End With

        calImposto.Value = wn_imposto

        calLiquido.Value = wn_auxliquido

        ' Gross is the net grossed up by the tax rate: net 90 with tax 10 gives 90 / 90 * 100 =
        ' 100.
        wn_bruto = wn_auxliquido / (100 - wn_imposto) * 100
        calBruto.Value = wn_bruto
    End Sub
    ''' <summary>
    ''' Inverse of the load formula: gross 100 and tax 10 give 100 * 90 / 100 = 90. It always
    ''' returns True, and callers ignore the result.
    ''' </summary>
    Function calcula_valores()
        Dim wn_bruto, wn_imposto As Decimal
        Dim wn_liquido As Decimal

        wn_bruto = Me.calBruto.Value
        wn_imposto = Me.calImposto.Value
        wn_liquido = wn_bruto * (100 - wn_imposto) / 100

        Me.calLiquido.Value = wn_liquido

        Return True
    End Function
    Private Sub calBruto_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles calBruto.EditValueChanged
        calcula_valores()
    End Sub

    Private Sub calImposto_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles calImposto.EditValueChanged
        calcula_valores()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim wcd_baixa As OleDb.OleDbCommand
        Dim wcd_extrato As OleDb.OleDbCommand
        Dim wcd_saldo As OleDb.OleDbCommand
        Dim wrd_dr As OleDb.OleDbDataReader
        Dim wcd_rateio As OleDb.OleDbCommand
        Dim wds_ds As DataSet
        Dim wda_da As OleDb.OleDbDataAdapter
        Dim wtr_tr As OleDb.OleDbTransaction
        Dim wn_valor As Single
        Dim wn_cont As Integer


        ' Only zero is refused. A negative net is accepted and is booked further down as a
        ' restitution (debit).
        If Me.calLiquido.Value = 0 Then
            Call mensagem("Valor líquido recebido não pode ser zero.")
            Me.calLiquido.Focus()
            Return
        End If

        ' The chosen date goes only to dtrecebimento of the installment. Statement entries are
        ' dated Today.
        If Me.dteData.EditValue = Nothing Then
            Call mensagem("Informe a data do recebimento.")
            Me.dteData.Focus()
            Return
        End If

        If MsgBox("Confirma Baixa da Comissão ?", MsgBoxStyle.YesNo, "Baixar") = MsgBoxResult.No Then
            Return
        End If

        'cmd de update na comissao
        wcd_baixa = New OleDb.OleDbCommand
        wcd_baixa.Connection = cn
        ' Sets status to 1 and stores the rounded net for the single installment whose
        ' chavecomissao comes from the selected grid row.
        wcd_baixa.CommandText = "update com_parcelas set status=1,dtrecebimento=@pdtrecebimento,vlrecebido=@pvlrecebido where chavecomissao=@pchavecomissao"
        wcd_baixa.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        wcd_baixa.Parameters.Add("pvlrecebido", OleDb.OleDbType.Single)
        wcd_baixa.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
        'se for restituicao itempor item basta mudar getvalue acima e os parametros abaixo

        With frmBaixaComissoes
            wcd_baixa.Parameters("pdtrecebimento").Value = Me.dteData.DateTime
            wcd_baixa.Parameters("pvlrecebido").Value = Math.Round(Me.calLiquido.Value, 2)
            wcd_baixa.Parameters("pchavecomissao").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid)("chavecomissao")
        End With

        'cmd de extrato do produtor
        wcd_extrato = New OleDb.OleDbCommand
        wcd_extrato.Connection = cn
        ' tipolancamento and status are fixed literals ('C', 'A'). origem links each entry back to
        ' the proposal key.
        wcd_extrato.CommandText = "insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'C',@porigem,'A')"
        wcd_extrato.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        wcd_extrato.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        wcd_extrato.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        wcd_extrato.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        wcd_extrato.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        wcd_extrato.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        wcd_extrato.Parameters.Add("porigem", OleDb.OleDbType.Integer)

        With frmBaixaComissoes
            wcd_extrato.Parameters("porigem").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid)("codchaveproposta")
        End With


        'cmd de rateio
        wcd_rateio = New OleDb.OleDbCommand
        wcd_rateio.Connection = cn
        wcd_rateio.CommandText = "select codprod,porcentagem from com_rateio where chaveproposta=@pchaveproposta order by codprod"
        wcd_rateio.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        'se for restituicao itempor item basta mudar getvalue acima e os parametros abaixo
        With frmBaixaComissoes
            wcd_rateio.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid)("codchaveproposta")
        End With

        'cmd de ultimo saldo
        wcd_saldo = New OleDb.OleDbCommand
        wcd_saldo.Connection = cn
        ' The current balance of a producer is the vlsaldo of its entry with the highest
        ' chaveextrato.
        wcd_saldo.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        wcd_saldo.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)

        wds_ds = New DataSet
        criar_tabela("rateio", wds_ds)

        ' The connection opens only after every command is built. If opening fails, the error is
        ' reported and nothing is written.
        Try
            abrir_cn()
        Catch err As Exception
            Call erro_comum()
            Return
        End Try

        ' All four commands share one transaction, so the update and every inserted entry commit
        ' or roll back together.
        wtr_tr = cn.BeginTransaction
        wcd_baixa.Transaction = wtr_tr
        wcd_extrato.Transaction = wtr_tr
        wcd_rateio.Transaction = wtr_tr
        wcd_saldo.Transaction = wtr_tr
        Try
            wcd_baixa.ExecuteNonQuery()

            If wn_auxprodutorextra = 0 Then
                wda_da = New OleDb.OleDbDataAdapter(wcd_rateio)
                wda_da.Fill(wds_ds.Tables("rateio"))

                ' With no com_rateio rows for the proposal, no statement entry is written, but the
                ' installment update still commits.
                For wn_cont = 0 To wds_ds.Tables("rateio").Rows.Count - 1
                    With wds_ds.Tables("rateio").Rows(wn_cont)

                        wcd_saldo.Parameters("pcodprod").Value = .Item("codprod")

                        ' The reader must be closed before the insert runs on the same connection,
                        ' so the Close below has to stay ahead of ExecuteNonQuery.
                        wrd_dr = wcd_saldo.ExecuteReader
                        If wrd_dr.Read Then
                            ' New balance is the last balance plus this producer's share: balance
                            ' 200, net 90 and porcentagem 50 give 200 + 45 = 245, and vllanca is
                            ' 45.
                            wn_valor = wrd_dr.GetValue(0) + (Me.calLiquido.Value * .Item("porcentagem") / 100)
                        Else
                            ' A producer with no earlier entry starts its balance at its share.
                            wn_valor = Me.calLiquido.Value * .Item("porcentagem") / 100
                        End If
                        wrd_dr.Close()
                        wcd_extrato.Parameters("pcodprod").Value = .Item("codprod")
                        wcd_extrato.Parameters("pdtlanca").Value = Today
                        ' The sign of the net picks both the description and D or C, and vllanca
                        ' keeps the sign, so a restitution lowers the running balance.
                        wcd_extrato.Parameters("pdescrlanca").Value = IIf(Me.calLiquido.Value < 0, "RESTITUIÇÃO DE COMISSÃO", "RECEBIMENTO DE COMISSÃO")
                        wcd_extrato.Parameters("pvllanca").Value = Math.Round(Me.calLiquido.Value * .Item("porcentagem") / 100, 2)
                        wcd_extrato.Parameters("ptipodc").Value = IIf(Me.calLiquido.Value < 0, "D", "C")
                        wcd_extrato.Parameters("pvlsaldo").Value = Math.Round(wn_valor, 2)

                        wcd_extrato.ExecuteNonQuery()

                    End With
                Next

            Else
                ' Same balance logic as the split path, but the whole net goes to the single
                ' producer.
                wcd_saldo.Parameters("pcodprod").Value = wn_auxprodutorextra
                wrd_dr = wcd_saldo.ExecuteReader
                If wrd_dr.Read Then
                    wn_valor = wrd_dr.GetValue(0) + Me.calLiquido.Value
                Else
                    wn_valor = Me.calLiquido.Value
                End If
                wrd_dr.Close()
                wcd_extrato.Parameters("pcodprod").Value = wn_auxprodutorextra
                wcd_extrato.Parameters("pdtlanca").Value = Today
                wcd_extrato.Parameters("pdescrlanca").Value = IIf(Me.calLiquido.Value < 0, "RESTITUIÇÃO DE COMISSÃO", "RECEBIMENTO DE COMISSÃO")
                wcd_extrato.Parameters("pvllanca").Value = Math.Round(Me.calLiquido.Value, 2)
                wcd_extrato.Parameters("ptipodc").Value = IIf(Me.calLiquido.Value < 0, "D", "C")
                wcd_extrato.Parameters("pvlsaldo").Value = Math.Round(wn_valor, 2)

                wcd_extrato.ExecuteNonQuery()

            End If


            ' Commit comes before the connection is closed. wl_confirma tells the calling form
            ' that the commission was posted.
            wtr_tr.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch err As Exception
            ' Rolling back undoes the status update and any entries inserted before the failure,
            ' so the installment stays open.
            wtr_tr.Rollback()
            Call erro_comum()
        End Try
    End Sub


    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads the calling form's name from the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
