' Settles the extra-commission entry selected in the frmBaixaComissoes grid. On load, the row's
' value is copied into the net-amount field. On confirm, the inputs are validated, the com_extra
' record is marked as received, and a com_extrato statement line is added with the producer's new
' running balance. The update, the balance read and the insert all run in one transaction on the
' shared connection cn, so they take effect together or not at all. Success sets wl_confirma and
' disposes the form, while cancel disposes it without touching the database.
Imports System.Data.OleDb

Public Class frmBaixaComissaoExtra
    Dim wn_auxliquido As Single
    Private Sub frmBaixaComissaoExtra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dteData.DateTime = Today
        ' wn_indicegrid must point at a valid row of baixa_comissao_extra_tb before this form
        ' opens, since that row supplies the value, the key and the producer code.
        wn_auxliquido = frmBaixaComissoes.DsDevFinanceiro.baixa_comissao_extra_tb.Rows(frmBaixaComissoes.wn_indicegrid).Item("valor")
        calLiquido.Value = wn_auxliquido
    End Sub
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Zero is rejected because the amount's sign later chooses credit or debit; a negative
        ' amount is accepted and recorded as a debit.
        If calLiquido.Value = 0 Then
            mensagem("Valor líquido recebido não pode ser zero.")
            calLiquido.Focus()
            Exit Sub
        ElseIf dteData.EditValue = Nothing Then
            mensagem("Informe a data do recebimento.")
            dteData.Focus()
            Exit Sub
        End If

        If MsgBox("Confirma Baixa do Lançamento ?", MsgBoxStyle.YesNo, "Baixar") = MsgBoxResult.No Then
            Exit Sub
        End If


        Dim cmdUpdate As New OleDbCommand '---> Para alterar as comissões em extra

        cmdUpdate.Connection = cn
        cmdUpdate.CommandText = "update com_extra set status=1,dtrecebimento=@pdtrecebimento,vlrecebido=@pvlrecebido where chaveextra=@pchaveextra"

        ' OleDb binds parameters by position, not by name, so the Add order must match the order
        ' of the placeholders in the SQL.
        cmdUpdate.Parameters.Add("pdtrecebimento", OleDbType.Date)
        cmdUpdate.Parameters.Add("pvlrecebido", OleDbType.Single)
        cmdUpdate.Parameters.Add("pchaveextra", OleDbType.Integer)

        cmdUpdate.Parameters("pdtrecebimento").Value = Me.dteData.DateTime
        ' Rounds to two decimals, so 10.456 is stored as 10.46.
        cmdUpdate.Parameters("pvlrecebido").Value = Math.Round(Me.calLiquido.Value, 2)
        cmdUpdate.Parameters("pchaveextra").Value = frmBaixaComissoes.DsDevFinanceiro.baixa_comissao_extra_tb.Rows(frmBaixaComissoes.wn_indicegrid).Item("chaveextra")

        '---> Estas intruções serão usadas para atualizar o saldo do Produtor
        Dim cmdInsert As New OleDbCommand
        Dim cmdSaldo As New OleDbCommand
        Dim drSaldo As OleDbDataReader
        Dim wn_vlsaldo As Single
        Dim trans As OleDbTransaction

        cmdInsert.Connection = cn
        ' tipolancamento is fixed to 'E' and status to 'A', and origem links the statement line
        ' back to the com_extra key.
        cmdInsert.CommandText = "insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'E',@porigem,'A')"

        cmdInsert.Parameters.Add("pcodprod", OleDbType.Integer)
        cmdInsert.Parameters.Add("pdtlanca", OleDbType.Date)
        cmdInsert.Parameters.Add("pdescrlanca", OleDbType.VarChar)
        cmdInsert.Parameters.Add("pvllanca", OleDbType.Single)
        cmdInsert.Parameters.Add("ptipodc", OleDbType.VarChar)
        cmdInsert.Parameters.Add("pvlsaldo", OleDbType.Single)
        cmdInsert.Parameters.Add("porigem", OleDbType.Integer)

        cmdInsert.Parameters("pcodprod").Value = frmBaixaComissoes.DsDevFinanceiro.baixa_comissao_extra_tb.Rows(frmBaixaComissoes.wn_indicegrid).Item("codigoprodutor")
        cmdInsert.Parameters("porigem").Value = frmBaixaComissoes.DsDevFinanceiro.baixa_comissao_extra_tb.Rows(frmBaixaComissoes.wn_indicegrid).Item("chaveextra")

        cmdSaldo.Connection = cn
        ' The current balance is the vlsaldo of the producer's row with the highest chaveextrato.
        cmdSaldo.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"

        cmdSaldo.Parameters.Add("pcodprod", OleDbType.Integer)

        cmdSaldo.Parameters("pcodprod").Value = frmBaixaComissoes.DsDevFinanceiro.baixa_comissao_extra_tb.Rows(frmBaixaComissoes.wn_indicegrid).Item("codigoprodutor")

        Try
            abrir_cn()

        Catch ex As Exception
            erro_comum()

            Exit Sub

        End Try


        ' The transaction starts only after abrir_cn succeeds, and every command must be enlisted
        ' in it or OleDb will not execute it.
        trans = cn.BeginTransaction
        cmdUpdate.Transaction = trans '---> Iniciando e vinculando comando à transação
        cmdInsert.Transaction = trans '---> Iniciando e vinculando comando à transação
        cmdSaldo.Transaction = trans '---> Iniciando e vinculando comando à transação

        Try
            cmdUpdate.ExecuteNonQuery()

            '---> Obtendo Saldo do Produtor Segurado <---
            drSaldo = cmdSaldo.ExecuteReader
            If drSaldo.Read Then
                ' A last balance of 100 with a net of -30 gives 70; with no earlier row, the
                ' balance starts at the net amount itself.
                wn_vlsaldo = drSaldo.GetValue(0) + Me.calLiquido.Value
            Else
                wn_vlsaldo = calLiquido.Value
            End If

            ' The reader is closed before cmdInsert runs on the same connection.
            drSaldo.Close()
            '---> Fim da obtenção <---

            '---> Atualizar Saldo do Produtor Segurado <---
            cmdInsert.Parameters("pdtlanca").Value = Today
            ' A positive amount gives "RECEBIMENTO EXTRA"/"C" and a negative one gives "DESCONTO
            ' EXTRA"/"D", while vllanca keeps its sign.
            cmdInsert.Parameters("pdescrlanca").Value = IIf(calLiquido.Value > 0, "RECEBIMENTO EXTRA", "DESCONTO EXTRA")
            cmdInsert.Parameters("pvllanca").Value = calLiquido.Value
            cmdInsert.Parameters("ptipodc").Value = IIf(calLiquido.Value > 0, "C", "D")
            cmdInsert.Parameters("pvlsaldo").Value = Math.Round(wn_vlsaldo, 2)
            cmdInsert.ExecuteNonQuery()
            '---> Fim da atualização <---

            trans.Commit()
            cn.Close()

            ' Tells the calling form that the write-off was committed.
            wl_confirma = True
            Me.Dispose()

        Catch ex As Exception
            ' Rolling back also undoes the status update, so the com_extra row stays pending if
            ' the insert fails.
            trans.Rollback()
            erro_comum()

        End Try


    End Sub


    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads wc_formhelp to know which form asked for help.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
