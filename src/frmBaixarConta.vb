' Records the payment of one payable installment: Load fills the shared DataSet with the selected
' installment, its header, any existing payment rows, the payment types and the current accounts,
' then builds a grid with one row per payment. When the header's tipolanca is 2 the grid only
' shows the payment already stored and is locked; otherwise the user enters payment type, account,
' amount and cheque per row. Confirm runs consiste_campos, which fills hidden key columns and
' wn_totpago, then checks cheque numbers against the database. In a single transaction it then
' marks the installment paid and writes or flags payment rows; for an automatic header it also
' inserts a copy of the header and a follow-up installment. The selected row of frmConsultaPagar
' and the global wn_auxchavecpagar choose which installment is settled.
Imports System.Data.OleDb
Public Class frmBaixarConta

    ''' <summary>
    ''' Holds every table the form uses; Load creates each named table before carrega_combos fills
    ''' them by name.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Sum of VALORPAGO over all grid rows, rebuilt from zero by consiste_campos and then read by
    ''' cmdConfirma_Click for the difference prompt and the stored vlpago.
    ''' </summary>
    Dim wn_totpago As Single

    ''' <summary>
    ''' Each activation puts the cursor on the first cell, which needs the grid to have at least one
    ''' row.
    ''' </summary>
    Private Sub frmBaixarConta_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        dbg.Focus()
        dbg.CurrentCell = dbg.Item(0, 0)
    End Sub

    Private Sub frmBaixarConta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("contacorrente", ds)
        criar_tabela("tipopagamento", ds)
        criar_tabela("detpagar", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("pagpagar", ds)
        trava_grid(dbg)
        ' Rebuilding rows stays disabled until the installment count is changed.
        cmdMontar.Enabled = False
        Dim stRetorno As Boolean = True
        Dim dr As DataRow

        If Not carrega_combos() Then
            stRetorno = False
            ' Without a current account the form is closed and the rest of Load is skipped.
            Me.Close()
        End If

        If stRetorno Then
            dbg.Rows.Clear()
            ' The two combo columns are inserted only while the grid still has its 8 designer
            ' columns, so they are not added twice.
            If dbg.Columns.Count = 8 Then
                criar_colunas()
            End If
            dtePagto.DateTime = Today
            ' Builds the initial rows from the default installment count before the labels and the
            ' locked-mode values are filled in.
            montar_parcelas()

            ' Everything shown here comes from the row currently selected in frmConsultaPagar, so
            ' that grid must have a current row.
            With frmConsultaPagar

                lblConta.Text = .dbg.Item("conta", .dbg.CurrentRow.Index).Value
                lblFornecedor.Text = .dbg.Item("fornecedor", .dbg.CurrentRow.Index).Value
                lblVencimento.Text = .dbg.Item("vencimento", .dbg.CurrentRow.Index).Value & vbCrLf & _
                                     "Parcela: " & .dbg.Item("parcela", .dbg.CurrentRow.Index).Value

                ' The amount comes from detpagar row 0; group and decimal separators follow the
                ' current culture, e.g. 1234.5 shows as 1.234,50 with comma decimals.
                lblValor.Text = Format(ds.Tables("detpagar").Rows(0).Item("valord"), "###,###,##0.00")
                ' Nothing has been paid yet, so the balance starts equal to the full amount.
                lblSaldo.Text = lblValor.Text

                ' tipolanca 2 means payment rows already exist; only the first pagpagar row is
                ' shown, in grid row 0, and the grid is locked with a zero balance.
                If ds.Tables("detpagar").Rows(0)("tipolanca") = 2 Then
                    ' Linear search for the account whose key matches contadebitada; if none
                    ' matches, the CONTA cell stays empty.
                    For I As Integer = 0 To ds.Tables("contacorrente").Rows.Count - 1
                        dr = ds.Tables("contacorrente").Rows(I)
                        If dr("chave") = ds.Tables("pagpagar").Rows(0).Item("contadebitada") Then
                            dbg.Item("conta", 0).Value = dr("NOME")
                            Exit For
                        End If
                        dr = Nothing
                    Next
                    ' Same lookup for the payment type description; no match leaves FORMA empty.
                    For I As Integer = 0 To ds.Tables("tipopagamento").Rows.Count - 1
                        dr = ds.Tables("tipopagamento").Rows(I)
                        If dr("chavetipopagto") = ds.Tables("pagpagar").Rows(0).Item("codtipopagamento") Then
                            dbg.Item("forma", 0).Value = dr("descrtipo")
                            Exit For
                        End If
                        dr = Nothing
                    Next
                    dbg.Item("cheque", 0).Value = ds.Tables("pagpagar").Rows(0).Item("chequepagto")
                    cmbParcelas.Enabled = False
                    dbg.ReadOnly = True
                    lblSaldo.Text = "0,00"
                Else
                    cmbParcelas.Enabled = True
                    dbg.ReadOnly = False
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Builds the FORMA and CONTA combo columns and puts them at positions 0 and 1, shifting the
    ''' designer columns right. Item order follows table row order, and other code maps a selected
    ''' index back to a row: FORMA index i is tipopagamento row i, and CONTA index i is
    ''' contacorrente row i-1. Always returns True.
    ''' </summary>
    Function criar_colunas()
        Dim cb As New DataGridViewComboBoxColumn

        For I As Integer = 0 To ds.Tables("tipopagamento").Rows.Count - 1
            cb.Items.Add(ds.Tables("tipopagamento").Rows(I)("descrtipo").ToString)
        Next
        cb.HeaderText = "Forma de Pagamento"
        cb.Name = "FORMA"
        cb.FlatStyle = FlatStyle.Flat
        cb.Width = 146
        dbg.Columns.Insert(0, cb)

        cb = New DataGridViewComboBoxColumn
        ' The placeholder at index 0 is why account indexes are shifted by one in consiste_campos.
        cb.Items.Add("NÃO INFORMADO")
        For I As Integer = 0 To ds.Tables("contacorrente").Rows.Count - 1
            cb.Items.Add(ds.Tables("contacorrente").Rows(I)("NOME").ToString)
        Next
        cb.HeaderText = "Conta Debitada"
        cb.Name = "CONTA"
        cb.FlatStyle = FlatStyle.Flat
        cb.Width = 146
        dbg.Columns.Insert(1, cb)
        Return True
    End Function

    ''' <summary>
    ''' Loads the installment and related tables; returns False only when no current account exists,
    ''' and the caller then closes the form.
    ''' </summary>
    Function carrega_combos() As Boolean
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' OleDb binds parameters by position, so each Parameters.Add order here and in
        ' cmdConfirma_Click must follow the placeholder order in the SQL.
        cmd.CommandText = "select detpagar.*,cabpagar.tipolanca from detpagar " & _
                          "inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar " & _
                          "where detpagar.chavedpagar=@Pchavedpagar"
        cmd.Parameters.Add("pchavedpagar", OleDbType.Integer)
        ' The global key selects the single detpagar row; the later Rows(0) reads assume this
        ' query returned one.
        cmd.Parameters("pchavedpagar").Value = wn_auxchavecpagar
        Dim da As New OleDbDataAdapter(cmd)
        abrir_cn()
        da.Fill(ds.Tables("detpagar"))
        carrega_tabela_pchar("tipopagamento", "tipopagamento", "ordem", ds, "status", "A")
        carrega_tabela("contacorrente", "contacorrente", "ordem", ds)
        carrega_tabela_pint("pagpagar", "pagpagar", "chaveppagar", ds, "chavedpagar", wn_auxchavecpagar)
        ' The header is loaded with the chavecpagar of the installment row just fetched, so this
        ' line must come after the detpagar fill.
        carrega_tabela_pint("cabpagar", "cabpagar", "chavecpagar", ds, "chavecpagar", ds.Tables("detpagar").Rows(0).Item("chavecpagar"))
        cn.Close()
        ' The connection is already closed here, so the early return leaves nothing open.
        If ds.Tables("contacorrente").Rows.Count = 0 Then
            mensagem("Para cadastrar compras com cheque deve haver pelo menos um conta corrente cadastrada. Acesse a opções CADASTROS AUXILIARES / CONTAS CORRENTES.")
            Return False
        End If
        Return True
    End Function

    Private Sub cmdMontar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMontar.Click
        montar_parcelas()
    End Sub

    ''' <summary>
    ''' Clears the grid and adds as many blank rows as cmbParcelas holds, e.g. 3 gives three empty
    ''' rows. Only with a single row is VALORPAGO filled in, using the full value from
    ''' frmConsultaPagar.
    ''' </summary>
    Function montar_parcelas()
        dbg.Rows.Clear()
        For I As Integer = 0 To cmbParcelas.Value - 1
            dbg.Rows.Add()
            If cmbParcelas.Value = 1 Then
                dbg.Item("VALORPAGO", I).Value = frmConsultaPagar.dbg.Item("valor", frmConsultaPagar.dbg.CurrentRow.Index).Value
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Closes without writing anything and leaves wl_confirma unchanged.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        If MsgBox("Pode abandonar operação ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Clicking column 9, the last of the ten once the combos are inserted, opens frmCalcular with
    ''' the payment date, due date and original amount. The result is copied into VALORPAGO only if
    ''' that form sets wl_confirma. Locked tipolanca 2 entries and an empty grid are ignored.
    ''' </summary>
    Private Sub dbg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellClick
        If dbg.Rows.Count = 0 Then
            Exit Sub
        End If

        If ds.Tables("detpagar").Rows(0)("tipolanca") = 2 Then
            Exit Sub
        End If
        If e.ColumnIndex = 9 AndAlso e.RowIndex >= 0 Then
            stCalcular.pagamento = dtePagto.DateTime
            stCalcular.vencimento = ds.Tables("detpagar").Rows(0)("dtvenc")
            stCalcular.valororiginal = ds.Tables("detpagar").Rows(0)("valord")
            ' Reset first so a True left over from an earlier dialog cannot copy a stale value.
            wl_confirma = False
            frmCalcular.ShowDialog()
            If wl_confirma Then
                dbg.Item("VALORPAGO", e.RowIndex).Value = Format(stCalcular.valorcalculado, "##0.00")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fixes up a cell after editing, chosen by column index: 0 is FORMA, 2 is VALORPAGO and 3 is
    ''' CHEQUE under the column layout built by criar_colunas.
    ''' </summary>
    Private Sub dbg_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellEndEdit
        Dim cb As DataGridViewComboBoxColumn
        Dim indice As Integer
        Dim troca_valor As Single
        Dim wn_totvalor As Single
        Select Case e.ColumnIndex
            Case 0
                cb = New DataGridViewComboBoxColumn
                indice = 0
                cb = dbg.Columns("forma")
                ' An unset FORMA leaves indice at 0, so tipopagamento row 0 is checked in that
                ' case.
                If dbg.Item("forma", e.RowIndex).Value <> "" Then
                    indice = cb.Items.IndexOf(dbg.Item("forma", e.RowIndex).Value)
                End If
                ' A third-party payment type forces the account to the placeholder, which
                ' consiste_campos requires for such rows.
                If ds.Tables("tipopagamento").Rows(indice).Item("iterceiros") = "S" Then
                    dbg.Item("conta", e.RowIndex).Value = "NÃO INFORMADO"
                End If

            ' Normalises the typed amount, then sums every row and shows valord minus the total,
            ' e.g. valord 100 with rows of 60 and 30 gives a balance of 10,00.
            Case 2
                troca_valor = numero_grid(dbg.Item("VALORPAGO", e.RowIndex).Value)
                dbg.Item("VALORPAGO", e.RowIndex).Value = Format(troca_valor, "##0.00")
                wn_totvalor = 0
                For I As Integer = 0 To dbg.Rows.Count - 1
                    wn_totvalor = wn_totvalor + valorc(dbg.Item("VALORPAGO", I).Value)
                Next
                lblSaldo.Text = Format(ds.Tables("detpagar").Rows(0).Item("valord") - wn_totvalor, "###,###,##0.00")

            Case 3
                ' A result of 0 clears the cell; any other number is rewritten through strzeron
                ' with width 6.
                troca_valor = numero_inteiro_grid(dbg.Item("CHEQUE", e.RowIndex).Value, 999999, 0)
                If troca_valor = 0 Then
                    dbg.Item("CHEQUE", e.RowIndex).Value = ""
                Else
                    dbg.Item("CHEQUE", e.RowIndex).Value = strzeron(CInt(troca_valor), 6)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The order matters: consiste_campos fills CHAVEFORMA, FORMACHEQUE, CHAVECONTA and wn_totpago,
    ''' which consiste_cheque and the inserts read. The database cheque check is skipped for
    ''' tipolanca 2 because those payment rows already exist.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Not consiste_campos() Then
            Exit Sub
        End If

        If ds.Tables("detpagar").Rows(0)("tipolanca") <> 2 Then
            If Not consiste_cheque() Then
                Exit Sub
            End If
        End If

        ' Math.Abs shows over- and underpayment alike, e.g. valord 100 paid 95 or 105 both prompt
        ' about 5,00.
        If wn_totpago <> ds.Tables("detpagar").Rows(0).Item("valord") Then
            If MsgBox("Existe uma diferença de R$ " & Format(Math.Abs(ds.Tables("detpagar").Rows(0).Item("valord") - wn_totpago), "###,##0.00") & _
                      " entre o valor a pagar e o valor pago. Confirma baixa mesmo assim ?", MsgBoxStyle.YesNo, "Diferença de Valor") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        If MsgBox("Confirma Baixa ?", MsgBoxStyle.YesNo, "Confirmar") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Marks the installment as paid with the chosen date and the grid total.
        Dim CMDUPDDETPAGAR As New OleDbCommand
        CMDUPDDETPAGAR.Connection = cn
        CMDUPDDETPAGAR.CommandText = "update detpagar set dtpagto=@pdtpagto,vlpago=@pvlpago,status='P' where chavedpagar=@pchavedpagar"
        CMDUPDDETPAGAR.Parameters.Add("pdtpagto", OleDbType.Date)
        CMDUPDDETPAGAR.Parameters.Add("pvlpago", OleDbType.Double)
        CMDUPDDETPAGAR.Parameters.Add("pchavedpagar", OleDbType.Integer)
        CMDUPDDETPAGAR.Parameters("pdtpagto").Value = dtePagto.DateTime
        CMDUPDDETPAGAR.Parameters("pvlpago").Value = wn_totpago
        CMDUPDDETPAGAR.Parameters("pchavedpagar").Value = ds.Tables("detpagar").Rows(0).Item("chavedpagar")

        ' Run once per grid row; the parameter values are reset on each pass.
        Dim CMDINSPAGPAGAR As New OleDbCommand
        CMDINSPAGPAGAR.Connection = cn
        CMDINSPAGPAGAR.CommandText = "insert into pagpagar (chavedpagar,codtipopagamento,contadebitada,valor,chequepagto,chequecompensado,emissaocheque) values " & _
                "(@pchavedpagar,@pcodtipopagamento,@pcontadebitada,@pvalor,@pchequepagto,@pchequecompensado,@pemissaocheque)"
        CMDINSPAGPAGAR.Parameters.Add("pchavedpagar", OleDbType.Integer)
        CMDINSPAGPAGAR.Parameters.Add("pcodtipopagamento", OleDbType.Integer)
        CMDINSPAGPAGAR.Parameters.Add("pcontadebitada", OleDbType.Integer)
        CMDINSPAGPAGAR.Parameters.Add("pvalor", OleDbType.Double)
        CMDINSPAGPAGAR.Parameters.Add("pchequepagto", OleDbType.VarChar)
        CMDINSPAGPAGAR.Parameters.Add("pchequecompensado", OleDbType.VarChar)
        CMDINSPAGPAGAR.Parameters.Add("pemissaocheque", OleDbType.Date)

        ' Used only for tipolanca 2 with the cleared box ticked, flagging the one pagpagar row
        ' loaded at startup.
        Dim cmdupdcompensado As New OleDbCommand
        cmdupdcompensado.Connection = cn
        cmdupdcompensado.CommandText = "update pagpagar set chequecompensado='S' where chaveppagar=@pchaveppagar"
        cmdupdcompensado.Parameters.Add("pchaveppagar", OleDbType.Integer)

        ' Copies the loaded header field by field, except that the issue date becomes the payment
        ' date.
        Dim CMDINSCABPAGAR As New OleDbCommand
        CMDINSCABPAGAR.Connection = cn
        CMDINSCABPAGAR.CommandText = "insert into cabpagar " & _
                    "(chavecusto,chavegrupo,chaveconta,codfor,ndocc,dtemissao,valorc,qtdparcelas,obs,automatico,tipolanca,ultimaparcela) values " & _
                    "(@pchavecusto,@pchavegrupo,@pchaveconta,@pcodfor,@pndocc,@pdtemissao,@pvalorc,@pqtdparcelas,@pobs,@pautomatico,@ptipolanca,@pultimaparcela)"
        CMDINSCABPAGAR.Parameters.Add("pchavecusto", OleDbType.Integer)
        CMDINSCABPAGAR.Parameters.Add("pchavegrupo", OleDbType.Integer)
        CMDINSCABPAGAR.Parameters.Add("pchaveconta", OleDbType.Integer)
        CMDINSCABPAGAR.Parameters.Add("pcodfor", OleDbType.Integer)
        CMDINSCABPAGAR.Parameters.Add("pndocc", OleDbType.VarChar)
        CMDINSCABPAGAR.Parameters.Add("pdtemissao", OleDbType.Date)
        CMDINSCABPAGAR.Parameters.Add("pvalorc", OleDbType.Double)
        CMDINSCABPAGAR.Parameters.Add("pqtdparcelas", OleDbType.Integer)
        CMDINSCABPAGAR.Parameters.Add("pobs", OleDbType.VarChar)
        CMDINSCABPAGAR.Parameters.Add("pautomatico", OleDbType.VarChar)
        CMDINSCABPAGAR.Parameters.Add("ptipolanca", OleDbType.Integer)
        CMDINSCABPAGAR.Parameters.Add("pultimaparcela", OleDbType.Integer)
        With ds.Tables("cabpagar").Rows(0)
            CMDINSCABPAGAR.Parameters("pchavecusto").Value = .Item("chavecusto")
            CMDINSCABPAGAR.Parameters("pchavegrupo").Value = .Item("chavegrupo")
            CMDINSCABPAGAR.Parameters("pchaveconta").Value = .Item("chaveconta")
            CMDINSCABPAGAR.Parameters("pcodfor").Value = .Item("codfor")
            CMDINSCABPAGAR.Parameters("pndocc").Value = .Item("ndocc")
            CMDINSCABPAGAR.Parameters("pdtemissao").Value = dtePagto.DateTime
            CMDINSCABPAGAR.Parameters("pvalorc").Value = .Item("valorc")
            CMDINSCABPAGAR.Parameters("pqtdparcelas").Value = .Item("qtdparcelas")
            CMDINSCABPAGAR.Parameters("pobs").Value = .Item("obs")
            CMDINSCABPAGAR.Parameters("pautomatico").Value = .Item("automatico")
            CMDINSCABPAGAR.Parameters("ptipolanca").Value = .Item("tipolanca")
            CMDINSCABPAGAR.Parameters("pultimaparcela").Value = .Item("ultimaparcela")
        End With

        ' Creates the next installment under the copied header; its header key is set only after
        ' that header has been inserted.
        Dim CMDINSDETPAGAR As New OleDbCommand
        CMDINSDETPAGAR.Connection = cn
        CMDINSDETPAGAR.CommandText = "insert into detpagar (chavecpagar,nparcela,ndocd,dtvenc,valord,status,recebido) " & _
                    "values (@pchavecpagar,@pnparcela,@pndocd,@pdtvenc,@pvalord,'A','S')"
        CMDINSDETPAGAR.Parameters.Add("pchavecpagar", OleDbType.Integer)
        CMDINSDETPAGAR.Parameters.Add("pnparcela", OleDbType.Integer)
        CMDINSDETPAGAR.Parameters.Add("pndocd", OleDbType.VarChar)
        CMDINSDETPAGAR.Parameters.Add("pdtvenc", OleDbType.Date)
        CMDINSDETPAGAR.Parameters.Add("pvalord", OleDbType.Double)

        With ds.Tables("detpagar").Rows(0)
            CMDINSDETPAGAR.Parameters("pnparcela").Value = .Item("nparcela")
            CMDINSDETPAGAR.Parameters("pndocd").Value = .Item("ndocd")
            ' The due date is passed through maisummes; number, document and value are copied from
            ' the current installment.
            CMDINSDETPAGAR.Parameters("pdtvenc").Value = maisummes(.Item("dtvenc"))
            CMDINSDETPAGAR.Parameters("pvalord").Value = .Item("valord")
        End With

        Dim CMDSELULTIMOPAGAR As New OleDbCommand
        CMDSELULTIMOPAGAR.Connection = cn
        ' Run after the header insert in the same transaction to get the new header's key; this
        ' needs the new header to have the highest chavecpagar.
        CMDSELULTIMOPAGAR.CommandText = "select top 1 chavecpagar from cabpagar order by chavecpagar desc"

        ' If the connection cannot open, nothing has started and the method stops after the error
        ' routine.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        ' All six commands share one transaction, so either every write commits or the rollback
        ' below undoes them together.
        Dim t_banco As OleDbTransaction = cn.BeginTransaction
        CMDUPDDETPAGAR.Transaction = t_banco
        CMDINSPAGPAGAR.Transaction = t_banco
        cmdupdcompensado.Transaction = t_banco
        CMDINSCABPAGAR.Transaction = t_banco
        CMDINSDETPAGAR.Transaction = t_banco
        CMDSELULTIMOPAGAR.Transaction = t_banco

        Try
            CMDUPDDETPAGAR.ExecuteNonQuery()

            ' For tipolanca 2 the payment rows already exist; at most the cleared flag is set.
            If ds.Tables("detpagar").Rows(0)("tipolanca") = 2 Then
                If chkCompensado.Checked Then
                    cmdupdcompensado.Parameters("pchaveppagar").Value = ds.Tables("pagpagar").Rows(0).Item("chaveppagar")
                    cmdupdcompensado.ExecuteNonQuery()
                End If
            Else
                CMDINSPAGPAGAR.Parameters("pchavedpagar").Value = ds.Tables("detpagar").Rows(0).Item("chavedpagar")
                For i As Integer = 0 To dbg.Rows.Count - 1
                    ' The key columns read here were filled by consiste_campos during this same
                    ' click.
                    CMDINSPAGPAGAR.Parameters("pcodtipopagamento").Value = CInt(dbg.Item("chaveforma", i).Value)
                    CMDINSPAGPAGAR.Parameters("pcontadebitada").Value = valorc(dbg.Item("chaveconta", i).Value)
                    CMDINSPAGPAGAR.Parameters("pvalor").Value = valorc(dbg.Item("VALORPAGO", i).Value)

                    ' Cheque rows store the number, the cleared flag from the checkbox and the
                    ' payment date as issue date; other rows store an empty number, 'N' and a null
                    ' date.
                    If dbg.Item("formacheque", i).Value = "S" Then
                        CMDINSPAGPAGAR.Parameters("pchequepagto").Value = dbg.Item("cheque", i).Value
                        If chkCompensado.Checked Then
                            CMDINSPAGPAGAR.Parameters("pchequecompensado").Value = "S"
                        Else
                            CMDINSPAGPAGAR.Parameters("pchequecompensado").Value = "N"
                        End If
                        CMDINSPAGPAGAR.Parameters("pemissaocheque").Value = dtePagto.DateTime
                    Else
                        CMDINSPAGPAGAR.Parameters("pchequepagto").Value = ""
                        CMDINSPAGPAGAR.Parameters("pchequecompensado").Value = "N"
                        CMDINSPAGPAGAR.Parameters("pemissaocheque").Value = DBNull.Value
                    End If
                    CMDINSPAGPAGAR.ExecuteNonQuery()
                Next
            End If

            ' Only automatic headers produce the header copy and its follow-up installment.
            If ds.Tables("cabpagar").Rows(0)("automatico") = "S" Then
                CMDINSCABPAGAR.ExecuteNonQuery()
                CMDINSDETPAGAR.Parameters("pchavecpagar").Value = CMDSELULTIMOPAGAR.ExecuteScalar
                CMDINSDETPAGAR.ExecuteNonQuery()
            End If
            t_banco.Commit()
            cn.Close()
            ' wl_confirma tells the caller the payment was saved before the form is disposed.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' Any failure in the writes undoes all of them.
            t_banco.Rollback()
            erro_comum()
        End Try

    End Sub

    ''' <summary>
    ''' Checks the grid row by row and stops at the first problem, naming the 1-based row. Along the
    ''' way it fills the hidden key and flag columns from the combo selections and totals
    ''' wn_totpago. A second pass rejects any cheque used twice in the grid.
    ''' </summary>
    Function consiste_campos() As Boolean
        Dim indice As Integer
        Dim wc_cheque As String

        ' Sets an upper bound on the payment date.
        If dtePagto.DateTime > "31/12/2070" Then
            mensagem("Data de pagamento inválida.")
            dtePagto.Focus()
            Return False
        End If

        Dim cb As New DataGridViewComboBoxColumn
        ' Reset so that repeated confirm clicks do not add up old totals.
        wn_totpago = 0

        For I As Integer = 0 To dbg.Rows.Count - 1
            If Trim(dbg.Item("FORMA", I).Value) = "" Then
                mensagem("Forma de pagamento não informada para a linha " & Trim(Str(I + 1)) & ".")
                Return False
            End If

            If Trim(dbg.Item("CONTA", I).Value) = "" Then
                mensagem("Conta debitada não informada para a linha " & Trim(Str(I + 1)) & ".")
                Return False
            End If

            If valorc(dbg.Item("VALORPAGO", I).Value) = 0 Then
                mensagem("Valor pago da parcela referente a linha " & Trim(Str(I + 1)) & " inválido.")
                Return False
            End If

            cb = dbg.Columns("forma")
            ' FORMA index maps straight to the tipopagamento row, e.g. the third item, index 2, is
            ' row 2.
            indice = cb.Items.IndexOf(dbg.Item("forma", I).Value)

            dbg.Item("CHAVEFORMA", I).Value = ds.Tables("tipopagamento").Rows(indice).Item("chavetipopagto")
            dbg.Item("FORMACHEQUE", I).Value = ds.Tables("tipopagamento").Rows(indice).Item("icheque")
            dbg.Item("FORMATERCEIROS", I).Value = ds.Tables("tipopagamento").Rows(indice).Item("iterceiros")

            cb = dbg.Columns("conta")
            ' Index 0 is the placeholder and gives empty keys; index 3 maps to contacorrente row
            ' 2.
            indice = cb.Items.IndexOf(dbg.Item("CONTA", I).Value)
            If indice = 0 Then
                dbg.Item("CHAVECONTA", I).Value = ""
                dbg.Item("CONTACAIXA", I).Value = ""
            Else
                dbg.Item("CHAVECONTA", I).Value = ds.Tables("contacorrente").Rows(indice - 1).Item("chave")
                dbg.Item("CONTACAIXA", I).Value = ds.Tables("contacorrente").Rows(indice - 1).Item("caixa")
            End If

            ' Cheque payments need a number and a real account, and that account may not be a cash
            ' account.
            If dbg.Item("FORMACHEQUE", I).Value = "S" Then
                If dbg.Item("CHEQUE", I).Value = "" Then
                    mensagem("Número do cheque deve ser informado para a linha " & Trim(Str(I + 1)) & ".")
                    Return False
                End If
                If dbg.Item("CHAVECONTA", I).Value.ToString = "" Then
                    mensagem("Conta do cheque deve ser informada para a linha " & Trim(Str(I + 1)) & ".")
                    Return False
                End If
                If dbg.Item("CONTACAIXA", I).Value = "S" Then
                    mensagem("Conta do tipo 'Caixa' não pode ser utilizada para emitir cheques. Corrigir a linha " & Trim(Str(I + 1)) & ".")
                    Return False
                End If
            End If

            ' Third-party cheque payments take no cheque number and must keep the placeholder
            ' account.
            If dbg.Item("FORMATERCEIROS", I).Value = "S" Then
                If dbg.Item("CHEQUE", I).Value <> "" Then
                    mensagem("Não pode ser informado número do cheque para pagamento com cheques de terceiros. Utilize a rotina para relacionar cheques de terceiros utilizados em um pagamento. Corrigir a linha " & Trim(Str(I + 1)) & ".")
                    Return False
                End If
                If dbg.Item("CHAVECONTA", I).Value.ToString <> "" Then
                    mensagem("Conta debitada deve ficar com status de 'NÃO INFORMADO' para a linha " & Trim(Str(I + 1)) & ".")
                    Return False
                End If
            End If

            ' Non-cheque payment types may not carry a cheque number.
            If dbg.Item("FORMACHEQUE", I).Value <> "S" Then
                If dbg.Item("CHEQUE", I).Value <> "" Then
                    mensagem("Não pode ser informado número do cheque para forma de pagamento " & dbg.Item("FORMA", I).Value & ". Corrigir a linha " & Trim(Str(I + 1)) & ".")
                    Return False
                End If
            End If

            ' Only rows that passed every check reach the total, and any failed row returns before
            ' this.
            wn_totpago = wn_totpago + valorc(dbg.Item("VALORPAGO", I).Value)

        Next

        ' Compares every pair of rows on cheque number joined with the account key through strzero
        ' with width 5. The same number on two different accounts passes, while the same number
        ' and account on rows 1 and 3 stops at the first match. Rows without a cheque are skipped.
        For I As Integer = 0 To dbg.Rows.Count - 1
            If Trim(dbg.Item("CHEQUE", I).Value) = "" Then
                wc_cheque = ""
            Else
                wc_cheque = dbg.Item("CHEQUE", I).Value & strzero(dbg.Item("CHAVECONTA", I).Value, 5)
            End If
            For II As Integer = 0 To dbg.Rows.Count - 1
                If I <> II Then
                    If wc_cheque <> "" Then
                        If wc_cheque = dbg.Item("CHEQUE", II).Value & strzero(dbg.Item("CHAVECONTA", II).Value, 5) Then
                            mensagem("O cheque " & dbg.Item("CHEQUE", II).Value & " da conta " & dbg.Item("CONTA", II).Value & " não pode ser utilizado mais de uma vez.")
                            Return False
                        End If
                    End If
                End If
            Next
        Next

        Return True

    End Function

    ''' <summary>
    ''' For each cheque row, looks for an existing pagpagar row with the same account and number;
    ''' any hit means the cheque was already issued. The connection is closed on both exits.
    ''' </summary>
    Function consiste_cheque() As Boolean
        Dim cmdpagpagar As New OleDbCommand
        cmdpagpagar.Connection = cn
        cmdpagpagar.CommandText = "select chaveppagar from pagpagar where contadebitada=@pcontadebitada and chequepagto=@pchequepagto"
        cmdpagpagar.Parameters.Add("pcontadebitada", OleDbType.Integer)
        cmdpagpagar.Parameters.Add("pchequepagto", OleDbType.VarChar)
        Dim drpagpagar As OleDbDataReader
        Dim stRetorno As Boolean = True

        abrir_cn()

        For I As Integer = 0 To dbg.Rows.Count - 1
            If dbg.Item("FORMACHEQUE", I).Value = "S" Then
                cmdpagpagar.Parameters("pcontadebitada").Value = CInt(dbg.Item("CHAVECONTA", I).Value)
                cmdpagpagar.Parameters("pchequepagto").Value = dbg.Item("CHEQUE", I).Value
                drpagpagar = cmdpagpagar.ExecuteReader
                If drpagpagar.Read Then
                    stRetorno = False
                End If
                ' The reader is closed before the next ExecuteReader because all queries share one
                ' connection.
                drpagpagar.Close()
                If Not stRetorno Then
                    cn.Close()
                    mensagem("Cheque " & dbg.Item("CHEQUE", I).Value & " da conta " & dbg.Item("conta", I).Value & " já foi emitido. Não pode ser emitido novamente.")
                    Return False
                End If

            End If
        Next
        cn.Close()
        Return True
    End Function

    ''' <summary>
    ''' Changing the count does not rebuild the grid by itself, so typed rows stay until Montar is
    ''' clicked.
    ''' </summary>
    Private Sub cmbParcelas_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParcelas.EditValueChanged
        cmdMontar.Enabled = True
    End Sub

    Private Sub dtePagto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtePagto.KeyPress
        muda_enter(e, dbg)
    End Sub

    ''' <summary>
    ''' With a single row, Enter moves to the next column of row 0 only when it is visible; a hidden
    ''' next column leaves the cursor in place.
    ''' </summary>
    Private Sub dbg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dbg.KeyPress
        If dbg.Rows.Count = 1 Then
            If e.KeyChar = Convert.ToChar(Keys.Return) Then
                If dbg.CurrentCell.ColumnIndex < dbg.ColumnCount - 1 Then
                    If dbg.Item(dbg.CurrentCell.ColumnIndex + 1, 0).Visible = True Then
                        dbg.CurrentCell = dbg.Item(dbg.CurrentCell.ColumnIndex + 1, 0)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub dbg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellContentClick

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Help reads the calling form's name from wc_formhelp, so it is set before frmHelp opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
