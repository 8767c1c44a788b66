' Settles one commission installment chosen in frmBaixaComissoes, whose dataset row at
' wn_indicegrid supplies every key used here. On load it reads the retained tax of the matching
' seg_parcelas row and shows net, tax and gross, which calcula_valores keeps linked while the user
' edits. Confirming writes, in one transaction, the settlement and the tax. For invoices flagged
' automatica = "S", when the settled installment is the invoice's last one, it also adds a
' following installment, a commission installment and a copy of the split. It then writes one
' statement entry per split row with a running balance, and on success sets wl_confirma and
' disposes the form.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.OleDb
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports
''' <summary>
''' Dialog opened over frmBaixaComissoes; it reads that form's DsDevFinanceiro and wn_indicegrid
''' directly, so wn_indicegrid must keep pointing at the same row while this form is open.
''' </summary>
Public Class frmBaixaComissaoPessoas
    ''' <summary>
    ''' Expected net value (vlprevisto) of the selected row, kept so the net field can be restored
    ''' after the tax field's change handler recomputes it during load.
    ''' </summary>
    Dim wn_auxliquido As Single
    Private Sub frmBaixaComissaoPessoas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults the receipt date to today; confirming later refuses an empty date.
        dteData.DateTime = Today
        Dim cm_consulta As New OleDbCommand
        cm_consulta.Connection = cn
        cm_consulta.CommandText = "select impostoretido from seg_parcelas where chaveproposta=@pchaveproposta and chavefatura=@pchavefatura and nparcela=@pnparcela"
        ' OleDb ignores parameter names and binds by position, so these Add calls must follow the
        ' order of the placeholders in the SQL; the names only serve the lookups below.
        cm_consulta.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cm_consulta.Parameters.Add("pchavefatura", OleDbType.Integer)
        cm_consulta.Parameters.Add("nparcela", OleDbType.Integer)
        Dim wn_imposto As Single
        With frmBaixaComissoes
            cm_consulta.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
            cm_consulta.Parameters("pchavefatura").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavefatura")
            cm_consulta.Parameters("nparcela").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("nparcela")
            wn_auxliquido = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("vlprevisto")
        End With
        Try
            abrir_cn()
            ' The value is treated as a percentage by the gross formula below and by
            ' calcula_valores.
            wn_imposto = cm_consulta.ExecuteScalar
            cn.Close()
        Catch ex As Exception
            ' If the tax lookup fails, the error is reported and confirming is disabled.
            wn_imposto = 0
            erro_comum()
            cmdConfirma.Enabled = False
        End Try
        ' Order matters: assigning calImposto fires calcula_valores, which overwrites calLiquido
        ' from the current gross. The net is then restored from wn_auxliquido, and the gross is
        ' set last so its own handler recomputes a net equal to it. Example: net 90 and tax 10
        ' give gross 90 / 90 * 100 = 100, and 100 * 90 / 100 = 90.
        calImposto.Value = wn_imposto
        calLiquido.Value = wn_auxliquido
        calBruto.Value = (wn_auxliquido / (100 - wn_imposto)) * 100
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' A zero net is refused, but a negative one is allowed and is booked below as a refund
        ' debit.
        If calLiquido.Value = 0 Then
            mensagem("Valor líquido recebido não pode ser zero.")
            calLiquido.Focus()
            Exit Sub
        End If
        If dteData.EditValue = Nothing Then
            mensagem("Informe a data do recebimento.")
            dteData.Focus()
            Exit Sub
        End If
        ' Answering No leaves the form open with nothing written.
        If MsgBox("Confirma Baixa da Comissão ?", vbYesNo, "Baixar") = vbNo Then
            Exit Sub
        End If
        ' Every command is built and partly parameterised before the connection opens; values that
        ' depend on rows read inside the transaction are filled in later.
        Dim cm_baixa As New OleDbCommand
        cm_baixa.Connection = cn
        ' Marks the commission installment as received (status 1) with the chosen date and the net
        ' rounded to two places.
        cm_baixa.CommandText = "update com_parcelas set status=1,dtrecebimento=@pdtrecebimento,vlrecebido=@pvlrecebido where chavecomissao=@pchavecomissao"
        cm_baixa.Parameters.Add("pdtrecebimento", OleDbType.Date)
        cm_baixa.Parameters.Add("pvlrecebido", OleDbType.[Single])
        cm_baixa.Parameters.Add("pchavecomissao", OleDbType.Integer)
        With frmBaixaComissoes
            cm_baixa.Parameters("pdtrecebimento").Value = dteData.DateTime
            cm_baixa.Parameters("pvlrecebido").Value = Math.Round(calLiquido.Value, 2)
            cm_baixa.Parameters("pchavecomissao").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavecomissao")
        End With

        Dim cm_imposto As New OleDbCommand
        cm_imposto.Connection = cn
        ' Stores the edited tax back on the insured installment, keyed by invoice and installment
        ' number only.
        cm_imposto.CommandText = "update seg_parcelas set impostoretido=@pimpostoretido where chavefatura=@pchavefatura and nparcela=@pnparcela"
        cm_imposto.Parameters.Add("pimpostoretido", OleDbType.[Single])
        cm_imposto.Parameters.Add("pchavefatura", OleDbType.Integer)
        cm_imposto.Parameters.Add("nparcela", OleDbType.Integer)
        With frmBaixaComissoes
            cm_imposto.Parameters("pimpostoretido").Value = Math.Round(calImposto.Value, 2)
            cm_imposto.Parameters("pchavefatura").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavefatura")
            cm_imposto.Parameters("nparcela").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("nparcela")
        End With

        Dim cm_faturas As New OleDbCommand
        cm_faturas.Connection = cn
        ' automatica decides whether a next installment is generated; optdatas picks how its due
        ' date advances.
        cm_faturas.CommandText = "select automatica,optdatas from faturas where chavefatura=@pchavefatura"
        cm_faturas.Parameters.Add("pchavefatura", OleDbType.Integer)
        With frmBaixaComissoes
            cm_faturas.Parameters("pchavefatura").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavefatura")
        End With

        Dim cm_parcelas As New OleDbCommand
        cm_parcelas.Connection = cn
        ' Highest-numbered installment of the invoice, used both to test whether the settled one
        ' is the last and as the template for the next.
        cm_parcelas.CommandText = "select top 1 nparcela,vencimento,valor,parcelacalculo,formapag from seg_parcelas where chavefatura=@pchavefatura order by nparcela desc"
        cm_parcelas.Parameters.Add("pchavefatura", OleDbType.Integer)
        With frmBaixaComissoes
            cm_parcelas.Parameters("pchavefatura").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavefatura")
        End With

        Dim cm_ultparcela As New OleDbCommand
        cm_ultparcela.Connection = cn
        ' Template for the next insured installment: agencia and conta are stored empty and pessoa
        ' as 'F', while number, due date, value, parcelacalculo and formapag come from the last
        ' installment once it is read.
        cm_ultparcela.CommandText = "insert into seg_parcelas (chaveproposta,chavefatura,nparcela,vencimento,valor,impostoretido,agencia,conta,pessoa,parcelacalculo,formapag) values (@pchaveproposta,@pchavefatura,@pnparcela,@pvencimento,@pvalor,@pimpostoretido,'','','F',@pparcelacalculo,@pformapag)"
        cm_ultparcela.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cm_ultparcela.Parameters.Add("pchavefatura", OleDbType.Integer)
        cm_ultparcela.Parameters.Add("pnparcela", OleDbType.Integer)
        cm_ultparcela.Parameters.Add("pvencimento", OleDbType.Date)
        cm_ultparcela.Parameters.Add("pvalor", OleDbType.[Single])
        cm_ultparcela.Parameters.Add("pimpostoretido", OleDbType.[Single])
        cm_ultparcela.Parameters.Add("pparcelacalculo", OleDbType.[Single])
        cm_ultparcela.Parameters.Add("pformapag", OleDbType.[Integer])
        With frmBaixaComissoes
            cm_ultparcela.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
            cm_ultparcela.Parameters("pchavefatura").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavefatura")
            cm_ultparcela.Parameters("pimpostoretido").Value = Math.Round(calImposto.Value, 2)
        End With

        Dim cm_chaveparcela As New OleDbCommand
        cm_chaveparcela.Connection = cn
        cm_chaveparcela.CommandText = "select top 1 chaveparcela from seg_parcelas order by chaveparcela desc"

        Dim cm_ultcom_parcela As New OleDbCommand
        cm_ultcom_parcela.Connection = cn
        ' Next commission installment: seq is the current row's seq plus one (seq 3 becomes 4) and
        ' valor is the net just received.
        cm_ultcom_parcela.CommandText = "insert into com_parcelas (chaveproposta,chavefatura,seq,nparcela,valor,data) values (@pchaveproposta,@pchavefatura,@pseq,@pnparcela,@pvalor,@pdata)"
        cm_ultcom_parcela.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cm_ultcom_parcela.Parameters.Add("pchavefatura", OleDbType.Integer)
        cm_ultcom_parcela.Parameters.Add("pseq", OleDbType.Integer)
        cm_ultcom_parcela.Parameters.Add("pnparcela", OleDbType.Integer)
        cm_ultcom_parcela.Parameters.Add("pvalor", OleDbType.[Single])
        cm_ultcom_parcela.Parameters.Add("pdata", OleDbType.Date)
        With frmBaixaComissoes
            cm_ultcom_parcela.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
            cm_ultcom_parcela.Parameters("pchavefatura").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavefatura")
            cm_ultcom_parcela.Parameters("pseq").Value = 1 + .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("seq")
            cm_ultcom_parcela.Parameters("pvalor").Value = Math.Round(calLiquido.Value, 2)
        End With

        Dim cm_ultcom_rateio As New OleDbCommand
        cm_ultcom_rateio.Connection = cn
        ' Copies each split row fetched for the current seq under the new seq.
        cm_ultcom_rateio.CommandText = "insert into com_rateio (chaveproposta,chavefatura,seq,codprod,porcentagem,porcentagemgrade) values (@pchaveproposta,@pchavefatura,@pseq,@pcodprod,@pporcentagem,@pporcentagemgrade)"
        cm_ultcom_rateio.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cm_ultcom_rateio.Parameters.Add("pchavefatura", OleDbType.Integer)
        cm_ultcom_rateio.Parameters.Add("pseq", OleDbType.Integer)
        cm_ultcom_rateio.Parameters.Add("pcodprod", OleDbType.Integer)
        cm_ultcom_rateio.Parameters.Add("pporcentagem", OleDbType.[Single])
        cm_ultcom_rateio.Parameters.Add("pporcentagemgrade", OleDbType.[Single])
        With frmBaixaComissoes
            cm_ultcom_rateio.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
            cm_ultcom_rateio.Parameters("pchavefatura").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavefatura")
            cm_ultcom_rateio.Parameters("pseq").Value = 1 + .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("seq")
        End With

        Dim cm_ulttransacao As New OleDbCommand
        cm_ulttransacao.Connection = cn
        ' Statement entry per producer; tipolancamento is fixed at 'C', status at 'A', and origem
        ' carries the proposal key.
        cm_ulttransacao.CommandText = "insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'C',@porigem,'A')"
        cm_ulttransacao.Parameters.Add("pcodprod", OleDbType.Integer)
        cm_ulttransacao.Parameters.Add("pdtlanca", OleDbType.Date)
        cm_ulttransacao.Parameters.Add("pdescrlanca", OleDbType.VarChar)
        cm_ulttransacao.Parameters.Add("pvllanca", OleDbType.[Single])
        cm_ulttransacao.Parameters.Add("ptipodc", OleDbType.VarChar)
        cm_ulttransacao.Parameters.Add("pvlsaldo", OleDbType.[Single])
        cm_ulttransacao.Parameters.Add("porigem", OleDbType.Integer)
        With frmBaixaComissoes
            cm_ulttransacao.Parameters("porigem").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
        End With

        Dim cm_rateio As New OleDbCommand
        cm_rateio.Connection = cn
        ' Split of the settled installment, one row per producer (codprod) with its percentage;
        ' read once and reused for both the copied split and the statement entries.
        cm_rateio.CommandText = "select codprod,porcentagem,porcentagemgrade from com_rateio where chaveproposta=@pchaveproposta and chavefatura=@pchavefatura and seq=@pseq order by codprod"
        cm_rateio.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cm_rateio.Parameters.Add("pchavefatura", OleDbType.Integer)
        cm_rateio.Parameters.Add("pseq", OleDbType.Integer)
        With frmBaixaComissoes
            cm_rateio.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
            cm_rateio.Parameters("pchavefatura").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavefatura")
            cm_rateio.Parameters("pseq").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("seq")
        End With

        Dim cm_saldo As New OleDbCommand
        cm_saldo.Connection = cn
        ' A producer's latest balance is the vlsaldo of its highest chaveextrato.
        cm_saldo.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cm_saldo.Parameters.Add("pcodprod", OleDbType.Integer)

        Dim ds_rateio As New DataSet
        Dim wn_tipo As Byte = 0
        Dim wc_automatica As String = ""
        ' da_rateio.Fill writes into ds_rateio.Tables("rateio"), so that table has to exist before
        ' the fill runs.
        criar_tabela("rateio", ds_rateio)
        Try
            ' If the connection cannot open, nothing has been written yet, so the sub just reports
            ' and leaves.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        Dim tr_transacao As OleDb.OleDbTransaction
        ' While a transaction is pending on cn, OleDb refuses to run any command on it that is not
        ' enlisted, so every command gets tr_transacao. A failure anywhere rolls all the writes
        ' back together.
        tr_transacao = cn.BeginTransaction
        cm_baixa.Transaction = tr_transacao
        cm_imposto.Transaction = tr_transacao
        cm_faturas.Transaction = tr_transacao
        cm_parcelas.Transaction = tr_transacao
        cm_ultparcela.Transaction = tr_transacao
        cm_ultcom_parcela.Transaction = tr_transacao
        cm_ultcom_rateio.Transaction = tr_transacao
        cm_ulttransacao.Transaction = tr_transacao
        cm_rateio.Transaction = tr_transacao
        cm_saldo.Transaction = tr_transacao
        cm_chaveparcela.Transaction = tr_transacao
        Try
            cm_baixa.ExecuteNonQuery() 'grava dados da baixa
            cm_imposto.ExecuteNonQuery() 'grava imposto retido
            Dim da_rateio As New OleDbDataAdapter(cm_rateio)
            da_rateio.Fill(ds_rateio.Tables("rateio"))
            Dim dr_faturas As OleDb.OleDbDataReader
            dr_faturas = cm_faturas.ExecuteReader
            ' If the invoice row is missing, wc_automatica stays empty and wn_tipo stays 0, so no
            ' installment is generated.
            If dr_faturas.Read Then
                wc_automatica = dr_faturas.GetValue(0)
                wn_tipo = dr_faturas.GetValue(1)
            End If
            dr_faturas.Close()
            If wc_automatica = "S" Then
                Dim dr_parcela As OleDb.OleDbDataReader
                dr_parcela = cm_parcelas.ExecuteReader
                If dr_parcela.Read Then
                    With frmBaixaComissoes
                        Dim wn_parcela As Integer = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("nparcela")
                        ' A next installment is created only when the settled installment is the
                        ' invoice's highest-numbered one. Example: if the last is 5 and 5 is
                        ' settled, 6 is inserted; settling 3 inserts nothing.
                        If dr_parcela.GetValue(0) = wn_parcela Then
                            cm_ultparcela.Parameters("pnparcela").Value = wn_parcela + 1
                            ' optdatas 1 advances the last due date with maisummes; any other
                            ' value uses mais30dias.
                            If wn_tipo = 1 Then
                                cm_ultparcela.Parameters("pvencimento").Value = maisummes(dr_parcela.GetDateTime(1))
                            Else
                                cm_ultparcela.Parameters("pvencimento").Value = mais30dias(dr_parcela.GetDateTime(1))
                            End If
                            cm_ultparcela.Parameters("pvalor").Value = dr_parcela.GetValue(2)
                            cm_ultparcela.Parameters("pparcelacalculo").Value = dr_parcela.GetValue(3)
                            cm_ultparcela.Parameters("pformapag").Value = dr_parcela.GetValue(4)
                            ' The reader is closed before the insert because it still holds the
                            ' connection; the Else branch closes it before cm_saldo runs, for the
                            ' same reason.
                            dr_parcela.Close()
                            cm_ultparcela.ExecuteNonQuery()
                            cm_ultcom_parcela.Parameters("pnparcela").Value = wn_parcela + 1
                            If wn_tipo = 1 Then
                                ' The commission installment's date advances from the receipt
                                ' date, not from the insured installment's due date, using the
                                ' same optdatas rule.
                                cm_ultcom_parcela.Parameters("pdata").Value = maisummes(dteData.DateTime)
                            Else
                                cm_ultcom_parcela.Parameters("pdata").Value = mais30dias(dteData.DateTime)
                            End If
                            cm_ultcom_parcela.ExecuteNonQuery()
                            For wn_conta = 0 To ds_rateio.Tables("rateio").Rows.Count - 1 'grava rateio
                                With ds_rateio.Tables("rateio").Rows(wn_conta)
                                    cm_ultcom_rateio.Parameters("pcodprod").Value = .Item("codprod")
                                    cm_ultcom_rateio.Parameters("pporcentagem").Value = .Item("porcentagem")
                                    cm_ultcom_rateio.Parameters("pporcentagemgrade").Value = .Item("porcentagemgrade")
                                    cm_ultcom_rateio.ExecuteNonQuery()
                                End With
                            Next
                        Else
                            dr_parcela.Close()
                        End If
                    End With
                End If
            End If
            ' wn_saldo is assigned in both branches on every pass before it is used, so no value
            ' carries over between producers.
            Dim wn_saldo As Single
            For wn_conta = 0 To ds_rateio.Tables("rateio").Rows.Count - 1 'grava extrato
                With ds_rateio.Tables("rateio").Rows(wn_conta)
                    cm_saldo.Parameters("pcodprod").Value = .Item("codprod")
                    'faz saldo
                    Dim dr_saldo As OleDb.OleDbDataReader
                    dr_saldo = cm_saldo.ExecuteReader
                    If dr_saldo.Read Then
                        ' Running balance: previous balance plus this producer's share of the net.
                        ' Example: net 200 at 25 percent adds 50 to a balance of 1000, giving
                        ' 1050; with no earlier entries the balance is just 50.
                        wn_saldo = dr_saldo.GetValue(0) + calLiquido.Value * .Item("porcentagem") / 100
                    Else
                        wn_saldo = calLiquido.Value * .Item("porcentagem") / 100
                    End If
                    dr_saldo.Close()
                End With
                cm_ulttransacao.Parameters("pcodprod").Value = ds_rateio.Tables("rateio").Rows(wn_conta).Item("codprod")
                ' The entry date is today, not the receipt date chosen in dteData.
                cm_ulttransacao.Parameters("pdtlanca").Value = Today
                ' A negative net is booked as a refund debit ('D') and a positive one as a receipt
                ' credit ('C'); vllanca keeps the sign of the share.
                cm_ulttransacao.Parameters("pdescrlanca").Value = IIf(calLiquido.Value < 0, "RESTITUIÇÃO DE COMISSÃO", "RECEBIMENTO DE COMISSÃO")
                cm_ulttransacao.Parameters("pvllanca").Value = Math.Round(calLiquido.Value * ds_rateio.Tables("rateio").Rows(wn_conta).Item("porcentagem") / 100, 2)
                cm_ulttransacao.Parameters("ptipodc").Value = IIf(calLiquido.Value < 0, "D", "C")
                cm_ulttransacao.Parameters("pvlsaldo").Value = Math.Round(wn_saldo, 2)
                cm_ulttransacao.ExecuteNonQuery()
            Next
            ' wl_confirma is set only after the commit, so a rolled-back settlement leaves it
            ' unchanged.
            tr_transacao.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' Rollback undoes the settlement, the tax update and any inserts, and the form stays
            ' open.
            tr_transacao.Rollback()
            erro_comum()
        End Try

    End Sub

    ''' <summary>
    ''' Called by both change handlers; it always returns True, and the handlers here ignore the
    ''' result.
    ''' </summary>
    Public Function calcula_valores() As Object
        ' Net is gross less the tax percentage. Example: gross 100 and tax 10 give 100 * 90 / 100
        ' = 90. Editing the net directly does not recompute the gross.
        calLiquido.Value = (calBruto.Value * (100 - calImposto.Value)) / 100
        Return True
    End Function

    Private Sub calBruto_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calBruto.EditValueChanged
        calcula_valores()
    End Sub

    Private Sub calImposto_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calImposto.EditValueChanged
        calcula_valores()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes without writing anything and without touching wl_confirma.
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp is assigned before frmHelp is shown, so it already holds this form's trimmed
        ' name when that form opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
