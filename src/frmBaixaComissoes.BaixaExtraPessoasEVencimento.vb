' Settles commission installments and extra entries chosen in a grid, and changes their due dates,
' working through the shared connection cn and the in-memory tables of DsDevFinanceiro.
' baixar_LinkClicked sets the form field wn_indicegrid from the focused grid row before calling
' botao_baixa. The two settlement functions read wn_indicegrid, so it must be set before either
' runs. Each settlement runs in a single OleDb transaction: it marks the source row as received
' and appends statement entries to com_extrato, each carrying a running balance built from the
' producer's latest balance. altera_vencimento writes wd_dataparcela to the table the grid row
' came from and copies the date into the grid table.
Partial Public Class frmBaixaComissoes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settles the extra entry at row wn_indicegrid of baixa_comissao_extra_tb with the given
    ''' receipt date. Returns True only when both the status update and the statement insert commit.
    ''' If the connection cannot be opened it returns False without calling erro_comum and without
    ''' starting a transaction.
    ''' </summary>
    Public Function baixa_Extra(ByVal wd_datarecebimento As Date) As Boolean
        Dim cmdbaixaextra As OleDb.OleDbCommand
        Dim cmdextrato As OleDb.OleDbCommand
        Dim cmdsaldo As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim trans As OleDb.OleDbTransaction
        Dim wf_saldo As Single
        Dim wf_recebimento As Double

        ' The amount is rounded to two decimals and stored as the received value. Its sign later
        ' decides whether the statement entry is a credit or a debit.
        wf_recebimento = Math.Round(DsDevFinanceiro.baixa_comissao_extra_tb.Rows(wn_indicegrid).Item("valor"), 2)

        cmdbaixaextra = New OleDb.OleDbCommand
        cmdbaixaextra.Connection = cn
        cmdbaixaextra.CommandText = "update com_extra set status=1,dtrecebimento=@pdtrecebimento,vlrecebido=@pvlrecebido where chaveextra=@pchaveextra"
        cmdbaixaextra.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        cmdbaixaextra.Parameters.Add("pvlrecebido", OleDb.OleDbType.Single)
        cmdbaixaextra.Parameters.Add("pchaveextra", OleDb.OleDbType.Integer)
        cmdbaixaextra.Parameters("pdtrecebimento").Value = wd_datarecebimento
        cmdbaixaextra.Parameters("pvlrecebido").Value = wf_recebimento
        cmdbaixaextra.Parameters("pchaveextra").Value = DsDevFinanceiro.baixa_comissao_extra_tb.Rows(wn_indicegrid).Item("chaveextra")

        cmdextrato = New OleDb.OleDbCommand
        cmdextrato.Connection = cn
        ' The entry is fixed as tipolancamento 'E' and status 'A'. origem receives chaveextra,
        ' which ties the entry to the com_extra row being settled.
        cmdextrato.CommandText = "insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'E',@porigem,'A')"
        cmdextrato.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdextrato.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        cmdextrato.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        cmdextrato.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        cmdextrato.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        cmdextrato.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        cmdextrato.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        cmdextrato.Parameters("pcodprod").Value = DsDevFinanceiro.baixa_comissao_extra_tb.Rows(wn_indicegrid).Item("codigoprodutor")
        cmdextrato.Parameters("porigem").Value = DsDevFinanceiro.baixa_comissao_extra_tb.Rows(wn_indicegrid).Item("chaveextra")

        cmdsaldo = New OleDb.OleDbCommand
        cmdsaldo.Connection = cn
        ' The producer's current balance is the vlsaldo of the com_extrato row with the highest
        ' chaveextrato for that producer.
        cmdsaldo.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cmdsaldo.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdsaldo.Parameters("pcodprod").Value = DsDevFinanceiro.baixa_comissao_extra_tb.Rows(wn_indicegrid).Item("codigoprodutor")

        Try
            abrir_cn()
        Catch ex As Exception
            Return False
        End Try

        trans = cn.BeginTransaction
        cmdbaixaextra.Transaction = trans 'Garantindo que as duas operações se darão sobre o mesmo contexto.
        cmdextrato.Transaction = trans
        cmdsaldo.Transaction = trans

        Try
            cmdbaixaextra.ExecuteNonQuery()

            ' The balance is read inside the same transaction, after the update and before the
            ' insert. The reader is closed before the insert runs on the same connection. Example:
            ' a previous balance of 150.00 and an amount of -20.00 give a new balance of 130.00,
            ' recorded as "DESCONTO EXTRA" with type D.
            dr = cmdsaldo.ExecuteReader
            If dr.Read Then
                ' wf_saldo is a Single, so the sum is narrowed to single precision and then
                ' rounded to two decimals when it is passed as pvlsaldo.
                wf_saldo = dr.GetValue(0) + wf_recebimento
            Else
                ' When the producer has no statement rows yet, the balance starts at this amount.
                wf_saldo = wf_recebimento
            End If
            dr.Close()

            ' The posting date is today's date, not the receipt date passed in.
            cmdextrato.Parameters("pdtlanca").Value = Today
            ' The test is strictly greater than zero, so an amount of 0 is recorded as "DESCONTO
            ' EXTRA" with type D.
            cmdextrato.Parameters("pdescrlanca").Value = IIf(wf_recebimento > 0, "RECEBIMENTO EXTRA", "DESCONTO EXTRA")
            cmdextrato.Parameters("pvllanca").Value = wf_recebimento
            cmdextrato.Parameters("ptipodc").Value = IIf(wf_recebimento > 0, "C", "D")
            cmdextrato.Parameters("pvlsaldo").Value = Math.Round(wf_saldo, 2)
            cmdextrato.ExecuteNonQuery()

            trans.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            ' The rollback also undoes the com_extra status update, so the entry stays open after
            ' a failure.
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Settles the commission installment at row wn_indicegrid of baixa_comissoes_tb. For an
    ''' automatic invoice whose last installment is the one being paid, it also creates the next
    ''' installment, its commission row and its split. It then posts one statement entry per
    ''' producer in the split, sized by that producer's percentage. Returns True only after
    ''' everything commits.
    ''' </summary>
    Public Function baixa_pessoas(ByVal wd_datarecebimento As Date) As Boolean
        Dim cmdprimeiro As OleDb.OleDbCommand
        Dim cmdbaixascomissoes As OleDb.OleDbCommand
        Dim cmdnParcelas As OleDb.OleDbCommand
        Dim cmdextrato As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim dp As OleDb.OleDbDataReader
        Dim ds As DataSet
        Dim da As OleDb.OleDbDataAdapter
        Dim trans As OleDb.OleDbTransaction
        Dim ws_auto As String
        Dim wi_ultima As Integer
        Dim wf_saldo As Single
        Dim wf_comissao As Double
        Dim wb_optdata As Byte
        Dim wi_indice As Integer

        ' The planned value vlprevisto, rounded to two decimals, is written as the received value.
        ' It is also the base for every producer's share.
        wf_comissao = Math.Round(DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("vlprevisto"), 2)

        cmdbaixascomissoes = New OleDb.OleDbCommand
        cmdbaixascomissoes.Connection = cn
        cmdbaixascomissoes.CommandText = "update com_parcelas set status=1,dtrecebimento=@pdtrecebimento,vlrecebido=@pvlrecebido where chavecomissao=@pchavecomissao"
        cmdbaixascomissoes.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        cmdbaixascomissoes.Parameters.Add("pvlrecebido", OleDb.OleDbType.Single)
        cmdbaixascomissoes.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
        cmdbaixascomissoes.Parameters("pdtrecebimento").Value = wd_datarecebimento
        cmdbaixascomissoes.Parameters("pvlrecebido").Value = wf_comissao
        cmdbaixascomissoes.Parameters("pchavecomissao").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("chavecomissao")

        cmdprimeiro = New OleDb.OleDbCommand
        cmdprimeiro.Connection = cn
        cmdprimeiro.CommandText = "select automatica,optdatas from faturas where chavefatura=@pchavefatura"
        cmdprimeiro.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdprimeiro.Parameters("pchavefatura").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("chavefatura")

        cmdnParcelas = New OleDb.OleDbCommand
        cmdnParcelas.Connection = cn
        ' Returns the invoice's highest-numbered installment. It is used to check that the
        ' installment being paid is the last one, and as the source of the new installment's due
        ' date and value.
        cmdnParcelas.CommandText = "select top 1 nparcela,vencimento,valor from seg_parcelas where chavefatura=@pchavefatura order by nparcela desc"
        cmdnParcelas.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdnParcelas.Parameters("pchavefatura").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("chavefatura")

        Dim cmdsegparcelas As OleDb.OleDbCommand
        cmdsegparcelas = New OleDb.OleDbCommand
        cmdsegparcelas.Connection = cn
        ' The new installment row gets pessoa fixed as 'F' and empty agencia and conta. nparcela,
        ' vencimento, valor and the percentage fields are filled in later, once the last
        ' installment has been read.
        cmdsegparcelas.CommandText = "insert into seg_parcelas (chaveproposta,chavefatura,nparcela,vencimento,valor,impostoretido,agencia,conta,pessoa,formapag,parcelacalculo) values (@pchaveproposta,@pchavefatura,@pnparcela,@pvencimento,@pvalor,@pimpostoretido,'','','F',@pformapag,@pparcelacalculo)"
        cmdsegparcelas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdsegparcelas.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdsegparcelas.Parameters.Add("pnparcela", OleDb.OleDbType.Integer)
        cmdsegparcelas.Parameters.Add("pvencimento", OleDb.OleDbType.Date)
        cmdsegparcelas.Parameters.Add("pvalor", OleDb.OleDbType.Single)
        cmdsegparcelas.Parameters.Add("pimpostoretido", OleDb.OleDbType.Single)
        cmdsegparcelas.Parameters.Add("pformapag", OleDb.OleDbType.Integer)
        cmdsegparcelas.Parameters.Add("pparcelacalculo", OleDb.OleDbType.Single)
        cmdsegparcelas.Parameters("pchaveproposta").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("codchaveproposta")
        cmdsegparcelas.Parameters("pchavefatura").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("chavefatura")

        Dim cmdsegparcelas_getdadosporcentagem As OleDb.OleDbCommand
        cmdsegparcelas_getdadosporcentagem = New OleDb.OleDbCommand
        cmdsegparcelas_getdadosporcentagem.Connection = cn
        ' Reads the withheld tax, payment form and calculation base from the installment being
        ' paid, identified by the grid row's nparcela, so the generated installment repeats them.
        cmdsegparcelas_getdadosporcentagem.CommandText = "select impostoretido,formapag,parcelacalculo from seg_parcelas where chaveproposta=@pchaveproposta and chavefatura=@pchavefatura and nparcela=@pnparcela"
        cmdsegparcelas_getdadosporcentagem.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdsegparcelas_getdadosporcentagem.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdsegparcelas_getdadosporcentagem.Parameters.Add("nparcela", OleDb.OleDbType.Integer)
        cmdsegparcelas_getdadosporcentagem.Parameters("pchaveproposta").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("codchaveproposta")
        cmdsegparcelas_getdadosporcentagem.Parameters("pchavefatura").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("chavefatura")
        cmdsegparcelas_getdadosporcentagem.Parameters("nparcela").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("nparcela")

        Dim cmdsegparcelas_getultimachaveparcela As OleDb.OleDbCommand
        cmdsegparcelas_getultimachaveparcela = New OleDb.OleDbCommand
        cmdsegparcelas_getultimachaveparcela.Connection = cn
        cmdsegparcelas_getultimachaveparcela.CommandText = "select top 1 chaveparcela from seg_parcelas order by chaveparcela desc"

        Dim cmdcalendario As OleDb.OleDbCommand
        cmdcalendario = New OleDb.OleDbCommand
        cmdcalendario.Connection = cn
        ' The renewed commission row goes under seq + 1, which links it to the split rows
        ' cmdrateio writes under that same seq.
        cmdcalendario.CommandText = "insert into com_parcelas (chaveproposta,chavefatura,seq,nparcela,valor,data) values (@pchaveproposta,@pchavefatura,@pseq,@pnparcela,@pvalor,@pdata)"
        cmdcalendario.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdcalendario.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdcalendario.Parameters.Add("pseq", OleDb.OleDbType.Integer)
        cmdcalendario.Parameters.Add("pnparcela", OleDb.OleDbType.Integer)
        cmdcalendario.Parameters.Add("pvalor", OleDb.OleDbType.Single)
        cmdcalendario.Parameters.Add("pdata", OleDb.OleDbType.Date)
        cmdcalendario.Parameters("pchaveproposta").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("codchaveproposta")
        cmdcalendario.Parameters("pchavefatura").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("chavefatura")
        cmdcalendario.Parameters("pseq").Value = 1 + DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("seq")
        cmdcalendario.Parameters("pvalor").Value = wf_comissao

        Dim cmdrateio As OleDb.OleDbCommand
        cmdrateio = New OleDb.OleDbCommand
        cmdrateio.Connection = cn
        cmdrateio.CommandText = "insert into com_rateio (chaveproposta,chavefatura,seq,codprod,porcentagem,porcentagemgrade) values (@pchaveproposta,@pchavefatura,@pseq,@pcodprod,@pporcentagem,@pporcentagemgrade)"
        cmdrateio.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdrateio.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdrateio.Parameters.Add("pseq", OleDb.OleDbType.Integer)
        cmdrateio.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdrateio.Parameters.Add("pporcentagem", OleDb.OleDbType.Single)
        cmdrateio.Parameters.Add("pporcentagemgrade", OleDb.OleDbType.Single)
        cmdrateio.Parameters("pchaveproposta").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("codchaveproposta")
        cmdrateio.Parameters("pchavefatura").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("chavefatura")
        cmdrateio.Parameters("pseq").Value = 1 + DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("seq")

        cmdextrato = New OleDb.OleDbCommand
        cmdextrato.Connection = cn
        cmdextrato.CommandText = "insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'C',@porigem,'A')"
        cmdextrato.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdextrato.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        cmdextrato.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        cmdextrato.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        cmdextrato.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        cmdextrato.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        cmdextrato.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        ' origem here is the proposal key, and tipolancamento is fixed as 'C'. This differs from
        ' extra entries, which store the extra key.
        cmdextrato.Parameters("porigem").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("codchaveproposta")

        Dim cmdseleciona_produtores_comissao As OleDb.OleDbCommand
        cmdseleciona_produtores_comissao = New OleDb.OleDbCommand
        cmdseleciona_produtores_comissao.Connection = cn
        ' Reads the producer split at the current seq, ordered by codprod. The same rows are
        ' copied to seq + 1 and drive the statement entries.
        cmdseleciona_produtores_comissao.CommandText = "select codprod,porcentagem,porcentagemgrade from com_rateio where chaveproposta=@pchaveproposta and chavefatura=@pchavefatura and seq=@pseq order by codprod"
        cmdseleciona_produtores_comissao.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdseleciona_produtores_comissao.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdseleciona_produtores_comissao.Parameters.Add("pseq", OleDb.OleDbType.Integer)
        cmdseleciona_produtores_comissao.Parameters("pchaveproposta").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("codchaveproposta")
        cmdseleciona_produtores_comissao.Parameters("pchavefatura").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("chavefatura")
        cmdseleciona_produtores_comissao.Parameters("pseq").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("seq")

        Dim cmdsaldo As OleDb.OleDbCommand
        cmdsaldo = New OleDb.OleDbCommand
        cmdsaldo.Connection = cn
        cmdsaldo.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cmdsaldo.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)

        ds = New DataSet
        ' These defaults matter when the invoice row is missing: an empty ws_auto skips
        ' installment generation, and wb_optdata 0 selects the 30-day path.
        wb_optdata = 0
        ws_auto = ""

        ' The rateio table must exist in ds before the adapter fills it below.
        criar_tabela("rateio", ds)

        Try
            Call abrir_cn()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try

        trans = cn.BeginTransaction
        cmdbaixascomissoes.Transaction = trans 'Garantindo que as duas operações se darão sobre o mesmo contexto.
        cmdsegparcelas_getdadosporcentagem.Transaction = trans
        cmdprimeiro.Transaction = trans
        cmdnParcelas.Transaction = trans
        cmdsegparcelas.Transaction = trans
        cmdcalendario.Transaction = trans
        cmdrateio.Transaction = trans
        cmdextrato.Transaction = trans
        cmdseleciona_produtores_comissao.Transaction = trans
        cmdsaldo.Transaction = trans
        cmdsegparcelas_getultimachaveparcela.Transaction = trans

        Try
            ' The adapter reuses the already open connection and the command's transaction to load
            ' the split into ds.rateio.
            cmdbaixascomissoes.ExecuteNonQuery()

            da = New OleDb.OleDbDataAdapter(cmdseleciona_produtores_comissao)
            da.Fill(ds.Tables("rateio"))

            'Pegar na fatura
            dr = cmdprimeiro.ExecuteReader
            ' If no invoice row is found, the defaults set earlier stay in place and no
            ' installment is generated.
            If dr.Read Then
                ws_auto = dr.GetValue(0)        'Testa se é a primeira porque só vai ter autoparcelas faturas = S
                wb_optdata = dr.GetValue(1)     'vai dizer se o carnê é feito de mês em mês ou de 30 em 30 dias
            End If
            dr.Close()

            ' The comparison is exact, so only an uppercase "S" triggers generation.
            If ws_auto = "S" Then
                'Pegar o valor da última parcela
                dr = cmdnParcelas.ExecuteReader
                If dr.Read Then
                    wi_ultima = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid).Item("nparcela")
                    ' A new installment is created only when the installment being paid is the
                    ' invoice's last one; paying an earlier installment leaves the schedule
                    ' unchanged. Example: with a last nparcela of 5 and installment 5 being paid,
                    ' installment 6 is created with installment 5's value and a due date one month
                    ' or 30 days after installment 5's due date.
                    If dr.GetValue(0) = wi_ultima Then
                        'Garantir que o que está sendo pago seja a última parcela
                        cmdsegparcelas.Parameters("pnparcela").Value = wi_ultima + 1

                        If wb_optdata = 1 Then
                            cmdsegparcelas.Parameters("pvencimento").Value = maisummes(dr.GetDateTime(1))
                        Else
                            cmdsegparcelas.Parameters("pvencimento").Value = mais30dias(dr.GetDateTime(1))
                        End If
                        cmdsegparcelas.Parameters("pvalor").Value = dr.GetValue(2)
                        ' The reader has to be closed before another reader is opened on the same
                        ' connection.
                        dr.Close()

                        dp = cmdsegparcelas_getdadosporcentagem.ExecuteReader()
                        If dp.Read() Then
                            cmdsegparcelas.Parameters("pimpostoretido").Value = Math.Round(dp.GetValue(0), 2)
                            cmdsegparcelas.Parameters("pformapag").Value = dp.GetValue(1)
                            cmdsegparcelas.Parameters("pparcelacalculo").Value = dp.GetValue(2)
                        Else
                            ' If the paid installment's row is not found, the new installment gets
                            ' zero for tax, payment form and calculation base.
                            cmdsegparcelas.Parameters("pimpostoretido").Value = 0
                            cmdsegparcelas.Parameters("pformapag").Value = 0
                            cmdsegparcelas.Parameters("pparcelacalculo").Value = 0
                        End If
                        dp.Close()

                        cmdsegparcelas.ExecuteNonQuery()

                        cmdcalendario.Parameters("pnparcela").Value = wi_ultima + 1


                        ' The commission date is counted from the receipt date, while the
                        ' installment due date above is counted from the previous due date.
                        If wb_optdata = 1 Then
                            cmdcalendario.Parameters("pdata").Value = maisummes(wd_datarecebimento)
                        Else
                            cmdcalendario.Parameters("pdata").Value = mais30dias(wd_datarecebimento)
                        End If

                        cmdcalendario.ExecuteNonQuery()

                        ' Copies every producer's percentages unchanged to the new seq, so the
                        ' generated commission is divided the same way.
                        For wi_indice = 0 To ds.Tables("rateio").Rows.Count - 1
                            With ds.Tables("rateio").Rows(wi_indice)
                                cmdrateio.Parameters("pcodprod").Value = .Item("codprod")
                                cmdrateio.Parameters("pporcentagem").Value = .Item("porcentagem")
                                cmdrateio.Parameters("pporcentagemgrade").Value = .Item("porcentagemgrade")
                                cmdrateio.ExecuteNonQuery()
                            End With
                        Next wi_indice
                    Else
                        dr.Close()
                    End If
                End If
            End If

            For wi_indice = 0 To ds.Tables("rateio").Rows.Count - 1              'Contar qts rotinas tenho que gerar com_extrato
                With ds.Tables("rateio").Rows(wi_indice)

                    cmdsaldo.Parameters("pcodprod").Value = .Item("codprod")
                    dr = cmdsaldo.ExecuteReader
                    If dr.Read Then
                        ' Example: a commission of 200.00 with porcentagem 30 gives a share of
                        ' 60.00; a previous balance of 40.00 becomes 100.00. The balance adds the
                        ' unrounded share, while vllanca stores the share rounded to two decimals.
                        wf_saldo = dr.GetValue(0) + wf_comissao * .Item("porcentagem") / 100
                    Else
                        wf_saldo = wf_comissao * .Item("porcentagem") / 100
                    End If
                    dr.Close()

                    cmdextrato.Parameters("pcodprod").Value = .Item("codprod")
                    ' The posting date is today's date, not the receipt date passed in.
                    cmdextrato.Parameters("pdtlanca").Value = Today
                    ' A negative commission becomes a restitution recorded with type D. Zero or
                    ' positive is recorded as a receipt with type C.
                    cmdextrato.Parameters("pdescrlanca").Value = IIf(wf_comissao < 0, "RESTITUIÇÃO DE COMISSÃO", "RECEBIMENTO DE COMISSÃO")
                    cmdextrato.Parameters("pvllanca").Value = Math.Round(wf_comissao * .Item("porcentagem") / 100, 2)
                    cmdextrato.Parameters("ptipodc").Value = IIf(wf_comissao < 0, "D", "C")
                    cmdextrato.Parameters("pvlsaldo").Value = Math.Round(wf_saldo, 2)
                    cmdextrato.ExecuteNonQuery()
                End With
            Next wi_indice

            ' The commit comes only after every producer's entry is inserted. Any failure before
            ' it undoes the settlement, the generated installment, the commission row, the split
            ' and the entries together.
            trans.Commit()
            cn.Close()

            Return True
        Catch ex As Exception
            ' Execution failures roll back and return False without calling erro_comum.
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes wd_dataparcela as the new due date of the focused grid row. The row's "ds" column
    ''' selects the target table: 1 means com_parcelas, looked up through baixa_comissoes_tb; any
    ''' other value means com_extra, looked up through baixa_comissao_extra_tb. In both cases the
    ''' row's "indice" column is the index into that source table.
    ''' </summary>
    Function altera_vencimento() As Boolean
        Dim cmdaltera_vencimento As OleDb.OleDbCommand

        cmdaltera_vencimento = New OleDb.OleDbCommand
        cmdaltera_vencimento.Connection = cn

        If DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1)).Item("ds") = 1 Then
            cmdaltera_vencimento.CommandText = "update com_parcelas set data=@pdata where chavecomissao=@pchavecomissao"
            cmdaltera_vencimento.Parameters.Add("pdata", OleDb.OleDbType.Date)
            cmdaltera_vencimento.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
            cmdaltera_vencimento.Parameters("pdata").Value = wd_dataparcela
            cmdaltera_vencimento.Parameters("pchavecomissao").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1)).Item("indice")).Item("chavecomissao")
        Else
            cmdaltera_vencimento.CommandText = "update com_extra set data=@pdata where chaveextra=@pchaveextra"
            cmdaltera_vencimento.Parameters.Add("pdata", OleDb.OleDbType.Date)
            cmdaltera_vencimento.Parameters.Add("pchaveextra", OleDb.OleDbType.Integer)
            cmdaltera_vencimento.Parameters("pdata").Value = wd_dataparcela
            cmdaltera_vencimento.Parameters("pchaveextra").Value = DsDevFinanceiro.baixa_comissao_extra_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1)).Item("indice")).Item("chaveextra")
        End If

        Try
            ' The command is a single update and runs without a transaction. If opening the
            ' connection or executing the update throws, erro_comum is called, the function
            ' returns False, and the in-memory date is left unchanged.
            abrir_cn()
            cmdaltera_vencimento.ExecuteNonQuery()
            cn.Close()

            'Por causa da opção de Ordenar por Status, temos que acertar na data de vencimento também no AccessDev.
            DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1)).Item("data") = wd_dataparcela
            ' AcceptChanges marks the date edit as committed, so the grid table holds no pending
            ' modification.
            DsDevFinanceiro.baixa_comissoes.AcceptChanges()
            Return True

        Catch ex As Exception
            erro_comum()
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Settles the focused grid row. Nothing happens when the grid is empty or no row is focused.
    ''' </summary>
    Private Sub baixar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles baixar.LinkClicked
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub

        ' wl_confirma is reset before botao_baixa. The row is removed from memory only if
        ' wl_confirma is True once botao_baixa returns.
        wl_confirma = False
        ' wn_indicegrid has to be set before botao_baixa, because the settlement functions read
        ' the source row through it.
        wn_indicegrid = DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1)).Item("indice")
        botao_baixa(GridView1.FocusedRowHandle)

        If wl_confirma Then
            ' The row is deleted and the change accepted, so it leaves the in-memory table
            ' immediately rather than staying as a pending deletion.
            DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1)).Delete()   'Remove da memória
            DsDevFinanceiro.baixa_comissoes.AcceptChanges()
            ' Focus moves back to the first remaining row, so the next action has a valid focused
            ' handle.
            If GridView1.RowCount > 0 Then
                GridView1.FocusedRowHandle = 0
                GridView1.SelectRow(0)
                GridView1.Focus()
            End If
        End If
    End Sub


End Class
