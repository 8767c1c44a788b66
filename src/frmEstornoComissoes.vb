' Lets the user list commission installments and extra entries that were received or cancelled in
' an optional date range, all in one grid, and undo either the receipt or the cancellation of the
' selected entry. filtrar_comissoes fills four DataTables in ds and copies their rows into
' DsDevFinanceiro.baixa_comissoes. Each grid row gets a DS code that names its source table and an
' INDICE that gives its row position there. The handlers that act on the selected row follow that
' pair back to the source row to get its keys and values. Undoing a receipt resets the record and
' appends offsetting com_extrato rows in one transaction on the shared connection cn, then
' refilters so the grid and the DS/INDICE pairs match the database again.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Public Class frmEstornoComissoes
    ''' <summary>
    ''' Holds parametros, ramos, seguradoras, the four result tables and, during an installment
    ''' reversal, rateio. The INDICE in each grid row is a row position in one of these tables, so
    ''' they must not be refilled or reordered between filtering and acting on a selection.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' The tables are created before anything fills them because carrega_combos and
    ''' filtrar_comissoes reach them by name through ds.Tables. Both date boxes start checked with
    ''' empty dates, so pressing Filtrar before picking dates stops at the date validation in
    ''' filtrar_comissoes.
    ''' </summary>
    Private Sub frmEstornoComissoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(VariaveisPublicas.wn_widthform, VariaveisPublicas.wn_heightform)
        CenterToParent()
        criar_tabela("parametros", ds)
        criar_tabela("ramos", ds)
        criar_tabela("seguradoras", ds)
        criar_tabela("comissoes", ds)
        criar_tabela("extras", ds)
        criar_tabela("comissoescancel", ds)
        criar_tabela("extrascancel", ds)
        carrega_combos()
        chkInicio.Checked = True
        chkFinal.Checked = True
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        dteInicio.Enabled = True
        dteFinal.Enabled = True
        ' The grid's data source is emptied so the grid shows nothing until the first filter runs.
        DsDevFinanceiro.baixa_comissoes.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Loads parametros, whose first row's nome becomes the second line of the printed title in
    ''' cmdImprimir_Click. The connection is opened and closed around this single load, and the
    ''' function always returns True.
    ''' </summary>
    Public Function carrega_combos()
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)
        cn.Close()
        Return True
    End Function

    ''' <summary>
    ''' Undoes the receipt of the focused row. Rows marked CANCELADO come from DS 2 and 4, so once
    ''' that check passes the row is a received installment (DS 1) or a received extra (DS 3).
    ''' Extras go to estornar_extra. Installments with a non-zero chavefatura go to estornar_pessoas
    ''' and all other installments go to estornar_autore. Any success refilters the grid.
    ''' </summary>
    Private Sub cmdBaixar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixar.Click
        ' Negative row handles in the DevExpress grid belong to group or new-item rows, which have
        ' no data row behind them, so nothing is done for them.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If


        ' wn_linhadev(GridView1) is called again for every lookup in this handler, and each call
        ' reads the baixa_comissoes row behind the focused grid line.
        If Trim(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("STATUS")) = "CANCELADO" Then
            mensagem("Este lançamento não esta com status de recebido e por isso não pode haver estorno de recebimento.")
            Exit Sub
        End If

        If MsgBox("Confirma estorno do recebimento do lançamento " & Trim(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("DESCRICAO")) & " ?", MsgBoxStyle.YesNo, "Estorno") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' DS 3 marks rows copied from the extras table, so here INDICE is a row position in
        ' ds.Tables("extras").
        If DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("ds") = 3 Then
            wl_confirma = estornar_extra()
            GoTo jump_comum
        End If

        ' Only DS 1 reaches this point, so INDICE indexes the comissoes table. A non-zero
        ' chavefatura selects the invoice-based split in estornar_pessoas; zero leads to
        ' estornar_autore.
        If ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("chavefatura") <> 0 Then
            wl_confirma = estornar_pessoas()
            If wl_confirma = True Then
                mensagem("Estorno do recebimento efetuado com sucesso. " _
                        & "Verifique se a fatura tem parcelas de comissão automática geradas pela parcela que foi estornada.")
            End If
            GoTo jump_comum
        End If

        wl_confirma = estornar_autore()

' All three branches meet here with their result in wl_confirma. The refilter runs only on
' success, so grid rows and their INDICE values are rebuilt from the updated database.
jump_comum:
        If wl_confirma = True Then
            filtrar_comissoes()
        End If

    End Sub

    ''' <summary>
    ''' Undoes a cancellation. Only rows marked CANCELADO (DS 2 or 4) pass, and the record returns
    ''' to status 0 through a single update with no extract entries written.
    ''' </summary>
    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If Trim(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("STATUS")) <> "CANCELADO" Then
            mensagem("Este lançamento não esta com status de cancelado e por isso não pode haver estorno de cancelamento.")
            Exit Sub
        End If

        If MsgBox("Confirma estorno do cancelamento do lançamento " & Trim(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("DESCRICAO")) & " ?", MsgBoxStyle.YesNo, "Cancelar") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The command is bound to the shared cn now and runs only after abrir_cn opens the
        ' connection further down.
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' DS 2 means INDICE indexes comissoescancel. Any other row that passed the status check is
        ' DS 4, whose INDICE indexes extrascancel.
        If DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("ds") = 2 Then
            cmd.CommandText = "update com_parcelas set status=0 where chavecomissao=@pchavecomissao"
            cmd.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
            cmd.Parameters("pchavecomissao").Value = ds.Tables("comissoescancel").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("chavecomissao")
        Else
            cmd.CommandText = "update com_extra set status=0 where chaveextra=@pchaveextra"
            cmd.Parameters.Add("pchaveextra", OleDb.OleDbType.Integer)
            cmd.Parameters("pchaveextra").Value = ds.Tables("extrascancel").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("chaveextra")
        End If

        ' A failure while opening or executing is reported through erro_comum, and the grid is
        ' left as it was.
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            filtrar_comissoes()
        Catch ex As Exception
            erro_comum()
        End Try


    End Sub

    ''' <summary>
    ''' Reverses the receipt of an extra entry (DS 3) in one transaction. The com_extra row returns
    ''' to status 0 with no receipt date or value, and a type 'E' row is appended to the producer's
    ''' com_extrato with the negated received amount and a new running balance. Returns True after
    ''' commit, and False if the connection cannot open or any step fails and is rolled back.
    ''' </summary>
    Function estornar_extra() As Boolean
        Dim cmdu As New OleDb.OleDbCommand
        cmdu.Connection = cn
        ' OleDb binds parameters by position, not by name, so each Parameters.Add must follow the
        ' order of the placeholders in the SQL text. Here the date comes first, then the key.
        cmdu.CommandText = "update com_extra set status=0,dtrecebimento=@pdtrecebimento,vlrecebido=0 where chaveextra=@pchaveextra"
        cmdu.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        cmdu.Parameters.Add("pchaveextra", OleDb.OleDbType.Integer)
        cmdu.Parameters("pdtrecebimento").Value = DBNull.Value
        ' The producer and the origin both come from the extras row. Its codigoprodutor alias is
        ' taken from com_extra.codprod in filtrar_comissoes.
        cmdu.Parameters("pchaveextra").Value = ds.Tables("extras").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("chaveextra")

        Dim cmdni As New OleDb.OleDbCommand
        cmdni.Connection = cn
        cmdni.CommandText = "insert into com_extrato " _
                            & "(codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) " _
                            & "values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'E',@porigem,'A')"

        cmdni.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdni.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        cmdni.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        cmdni.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        cmdni.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        cmdni.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        cmdni.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        cmdni.Parameters("pcodprod").Value = ds.Tables("extras").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codigoprodutor")
        cmdni.Parameters("porigem").Value = ds.Tables("extras").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("chaveextra")


        Dim cmds As New OleDb.OleDbCommand
        cmds.Connection = cn
        ' The producer's extract row with the highest chaveextrato holds the current running
        ' balance, and the new entry builds on it.
        cmds.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cmds.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmds.Parameters("pcodprod").Value = ds.Tables("extras").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codigoprodutor")

        Dim rds As OleDb.OleDbDataReader
        Dim vltotal As Single
        Dim vllanca As Single

        ' The reversal is the received amount with its sign flipped, e.g. a vlrecebido of 150
        ' gives vllanca -150.
        vllanca = -1 * ds.Tables("extras").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("vlrecebido")

        Try
            ' The connection must be open before BeginTransaction. A failure here returns False
            ' before anything is written.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try

        Dim trans As OleDb.OleDbTransaction

        trans = cn.BeginTransaction

        ' OleDb will not run a command on a connection with a pending transaction unless that
        ' command is given the transaction, so all three commands are enlisted.
        cmdu.Transaction = trans
        cmdni.Transaction = trans
        cmds.Transaction = trans

        Try
            cmdu.ExecuteNonQuery()

            ' With a previous balance of 400 and vllanca -150, the new balance is 250. If the
            ' producer has no extract row yet, the balance is -150 alone.
            rds = cmds.ExecuteReader
            If rds.Read Then
                vltotal = rds.GetValue(0) + vllanca
            Else
                vltotal = vllanca
            End If
            ' The reader is closed before the insert because the connection cannot run another
            ' command while a reader is open on it.
            rds.Close()

            cmdni.Parameters("pdtlanca").Value = Today
            cmdni.Parameters("pdescrlanca").Value = "ESTORNO LANÇAMENTO EXTRA"
            cmdni.Parameters("pvllanca").Value = vllanca
            ' A negative amount is marked D and a positive one C. A zero amount also gets D here,
            ' while the installment reversals mark zero as C.
            cmdni.Parameters("ptipodc").Value = IIf(vllanca > 0, "C", "D")
            cmdni.Parameters("pvlsaldo").Value = Math.Round(vltotal, 2)
            cmdni.ExecuteNonQuery()

            trans.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            ' The rollback discards the com_extra update together with any inserted extract row,
            ' so the two tables stay in step.
            trans.Rollback()
            erro_comum()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reverses the receipt of an installment tied to an invoice (chavefatura not 0). It resets the
    ''' com_parcelas row, then spreads the negated received value across the producers listed in
    ''' com_rateio for that proposal, invoice and seq. One type 'C' extract row is appended per
    ''' producer, each with its own running balance. All writes share one transaction; returns True
    ''' after commit and False on any failure.
    ''' </summary>
    Function estornar_pessoas() As Boolean
        Dim cmdpu As New OleDb.OleDbCommand
        cmdpu.Connection = cn
        ' Unlike estornar_autore, this update leaves gerouparcela untouched. cmdBaixar_Click's
        ' success message asks the user to check for automatically generated installments instead.
        cmdpu.CommandText = "update com_parcelas set status=0,dtrecebimento=@pdtrecebimento,vlrecebido=0 where chavecomissao=@pchavecomissao"
        cmdpu.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        cmdpu.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
        cmdpu.Parameters("pdtrecebimento").Value = DBNull.Value
        cmdpu.Parameters("pchavecomissao").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("chavecomissao")

        Dim cmdni As New OleDb.OleDbCommand
        cmdni.Connection = cn
        cmdni.CommandText = "insert into com_extrato " _
                            & "(codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) " _
                            & "values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'C',@porigem,'A')"

        cmdni.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdni.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        cmdni.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        cmdni.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        cmdni.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        cmdni.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        cmdni.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        ' origem records the proposal key, so every extract row written by this reversal points
        ' back to the same proposal.
        cmdni.Parameters("porigem").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codchaveproposta")

        Dim cmdr As New OleDb.OleDbCommand
        cmdr.Connection = cn
        ' Limits the split to the rateio rows of this exact proposal, invoice and seq, ordered by
        ' producer.
        cmdr.CommandText = "select codprod,porcentagem from com_rateio where chaveproposta=@pchaveproposta and chavefatura=@pchavefatura and seq=@pseq order by codprod"
        cmdr.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdr.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmdr.Parameters.Add("pseq", OleDb.OleDbType.Integer)
        cmdr.Parameters("pchaveproposta").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codchaveproposta")
        cmdr.Parameters("pchavefatura").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("chavefatura")
        cmdr.Parameters("pseq").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("seq")

        Dim cmds As New OleDb.OleDbCommand
        cmds.Connection = cn
        cmds.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cmds.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)

        ' The rateio table is set up before the Fill, and the loop further down walks every row it
        ' holds after that Fill.
        criar_tabela("rateio", ds)

        Dim rds As OleDb.OleDbDataReader

        Dim vltotal As Single
        Dim vllanca As Single

        ' The installment's received value, negated: a receipt of 200 gives vllanca -200.
        vllanca = -1 * ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("vlrecebido")

        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try

        Dim trans As OleDb.OleDbTransaction

        trans = cn.BeginTransaction

        cmdpu.Transaction = trans
        cmdni.Transaction = trans
        cmdr.Transaction = trans
        cmds.Transaction = trans

        Try
            ' The installment is reset first. The rateio Fill and the balance reads that follow
            ' run in the same transaction.
            cmdpu.ExecuteNonQuery()
            Dim dar As New OleDb.OleDbDataAdapter(cmdr)
            dar.Fill(ds.Tables("rateio"))

            ' Example: vllanca -200 split 60% and 40% gives shares of -120 and -80. If the first
            ' producer's last balance is 500, its new row has vllanca -120 and vlsaldo 380. A
            ' producer with no extract yet gets the share alone as its balance.
            For i = 0 To ds.Tables("rateio").Rows.Count - 1
                With ds.Tables("rateio").Rows(i)
                    ' The balance read runs in the same transaction. A second rateio row for the
                    ' same producer would therefore build on the row just inserted for the first.
                    cmds.Parameters("pcodprod").Value = .Item("codprod")
                    rds = cmds.ExecuteReader
                    If rds.Read Then
                        vltotal = rds.GetValue(0) + (vllanca * .Item("porcentagem")) / 100
                    Else
                        vltotal = (vllanca * .Item("porcentagem")) / 100
                    End If
                    rds.Close()

                    cmdni.Parameters("pcodprod").Value = .Item("codprod")
                    cmdni.Parameters("pdtlanca").Value = Today
                    cmdni.Parameters("pdescrlanca").Value = "ESTORNO DE LANÇAMENTO"
                    cmdni.Parameters("pvllanca").Value = Math.Round(vllanca * .Item("porcentagem") / 100, 2)
                    ' tipodc follows the sign of the whole reversal, not of each share. With a
                    ' negative vllanca, every producer's row is D.
                    cmdni.Parameters("ptipodc").Value = IIf(vllanca < 0, "D", "C")
                    cmdni.Parameters("pvlsaldo").Value = Math.Round(vltotal, 2)
                    cmdni.ExecuteNonQuery()

                End With
            Next
            trans.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            trans.Rollback()
            erro_comum()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reverses the receipt of an installment with no invoice. It resets the com_parcelas row,
    ''' including gerouparcela. The negated value goes either across all rateio producers of the
    ''' proposal, when rateioigual is "S", or wholly to codprodextra. If this installment generated
    ''' a balance installment, that one is deleted and the proposal's qtdparccomissao is lowered by
    ''' one. A chain of generated installments must be undone from its newest end; otherwise the
    ''' function refuses. One transaction covers all writes.
    ''' </summary>
    Function estornar_autore() As Boolean
        Dim cmdu As New OleDb.OleDbCommand
        cmdu.Connection = cn
        cmdu.CommandText = "update com_parcelas set status=0,dtrecebimento=@pdtrecebimento,vlrecebido=0,gerouparcela=0 where chavecomissao=@pchavecomissao"
        cmdu.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        cmdu.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
        cmdu.Parameters("pdtrecebimento").Value = DBNull.Value
        cmdu.Parameters("pchavecomissao").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("chavecomissao")

        Dim cmdni As New OleDb.OleDbCommand
        cmdni.Connection = cn
        cmdni.CommandText = "insert into com_extrato " _
                            & "(codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) " _
                            & "values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'C',@porigem,'A')"

        cmdni.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdni.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        cmdni.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        cmdni.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        cmdni.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        cmdni.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        cmdni.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        ' As in estornar_pessoas, every extract row written here carries the proposal key as its
        ' origem.
        cmdni.Parameters("porigem").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codchaveproposta")

        Dim cmdi As New OleDb.OleDbCommand
        Dim cmdd As New OleDb.OleDbCommand
        Dim cmdr As New OleDb.OleDbCommand
        cmdr.Connection = cn
        ' Unlike estornar_pessoas, the split here takes every rateio row of the proposal, with no
        ' invoice or seq filter.
        cmdr.CommandText = "select codprod,porcentagem from com_rateio where chaveproposta=@pchaveproposta order by codprod"
        cmdr.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdr.Parameters("pchaveproposta").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codchaveproposta")

        Dim cmds As New OleDb.OleDbCommand
        cmds.Connection = cn
        cmds.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cmds.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)

        cmdi.Connection = cn
        ' cmdi and cmdd both key on this installment's gerouparcela value, used as the
        ' chavecomissao of the installment it generated. cmdi reads whether that generated
        ' installment has itself generated another, and cmdd removes it.
        cmdi.CommandText = "select gerouparcela from com_parcelas where chavecomissao=@pchavecomissao"
        cmdi.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
        cmdi.Parameters("pchavecomissao").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("gerouparcela")

        cmdd.Connection = cn
        cmdd.CommandText = "delete from com_parcelas where chavecomissao=@pchavecomissao"
        cmdd.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
        ' The key comes from the row loaded at filter time. The delete therefore still finds the
        ' generated installment after cmdu has set gerouparcela to 0 in the database.
        cmdd.Parameters("pchavecomissao").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("gerouparcela")

        Dim cmde As New OleDb.OleDbCommand
        cmde.Connection = cn
        cmde.CommandText = "update seg_proposta set qtdparccomissao=@pqtdparccomissao where chaveproposta=@pchaveproposta"
        cmde.Parameters.Add("pqtdparccomissao", OleDb.OleDbType.Integer)
        cmde.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        ' Uses the qtdparccomissao value loaded at filter time, so 5 becomes 4. A change made to
        ' the proposal since the filter would be overwritten.
        cmde.Parameters("pqtdparccomissao").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("qtdparccomissao") - 1
        cmde.Parameters("pchaveproposta").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codchaveproposta")


        criar_tabela("rateio", ds)

        Dim rds As OleDb.OleDbDataReader
        Dim vltotal As Single
        Dim vllanca As Single

        vllanca = -1 * ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("vlrecebido")

        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try

        Dim trans As OleDb.OleDbTransaction

        trans = cn.BeginTransaction

        cmdu.Transaction = trans
        cmdni.Transaction = trans
        cmdr.Transaction = trans
        cmds.Transaction = trans
        cmdi.Transaction = trans
        cmdd.Transaction = trans
        cmde.Transaction = trans

        Try

            ' This check runs before any write, so the rollback in the refusing branch discards
            ' only the open transaction. Example: if installment A generated B and B generated C,
            ' reversing A is refused until B is reversed, and B until C is.
            If ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("gerouparcela") <> 0 Then
                If cmdi.ExecuteScalar() <> 0 Then
                    trans.Rollback()
                    cn.Close()
                    mensagem("Esta parcela de comissão gerou nova parcela de saldo, e a parcela gerada também já gerou nova parcela. " _
                             & "Antes de estornar esta parcela, estorne o recebimento da parcela que foi gerada por esta.")
                    Return False
                End If
            End If


            cmdu.ExecuteNonQuery()

            ' rateioigual "S" spreads the reversal by the proposal's rateio percentages. Any other
            ' value puts the full amount on codprodextra.
            If ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("rateioigual") = "S" Then
                Dim dar As New OleDb.OleDbDataAdapter(cmdr)
                dar.Fill(ds.Tables("rateio"))
                For i = 0 To ds.Tables("rateio").Rows.Count - 1
                    With ds.Tables("rateio").Rows(i)
                        cmds.Parameters("pcodprod").Value = .Item("codprod")
                        rds = cmds.ExecuteReader
                        If rds.Read Then
                            vltotal = rds.GetValue(0) + (vllanca * .Item("porcentagem")) / 100
                        Else
                            vltotal = (vllanca * .Item("porcentagem")) / 100
                        End If
                        rds.Close()

                        cmdni.Parameters("pcodprod").Value = .Item("codprod")
                        cmdni.Parameters("pdtlanca").Value = Today
                        cmdni.Parameters("pdescrlanca").Value = "ESTORNO DE LANÇAMENTO"
                        cmdni.Parameters("pvllanca").Value = Math.Round(vllanca * .Item("porcentagem") / 100, 2)
                        cmdni.Parameters("ptipodc").Value = IIf(vllanca < 0, "D", "C")
                        cmdni.Parameters("pvlsaldo").Value = Math.Round(vltotal, 2)
                        cmdni.ExecuteNonQuery()
                    End With
                Next
            Else
                ' The single-producer branch uses the whole vllanca. A receipt of 300 with a last
                ' balance of 1000 for codprodextra writes -300 and a balance of 700.
                cmds.Parameters("pcodprod").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codprodextra")
                rds = cmds.ExecuteReader
                If rds.Read Then
                    vltotal = rds.GetValue(0) + vllanca
                Else
                    vltotal = vllanca
                End If
                rds.Close()

                cmdni.Parameters("pcodprod").Value = ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("codprodextra")
                cmdni.Parameters("pdtlanca").Value = Today
                cmdni.Parameters("pdescrlanca").Value = "ESTORNO DE LANÇAMENTO"
                ' Only the stored amount is rounded here. The balance is computed from the
                ' unrounded value and rounded when stored.
                cmdni.Parameters("pvllanca").Value = Math.Round(vllanca, 2)
                cmdni.Parameters("ptipodc").Value = IIf(vllanca < 0, "D", "C")
                cmdni.Parameters("pvlsaldo").Value = Math.Round(vltotal, 2)
                cmdni.ExecuteNonQuery()

            End If

            ' The generated installment is removed only after the extract entries are written. The
            ' delete and the quantity update both depend on this flag still being non-zero in the
            ' row loaded at filter time.
            If ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice"))("gerouparcela") <> 0 Then
                cmdd.ExecuteNonQuery()
                cmde.ExecuteNonQuery()
            End If

            trans.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            trans.Rollback()
            erro_comum()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' The button runs the same filter that the reversal handlers call after a success.
    ''' </summary>
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        filtrar_comissoes()
    End Sub

    ''' <summary>
    ''' Validates the period, runs four queries into ds (received and cancelled installments,
    ''' received and cancelled extras) and rebuilds baixa_comissoes from the results. Received rows
    ''' are filtered by receipt date, cancelled rows by their data column. Returns False only when a
    ''' checked date is empty. Query errors are not caught here and propagate to the caller.
    ''' </summary>
    Function filtrar_comissoes() As Boolean
        Dim camposc As String = ""
        Dim tabelasc As String = ""

        ' A checked box with an empty date stops the filter and focuses that editor. An unchecked
        ' box leaves the range open on that side.
        If chkInicio.Checked AndAlso dteInicio.EditValue = Nothing Then
            mensagem("Data de início do período inválida.")
            dteInicio.Focus()
            Return False
        End If

        If chkFinal.Checked AndAlso dteFinal.EditValue = Nothing Then
            mensagem("Data de final do período inválida.")
            dteFinal.Focus()
            Return False
        End If

        ' Both installment queries share this column list, so comissoes and comissoescancel have
        ' the same shape. Aliases such as dtprevista, vlprevisto and codchaveproposta are the
        ' names the copy loops and the reversal functions read.
        camposc = "com_parcelas.vlrecebido,com_parcelas.dtrecebimento,com_parcelas.data as dtprevista,com_parcelas.valor as vlprevisto," _
                + "nparcela,com_parcelas.status as statuscomissao," _
                + "seguradoras.descricao as Seguradora," _
                + "clientes.nome as Cliente," _
                + "seg_proposta.chaveproposta as codchaveproposta," _
                + "seg_proposta.chavepasta as codchavepasta," _
                + "ramos.tiporamo,ramos.nomeramo," _
                + "napolice,clientes.codcli as codigocliente,seq,chavefatura,impostoretido,tipovencimento,chavecomissao,qtdparccomissao,seq,gerouparcela," _
                + "parcelaextra,rateioigual,codprodextra,refextra,seg_proposta.nendosso,ntitulo"

        ' Because these are inner joins, an installment is listed only if its proposal, folder,
        ' branch, insurer and client rows all exist.
        tabelasc = "from ((((com_parcelas inner join seg_proposta on com_parcelas.chaveproposta=seg_proposta.chaveproposta) " _
                   + "inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) " _
                   + "inner join ramos on seg_pasta.codramo=ramos.codramo) " _
                   + "inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) " _
                   + "inner join clientes on seg_pasta.codcli=clientes.codcli"

        Dim cmdc As New OleDb.OleDbCommand
        cmdc.Connection = cn
        ' Received installments are status 1, ranged by dtrecebimento.
        cmdc.CommandText = "select " + camposc + "  " + tabelasc + " where com_parcelas.status=1 and " _
                            + "com_parcelas.dtrecebimento >= @pinicio and " _
                            + "com_parcelas.dtrecebimento <= @pfinal and " _
                            + "com_parcelas.status<>0"
        cmdc.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmdc.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmdc.Parameters.Add("pnome", OleDb.OleDbType.VarChar)
        cmdc.Parameters.Add("papolice", OleDb.OleDbType.VarChar)
        ' An unchecked box supplies a far-past or far-future bound, so the same query text serves
        ' an open-ended range.
        If chkInicio.Checked Then
            cmdc.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdc.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            cmdc.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdc.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        Dim cmdccancel As New OleDb.OleDbCommand
        cmdccancel.Connection = cn
        ' Cancelled installments are status 2, ranged by the data column instead of the receipt
        ' date.
        cmdccancel.CommandText = "select " + camposc + "  " + tabelasc + " where com_parcelas.status=2 and " _
                            + "com_parcelas.data >= @pinicio and " _
                            + "com_parcelas.data <= @pfinal and " _
                            + "com_parcelas.status<>0"
        cmdccancel.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmdccancel.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        cmdccancel.Parameters.Add("pnome", OleDb.OleDbType.VarChar)
        cmdccancel.Parameters.Add("papolice", OleDb.OleDbType.VarChar)
        If chkInicio.Checked Then
            cmdccancel.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdccancel.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            cmdccancel.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdccancel.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        'a fatura como no caso dos extras o mesmo pode ser o produtor da fatura e nao o proprio produtor
        '  do lancamento, eu preciso salvar semrpe o produtor da fatura, pois eh este que eu vou estornar

        Dim cmdex As New OleDb.OleDbCommand
        ' Extra entries are joined to produtores to get the producer's NOME. codigoprodutor is
        ' aliased from com_extra.codprod so estornar_extra can read it apart from
        ' produtores.codprod, which the * also returns.
        cmdex.Connection = cn
        cmdex.CommandText = "select com_extra.codprod as codigoprodutor,* from com_extra " _
                           & "inner join produtores on com_extra.codprod=produtores.codprod where status=1 and " _
                           & "com_extra.dtrecebimento >= @pinicio and " _
                           & "com_extra.dtrecebimento <= @pfinal"
        cmdex.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmdex.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        If chkInicio.Checked Then
            cmdex.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdex.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            cmdex.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdex.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        Dim cmdexcancel As New OleDb.OleDbCommand
        cmdexcancel.Connection = cn
        cmdexcancel.CommandText = "select com_extra.codprod as codigoprodutor,* from com_extra " _
                           & "inner join produtores on com_extra.codprod=produtores.codprod where status=2 and " _
                           & "com_extra.data >= @pinicio and " _
                           & "com_extra.data <= @pfinal"
        cmdexcancel.Parameters.Add("pinicio", OleDb.OleDbType.Date)
        cmdexcancel.Parameters.Add("pfinal", OleDb.OleDbType.Date)
        If chkInicio.Checked Then
            cmdexcancel.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdexcancel.Parameters("pinicio").Value = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            cmdexcancel.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdexcancel.Parameters("pfinal").Value = CDate("31/12/2150")
        End If

        ' All four tables and the grid source are cleared before refilling, so the INDICE values
        ' written below start again at 0 for each table.
        ds.Tables("comissoes").Clear()
        ds.Tables("extras").Clear()
        ds.Tables("comissoescancel").Clear()
        ds.Tables("extrascancel").Clear()
        DsDevFinanceiro.baixa_comissoes.Rows.Clear()

        ' One open connection serves all four Fill calls and the two installment copy loops.
        abrir_cn()

        Dim dac As New OleDb.OleDbDataAdapter(cmdc)
        dac.Fill(ds.Tables("comissoes"))

        Dim daccancel As New OleDb.OleDbDataAdapter(cmdccancel)
        daccancel.Fill(ds.Tables("comissoescancel"))

        Dim dae As New OleDb.OleDbDataAdapter(cmdex)
        dae.Fill(ds.Tables("extras"))

        Dim daecancel As New OleDb.OleDbDataAdapter(cmdexcancel)
        daecancel.Fill(ds.Tables("extrascancel"))

        ' j always points to the row just added to baixa_comissoes. i becomes that row's INDICE in
        ' its source table.
        Dim i As Integer
        Dim j As Integer
        With ds.Tables("comissoes")
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    DsDevFinanceiro.baixa_comissoes.Rows.Add()
                    j = DsDevFinanceiro.baixa_comissoes.Rows.Count - 1
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DATA") = .Item("dtrecebimento")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("VALOR") = .Item("vlrecebido")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("RAMO") = .Item("nomeramo")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("SEGURADORA") = .Item("Seguradora")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("APOLICE") = .Item("napolice")
                    ' For received installments, PARCELA is nparcela, a slash, and the value
                    ' parcela_plano returns for the proposal, invoice and extra flag. Cancelled
                    ' installments further down show only nparcela.
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("PARCELA") = .Item("nparcela") & "/" & parcela_plano(.Item("codchaveproposta"), .Item("chavefatura"), .Item("parcelaextra"))
                    ' STATUS is the value cmdBaixar_Click and cmdCancelar_Click test to decide
                    ' which undo is allowed.
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("STATUS") = "RECEBIDO"
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("SEGURADO") = .Item("Cliente")
                    If .Item("parcelaextra") = "S" Then
                        DsDevFinanceiro.baixa_comissoes.Rows(j)("TIPO") = "PARCELA EXTRA"
                        DsDevFinanceiro.baixa_comissoes.Rows(j)("DESCRICAO") = Trim(.Item("refextra")) & " - " & gerar_nome_pastaproposta(.Item("tiporamo"), .Item("codchaveproposta"), False, False)
                    Else
                        DsDevFinanceiro.baixa_comissoes.Rows(j)("TIPO") = "COMISSÃO OFICIAL"
                        DsDevFinanceiro.baixa_comissoes.Rows(j)("DESCRICAO") = gerar_nome_pastaproposta(.Item("tiporamo"), .Item("codchaveproposta"), False, False)
                    End If
                    ' DS values 1 to 4 name the source table: 1 comissoes, 2 comissoescancel, 3
                    ' extras, 4 extrascancel. Each handler picks the table from DS and the row
                    ' from INDICE.
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DS") = 1
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("INDICE") = i
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("NENDOSSO") = .Item("NENDOSSO")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("ntitulo") = .Item("ntitulo")
                End With
            Next
        End With

        With ds.Tables("comissoescancel")
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    DsDevFinanceiro.baixa_comissoes.Rows.Add()
                    j = DsDevFinanceiro.baixa_comissoes.Rows.Count - 1
                    ' Cancelled installments show their planned date and value (dtprevista,
                    ' vlprevisto) rather than receipt values.
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DATA") = .Item("dtprevista")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("VALOR") = .Item("vlprevisto")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("RAMO") = .Item("nomeramo")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("SEGURADORA") = .Item("Seguradora")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("APOLICE") = .Item("napolice")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("PARCELA") = .Item("nparcela")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("STATUS") = "CANCELADO"
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("SEGURADO") = .Item("Cliente")
                    If .Item("parcelaextra") = "S" Then
                        DsDevFinanceiro.baixa_comissoes.Rows(j)("TIPO") = "PARCELA EXTRA"
                        DsDevFinanceiro.baixa_comissoes.Rows(j)("DESCRICAO") = Trim(.Item("refextra")) & " - " & gerar_nome_pastaproposta(.Item("tiporamo"), .Item("codchaveproposta"), False, False)
                    Else
                        DsDevFinanceiro.baixa_comissoes.Rows(j)("TIPO") = "COMISSÃO OFICIAL"
                        DsDevFinanceiro.baixa_comissoes.Rows(j)("DESCRICAO") = gerar_nome_pastaproposta(.Item("tiporamo"), .Item("codchaveproposta"), False, False)
                    End If
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DS") = 2
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("INDICE") = i
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("NENDOSSO") = .Item("NENDOSSO")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("ntitulo") = .Item("ntitulo")
                End With
            Next
        End With

        ' The connection stays open through the two installment loops, which call parcela_plano
        ' and gerar_nome_pastaproposta. It is closed before the extra loops, which read only the
        ' filled tables.
        cn.Close()

        ' Extras have no branch, insurer or policy, so those columns are blanked, and SEGURADO
        ' shows the producer's name instead of a client.
        With ds.Tables("extras")
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    DsDevFinanceiro.baixa_comissoes.Rows.Add()
                    j = DsDevFinanceiro.baixa_comissoes.Rows.Count - 1
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DATA") = .Item("dtrecebimento")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("VALOR") = .Item("vlrecebido")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("RAMO") = ""
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("SEGURADORA") = ""
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("APOLICE") = ""
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("TIPOPROPOSTA") = ""
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("PARCELA") = .Item("nparcela")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("STATUS") = "RECEBIDO"
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("SEGURADO") = "PRODUTOR: " & Trim(.Item("NOME"))
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("TIPO") = "LANÇAMENTO EXTRA"
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DESCRICAO") = .Item("REFERENTE")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DS") = 3
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("INDICE") = i
                End With
            Next
        End With

        With ds.Tables("extrascancel")
            For i = 0 To .Rows.Count - 1
                With .Rows(i)
                    DsDevFinanceiro.baixa_comissoes.Rows.Add()
                    j = DsDevFinanceiro.baixa_comissoes.Rows.Count - 1
                    ' Cancelled extras use their data and valor columns in place of receipt
                    ' values.
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DATA") = .Item("data")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("VALOR") = .Item("valor")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("RAMO") = ""
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("SEGURADORA") = ""
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("APOLICE") = ""
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("TIPOPROPOSTA") = ""
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("PARCELA") = .Item("nparcela")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("STATUS") = "CANCELADO"
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("SEGURADO") = "PRODUTOR: " & Trim(.Item("NOME"))
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("TIPO") = "LANÇAMENTO EXTRA"
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DESCRICAO") = .Item("REFERENTE")
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("DS") = 4
                    DsDevFinanceiro.baixa_comissoes.Rows(j)("INDICE") = i
                End With
            Next
        End With

        ' The sort is applied in the grid view; it leaves the order of rows in baixa_comissoes
        ' unchanged.
        Me.GridView1.Columns("data").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

        Return True
    End Function

    ''' <summary>
    ''' Disabling the editor keeps its value, but filtrar_comissoes ignores that value while the box
    ''' is unchecked.
    ''' </summary>
    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the digital files form for the proposal and folder behind the focused installment row.
    ''' Extra entries (DS 3 and 4) are refused.
    ''' </summary>
    Private Sub cmdDigital_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDigital.Click
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If (DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("ds") = 3 Or DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("ds") = 4) Then
            mensagem("Operação não permitida para lançamentos extras.")
            Exit Sub
        End If

        ' These shared variables are set before ShowDialog opens frmArqDigital: the origin kind,
        ' the proposal key, the folder key, and a title and subtitle taken from the grid row.
        wc_formdigital = Me.Name
        wn_digitalorigem = enumTipoDigital.EmissaoApolice

        If DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("ds") = 1 Then
            With ds.Tables("comissoes").Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))
                wn_digitalcodorigem = .Item("codchaveproposta")
                wn_auxchavepasta = .Item("codchavepasta")
                wc_tituloarqdigital = Trim(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("segurado"))
                wc_subarqdigital = Trim(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("descricao"))
            End With
        Else
            ' DS 3 and 4 were refused above, so this branch is DS 2 and INDICE indexes
            ' comissoescancel.
            With ds.Tables("comissoescancel").Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))
                wn_digitalcodorigem = .Item("codchaveproposta")
                wn_auxchavepasta = .Item("codchavepasta")
                wc_tituloarqdigital = Trim(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("segurado"))
                wc_subarqdigital = Trim(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("descricao"))
            End With
        End If

        frmArqDigital.ShowDialog()

    End Sub

    ''' <summary>
    ''' Prints the grid as it is shown, in landscape with 40-unit side margins. The title is passed
    ''' through wc_auxtitulogrid and needs at least one parametros row.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        Dim link As New PrintableComponentLink(New PrintingSystem())
        link.Component = Me.GridControl1
        wc_auxtitulogrid = "Relatório de Estorno de Comissões" & vbCrLf & ds.Tables("parametros").Rows(0)("nome")
        ' The header handler is attached before CreateDocument, which raises the marginal header
        ' event while it builds the pages.
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        link.Margins.Left = 40
        link.Margins.Right = 40
        wl_landscape = True
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()

    End Sub

    ''' <summary>
    ''' wc_formhelp is set to this form's name before frmHelp is shown.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
