''' <summary>
''' Records receipt of one commission installment, the row at frmBaixaComissoes.wn_indicegrid in its
''' baixa_comissoes_tb table, and spreads the net amount across the producers in com_rateio. On load
''' the form reads the expected value and tax rate from that row and looks up the next open
''' installment through verifica_proxima_parcela. From then on, calcula_valores and exibe_frame keep
''' the gross, net and leftover balance in step as the user edits. cmdConfirma_Click then writes
''' every change inside one transaction: it marks the installment paid, handles the leftover balance
''' (new installment, added to the next one, or dropped), and appends one statement entry per
''' producer.
''' </summary>
Public Class frmBaixaComissaoAutoRE
    ''' <summary>
    ''' Expected net value of the installment, fixed at load; exibe_frame measures the leftover
    ''' balance against it.
    ''' </summary>
    Dim wn_auxliquido As Single
    ''' <summary>
    ''' Due-date rule for a generated balance installment: 1 moves the date by one month, any other
    ''' value by 30 days.
    ''' </summary>
    Dim wn_tipovencimento As Byte
    ''' <summary>
    ''' Key of the next open installment, filled by verifica_proxima_parcela; 0 means none was
    ''' found, which disables the "add to next" option.
    ''' </summary>
    Dim wn_chaveproximaparcela As Integer
    ''' <summary>
    ''' Current value of that next installment; on confirm the balance is added to it.
    ''' </summary>
    Dim wn_valorproximaparcela As Single

    Private Sub frmBaixaComissaoAutoRE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        dteData.DateTime = Today
        fraSaldo.Enabled = False


        ' These are reset before the lookup so a form that finds no next installment does not keep
        ' values from an earlier lookup.
        wn_chaveproximaparcela = 0
        wn_valorproximaparcela = 0

        Dim wn_impostoretido As Single

        With frmBaixaComissoes
            wn_tipovencimento = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("tipovencimento")
            wn_impostoretido = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("impostoretido")
            wn_auxliquido = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("vlprevisto")
            calImposto.Value = wn_impostoretido
            calLiquido.Value = wn_auxliquido
            ' Gross is worked back from net so that calcula_valores gives the expected value
            ' again: net 90 at 10% tax gives 90/(100-10)*100 = 100 gross, and 100*(100-10)/100 =
            ' 90.
            calBruto.Value = wn_auxliquido / (100 - wn_impostoretido) * 100
            ' The next installment is looked up by proposal key and this installment's number plus
            ' one, for example installment 3 looks for open installment 4.
            verifica_proxima_parcela(.DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta"), .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("nparcela") + 1)
        End With
       

        optGerar.Checked = False
        optSomar.Checked = False
        ' "Add to next" is offered only when an open next installment exists.
        If wn_chaveproximaparcela = 0 Then
            optSomar.Enabled = False
        Else
            optSomar.Enabled = True
        End If
        optDescartar.Checked = False

        ' Sets the balance frame's first state from the loaded values.
        exibe_frame()

    End Sub
    ''' <summary>
    ''' Stores the key and value of the first open (status 0) installment with the given proposal
    ''' and number into the form fields. The function returns True whether or not a row is found or
    ''' the query fails, so callers read wn_chaveproximaparcela to see the outcome.
    ''' </summary>
    Public Function verifica_proxima_parcela(ByVal wn_chave As Integer, ByVal wn_parcela As Integer) As Boolean
        'funçao para verificar a existência da proxima parcela
        Dim rst As OleDb.OleDbDataReader = Nothing

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn

        ' OleDb binds parameters by position, not by name, so the Add calls below must stay in the
        ' same order as the placeholders in the SQL.
        cmd.CommandText = "select chavecomissao,valor from com_parcelas where chaveproposta=@pchaveproposta and nparcela=@pnparcela and status=0"
        cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmd.Parameters.Add("pnparcela", OleDb.OleDbType.Integer)
        cmd.Parameters("pchaveproposta").Value = wn_chave
        cmd.Parameters("pnparcela").Value = wn_parcela

        Try
            Rotinas.abrir_cn()

            rst = cmd.ExecuteReader
            If rst.Read Then
                wn_chaveproximaparcela = rst.GetValue(0)
                wn_valorproximaparcela = rst.GetValue(1)
            End If

            rst.Close()

        Catch ex As Exception
            ' On failure the reader is closed if it was opened, and the fields keep the zeros set
            ' at load.
            If rst IsNot Nothing AndAlso Not rst.IsClosed Then rst.Close()
            GoTo Sair
        End Try
Sair:
        Return True

    End Function
    ''' <summary>
    ''' Recomputes net from gross and tax rate, for example gross 200 at 15% gives 200*85/100 = 170,
    ''' then refreshes the balance frame. The two EditValueChanged handlers below call it.
    ''' </summary>
    Public Function calcula_valores()
        'função para efetuar os calculos dos valores
        calLiquido.Value = calBruto.Value * (100 - calImposto.Value) / 100
        exibe_frame()
        Return True
    End Function
    ''' <summary>
    ''' Compares the expected net value with the net now entered. A difference of up to 0.50 either
    ''' way counts as settled and clears the balance fields. A larger difference opens the frame
    ''' with that amount and a proposed due date counted from the receipt date.
    ''' </summary>
    Public Function exibe_frame()
        'função destinada a exibir o frame com a data de vencimento 



        Dim wn_saldo As Single = Math.Round(wn_auxliquido, 2) - Math.Round(calLiquido.Value, 2)
        ' Example: expected 100.00 and net 99.70 gives 0.30, so there is no balance; net 95.00
        ' gives 5.00, which opens the frame. A net above the expected value gives a negative
        ' balance.
        If Math.Round(wn_saldo, 2) <= 0.5 And Math.Round(wn_saldo, 2) >= -0.5 Then
            fraSaldo.Enabled = False
            calSaldo.EditValue = Nothing
            dteSaldo.EditValue = Nothing

        Else

            fraSaldo.Enabled = True

            calSaldo.Value = wn_saldo
            If wn_tipovencimento = 1 Then
                ' Month-based or 30-day offsets come from maisummes and mais30dias, counted from
                ' the receipt date.
                dteSaldo.DateTime = maisummes(dteData.DateTime)
            Else
                dteSaldo.DateTime = mais30dias(dteData.DateTime)
            End If
        End If
        Return True

    End Function

    Private Sub calBruto_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles calBruto.EditValueChanged
        calcula_valores()

    End Sub

    Private Sub calImposto_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles calImposto.EditValueChanged
        calcula_valores()
    End Sub

    ''' <summary>
    ''' Editing net directly skips calcula_valores, so gross and tax rate are not updated; only the
    ''' balance is refreshed.
    ''' </summary>
    Private Sub calLiquido_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles calLiquido.EditValueChanged
        exibe_frame()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        'APENAS SAIR
        Me.Dispose()

    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' Checks run in order and stop at the first failure, with focus moved to the field at
        ' fault where there is one.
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

        ' A balance destination is required only when the frame is enabled, meaning the difference
        ' is over 0.50.
        If fraSaldo.Enabled = True Then
            If optGerar.Checked = False And optSomar.Checked = False And optDescartar.Checked = False Then
                mensagem("Informe o destino do saldo.")
                Exit Sub
            End If
            If optGerar.Checked = True Then
                If calSaldo.Value = 0 Then
                    mensagem("Não pode ser gerado lançamento com saldo zero.")
                    Exit Sub
                End If
                If dteSaldo.EditValue = Nothing Then
                    mensagem("Informe a data de vencimento do saldo.")
                    dteSaldo.Focus()
                    Exit Sub
                End If
            Else
                If optSomar.Checked = True Then
                    If calSaldo.Value = 0 Then
                        mensagem("Saldo a somar não pode ser zero.")
                        Exit Sub
                    End If
                End If
            End If
        End If
        ' Nothing is written until the user answers Yes.
        If MsgBox("Confirma Baixa da Comissão ?", MsgBoxStyle.YesNo, "Baixar") = MsgBoxResult.No Then
            Exit Sub
        End If

        'finalmente dar a baixa na comissao

        Dim cmd_comissao_vencimento As New OleDb.OleDbCommand
        cmd_comissao_vencimento.Connection = cn
        ' Marks the current installment received, with the receipt date and the net rounded to
        ' cents.
        cmd_comissao_vencimento.CommandText = "update com_parcelas set status=1,dtrecebimento=@pdtrecebimento,vlrecebido=@pvlrecebido where chavecomissao=@pchavecomissao"

        cmd_comissao_vencimento.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        cmd_comissao_vencimento.Parameters.Add("pvlrecebido", OleDb.OleDbType.Single)
        cmd_comissao_vencimento.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)

        With frmBaixaComissoes
            cmd_comissao_vencimento.Parameters("pdtrecebimento").Value = dteData.DateTime
            cmd_comissao_vencimento.Parameters("pvlrecebido").Value = Math.Round(calLiquido.Value, 2)
            cmd_comissao_vencimento.Parameters("pchavecomissao").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavecomissao")
        End With

        Dim cmd_comissao_proposta As New OleDb.OleDbCommand
        cmd_comissao_proposta.Connection = cn
        ' Stores the tax rate entered on the proposal; the installment count is set later,
        ' according to the balance option.
        cmd_comissao_proposta.CommandText = "update seg_proposta set impostoretido=@pimpostoretido,qtdparccomissao=@pqtdparccomissao where chaveproposta=@pchaveproposta"

        cmd_comissao_proposta.Parameters.Add("pimpostoretido", OleDb.OleDbType.Single)
        cmd_comissao_proposta.Parameters.Add("pqtdparccomissao", OleDb.OleDbType.Integer)
        cmd_comissao_proposta.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)

        With frmBaixaComissoes
            cmd_comissao_proposta.Parameters("pimpostoretido").Value = Math.Round(calImposto.Value, 2)
            cmd_comissao_proposta.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
        End With

        Dim cmd_gerar_nova_parcela As New OleDb.OleDbCommand
        cmd_gerar_nova_parcela.Connection = cn
        ' Inserts the balance as a new installment; its number is set inside the transaction from
        ' the query below.
        cmd_gerar_nova_parcela.CommandText = "insert into com_parcelas (chaveproposta,nparcela,valor,data) values (@pchaveproposta,@pnparcela,@pvalor,@pdata)"

        cmd_gerar_nova_parcela.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmd_gerar_nova_parcela.Parameters.Add("pnparcela", OleDb.OleDbType.Integer)
        cmd_gerar_nova_parcela.Parameters.Add("pvalor", OleDb.OleDbType.Single)
        cmd_gerar_nova_parcela.Parameters.Add("pdata", OleDb.OleDbType.Date)

        With frmBaixaComissoes
            cmd_gerar_nova_parcela.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
            cmd_gerar_nova_parcela.Parameters("pvalor").Value = Math.Round(calSaldo.Value, 2)
            cmd_gerar_nova_parcela.Parameters("pdata").Value = dteSaldo.DateTime
        End With

        Dim cmd_gerar_nova_parcela_pegar_parcela As New OleDb.OleDbCommand
        cmd_gerar_nova_parcela_pegar_parcela.Connection = cn
        ' Finds the highest regular (parcelaextra 'N') installment number of the proposal; the new
        ' installment takes that number plus one.
        cmd_gerar_nova_parcela_pegar_parcela.CommandText = "select top 1 nparcela from com_parcelas where chaveproposta=@pchaveproposta and parcelaextra='N' order by nparcela desc"

        cmd_gerar_nova_parcela_pegar_parcela.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)

        With frmBaixaComissoes
            cmd_gerar_nova_parcela_pegar_parcela.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")

        End With

        Dim cmd_extrato As New OleDb.OleDbCommand
        cmd_extrato.Connection = cn
        ' Statement entries are always written with tipolancamento 'C' and status 'A'; origem
        ' holds the proposal key.
        cmd_extrato.CommandText = "insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'C',@porigem,'A')"
        cmd_extrato.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmd_extrato.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        cmd_extrato.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        cmd_extrato.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        cmd_extrato.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        cmd_extrato.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        cmd_extrato.Parameters.Add("porigem", OleDb.OleDbType.Integer)

        With frmBaixaComissoes
            cmd_extrato.Parameters("porigem").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
        End With

        Dim cmd_rateio As New OleDb.OleDbCommand
        cmd_rateio.Connection = cn

        cmd_rateio.CommandText = "select codprod,porcentagem from com_rateio where chaveproposta=@pchaveproposta order by codprod"
        cmd_rateio.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)

        With frmBaixaComissoes
            cmd_rateio.Parameters("pchaveproposta").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("codchaveproposta")
        End With

        Dim cmd_saldo As New OleDb.OleDbCommand
        cmd_saldo.Connection = cn
        ' The producer's running balance is the vlsaldo of their latest statement entry by
        ' chaveextrato.
        cmd_saldo.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cmd_saldo.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)

        Dim cmd_pegar_chavecomissao As New OleDb.OleDbCommand
        cmd_pegar_chavecomissao.Connection = cn
        ' Reads the highest chavecomissao in the table; it runs right after the insert and is
        ' stored in gerouparcela of the paid installment.
        cmd_pegar_chavecomissao.CommandText = "select top 1 chavecomissao from com_parcelas order by chavecomissao desc"

        Dim cmd_gerouparcela As New OleDb.OleDbCommand
        cmd_gerouparcela.Connection = cn
        cmd_gerouparcela.CommandText = "update com_parcelas set gerouparcela=@pgerouparcela where chavecomissao=@pchavecomissao"
        cmd_gerouparcela.Parameters.Add("pgerouparcela", OleDb.OleDbType.Integer)
        cmd_gerouparcela.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)

        With frmBaixaComissoes
            cmd_gerouparcela.Parameters("pchavecomissao").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("chavecomissao")
        End With


        'divisão

        Dim wn_vlsaldoprod As Single
        Dim rst As OleDb.OleDbDataReader = Nothing

        Dim wn_proximavalor As Double
        ' New value for the next installment, the old value plus the rounded balance: 120.00 +
        ' 5.00 = 125.00.
        wn_proximavalor = wn_valorproximaparcela + Math.Round(calSaldo.Value, 2)
        wn_proximavalor = Math.Round(wn_proximavalor, 2)

        Dim cmd_ajustar_proxima_parcela As New OleDb.OleDbCommand
        cmd_ajustar_proxima_parcela.Connection = cn
        cmd_ajustar_proxima_parcela.CommandText = "update com_parcelas set valor=@pvalor where chavecomissao=@pchavecomissao"
        cmd_ajustar_proxima_parcela.Parameters.Add("pvalor", OleDb.OleDbType.Double)
        cmd_ajustar_proxima_parcela.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
        cmd_ajustar_proxima_parcela.Parameters("pvalor").Value = wn_proximavalor
        cmd_ajustar_proxima_parcela.Parameters("pchavecomissao").Value = wn_chaveproximaparcela


        Dim ds_rateio As New DataSet
        ' criar_tabela prepares the "rateio" table that dp_rateio fills below.
        criar_tabela("rateio", ds_rateio)

        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        Dim trn As OleDb.OleDbTransaction
        ' Every command is enlisted in this transaction, so the payment, the balance handling and
        ' all statement entries are committed together or rolled back together.
        trn = cn.BeginTransaction

        cmd_comissao_vencimento.Transaction = trn
        cmd_comissao_proposta.Transaction = trn
        cmd_gerar_nova_parcela.Transaction = trn
        cmd_gerar_nova_parcela_pegar_parcela.Transaction = trn
        cmd_extrato.Transaction = trn
        cmd_rateio.Transaction = trn
        cmd_saldo.Transaction = trn
        cmd_pegar_chavecomissao.Transaction = trn
        cmd_gerouparcela.Transaction = trn
        cmd_ajustar_proxima_parcela.Transaction = trn


        Try
            cmd_comissao_vencimento.ExecuteNonQuery()

            ' Generating a new installment adds one to the proposal's installment count; the add
            ' and drop options write the count unchanged.
            If fraSaldo.Enabled = True And optGerar.Checked = True Then
                With frmBaixaComissoes
                    cmd_comissao_proposta.Parameters("pqtdparccomissao").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("qtdparccomissao") + 1
                End With
                cmd_comissao_proposta.ExecuteNonQuery()

                ' Example: if the highest regular installment is 4, the balance becomes
                ' installment 5.
                cmd_gerar_nova_parcela.Parameters("pnparcela").Value = cmd_gerar_nova_parcela_pegar_parcela.ExecuteScalar + 1
                cmd_gerar_nova_parcela.ExecuteNonQuery()

                cmd_gerouparcela.Parameters("pgerouparcela").Value = cmd_pegar_chavecomissao.ExecuteScalar
                cmd_gerouparcela.ExecuteNonQuery()
            Else
                'seria somar e descartar
                With frmBaixaComissoes
                    cmd_comissao_proposta.Parameters("pqtdparccomissao").Value = .DsDevFinanceiro.baixa_comissoes_tb.Rows(.wn_indicegrid).Item("qtdparccomissao")
                End With
                cmd_comissao_proposta.ExecuteNonQuery()

                If optSomar.Checked = True Then
                    ' Dropping the balance writes nothing more; adding it updates the next
                    ' installment's value.
                    cmd_ajustar_proxima_parcela.ExecuteNonQuery()
                End If
            End If

            'Aqui conclui o processo de geração de nova parcela.
            'preparar a rotina de rateio

            Dim dp_rateio As New OleDb.OleDbDataAdapter(cmd_rateio)
            dp_rateio.Fill(ds_rateio.Tables("rateio"))

            Dim dr As DataRow

            ' Each producer's share is net times porcentagem/100. With net 200.00, 30% and a
            ' previous balance of 50.00, the entry is 60.00 and the new balance is 110.00. With no
            ' earlier entry the balance starts from the share alone.
            For Each dr In ds_rateio.Tables("rateio").Rows
                'para cada cod_produtor consultar o saldo existente
                cmd_saldo.Parameters("pcodprod").Value = dr("codprod")
                rst = cmd_saldo.ExecuteReader()
                If rst.Read Then
                    wn_vlsaldoprod = rst.GetValue(0) + (calLiquido.Value * dr("porcentagem") / 100)
                Else
                    wn_vlsaldoprod = (calLiquido.Value * dr("porcentagem") / 100)
                End If
                ' The reader must be closed before the insert below, because the connection cannot
                ' run another command while a reader is open.
                rst.Close()


                cmd_extrato.Parameters("pcodprod").Value = dr("codprod")
                cmd_extrato.Parameters("pdtlanca").Value = Today
                ' A negative net, meaning commission paid back, is recorded as a debit "D" with
                ' the restitution text. The amount keeps its negative sign and lowers the running
                ' balance.
                cmd_extrato.Parameters("pdescrlanca").Value = IIf(calLiquido.Value < 0, "RESTITUIÇÃO DE COMISSÃO", "RECEBIMENTO DE COMISSÃO")
                cmd_extrato.Parameters("pvllanca").Value = Math.Round(calLiquido.Value * dr("porcentagem") / 100, 2)
                cmd_extrato.Parameters("ptipodc").Value = IIf(calLiquido.Value < 0, "D", "C")
                cmd_extrato.Parameters("pvlsaldo").Value = Math.Round(wn_vlsaldoprod, 2)
                cmd_extrato.ExecuteNonQuery()
            Next

            'Concluido o oprocesso de rateio
            trn.Commit()

            cn.Close()

            ' wl_confirma tells the caller that the settlement was saved.
            wl_confirma = True
            ' After the commit, the next installment's new value is copied into both in-memory
            ' tables of frmBaixaComissoes so its grid shows it without reloading.
            If optSomar.Checked = True Then
                Dim dr_aux As DataRow

                For Each dr_aux In frmBaixaComissoes.DsDevFinanceiro.baixa_comissoes_tb.Rows
                    If dr_aux("chavecomissao") = wn_chaveproximaparcela Then

                        dr_aux("vlprevisto") = wn_proximavalor
                        Exit For
                    End If
                Next

                For Each dr_aux In frmBaixaComissoes.DsDevFinanceiro.baixa_comissoes.Rows
                    If dr_aux("chavecomissao") = wn_chaveproximaparcela Then

                        dr_aux("valor") = wn_proximavalor
                        Exit For
                    End If
                Next

                ' AcceptChanges keeps these local edits from being treated as pending changes of
                ' the dataset.
                frmBaixaComissoes.DsDevFinanceiro.baixa_comissoes_tb.AcceptChanges()
                frmBaixaComissoes.DsDevFinanceiro.baixa_comissoes.AcceptChanges()


            End If


            ' The form closes only after a successful commit; on error it stays open.
            Me.Dispose()

        Catch ex As Exception
            ' Any failure closes an open reader and rolls back all writes; a rollback error is
            ' ignored so that erro_comum still runs.
            If rst IsNot Nothing AndAlso Not rst.IsClosed Then rst.Close()
            Try
                trn.Rollback()
            Catch
            End Try
            erro_comum()
        End Try


    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Tells frmHelp which form's help to show.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
