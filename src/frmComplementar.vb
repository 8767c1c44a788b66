''' <summary>
''' Records a complementary payment against a payable whose key is in wn_auxchavedpagar, and lets
''' the user correct the amounts of the payments already made. Load fills the grid of existing
''' payments and the two combos, and reads the total due from the row selected in frmConsultaPagas.
''' It refuses multiple payments. On confirm, consiste_campos validates the input and recomputes
''' wn_totpago, and consiste_cheque blocks a repeated cheque number. The user is warned when the new
''' total differs from the amount due. One transaction then inserts the new pagpagar row, rewrites
''' every grid payment's value and stores the new total in detpagar.
''' </summary>
Public Class frmComplementar
    ''' <summary>
    ''' Holds the pagpagar, contacorrente and tipopagamento tables; combo SelectedIndex values are
    ''' used directly as row indexes into tipopagamento and contacorrente, so the combos must keep
    ''' the tables' row order.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Amount due, read once in Load from the caller's current row and compared with wn_totpago on
    ''' confirm.
    ''' </summary>
    Dim wn_valorconta As Single
    ''' <summary>
    ''' Recomputed by consiste_campos as the sum of the grid values plus the new value; written to
    ''' detpagar.vlpago.
    ''' </summary>
    Dim wn_totpago As Single
    ''' <summary>
    ''' Stays True until Load finishes so cmbForma_SelectedIndexChanged ignores the -1 reset in
    ''' carrega_lancamento, which would otherwise index row -1.
    ''' </summary>
    Dim wl_primeira As Boolean = True

    Private Sub frmComplementar_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so focus returns to the payment date each time the form comes
        ' back to the front.
        dtePagto.Focus()
    End Sub
    Private Sub frmComplementar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables must exist before carrega_lancamento fills them by name.
        criar_tabela("pagpagar", ds)
        criar_tabela("contacorrente", ds)
        criar_tabela("tipopagamento", ds)

        '############################################
        'Carrega lançamentos do pagar
        '############################################
        dbg.Rows.Clear()
        ' The grid is cleared first because carrega_lancamento adds rows and addresses them by
        ' index starting at 0.
        carrega_lancamento()

        ' Columns 0, 1 and 3 are locked and greyed; column 2, the paid value handled in
        ' dbg_CellEndEdit, stays editable.
        dbg.Columns(0).ReadOnly = True
        dbg.Columns(1).ReadOnly = True
        dbg.Columns(3).ReadOnly = True

        dbg.Columns(0).DefaultCellStyle.BackColor = Color.Gainsboro
        dbg.Columns(1).DefaultCellStyle.BackColor = Color.Gainsboro
        dbg.Columns(3).DefaultCellStyle.BackColor = Color.Gainsboro

        dbg.ClearSelection()

        calValor.EditValue = Nothing
        txtCheque.Text = ""
        With frmConsultaPagas
            ' Depends on frmConsultaPagas having a current row whose index matches the same row in
            ' its cabpagar table.
            wn_valorconta = .ds.Tables("cabpagar").Rows(.dbg.CurrentRow.Index).Item("valord")
        End With
        ' With a pt-BR culture, 1234.5 shows as "Valor total a pagar: R$ 1.234,50".
        lblValor.Text = "Valor total a pagar: R$ " & Format(wn_valorconta, "###,###,##0.00")

        dtePagto.DateTime = Today

        ' Only the first existing payment's multiplo flag is checked; the form closes once Load
        ' completes.
        If ds.Tables("pagpagar").Rows(0).Item("multiplo") = "S" Then
            mensagem("Esta conta foi paga com PAGAMENTO MULTIPLO. Não pode haver complemento.")
            Me.Close()
        End If

        ' From here on, changing the payment type enables or disables the account and cheque
        ' controls.
        wl_primeira = False
    End Sub
    ''' <summary>
    ''' Loads the payments of wn_auxchavedpagar with their type name; the inner join leaves out
    ''' payments whose type has no tipopagamento row. Always returns True.
    ''' </summary>
    Public Function carrega_lancamento()
        ' OleDb binds parameters by position, so the Add order has to follow the placeholders in
        ' the SQL.
        Dim cmm As New OleDb.OleDbCommand
        cmm.Connection = cn
        cmm.CommandText = "select pagpagar.*,tipopagamento.descrtipo as nomepagamento from pagpagar inner join tipopagamento " & _
                          "on pagpagar.codtipopagamento=tipopagamento.chavetipopagto where chavedpagar=@pchavedpagar"
        cmm.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)

        cmm.Parameters("pchavedpagar").Value = wn_auxchavedpagar

        Dim da As New OleDb.OleDbDataAdapter(cmm)
        ' Cleared before filling so a reload does not append duplicate rows.
        ds.Tables("pagpagar").Clear()
        ' One open connection serves the fill and both lookup loads and is closed right after
        ' them.
        abrir_cn()
        da.Fill(ds.Tables("pagpagar"))
        carrega_tabela_pchar("tipopagamento", "tipopagamento", "ordem", ds, "status", "A")
        carrega_tabela_cm("contacorrente", "contacorrente", "ordem", ds, "select chave,nome,caixa from contacorrente")

        cn.Close()
        ' Grid row x mirrors pagpagar row x; the hidden chaveppagar cell keeps the key that
        ' cmdConfirma_Click uses to update that payment.
        For x As Integer = 0 To ds.Tables("pagpagar").Rows.Count - 1
            With ds.Tables("pagpagar").Rows(x)
                dbg.Rows.Add()
                dbg.Item("FORMA", x).Value = .Item("nomepagamento")

                ' "##0.00" turns 50 into "50.00", shown with the culture's decimal separator.
                dbg.Item("VALORPAGO", x).Value = Format(.Item("valor"), "##0.00")
                dbg.Item("CHEQUE", x).Value = .Item("chequepagto")
                dbg.Item("chaveppagar", x).Value = .Item("chaveppagar")
                ' Linear search for the account name by key; when no account matches, for example
                ' key 0 stored for third-party payments, the CONTA cell stays empty.
                For y As Integer = 0 To ds.Tables("contacorrente").Rows.Count - 1
                    If ds.Tables("contacorrente").Rows(y).Item("chave") = .Item("contadebitada") Then

                        dbg.Item("CONTA", x).Value = ds.Tables("contacorrente").Rows(y).Item("nome")
                        Exit For
                    End If
                Next
            End With
        Next

        ' The combos are filled from the same DataSet tables, which is what lets SelectedIndex
        ' serve as a row index later.
        preenche_combo_dev(cmbForma, "tipopagamento", "descrtipo", ds)
        preenche_combo_dev(cmbConta, "contacorrente", "nome", ds)

        ' Left unselected so the user must pick a type and an account explicitly.
        cmbForma.SelectedIndex = -1
        cmbConta.SelectedIndex = -1


        Return True
    End Function
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        If MsgBox("Pode abandonar operação ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
            ' Disposes without writing anything.
            Dispose()
        End If
    End Sub
    Private Sub dbg_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellEndEdit
        Dim orow As Integer, fmt As Single
        ' orow holds the column index, so only edits in column 2 are reformatted.
        orow = e.ColumnIndex
        Select Case orow
            Case 2
                ' The typed value is parsed with numero_grid and rewritten with two decimals, so
                ' valorc later reads uniform text.
                fmt = numero_grid(dbg.Item("VALORPAGO", e.RowIndex).Value)
                dbg.Item("VALORPAGO", e.RowIndex).Value = Format(fmt, "##0.00")

        End Select
    End Sub
    Private Sub txtCheque_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheque.KeyPress
        ' so_numeros_dev decides whether the keystroke is discarded.
        e.Handled = so_numeros_dev(e, txtCheque)
    End Sub
    Private Sub txtCheque_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheque.LostFocus
        If txtCheque.Text <> "" Then
            ' The number is normalised through strzero with width 6, and that form is what gets
            ' stored and compared in consiste_cheque.
            txtCheque.Text = strzero(txtCheque.Text, 6)
        End If
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Must run first: it sets wn_totpago, which the difference check and the detpagar update
        ' both use.
        If consiste_campos() = False Then
            Exit Sub
        End If

        ' Only cheque types look for an earlier cheque with the same account and number.
        If ds.Tables("tipopagamento").Rows(cmbForma.SelectedIndex).Item("icheque") = "S" Then
            '#######################################################################################
            'Verifica se o cheque de terceiros já foi emitido anteriormente (mesmo banco e agencia)
            '#######################################################################################
            If consiste_cheque() = False Then
                Exit Sub
            End If
        End If

        '################################################
        'Informa que é pagamento parcial
        '################################################
        If wn_totpago <> wn_valorconta Then
            If MsgBox("Existe uma diferença de R$ " & Format(Math.Abs(wn_valorconta - wn_totpago), "###,##0.00") & " entre o valor a pagar e o valor pago. Confirma baixa mesmo assim ?", MsgBoxStyle.YesNo, "Diferença de Valor") = MsgBoxResult.No Then
                Exit Sub
            End If
            wl_confirma = True
        Else
            wl_confirma = False
        End If

        If MsgBox("Confirma Complemento ?", MsgBoxStyle.YesNo, "Confirmar") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Three commands share one transaction: insert the complement, rewrite each existing
        ' payment from the grid, and set the detail total.
        Dim cmm As New OleDb.OleDbCommand
        cmm.Connection = cn
        cmm.CommandText = "insert into pagpagar (chavedpagar,codtipopagamento,contadebitada,valor,chequepagto,chequecompensado,emissaocheque) values " & _
                          "(@pchavedpagar,@pcodtipopagamento,@pcontadebitada,@pvalor,@pchequepagto,@pchequecompensado,@pemissaocheque)"
        cmm.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)
        cmm.Parameters.Add("pcodtipopagamento", OleDb.OleDbType.Integer)
        cmm.Parameters.Add("pcontadebitada", OleDb.OleDbType.Integer)
        cmm.Parameters.Add("pvalor", OleDb.OleDbType.Double)
        cmm.Parameters.Add("pchequepagto", OleDb.OleDbType.VarChar)
        cmm.Parameters.Add("pchequecompensado", OleDb.OleDbType.VarChar)
        cmm.Parameters.Add("pemissaocheque", OleDb.OleDbType.Date)

        Dim cmm_pagpagar As New OleDb.OleDbCommand
        cmm_pagpagar.Connection = cn
        cmm_pagpagar.CommandText = "update pagpagar set valor=@pvalor where chaveppagar=@pchaveppagar"
        cmm_pagpagar.Parameters.Add("pvalor", OleDb.OleDbType.Double)
        cmm_pagpagar.Parameters.Add("pchaveppagar", OleDb.OleDbType.Integer)

        Dim cmm_detpagar As New OleDb.OleDbCommand
        cmm_detpagar.Connection = cn
        cmm_detpagar.CommandText = "update detpagar set vlpago=@pvlpago where chavedpagar=@pchavedpagar"
        cmm_detpagar.Parameters.Add("pvlpago", OleDb.OleDbType.Double)
        cmm_detpagar.Parameters.Add("pchavedpagar", OleDb.OleDbType.Integer)

        Try
            ' If the connection cannot open, nothing has been written and the handler leaves.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        Dim tr As OleDb.OleDbTransaction
        ' Each command gets the transaction because it is pending on the connection they all
        ' share.
        tr = cn.BeginTransaction
        cmm.Transaction = tr
        cmm_pagpagar.Transaction = tr
        cmm_detpagar.Transaction = tr
        Try

            cmm.Parameters("pchavedpagar").Value = wn_auxchavedpagar
            cmm.Parameters("pcodtipopagamento").Value = ds.Tables("tipopagamento").Rows(cmbForma.SelectedIndex).Item("chavetipopagto")
            If ds.Tables("tipopagamento").Rows(cmbForma.SelectedIndex).Item("iterceiros") = "S" Then
                ' Third-party types store account 0, the same key consiste_cheque searches with.
                cmm.Parameters("pcontadebitada").Value = 0
            Else
                cmm.Parameters("pcontadebitada").Value = ds.Tables("contacorrente").Rows(cmbConta.SelectedIndex).Item("chave")
            End If
            cmm.Parameters("pvalor").Value = calValor.Value
            If ds.Tables("tipopagamento").Rows(cmbForma.SelectedIndex).Item("icheque") = "S" Then
                cmm.Parameters("pchequepagto").Value = txtCheque.Text
                If chkCompensado.Checked = True Then
                    cmm.Parameters("pchequecompensado").Value = "S"
                Else
                    cmm.Parameters("pchequecompensado").Value = "N"
                End If
                cmm.Parameters("pemissaocheque").Value = dtePagto.DateTime
            Else
                cmm.Parameters("pchequepagto").Value = ""
                cmm.Parameters("pchequecompensado").Value = "N"
                ' Non-cheque payments store an empty number, "N" and a null issue date.
                cmm.Parameters("pemissaocheque").Value = DBNull.Value
            End If
            cmm.ExecuteNonQuery()

            ' Applies any grid edits, updating each payment by its chaveppagar key.
            For x As Integer = 0 To dbg.Rows.Count - 1
                cmm_pagpagar.Parameters("pvalor").Value = valorc(dbg.Item("VALORPAGO", x).Value)
                cmm_pagpagar.Parameters("pchaveppagar").Value = CInt(dbg.Item("chaveppagar", x).Value)
                cmm_pagpagar.ExecuteNonQuery()
            Next

            ' The detail's paid value becomes the existing values plus the complement, as summed
            ' in consiste_campos.
            cmm_detpagar.Parameters("pvlpago").Value = wn_totpago
            cmm_detpagar.Parameters("pchavedpagar").Value = wn_auxchavedpagar
            cmm_detpagar.ExecuteNonQuery()


            ' Committed only after all three writes succeed; the flag is then set and the form
            ' disposed.
            tr.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' Any failure undoes all three writes together.
            tr.Rollback()
            erro_comum()

        End Try


    End Sub
    Public Function consiste_campos() As Boolean
        ' Rejects dates after 31/12/2070.
        If dtePagto.DateTime > CDate("31/12/2070") Then
            mensagem("Data de pagamento inválida.")
            dtePagto.Focus()
            Return False
        End If
        ' Reset each time so repeated confirm attempts do not accumulate.
        wn_totpago = 0
        For x As Integer = 0 To dbg.Rows.Count - 1

            ' A zero in any grid row blocks the save; the message gives a 1-based row number, so
            ' row 0 is reported as "linha 1".
            If valorc(dbg.Item("VALORPAGO", x).Value) = 0 Then
                mensagem("Valor pago da parcela referente a linha " & Trim(Str(x + 1)) & " inválido.")
                Return False

            End If
            wn_totpago += valorc(dbg.Item("VALORPAGO", x).Value)
        Next

        If cmbForma.SelectedIndex = -1 Then
            mensagem("Informe a forma de pagamento para o complemento.")
            cmbForma.Focus()
            Return False
        End If
        ' The account is required only while cmbConta is enabled, and it is disabled for
        ' third-party types.
        If cmbConta.Enabled = True Then
            If cmbConta.SelectedIndex = -1 Then
                mensagem("Informe a conta debitada para o complemento.")
                cmbConta.Focus()
                Return False
            End If
        End If

        ' A zero complement is refused; otherwise it is added to the grid total.
        If calValor.Value = 0 Then
            mensagem("Informe o valor para o complemento.")
            calValor.Focus()
            Return False
        End If

        wn_totpago += calValor.Value

        ' Cheque types cannot use a CAIXA account and need a cheque number.
        If ds.Tables("tipopagamento").Rows(cmbForma.SelectedIndex).Item("icheque") = "S" Then
            ' AndAlso keeps row -1 from being read when no account is selected.
            If cmbConta.SelectedIndex <> -1 AndAlso ds.Tables("contacorrente").Rows(cmbConta.SelectedIndex).Item("caixa") = "S" Then
                mensagem("Conta 'CAIXA' não pode ser usada para pagamentos com emissão de cheque.")
                cmbConta.Focus()
                Return False
            End If
            If txtCheque.Text = "" Then
                mensagem("Informe o número do cheque que está sendo emitido para o complemento.")
                txtCheque.Focus()
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Returns False and shows a message when any pagpagar row already has the same account key and
    ''' cheque number; third-party types search with account 0.
    ''' </summary>
    Public Function consiste_cheque() As Boolean
        Dim cmm As New OleDb.OleDbCommand
        cmm.Connection = cn
        cmm.CommandText = "select chaveppagar from pagpagar where contadebitada=@pcontadebitada and chequepagto=@pchequepagto"
        cmm.Parameters.Add("pcontadebitada", OleDb.OleDbType.Integer)
        cmm.Parameters.Add("pchequepagto", OleDb.OleDbType.VarChar)
        If ds.Tables("tipopagamento").Rows(cmbForma.SelectedIndex).Item("iterceiros") = "S" Then
            cmm.Parameters("pcontadebitada").Value = 0
        Else
            cmm.Parameters("pcontadebitada").Value = ds.Tables("contacorrente").Rows(cmbConta.SelectedIndex).Item("chave")
        End If
        cmm.Parameters("pchequepagto").Value = txtCheque.Text

        Dim rst As OleDb.OleDbDataReader
        Dim wl_emitir As Boolean = True
        abrir_cn()

        rst = cmm.ExecuteReader
        ' One matching row is enough to forbid issuing the cheque.
        If rst.Read Then
            wl_emitir = False
        End If
        ' The reader is closed before the connection it uses.
        rst.Close()

        cn.Close()
        If wl_emitir = False Then

            mensagem("Cheque " & txtCheque.Text & " da conta " & cmbConta.Text & " já foi emitido. Não pode ser emitido novamente.")
        End If
        Return wl_emitir
    End Function

    Private Sub cmbForma_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbForma.SelectedIndexChanged
        ' Skipped during Load while wl_primeira is True.
        If wl_primeira Then
            Exit Sub
        End If


        ' Third-party types clear and disable the account, which also makes consiste_campos skip
        ' the account check.
        If ds.Tables("tipopagamento").Rows(cmbForma.SelectedIndex).Item("iterceiros") = "S" Then
            cmbConta.SelectedIndex = -1
            cmbConta.Enabled = False
        Else
            cmbConta.Enabled = True
        End If

        ' Only cheque types allow a cheque number and the cleared flag; other types reset both
        ' controls.
        If ds.Tables("tipopagamento").Rows(cmbForma.SelectedIndex).Item("icheque") = "S" Then
            txtCheque.Enabled = True
            chkCompensado.Enabled = True
        Else
            txtCheque.Text = ""
            txtCheque.Enabled = False
            chkCompensado.Checked = False
            chkCompensado.Enabled = False
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form receives this form's name through wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
