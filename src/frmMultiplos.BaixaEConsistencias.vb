'19/9/7 - CONSISTIR_CAMPOS
'22/7/7 - ATUALIZAÇÃO DO DATAEDIT E LABTOTAL QDO HOUVE INCLUSÃO ( DBG_ROWSINSERTED )
'14/7/7 - CARREGA_GRID E DBG_DOUBLECLICK
'11/7/7 - INCLUSÃO NA TABELA DETPAGAR E CABPAGAR
'10/7/7 - INCLUSÃO DOS VALORES PAGOS NO DBG2
'5/7/7 - CONSISTIR_IGUAL

'MIDIAS SERÁ NECESSÁRIO SELECIONAR SOMENTE AS PARCELAS
'QUE DEVEM SER PAGAS, NÃO PODE SER SELECIONADO AS QUE 
'AINDA NÃO DEVEM SER PAGAS. O USUÁRIO INFORMARÁ AS 
'PARCELAS QUE ESTÃO SENDO INCLUÍDAS E DEPOIS INFORMARÁ
'A DATA QUE AS PARCELAS SERÃO PAGAS

'EsT ROTINA PAGA VARIOS CPAGAR, UMA PARCELA CADA
'TANTO NO CASO 1 E 2
'
'NESTE FORM É PRECISO SELECIONAR TODAS AS PARCELAS
'DESEJADAS 

Imports System.Data.OleDb
Partial Public Class frmMultiplos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pays several payable installments in one batch. The confirm handler first runs
    ''' consiste_campos and, when wn_auxvarint is 1, consiste_igual; both show a message and return
    ''' False to stop the run. It then opens the shared connection cn and, inside one transaction,
    ''' processes each row listed in dbg2: it marks the installment paid, inserts a payment row, and
    ''' for rows flagged automatic copies the source header and installment into a new payable. The
    ''' other handlers fill and mark the selection grid dbg, pad the cheque number and open help.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Validation runs before any command is built or the connection is opened, so a rejected
        ' form writes nothing.
        If consiste_campos() = False Then Exit Sub
        If wn_auxvarint = 1 Then
            ' Only when wn_auxvarint is 1 is the cheque number checked against earlier payments
            ' from the same debit account.
            If consiste_igual() = False Then Exit Sub
        End If
        If MsgBox("Confirma Baixa ?", vbYesNo, "Confirmar") = vbNo Then Exit Sub
        'A BAIXA TAMBÉM REALIZA A INCLUSÃO DA CONTA
        Dim cmdupdatedpagar As New OleDbCommand
        cmdupdatedpagar.Connection = cn
        ' The OleDb provider binds parameters by position, not by name, so each Add must follow
        ' the order of the placeholders in the SQL text.
        cmdupdatedpagar.CommandText = "update detpagar set dtpagto=@pdtpagto,vlpago=@pvlpago,status='P' where chavedpagar=@pchavedpagar"
        cmdupdatedpagar.Parameters.Add("pdtpagto", OleDbType.Date)
        cmdupdatedpagar.Parameters.Add("pvlpago", OleDbType.Double)
        cmdupdatedpagar.Parameters.Add("pchavedpagar", OleDbType.Integer)


        'INSERT TABELA PAGAR
        Dim cmdpagar As New OleDbCommand
        cmdpagar.Connection = cn
        ' Each payment row points at the paid installment through chavedpagar, so each dbg2 row
        ' yields exactly one pagpagar row.
        cmdpagar.CommandText = "insert into pagpagar (chavedpagar,codtipopagamento,contadebitada,valor,chequepagto,chequecompensado,multiplo,emissaocheque) values (@pchavedpagar,@pcodtipopagamento,@pcontadebitada,@pvalor,@pchequepagto,@pchequecompensado,@pmultiplo,@pemissaocheque)"
        cmdpagar.Parameters.Add("pchavedpagar", OleDbType.Integer)
        cmdpagar.Parameters.Add("pcodtipopagamento", OleDbType.Integer)
        cmdpagar.Parameters.Add("pcontadebitada", OleDbType.Integer)
        cmdpagar.Parameters.Add("pvalor", OleDbType.Double)
        cmdpagar.Parameters.Add("pchequepagto", OleDbType.VarChar)
        cmdpagar.Parameters.Add("pchequecompensado", OleDbType.VarChar)
        cmdpagar.Parameters.Add("pmultiplo", OleDbType.VarChar)
        cmdpagar.Parameters.Add("pemissaocheque", OleDbType.Date)

        'SELECT CABPAGAR (PARA PEGAR OS DADOS DE AUTOMÁTICOS)
        Dim cmdcselect As New OleDbCommand
        cmdcselect.Connection = cn
        ' Header and installment reads are used only for rows flagged automatic, to copy their
        ' data into the new payable.
        cmdcselect.CommandText = "select * from cabpagar where chavecpagar=@pchavecpagar"
        cmdcselect.Parameters.Add("pchavecpagar", OleDbType.Integer)
        'SELECT DETPAGAR (PARA PEGAR OS DADOS DE AUTOMÁTICOS)
        Dim cmddselect As New OleDbCommand
        cmddselect.Connection = cn
        cmddselect.CommandText = "select * from detpagar where chavedpagar=@pchavedpagar"
        cmddselect.Parameters.Add("pchavedpagar", OleDbType.Integer)


        'INSERT CABPAGAR
        Dim cmdcpagar As New OleDbCommand
        cmdcpagar.Connection = cn
        ' The new header copies every column of the source header except dtemissao, which becomes
        ' the payment date.
        cmdcpagar.CommandText = "insert into cabpagar (chavecusto,chavegrupo,chaveconta,codfor,ndocc,dtemissao,valorc,qtdparcelas,obs,automatico,tipolanca,ultimaparcela) values (@pchavecusto,@pchavegrupo,@pchaveconta,@pcodfor,@pndocc,@pdtemissao,@pvalorc,@pqtdparcelas,@pobs,@pautomatico,@ptipolanca,@pultimaparcela)"
        cmdcpagar.Parameters.Add("pchavecusto", OleDbType.Integer)
        cmdcpagar.Parameters.Add("pchavegrupo", OleDbType.Integer)
        cmdcpagar.Parameters.Add("pchaveconta", OleDbType.Integer)
        cmdcpagar.Parameters.Add("pcodfor", OleDbType.Integer)
        cmdcpagar.Parameters.Add("pndocc", OleDbType.VarChar)
        cmdcpagar.Parameters.Add("pdtemissao", OleDbType.Date)
        cmdcpagar.Parameters.Add("pvalorc", OleDbType.Double)
        cmdcpagar.Parameters.Add("pqtdparcelas", OleDbType.Integer)
        cmdcpagar.Parameters.Add("pobs", OleDbType.VarChar)
        cmdcpagar.Parameters.Add("pautomatico", OleDbType.VarChar)
        cmdcpagar.Parameters.Add("ptipolanca", OleDbType.Integer)
        cmdcpagar.Parameters.Add("pultimaparcela", OleDbType.Integer)
        'INSERT DETPAGAR
        Dim cmddpagar As New OleDbCommand
        cmddpagar.Connection = cn
        ' Every recreated installment starts with status 'A' and recebido 'S'. Its header key is
        ' filled in later from cmdselect.
        cmddpagar.CommandText = "insert into detpagar (chavecpagar,nparcela,ndocd,dtvenc,valord,status,recebido) values (@pchavecpagar,@pnparcela,@pndocd,@pdtvenc,@pvalord,'A','S')"
        cmddpagar.Parameters.Add("pchavecpagar", OleDbType.Integer)
        cmddpagar.Parameters.Add("pnparcela", OleDbType.Integer)
        cmddpagar.Parameters.Add("pndocd", OleDbType.VarChar)
        cmddpagar.Parameters.Add("pdtvenc", OleDbType.Date)
        cmddpagar.Parameters.Add("pvalord", OleDbType.Double)
        'SELECT TOP 1 CHAVECPAGAR
        Dim cmdselect As New OleDbCommand
        cmdselect.Connection = cn
        ' The highest chavecpagar is read right after cmdcpagar runs in the same transaction, and
        ' it is used as the key of the header just inserted.
        cmdselect.CommandText = "select top 1 chavecpagar from cabpagar order by chavecpagar desc"
        Dim da As OleDbDataAdapter
        Try
            ' If the connection cannot be opened, the common error is shown and the method leaves
            ' before any transaction exists.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        'INICIA TRANSAÇÃO
        Dim tran As OleDbTransaction
        ' Every command gets the transaction because OleDb rejects a command that runs on a
        ' connection with a pending local transaction but has no Transaction set.
        tran = cn.BeginTransaction
        cmdupdatedpagar.Transaction = tran
        cmdpagar.Transaction = tran
        cmdcselect.Transaction = tran
        cmddselect.Transaction = tran
        cmdcpagar.Transaction = tran
        cmddpagar.Transaction = tran
        cmdselect.Transaction = tran
        Try
        Dim la As Integer
        ' Each dbg2 row is one installment to settle. CHAVECONTA2 holds its detpagar key and
        ' chavecpagar2 holds its header key.
        For la = 0 To dbg2.Rows.Count - 1
            '1º - LOCALIZAR O DPAGAR
            '2º - PARA CADA REGISTRO ENCONTRADO: ATUALIZAR O DPAGAR, INSERIR NO PAGAR 
            cmdupdatedpagar.Parameters.Item("pdtpagto").Value = dtePagto.DateTime
            ' The amount from Rotinas.valorc on VALORPAGO is written both as vlpago here and as
            ' valor in pagpagar, so the two records agree.
            cmdupdatedpagar.Parameters.Item("pvlpago").Value = Rotinas.valorc(dbg2.Item("VALORPAGO", la).Value)
            cmdupdatedpagar.Parameters.Item("pchavedpagar").Value = CInt(dbg2.Item("CHAVECONTA2", la).Value)
            cmdupdatedpagar.ExecuteNonQuery()

            cmdpagar.Parameters.Item("pchavedpagar").Value = CInt(dbg2.Item("CHAVECONTA2", la).Value)
            ' Payment type and debit account are read by the combos' SelectedIndex, so the combo
            ' item order must match the row order of the formas and contacorrente tables.
            cmdpagar.Parameters.Item("pcodtipopagamento").Value = ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("chavetipopagto")
            cmdpagar.Parameters.Item("pcontadebitada").Value = ds.Tables("contacorrente").Rows(cmbContaDebitada.SelectedIndex).Item("chave")
            cmdpagar.Parameters.Item("pvalor").Value = Rotinas.valorc(dbg2.Item("VALORPAGO", la).Value)
            ' In cheque mode the row stores the cheque number, the compensated flag and multiplo
            ' 'S'. Otherwise it stores a blank cheque, 'N' and 'N'. The emission date is the
            ' payment date in both cases.
            If wn_auxvarint = 1 Then
                cmdpagar.Parameters.Item("pchequepagto").Value = txtCheque.Text
                If chkCompensado.Checked Then
                    cmdpagar.Parameters.Item("pchequecompensado").Value = "S"
                Else
                    cmdpagar.Parameters.Item("pchequecompensado").Value = "N"
                End If
                cmdpagar.Parameters.Item("pemissaocheque").Value = dtePagto.DateTime
                cmdpagar.Parameters.Item("pmultiplo").Value = "S"
            Else
                cmdpagar.Parameters.Item("pchequepagto").Value = ""
                cmdpagar.Parameters.Item("pchequecompensado").Value = "N"
                cmdpagar.Parameters.Item("pmultiplo").Value = "N"
                cmdpagar.Parameters.Item("pemissaocheque").Value = dtePagto.DateTime
            End If

            cmdpagar.ExecuteNonQuery()


            ' Trim allows for padding in the automatico2 cell. Only an exact 'S' triggers the copy
            ' of header and installment.
            If Trim(dbg2.Item("automatico2", la).Value) = "S" Then

                ' The table is cleared before Fill so that Rows(0) is the header just read, not a
                ' row left from an earlier loop pass.
                ds.Tables("autocabpagar").Rows.Clear()
                da = New OleDbDataAdapter(cmdcselect)
                ' The parameter is set after the adapter is built. This works because Fill reads
                ' parameter values when it executes.
                cmdcselect.Parameters.Item("pchavecpagar").Value = CInt(dbg2.Item("chavecpagar2", la).Value)
                da.Fill(ds.Tables("autocabpagar"))

                With ds.Tables("autocabpagar").Rows(0)
                    'INSERE O CABPAGAR AUTOMÁTICO
                    cmdcpagar.Parameters.Item("pchavecusto").Value = .Item("chavecusto")
                    cmdcpagar.Parameters.Item("pchavegrupo").Value = .Item("chavegrupo")
                    cmdcpagar.Parameters.Item("pchaveconta").Value = .Item("chaveconta")
                    cmdcpagar.Parameters.Item("pcodfor").Value = .Item("codfor")
                    cmdcpagar.Parameters.Item("pndocc").Value = .Item("ndocc")
                    ' The copied header is dated on the payment date, not the original emission
                    ' date.
                    cmdcpagar.Parameters.Item("pdtemissao").Value = dtePagto.DateTime
                    cmdcpagar.Parameters.Item("pvalorc").Value = .Item("valorc")
                    cmdcpagar.Parameters.Item("pqtdparcelas").Value = .Item("qtdparcelas")
                    cmdcpagar.Parameters.Item("pobs").Value = .Item("obs")
                    cmdcpagar.Parameters.Item("pautomatico").Value = .Item("automatico")
                    cmdcpagar.Parameters.Item("ptipolanca").Value = .Item("tipolanca")
                    cmdcpagar.Parameters.Item("pultimaparcela").Value = .Item("ultimaparcela")
                End With

                cmdcpagar.ExecuteNonQuery()

                'INSERE O DETPAGAR AUTOMATICO
                'PEGA A ÚLTIMA CHAVECPAGAR REGISTRADA
                cmddpagar.Parameters.Item("pchavecpagar").Value = cmdselect.ExecuteScalar

                'INICIALIZAR O ADAPTER E O DATASET
                ds.Tables("autodetpagar").Rows.Clear()
                ' The source installment is looked up by the same detpagar key that was just
                ' marked paid.
                da = New OleDbDataAdapter(cmddselect)
                cmddselect.Parameters.Item("pchavedpagar").Value = CInt(dbg2.Item("chaveconta2", la).Value)
                ' As with the header, the table is cleared first, so Rows(0) is this row's
                ' installment.
                da.Fill(ds.Tables("autodetpagar"))
                With ds.Tables("autodetpagar").Rows(0)
                    cmddpagar.Parameters.Item("pnparcela").Value = .Item("nparcela")
                    cmddpagar.Parameters.Item("pndocd").Value = .Item("ndocd")
                    ' The new due date is the source due date passed through Rotinas.maisummes.
                    ' Number, document and value are copied unchanged.
                    cmddpagar.Parameters.Item("pdtvenc").Value = Rotinas.maisummes(.Item("dtvenc"))
                    cmddpagar.Parameters.Item("pvalord").Value = .Item("valord")
                End With
                cmddpagar.ExecuteNonQuery()
            End If
        Next
        ' The commit happens only after every row has succeeded. Any exception rolls back all
        ' updates and inserts of the batch, closes cn and shows the common error.
        tran.Commit()
        Catch ex As Exception
            tran.Rollback()
            cn.Close()
            erro_comum()
            Exit Sub
        End Try
        cn.Close()
        ' wl_confirma is set before the form is disposed, so the caller can tell the batch was
        ' saved.
        wl_confirma = True
        Rotinas.mensagem("Baixa efetuada com sucesso.")
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Returns False at the first rule broken, after showing its message. The rules are: a cheque
    ''' number in cheque mode, at least one row in dbg2, no row paying 0, and a nonzero calCheque
    ''' total.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        If wn_auxvarint = 1 Then
            If txtCheque.Text = "" Then
                Rotinas.mensagem("Informe o número do cheque que está sendo emitido.")
                txtCheque.Focus()
                Return False
            End If
        End If

        ' An empty dbg2 would otherwise run the batch with nothing to pay.
        If dbg2.Rows.Count = 0 Then
            Rotinas.mensagem("Não foi incluida nenhuma conta na relação de pagamento.")
            Return False
        End If
        Dim la As Integer
        'CONSISTE SE TEM VALOR ZERADO
        For la = 0 To dbg2.Rows.Count - 1
            ' One zero-valued row is enough to reject the whole batch.
            If Rotinas.valorc(dbg2.Item("VALORPAGO", la).Value) = 0 Then
                Rotinas.mensagem("Existem contas com valor pago 0,00. As contas a serem pagas devem ter valores pagos diferentes de 0,00.")
                Return False
            End If
        Next
        ' The same zero-total rule gives a cheque message or a general message depending on
        ' wn_auxvarint.
        If calCheque.Value = 0 Then
            If wn_auxvarint = 1 Then
                Rotinas.mensagem("Cheque com valor 0,00 não pode ser emitido.")
            Else
                Rotinas.mensagem("Valor total do pagamento não pode ser 0,00")
            End If
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' A cheque number counts as used if any pagpagar row has the same number for the selected
    ''' debit account. Finding one returns False.
    ''' </summary>
    Public Function consiste_igual() As Boolean
        Dim cmdachacheque As New OleDbCommand
        cmdachacheque.Connection = cn
        cmdachacheque.CommandText = "select chaveppagar from pagpagar where contadebitada=@pcontadebitada and chequepagto=@pchavepagto"
        cmdachacheque.Parameters.Add("pcontadebitada", OleDbType.Integer)
        cmdachacheque.Parameters.Add("pchavepagto", OleDbType.VarChar)

        'TENTAR ABRIR A CONEXÃO
        Try
            abrir_cn()
            Dim dr As OleDbDataReader
            ' The account key comes from the contacorrente row at the combo's selected index, the
            ' same row the payment insert later uses.
            cmdachacheque.Parameters.Item("pcontadebitada").Value = ds.Tables("contacorrente").Rows(cmbContaDebitada.SelectedIndex).Item("chave")
            cmdachacheque.Parameters.Item("pchavepagto").Value = txtCheque.Text
            dr = cmdachacheque.ExecuteReader
            Dim wl_chequelivre As Boolean
            wl_chequelivre = False
            ' Only whether a row exists matters here; no column of the found row is read.
            If dr.Read Then
                wl_chequelivre = False
            Else
                wl_chequelivre = True
            End If
            dr.Close()
            If wl_chequelivre = False Then
                ' The connection is closed before the message is shown. The account name in the
                ' message comes from the same selected row.
                cn.Close()
                Rotinas.mensagem("Cheque " & txtCheque.Text & " da conta " & ds.Tables("contacorrente").Rows(cmbContaDebitada.SelectedIndex).Item("nome") & " já foi emitido. Não pode ser emitido novamente.")
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            ' Any error here shows the common error message and returns False, so the payment
            ' does not proceed.
            erro_comum()
            Return False
        End Try
    End Function
    Private Sub txtCheque_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCheque.LostFocus
        If txtCheque.Text = "" Then Exit Sub
        ' A non-empty number is passed through Rotinas.strzero with width 6 when the field loses
        ' focus, before consiste_igual compares it with stored cheque numbers.
        txtCheque.Text = Rotinas.strzero(txtCheque.Text, 6)
    End Sub
    'CARREGAR O DBG DE ACORDO COM O QUE FOI DIGITADO NO DOCUMENTO
    'COMO SO PODE TER UMA PARCELA, CASO HAJA MAIS DE UMA ENTÃO DEU ERRO E NÃO ENCONTROU NADA
    Private Sub txtDoc_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDoc.KeyPress

        ' Pressing Enter in the document field reloads the filtered dataset and then the grid.
        ' Other keys do nothing here.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            carrega_dataset_filtro()
            carrega_grid_filtro()
            ' When the filter finds exactly one row, that row is marked and focus moves to the
            ' include button, so Enter then selects it.
            If dbg.Rows.Count = 1 Then
                dbg.Item("MARCAR", 0).Value = True
                cmdIncluir.Focus()
            End If
        End If
    End Sub
    Private Sub cmdMarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMarcar.Click
        Dim la As Integer
        For la = 0 To dbg.Rows.Count - 1
            ' Sets MARCAR on every row of dbg; the clear button below does the reverse.
            dbg.Item("marcar", la).Value = True
        Next
        ' The marked total is recomputed after the bulk change, since setting the cells here does
        ' not update it.
        acerto_total_marcado()
    End Sub
    Private Sub cmdDesmarcar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDesmarcar.Click
        Dim la As Integer
        For la = 0 To dbg.Rows.Count - 1
            dbg.Item("marcar", la).Value = False
        Next
        acerto_total_marcado()
    End Sub
    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is given this form's trimmed name through wc_formhelp before it is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
