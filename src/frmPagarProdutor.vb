''' <summary>
''' Records a commission payment to a producer as a new row in the com_extrato ledger and shows the
''' producer's current balance. Loading fills the producer combo, and choosing a producer reads the
''' vlsaldo of that producer's newest ledger row (highest chaveextrato) as the balance. Confirming
''' checks the inputs and asks the user to confirm. It then reads that latest balance again inside
''' one transaction on the shared connection cn, subtracts the amount and inserts the new row
''' carrying the updated running balance. The flag wl_primeira keeps balance lookups from running
''' while the combo is still being filled.
''' </summary>
Public Class frmPagarProdutor
    Private wl_primeira As Boolean
    Private Sub frmPagarProdutor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared before filling and set only afterwards, so any EditValueChanged raised while the
        ' producer list binds makes carrega_saldo exit without querying.
        wl_primeira = False
        carrega_combos()
        wl_primeira = True
        txtDescricao.Text = "PAGAMENTO DE COMISSÃO"
        cmbProdutor.ItemIndex = -1
        calValor.EditValue = Nothing
        lblSaldo.Text = "Saldo Atual: R$ " & Format(0, "###,###,##0.00")
    End Sub

    Public Function carrega_combos()
        ProdutoresTableAdapter.Connection = cn
        ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
        Return True
    End Function

    Private Sub cmbProdutor_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProdutor.EditValueChanged
        carrega_saldo()
    End Sub

    Public Function carrega_saldo()
        ' Also blanks the label when nothing is selected, so a stale balance never stays on
        ' screen.
        If wl_primeira = False Or cmbProdutor.ItemIndex = -1 Then
            lblSaldo.Text = ""
            Return False
        End If
        Dim cmd As New OleDb.OleDbCommand
        Dim rst As OleDb.OleDbDataReader
        ' Stays 0 when the producer has no ledger rows yet, so the label then shows 0.00.
        Dim vl_saldo As Single = 0
        cmd.Connection = cn
        ' Each inserted row stores the running balance, so the newest row by chaveextrato holds
        ' the current one.
        cmd.CommandText = "select top 1 vlsaldo from com_extrato " & _
            "where codprod=@pcodprod order by chaveextrato desc"
        cmd.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmd.Parameters("pcodprod").Value = cmbProdutor.EditValue
        Try
            Call abrir_cn()
            rst = cmd.ExecuteReader
            If rst.Read = True Then
                vl_saldo = rst.GetValue(0)
            End If
            rst.Close()
            cn.Close()
            lblSaldo.Text = "Saldo Atual: R$ " & Format(vl_saldo, "###,###,##0.00")
        Catch ex As Exception
            Call erro_comum()
            lblSaldo.Text = ""
        End Try
        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If cmbProdutor.ItemIndex = -1 Then
            Call mensagem("Selecione o produtor para fazer o pagamento.")
            cmbProdutor.Focus()
            Exit Sub
        End If
        ' Only zero is rejected here; a negative amount passes and turns the entry into a credit
        ' below.
        If calValor.Value = 0 Then
            Call mensagem("Informe o valor que está sendo pago para o produtor.")
            calValor.Focus()
            Exit Sub
        End If
        If Trim(txtDescricao.Text) = "" Then
            Call mensagem("Informe a descrição do lançamento.")
            txtDescricao.Focus()
            Exit Sub
        End If
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "insert into com_extrato " & _
            "(codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,pagamento,status) " & _
            "values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'C',0,'S','A')"
        cmd.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmd.Parameters.Add("pdtlanca", OleDb.OleDbType.Date)
        cmd.Parameters.Add("pdescrlanca", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pvllanca", OleDb.OleDbType.Single)
        cmd.Parameters.Add("ptipodc", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pvlsaldo", OleDb.OleDbType.Single)
        cmd.Parameters("pcodprod").Value = cmbProdutor.EditValue
        cmd.Parameters("pdtlanca").Value = Today
        cmd.Parameters("pdescrlanca").Value = Trim(txtDescricao.Text)
        ' A positive payment is marked "D" and a negative one "C".
        cmd.Parameters("ptipodc").Value = IIf(calValor.Value > 0, "D", "C")
        ' The amount is stored negated, so paying 150.00 writes -150.00 as a "D" entry.
        cmd.Parameters("pvllanca").Value = -1 * calValor.Value

        Dim cmdt As New OleDb.OleDbCommand
        Dim rstd As OleDb.OleDbDataReader
        cmdt.Connection = cn
        cmdt.CommandText = "select top 1 vlsaldo from com_extrato " & _
            "where codprod=@pcodprod order by chaveextrato desc"
        cmdt.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cmdt.Parameters("pcodprod").Value = cmbProdutor.EditValue

        ' The name is read with the combo's ItemIndex as a row index, so this relies on the combo
        ' rows matching the order of the produtores table.
        If MsgBox("Confirma pagamento ao produtor " & Trim(DsetCadastro.produtores.Rows(cmbProdutor.ItemIndex)("nome")) & " no valor de R$ " & Format(calValor.Value, "###,###,##0.00") & " ?", MsgBoxStyle.YesNo, "Pagar Produtor") = MsgBoxResult.No Then Exit Sub

        Dim tr As OleDb.OleDbTransaction
        Dim vl_saldo As Single
        Try
            Call abrir_cn()
        Catch ex As Exception
            Call erro_comum()
            Exit Sub
        End Try
        ' The balance read and the insert share this transaction so the new balance is computed
        ' and written as one unit.
        tr = cn.BeginTransaction()
        cmd.Transaction = tr
        cmdt.Transaction = tr
        Try
            rstd = cmdt.ExecuteReader
            If rstd.Read Then
                ' For example, a latest balance of 500.00 and a payment of 150.00 gives 350.00.
                vl_saldo = rstd.GetValue(0) + (-1 * calValor.Value)
            Else
                ' With no earlier row, the first entry's balance is just the negated amount, e.g.
                ' -150.00.
                vl_saldo = -1 * calValor.Value
            End If
            rstd.Close()
            ' Rounded to two decimals because Single arithmetic can leave extra fractional digits.
            cmd.Parameters("pvlsaldo").Value = Math.Round(vl_saldo, 2)
            cmd.ExecuteNonQuery()
            tr.Commit()
            cn.Close()
            ' Set only after the commit succeeds.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' rstd stays Nothing if ExecuteReader itself threw, hence the check before closing it
            ' ahead of the rollback.
            If rstd IsNot Nothing AndAlso Not rstd.IsClosed Then rstd.Close()
            tr.Rollback()
            Call erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is told which screen called it through this form's name.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
