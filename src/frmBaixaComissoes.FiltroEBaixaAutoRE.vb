' Lets the user filter pending commission installments and extra entries, list them together in
' one grid, and settle the selected one. The load handler resets the filters. filtrar_comissoes
' fills two source tables, baixa_comissoes_tb and baixa_comissao_extra_tb, and copies both into
' the grid table baixa_comissoes. Each grid row keeps a DS flag and an INDICE back to its source
' row. The key handlers copy INDICE into the shared wn_indicegrid, clear wl_confirma and call
' botao_baixa, which opens one of four dialogs. baixa_AutoRE marks a parcel as received and posts
' the amount to the producers' statements in one transaction, reading the row at wn_indicegrid.
Partial Public Class frmBaixaComissoes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the working tables, loads the insurer combo and starts with every filter unchecked
    ''' and its editor disabled.
    ''' </summary>
    Private Sub frmBaixaComissoes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        criar_tabela("parametros", ds)
        criar_tabela("comissoes", ds)
        criar_tabela("extras", ds)
        carrega_combos()
        chkInicio.Checked = False
        chkFinal.Checked = False
        ' The default dates are only proposals; they are not used until the matching checkbox is
        ' ticked.
        dteInicio.EditValue = Today.AddDays(-10)
        dteFinal.EditValue = Today.AddDays(10)
        dteInicio.Enabled = False
        dteFinal.Enabled = False
        chkSeguradora.Checked = False
        cmbSeguradora.Enabled = False
        chkCliente.Checked = False
        txtCliente.Text = ""
        txtCliente.Enabled = False
        ' Emptying all three tables makes the grid start blank until the user filters.
        DsDevFinanceiro.baixa_comissoes.Rows.Clear()
        DsDevFinanceiro.baixa_comissoes_tb.Rows.Clear()
        DsDevFinanceiro.baixa_comissao_extra_tb.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Fills the insurer lookup from the shared connection and preselects the first entry, so the
    ''' combo has a value if the insurer filter is ticked. It always returns True.
    ''' </summary>
    Public Function carrega_combos()
        Call abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)
        SeguradorasTableAdapter.Connection = cn
        SeguradorasTableAdapter.Fill(DsetCadastro.seguradoras)
        cmbSeguradora.ItemIndex = 0
        cn.Close()
        Return True
    End Function
    ''' <summary>
    ''' Chooses the settlement dialog for grid row wn_linha. The caller must already have set
    ''' wn_indicegrid to the row's INDICE, because the non-extra branches index baixa_comissoes_tb
    ''' with it.
    ''' </summary>
    Public Function botao_baixa(ByVal wn_linha As Integer)
        Dim wn_ds As Integer
        ' The view handle is mapped to the data source index, so the lookup stays correct while
        ' the grid is sorted by date.
        wn_ds = DsDevFinanceiro.baixa_comissoes.Rows(GridView1.GetDataSourceRowIndex(wn_linha))("ds")
        ' DS 2 marks rows copied from baixa_comissao_extra_tb. There INDICE points into the extra
        ' table, so this test must come before any lookup in baixa_comissoes_tb.
        If wn_ds = 2 Then
            frmBaixaComissaoExtra.ShowDialog()
        Else
            ' A nonzero chavefatura sends the row to the people dialog, ahead of the extra-parcel
            ' check.
            If DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid)("chavefatura") <> 0 Then
                frmBaixaComissaoPessoas.ShowDialog()
            Else
                ' The TIPO text compared here is set by filtrar_comissoes when parcelaextra is
                ' "S".
                If DsDevFinanceiro.baixa_comissoes.Rows(GridView1.GetDataSourceRowIndex(wn_linha))("tipo") = "PARCELA EXTRA" Then
                    frmBaixaComissaoAutoREExtra.ShowDialog()
                Else
                    frmBaixaComissaoAutoRE.ShowDialog()
                End If
            End If
        End If
        Return True
    End Function
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        ' Refuses to query with no filter at all, which would otherwise pull the whole open date
        ' range.
        If chkInicio.Checked = False And chkFinal.Checked = False And chkSeguradora.Checked = False And chkCliente.Checked = False Then
            mensagem("Selecione pelo menos um filtro para fazer a consulta.")
            Exit Sub
        End If
        filtrar_comissoes(True)
    End Sub
    ''' <summary>
    ''' Validates the ticked filters, reloads both source tables and rebuilds the grid table. It
    ''' returns False, and focuses the faulty editor, when a ticked filter has no usable value;
    ''' otherwise it returns True. wl_selectrow decides whether the first row is focused afterwards.
    ''' </summary>
    Public Function filtrar_comissoes(ByVal wl_selectrow As Boolean) As Boolean
        Dim wd_inicio As Date
        Dim wd_final As Date
        Dim wn_contadorgrid As Integer
        ' Only ticked filters are checked; an unticked date or a blank client name is ignored.
        If chkInicio.Checked = True Then
            If dteInicio.EditValue = Nothing Then
                mensagem("Data de início do período inválida.")
                dteInicio.Focus()
                Return False
            End If
        End If
        If chkFinal.Checked = True Then
            If dteFinal.EditValue = Nothing Then
                mensagem("Data de final do período inválida.")
                dteFinal.Focus()
                Return False
            End If
        End If
        If chkCliente.Checked = True Then
            If Trim(txtCliente.Text) = "" Then
                mensagem("Informe parte do nome do cliente.")
                txtCliente.Focus()
                Return False
            End If
        End If
        ' An unticked bound is replaced by a far past or far future date, so every query can still
        ' take both dates.
        If chkInicio.Checked = True Then
            wd_inicio = dteInicio.DateTime
        Else
            wd_inicio = "01/01/1850"
        End If
        If chkFinal.Checked = True Then
            wd_final = dteFinal.DateTime
        Else
            wd_final = "31/12/2150"
        End If
        ' Clearing before the fills keeps rows from an earlier search from mixing with the new
        ' result.
        DsDevFinanceiro.baixa_comissoes.Rows.Clear()
        DsDevFinanceiro.baixa_comissoes_tb.Rows.Clear()
        DsDevFinanceiro.baixa_comissao_extra_tb.Rows.Clear()
        Baixa_comissoes_tbTableAdapter.Connection = cn
        ' Picks one of four queries for the insurer and client combinations. For example, insurer
        ' ticked and client unticked uses FillBy_Seguradora with the two dates and the combo
        ' value.
        If chkSeguradora.Checked = True Then
            If chkCliente.Checked = True Then
                Baixa_comissoes_tbTableAdapter.Fill_periodoseguradoranome(DsDevFinanceiro.baixa_comissoes_tb, wd_inicio, wd_final, cmbSeguradora.EditValue, Trim(txtCliente.Text))
            Else
                Baixa_comissoes_tbTableAdapter.FillBy_Seguradora(DsDevFinanceiro.baixa_comissoes_tb, wd_inicio, wd_final, cmbSeguradora.EditValue)
            End If
        Else
            If chkCliente.Checked = True Then
                Baixa_comissoes_tbTableAdapter.Fill_periodonome(DsDevFinanceiro.baixa_comissoes_tb, wd_inicio, wd_final, Trim(txtCliente.Text))
            Else
                Baixa_comissoes_tbTableAdapter.Fill(DsDevFinanceiro.baixa_comissoes_tb, wd_inicio, wd_final)
            End If
        End If
        ' Extra entries are filtered by date and by the client text only. The insurer filter does
        ' not apply to them.
        Baixa_comissao_extra_tbTableAdapter.Connection = cn
        If chkCliente.Checked = True Then
            Baixa_comissao_extra_tbTableAdapter.Fill_referente(DsDevFinanceiro.baixa_comissao_extra_tb, wd_inicio, wd_final, Trim(txtCliente.Text))
        Else
            Baixa_comissao_extra_tbTableAdapter.Fill(DsDevFinanceiro.baixa_comissao_extra_tb, wd_inicio, wd_final)
        End If
        DsDevFinanceiro.baixa_comissoes.Rows.Clear()
        ' The connection is open only around the loop that calls parcela_plano and
        ' gerar_nome_pastaproposta, and it is closed right after.
        Call abrir_cn()
        For i = 0 To DsDevFinanceiro.baixa_comissoes_tb.Rows.Count - 1
            With DsDevFinanceiro.baixa_comissoes_tb.Rows(i)
                DsDevFinanceiro.baixa_comissoes.Rows.Add()
                wn_contadorgrid = DsDevFinanceiro.baixa_comissoes.Rows.Count - 1
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DATA") = .Item("dtprevista")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("VALOR") = .Item("vlprevisto")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("RAMO") = .Item("nomeramo")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("SEGURADORA") = .Item("Seguradora")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("APOLICE") = .Item("napolice")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("TIPOPROPOSTA") = .Item("descricaotipoproposta")
                ' Shows the installment as number over plan total; nparcela 3 with parcela_plano
                ' giving 10 yields "3/10".
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("PARCELA") = .Item("nparcela") & "/" & parcela_plano(.Item("codchaveproposta"), .Item("chavefatura"), .Item("parcelaextra"))
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("SEGURADO") = .Item("Cliente")
                ' Rows with parcelaextra "S" get the "PARCELA EXTRA" type that botao_baixa tests,
                ' and their description is prefixed with the trimmed refextra text.
                If .Item("parcelaextra") = "S" Then
                    DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("TIPO") = "PARCELA EXTRA"
                    DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DESCRICAO") = Trim(.Item("refextra")) & " - " & gerar_nome_pastaproposta(.Item("tiporamo"), .Item("codchaveproposta"), False, False)
                Else
                    DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("TIPO") = "COMISSÃO OFICIAL"
                    DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DESCRICAO") = gerar_nome_pastaproposta(.Item("tiporamo"), .Item("codchaveproposta"), False, False)
                End If
                ' DS 1 and INDICE i tie the grid row back to row i of baixa_comissoes_tb. The key
                ' handlers and botao_baixa depend on this pair.
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DS") = 1
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("INDICE") = i
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("BAIXA") = False
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("NENDOSSO") = .Item("NENDOSSO")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DTINICIOVIG") = .Item("DTINICIOVIG")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DTFINALVIG") = .Item("DTFINALVIG")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("ntitulo") = .Item("ntitulo")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("chavecomissao") = .Item("chavecomissao")
            End With
        Next
        cn.Close()
        ' Appends the extra entries after the commission rows. Their INDICE restarts at 0 and
        ' counts rows of baixa_comissao_extra_tb, so only DS tells the two ranges apart.
        For i = 0 To DsDevFinanceiro.baixa_comissao_extra_tb.Rows.Count - 1
            With DsDevFinanceiro.baixa_comissao_extra_tb.Rows(i)
                DsDevFinanceiro.baixa_comissoes.Rows.Add()
                wn_contadorgrid = DsDevFinanceiro.baixa_comissoes.Rows.Count - 1
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DATA") = .Item("data")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("VALOR") = .Item("valor")
                ' Policy columns do not apply to extra entries and are set to empty text. The
                ' producer name goes into SEGURADO instead.
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("RAMO") = ""
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("SEGURADORA") = ""
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("APOLICE") = ""
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("TIPOPROPOSTA") = ""
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("PARCELA") = .Item("nparcela")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("SEGURADO") = "PRODUTOR: " & Trim(.Item("NOME"))
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("TIPO") = "LANÇAMENTO EXTRA"
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DESCRICAO") = .Item("REFERENTE")
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("DS") = 2
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("INDICE") = i
                DsDevFinanceiro.baixa_comissoes.Rows(wn_contadorgrid)("BAIXA") = False
            End With
        Next
        ' Sorting by date interleaves both kinds of rows, which is why row positions are always
        ' mapped back through GetDataSourceRowIndex.
        GridView1.Columns("data").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ' With wl_selectrow False the current focus is left as it is.
        If GridView1.RowCount > 0 Then
            If wl_selectrow = True Then
                GridView1.FocusedRowHandle = 0
                GridView1.SelectRow(0)
                GridView1.Focus()
            End If
        End If
        Return True
    End Function
    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub
    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub
    Private Sub chkSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeguradora.CheckedChanged
        cmbSeguradora.Enabled = chkSeguradora.Checked
    End Sub
    Private Sub chkCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCliente.CheckedChanged
        txtCliente.Enabled = chkCliente.Checked
    End Sub
    ''' <summary>
    ''' Settles the focused row when Enter is pressed while editing the segurado or apolice column.
    ''' Other keys fall through to the editor.
    ''' </summary>
    Private Sub GridControl1_EditorKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridControl1.EditorKeyPress
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        If e.KeyChar = Convert.ToChar(Keys.Enter) AndAlso (GridView1.FocusedColumn.FieldName = "segurado" Or _
            GridView1.FocusedColumn.FieldName = "apolice") Then
            ' Reset first so that a True left over from an earlier dialog cannot trigger a
            ' refilter.
            wl_confirma = False
            ' INDICE is copied into wn_indicegrid before botao_baixa runs, because botao_baixa
            ' reads that value.
            wn_indicegrid = DsDevFinanceiro.baixa_comissoes.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("indice")
            botao_baixa(GridView1.FocusedRowHandle)
            ' The list is reloaded only when wl_confirma is True after the dialog returns, so
            ' settled rows drop out.
            If wl_confirma = True Then
                filtrar_comissoes(True)
            End If
            ' Marking the key handled stops Enter from also reaching the grid.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Any key pressed on the grid itself, not just Enter, opens the settlement for the focused
    ''' row.
    ''' </summary>
    Private Sub GridControl1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridControl1.KeyPress
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wl_confirma = False
        wn_indicegrid = DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice")
        botao_baixa(GridView1.FocusedRowHandle)
        If wl_confirma = True Then
            filtrar_comissoes(True)
        End If
    End Sub
    ''' <summary>
    ''' Marks the parcel at wn_indicegrid as received and posts the amount to the producers'
    ''' statements inside one transaction. Any failure rolls everything back and returns False. A
    ''' failure while opening the connection returns False before anything is written.
    ''' </summary>
    Public Function baixa_AutoRE(ByVal wd_datarecebimento As Date) As Boolean
        Dim wn_i As Integer
        Dim wn_codprodextra As Integer
        Dim wn_saldoprod As Single
        Dim wn_valor_tabela As Double
        ' Rounded to two decimals once; this value is written as the received amount and is the
        ' base for every split.
        wn_valor_tabela = Math.Round(DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid)("vlprevisto"), 2)
        Dim cmdbaixa As New OleDb.OleDbCommand
        cmdbaixa.Connection = cn
        ' OleDb binds parameters by the order they are added, not by name, so each Add sequence
        ' must follow the placeholder order in its SQL.
        cmdbaixa.CommandText = "update com_parcelas set status=1,dtrecebimento=@pdtrecebimento,vlrecebido=@pvlrecebido where chavecomissao=@pchavecomissao"
        cmdbaixa.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        cmdbaixa.Parameters.Add("pvlrecebido", OleDb.OleDbType.Single)
        cmdbaixa.Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
        cmdbaixa.Parameters("pdtrecebimento").Value = wd_datarecebimento
        cmdbaixa.Parameters("pvlrecebido").Value = wn_valor_tabela
        cmdbaixa.Parameters("pchavecomissao").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid)("chavecomissao")
        Dim cmdextrato As New OleDb.OleDbCommand
        cmdextrato.Connection = cn
        ' Every statement line is inserted with tipolancamento 'C' and status 'A', and origem is
        ' set to the proposal key.
        cmdextrato.CommandText = "insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'C',@porigem,'A')"
        cmdextrato.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdextrato.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        cmdextrato.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        cmdextrato.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        cmdextrato.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        cmdextrato.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        cmdextrato.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        cmdextrato.Parameters("porigem").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid)("codchaveproposta")
        Dim cmdrateio As New OleDb.OleDbCommand
        cmdrateio.Connection = cn
        cmdrateio.CommandText = "select codprod,porcentagem from com_rateio where chaveproposta=@pchaveproposta order by codprod"
        cmdrateio.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdrateio.Parameters("pchaveproposta").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid)("codchaveproposta")
        Dim cmdconsultasaldo As New OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        cmdconsultasaldo.Connection = cn
        ' The newest row by chaveextrato holds the producer's current running balance.
        cmdconsultasaldo.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cmdconsultasaldo.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        ' This local DataSet hides the form's ds and only receives the rateio split.
        Dim ds As New DataSet
        criar_tabela("rateio", ds)
        Dim da As OleDb.OleDbDataAdapter
        Dim cntrans As OleDb.OleDbTransaction
        ' Zero means the amount is split by com_rateio. When rateioigual is "N", the whole amount
        ' goes to codprodextra instead.
        wn_codprodextra = 0
        If DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid)("rateioigual") = "N" Then
            wn_codprodextra = DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid)("codprodextra")
        End If
        Try
            Call abrir_cn()
        Catch ex As Exception
            baixa_AutoRE = False
            Exit Function
        End Try
        ' All four commands share the transaction, so the parcel update and the statement lines
        ' commit or roll back together.
        cntrans = cn.BeginTransaction
        cmdbaixa.Transaction = cntrans
        cmdextrato.Transaction = cntrans
        cmdrateio.Transaction = cntrans
        cmdconsultasaldo.Transaction = cntrans
        Try
            cmdbaixa.ExecuteNonQuery()
            da = New OleDb.OleDbDataAdapter(cmdrateio)
            da.Fill(ds.Tables("rateio"))
            If wn_codprodextra = 0 Then
                ' For each producer in the split, the share is added to that producer's last
                ' balance and a new statement line is inserted.
                For wn_i = 0 To ds.Tables("rateio").Rows.Count - 1
                    With ds.Tables("rateio").Rows(wn_i)
                        cmdconsultasaldo.Parameters("pcodprod").Value = .Item("codprod")
                        dr = cmdconsultasaldo.ExecuteReader
                        ' With no earlier statement row, the balance starts at this share. For
                        ' example, 150.00 at 40% with a previous balance of 200.00 gives a line of
                        ' 60.00 and a balance of 260.00.
                        If dr.Read = True Then
                            wn_saldoprod = dr.GetValue(0) + wn_valor_tabela * .Item("porcentagem") / 100
                        Else
                            wn_saldoprod = wn_valor_tabela * .Item("porcentagem") / 100
                        End If
                        ' The reader is closed before the insert runs on the same connection.
                        dr.Close()
                        cmdextrato.Parameters("pcodprod").Value = .Item("codprod")
                        cmdextrato.Parameters("pdtlanca").Value = Today
                        ' A negative amount is posted as a restitution with type "D". The signed
                        ' amount is still added, so the balance drops.
                        cmdextrato.Parameters("pdescrlanca").Value = IIf(wn_valor_tabela < 0, "RESTITUIÇÃO DE COMISSÃO", "RECEBIMENTO DE COMISSÃO")
                        cmdextrato.Parameters("pvllanca").Value = Math.Round(wn_valor_tabela * .Item("porcentagem") / 100, 2)
                        cmdextrato.Parameters("ptipodc").Value = IIf(wn_valor_tabela < 0, "D", "C")
                        cmdextrato.Parameters("pvlsaldo").Value = Math.Round(wn_saldoprod, 2)
                        cmdextrato.ExecuteNonQuery()
                    End With
                Next
            Else
                ' Same posting as the split branch, but with the full amount going to the single
                ' producer.
                cmdconsultasaldo.Parameters("pcodprod").Value = wn_codprodextra
                dr = cmdconsultasaldo.ExecuteReader
                If dr.Read = True Then
                    wn_saldoprod = dr.GetValue(0) + wn_valor_tabela
                Else
                    wn_saldoprod = wn_valor_tabela
                End If
                dr.Close()
                cmdextrato.Parameters("pcodprod").Value = wn_codprodextra
                cmdextrato.Parameters("pdtlanca").Value = Today
                cmdextrato.Parameters("pdescrlanca").Value = IIf(wn_valor_tabela < 0, "RESTITUIÇÃO DE COMISSÃO", "RECEBIMENTO DE COMISSÃO")
                cmdextrato.Parameters("pvllanca").Value = Math.Round(wn_valor_tabela, 2)
                cmdextrato.Parameters("ptipodc").Value = IIf(wn_valor_tabela < 0, "D", "C")
                cmdextrato.Parameters("pvlsaldo").Value = Math.Round(wn_saldoprod, 2)
                cmdextrato.ExecuteNonQuery()
            End If
            ' The connection is closed only after a commit. On failure it is closed only if it is
            ' still open.
            cntrans.Commit()
            cn.Close()
            baixa_AutoRE = True
        Catch ex As Exception
            cntrans.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            baixa_AutoRE = False
            Exit Function
        End Try
    End Function
End Class
