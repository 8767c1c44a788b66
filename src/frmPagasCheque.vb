' Lists the payable installments settled by one cheque, which is picked from the current row of
' frmChequesEmitidos, and lets the user total, print or drill into them. On load the form builds
' its tables in ds, loads the parameters and current accounts, and closes if falta_cadastro
' reports gaps. It then queries the installments for that cheque and debited account and fills the
' grid, adding up wn_tot and wn_totpago as it goes. The total message and the printed report read
' those sums, and the report copies the grid's formatted cells rather than the ds rows. Cell
' clicks look up ds rows by grid index, so grid row n must stay ds row n.
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Imports System.Linq
Imports System.String
Imports Microsoft.VisualBasic
Imports vb = Microsoft.VisualBasic


Public Class frmPagasCheque

    ''' <summary>
    ''' Holds the tables cabpagar (which receives the joined installment query), parametros and
    ''' contacorrente.
    ''' </summary>
    Public ds As New DataSet

    ''' <summary>
    ''' Starts True and is set to False in the load sequence once the combos have loaded.
    ''' </summary>
    Dim wl_primeira As Boolean = True
    ''' <summary>
    ''' Sums rebuilt by carrega_grid_filtro and read by cmdTotal_Click and cmdImprimir_Click; being
    ''' Single they carry limited precision.
    ''' </summary>
    Dim wn_tot, wn_totpago As Single

    ''' <summary>
    ''' Tables must be created before carrega_combos fills them, and the installment query runs only
    ''' after the lookups succeed.
    ''' </summary>
    Private Sub frmPagasCheque_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Size = New Point(wn_widthform, wn_heightform)

        Me.CenterToParent()

        iniciar_form()
        criar_tabela("cabpagar", ds)
        criar_tabela("parametros", ds)
        criar_tabela("contacorrente", ds)

        ' A False return stops the load here, so no cheque query is run.
        If Not carrega_combos() Then
            Me.Close()
            Exit Sub
        End If

        wl_primeira = False

        trava_grid(dbg)

        carrega_dataset_filtro()

        carrega_grid_filtro()

    End Sub

    ''' <summary>
    ''' Gives grid columns 3 and 5 two-line headers to match the two-line cell values built in
    ''' carrega_grid_filtro.
    ''' </summary>
    Function iniciar_form()
        dbg.Columns(3).HeaderText = "Loja/Centro Custo" & vbCrLf & "Tipo de Lançamento"
        dbg.Columns(5).HeaderText = "Fornecedor" & vbCrLf & "Nº Documento"

        Return True
    End Function

    ''' <summary>
    ''' Opens the shared connection, loads both lookup tables, closes it, and returns False when
    ''' falta_cadastro flags ds.
    ''' </summary>
    Function carrega_combos() As Boolean

        abrir_cn()

        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")

        carrega_tabela_cm("contacorrente", "contacorrente", "chave", ds, "select chave,nome from contacorrente")

        cn.Close()

        If falta_cadastro(ds) Then Return False

        Return True

    End Function

    Function carrega_dataset_filtro()
        Dim ls_select As String

        '------------------------------------------------------------------------------------------------------------------

        ls_select = "detpagar.status,detpagar.chavedpagar,detpagar.vlpago,detpagar.dtpagto,detpagar.ndocd," & _
        "detpagar.dtvenc,detpagar.valord,detpagar.nparcela," & _
        "cabpagar.chavecpagar,tipolanca.descr,centrocusto.nome,grupoconta.nomegrupo,conta.descrconta," & _
        "fornecedor.fantasia,ndocc,dtemissao,valorc,qtdparcelas,ultimaparcela,cabpagar.tipolanca"
        '----------------------------------------------------------------------------------------------------------------------------

        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter

        cmd.Connection = cn

        '-------------------------------------------------------------------------------------------------------------------

        cmd.CommandText = "select " & ls_select & _
        " from ((((((pagpagar inner join detpagar on pagpagar.chavedpagar=detpagar.chavedpagar)" & _
        " inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) inner join tipolanca on cabpagar.tipolanca=tipolanca.codigo)" & _
        " inner join centrocusto on cabpagar.chavecusto=centrocusto.chave)" & _
        " inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo)" & _
        " inner join conta on cabpagar.chaveconta=conta.chaveconta)" & _
        " inner join fornecedor on cabpagar.codfor=fornecedor.codfor" & _
        " where pagpagar.chequepagto=@pchequepagto and pagpagar.contadebitada=@pcontadebitada" & _
        " order by detpagar.dtpagto"

        ' OleDb binds parameters by position, so these Add calls must stay in the order their
        ' placeholders appear in the where clause.
        cmd.Parameters.Add("pchequepagto", OleDbType.VarChar)
        cmd.Parameters.Add("pcontadebitada", OleDbType.Integer)

        ' Requires a current row in frmChequesEmitidos and uses its grid index as the row index
        ' into its cheques table.
        With frmChequesEmitidos
            cmd.Parameters("pchequepagto").Value = .ds.Tables("cheques").Rows(.dbg.CurrentRow.Index).Item("chequepagto")
            cmd.Parameters("pcontadebitada").Value = .ds.Tables("cheques").Rows(.dbg.CurrentRow.Index).Item("contadebitada")
        End With

        ' Clearing first keeps a reload from appending duplicate rows; on a failure erro_comum
        ' runs and the table stays empty.
        ds.Tables("cabpagar").Clear()

        Try
            abrir_cn()
            da = New OleDbDataAdapter(cmd)
            da.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try


        '--------------------------------------------------------------------------------------------------------

        Return True

    End Function

    ''' <summary>
    ''' Rebuilds the grid in ds row order and resets both totals, so grid row ln always matches ds
    ''' row ln.
    ''' </summary>
    Function carrega_grid_filtro()

        dbg.Rows.Clear()

        wn_tot = 0
        wn_totpago = 0

        For ln As Integer = 0 To ds.Tables("cabpagar").Rows.Count - 1
            With ds.Tables("cabpagar").Rows(ln)

                dbg.Rows.Add()

                dbg.Item("chavecpagar", ln).Value = .Item("chavecpagar")
                ' Each display cell joins two fields with a line break, one per header line.
                dbg.Item("loja", ln).Value = .Item("nome") & vbCrLf & .Item("descr")
                dbg.Item("conta", ln).Value = .Item("nomegrupo") & vbCrLf & .Item("descrconta")
                dbg.Item("fornecedor", ln).Value = .Item("fantasia") & vbCrLf & .Item("ndocd")
                dbg.Item("emissao", ln).Value = formatdate(CDate(.Item("dtemissao")))
                dbg.Item("valor", ln).Value = Format(.Item("valord"), "###,##0.00")
                dbg.Item("vencimento", ln).Value = formatdate(CDate(.Item("dtvenc")))

                ' Shows the installment against the last one, e.g. nparcela 2 and ultimaparcela 5
                ' give "2/5".
                dbg.Item("parcela", ln).Value = .Item("nparcela") & "/" & .Item("ultimaparcela")

                ' Only rows with status "P" have a paid value and date. They alone add to wn_totpago,
                ' while every row adds its valord to wn_tot. For bills of 100 (paid 100) and 50
                ' (open), wn_tot is 150 and wn_totpago is 100.
                If .Item("status") = "P" Then
                    dbg.Item("vlpago", ln).Value = Format(.Item("vlpago"), "###,##0.00")

                    dbg.Item("pagamento", ln).Value = formatdate(CDate(.Item("dtpagto")))
                    wn_totpago += .Item("vlpago")
                Else
                    dbg.Item("vlpago", ln).Value = "-"
                    dbg.Item("pagamento", ln).Value = "ABERTO"
                End If

                wn_tot += .Item("valord")
            End With

        Next

        Return True
    End Function

    Private Sub cmdTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTotal.Click
        Dim ls_msg As String

        ' With an empty grid there is nothing to total, so no message is shown.
        If dbg.Rows.Count = 0 Then Exit Sub

        ls_msg = "Total da consulta:" & vbCrLf & vbCrLf
        ls_msg += "A pagar: " & Format(wn_tot, "###,###,##0.00") & vbCrLf
        ls_msg += "Pago: " & Format(wn_totpago, "###,###,##0.00")

        mensagem(ls_msg)
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the grid's already formatted strings into the report dataset, then adds one summary
    ''' row.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        Dim ls_nomeconta As String
        Dim ln As Integer

        If dbg.Rows.Count = 0 Then Exit Sub

        Dim ds_rel As New dsRelatorios

        For ln = 0 To dbg.Rows.Count - 1
            ds_rel.lancamentos.Rows.Add()

            ds_rel.lancamentos.Rows(ln).Item("chavecpagar") = dbg.Item("chavecpagar", ln).Value
            ds_rel.lancamentos.Rows(ln).Item("loja") = dbg.Item("loja", ln).Value
            ds_rel.lancamentos.Rows(ln).Item("conta") = dbg.Item("conta", ln).Value
            ds_rel.lancamentos.Rows(ln).Item("fornecedor") = dbg.Item("fornecedor", ln).Value
            ds_rel.lancamentos.Rows(ln).Item("emissao") = dbg.Item("emissao", ln).Value
            ds_rel.lancamentos.Rows(ln).Item("parcelas") = dbg.Item("parcela", ln).Value
            ds_rel.lancamentos.Rows(ln).Item("vencimento") = dbg.Item("vencimento", ln).Value
            ds_rel.lancamentos.Rows(ln).Item("valor") = dbg.Item("valor", ln).Value

            ds_rel.lancamentos.Rows(ln).Item("pagamento") = dbg.Item("pagamento", ln).Value
            ds_rel.lancamentos.Rows(ln).Item("vlpago") = dbg.Item("vlpago", ln).Value
        Next

        If ds_rel.lancamentos.Rows.Count Then
            ' After the loop ln equals the row count, so the new row sits at index ln; with 3 rows
            ' the loop leaves ln = 3 and row 3 becomes the TOTAL row.
            ds_rel.lancamentos.Rows.Add()

            ds_rel.lancamentos.Rows(ln).Item("emissao") = "TOTAL"
            ds_rel.lancamentos.Rows(ln).Item("valor") = Format(wn_tot, "###,###,##0.00")
            ds_rel.lancamentos.Rows(ln).Item("vlpago") = Format(wn_totpago, "###,###,##0.00")
        End If

        Dim xrpt As New rptPagas

        xrpt.DataSource = ds_rel

        xrpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' The heading takes nome from the first parametros row.
        xrpt.lblNome.Text = ds.Tables("parametros").Rows(0).Item("nome")

        xrpt.tbcellLoja.Text = "Loja/Centro de Custo" & vbCrLf & "Tipo de Lançamento"
        xrpt.tbcellFornecedor.Text = "Fornecedor" & vbCrLf & "Nº Documento"

        With frmChequesEmitidos
            ls_nomeconta = ""
            ' Searches for the account whose chave equals the cheque's contadebitada; if none
            ' matches, the title shows an empty account name.
            For ln = 0 To ds.Tables("contacorrente").Rows.Count - 1
                With ds.Tables("contacorrente").Rows(ln)
                    If .Item("chave") = frmChequesEmitidos.ds.Tables("cheques").Rows(frmChequesEmitidos.dbg.CurrentRow.Index).Item("contadebitada") Then
                        ls_nomeconta = .Item("nome")
                        Exit For
                    End If
                End With
            Next

            xrpt.lblTitulo.Text = "Contas referentes ao cheque " & .ds.Tables("cheques").Rows(.dbg.CurrentRow.Index).Item("chequepagto") & " - Conta: " & ls_nomeconta
        End With

        xrpt.ShowPreview()

    End Sub

    ''' <summary>
    ''' Column 0 opens payment details and column 1 opens the digital files; clicks on other columns
    ''' or the header row do nothing.
    ''' </summary>
    Private Sub dbg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellClick

        If dbg.Rows.Count = 0 Then Exit Sub

        If e.RowIndex < 0 Then Exit Sub

        Select Case e.ColumnIndex
            Case 0
                ' Only paid rows (status "P") have a chavedpagar payment to show, so open rows
                ' just get a message.
                If ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("status") = "P" Then
                    wn_auxchavedpagar = ds.Tables("cabpagar").Rows(dbg.CurrentRow.Index).Item("chavedpagar")
                    frmDetalhePagamento.ShowDialog()
                    Exit Sub
                Else
                    mensagem("Conta em aberto. Não existem detalhes do pagamento.")
                    Exit Sub
                End If

            Case 1
                ' Sets the shared values frmArqDigital reads, with origin 7 and the header key
                ' chavecpagar identifying the record.
                wn_digitalorigem = 7
                wn_digitalcodorigem = ds.Tables("cabpagar").Rows(e.RowIndex).Item("chavecpagar")
                ' DataGridView looks up column names without regard to case, so "CONTA" finds the
                ' conta column.
                wc_tituloarqdigital = vb.Trim(dbg.Item("CONTA", e.RowIndex).Value)
                wc_formdigital = Me.Name
                wc_subarqdigital = "FORNECEDOR: " + vb.Trim(dbg.Item("FORNECEDOR", e.RowIndex).Value) + " - VALOR: R$ " + vb.Trim(dbg.Item("VALOR", e.RowIndex).Value) + " - VALOR PAGO: R$ " + vb.Trim(dbg.Item("VLPAGO", e.RowIndex).Value)
                frmArqDigital.ShowDialog()
                Exit Sub

        End Select

    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        ' Passes this form's name to the help form before showing it.
        wc_formhelp = vb.Trim(Me.Name)

        frmHelp.Show()
    End Sub

End Class
