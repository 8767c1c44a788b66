' Records an extra entry for a producer in com_extra and, when the entry is marked as received,
' also writes a matching row to the producer's statement in com_extrato with an updated running
' balance. The confirm handler checks the inputs, asks the user to confirm, and then runs the
' inserts in one transaction. The statement row takes its origem from the key of the new com_extra
' row. Its balance comes from the producer's latest com_extrato row.
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Public Class frmLancamentoExtra

    ''' <summary>
    ''' The combos are loaded first, then every input is blanked so that a fresh open of the form
    ''' starts empty.
    ''' </summary>
    Private Sub frmLancamentoExtra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_combos()
        txtDescricao.Text = ""
        dteData.EditValue = Nothing
        calValor.EditValue = Nothing
        chkBaixado.Checked = False
    End Sub

    ''' <summary>
    ''' Fills the produtores table that the confirmation prompt indexes by cmbProdutor.ItemIndex to
    ''' get the producer's name. The function always returns True.
    ''' </summary>
    Function carrega_combos()
        ProdutoresTableAdapter.Connection = cn
        ProdutoresTableAdapter.Fill(DsetCadastro.produtores)

        Return True
    End Function

    ''' <summary>
    ''' Closes the form without writing anything.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure, focusing the field that needs
    ''' input.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If cmbProdutor.ItemIndex = -1 Then
            mensagem("Selecione o produtor para fazer o lançamento.")
            cmbProdutor.Focus()
            Exit Sub
        End If
        If dteData.EditValue = Nothing Then
            mensagem("Informe a data de vencimento para o lançamento.")
            dteData.Focus()
            Exit Sub
        End If
        ' Only zero is rejected, so negative values pass. The sign later decides whether the
        ' statement row is a credit or a debit.
        If calValor.Value = 0 Then
            mensagem("Informe o valor do lançamento.")
            calValor.Focus()
            Exit Sub
        End If
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Informe a descrição do lançamento.")
            txtDescricao.Focus()
            Exit Sub
        End If

        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' An unchecked entry is stored as open installment 1. A checked entry is stored with
        ' status 1, a receipt date equal to the due date and a received value equal to the full
        ' value.
        If Not chkBaixado.Checked Then
            cmd.CommandText = "insert into com_extra (codprod,valor,data,referente,nparcela) values (@pcodprod,@pvalor,@pdata,@preferente,1)"
            ' OleDb binds parameters by position, so the Add order must follow the placeholder
            ' order in the SQL.
            cmd.Parameters.Add("pcodprod", OleDbType.Integer)
            cmd.Parameters.Add("pvalor", OleDbType.Single)
            cmd.Parameters.Add("pdata", OleDbType.Date)
            cmd.Parameters.Add("preferente", OleDbType.VarChar)
            cmd.Parameters("pcodprod").Value = cmbProdutor.EditValue
            cmd.Parameters("pvalor").Value = calValor.Value
            cmd.Parameters("pdata").Value = dteData.DateTime
            cmd.Parameters("preferente").Value = Trim(txtDescricao.Text)
        Else
            cmd.CommandText = "insert into com_extra (codprod,valor,data,referente,nparcela,status,dtrecebimento,vlrecebido) values (@pcodprod,@pvalor,@pdata,@preferente,1,@pstatus,@pdtrecebimento,@pvlrecebido)"
            cmd.Parameters.Add("pcodprod", OleDbType.Integer)
            cmd.Parameters.Add("pvalor", OleDbType.Single)
            cmd.Parameters.Add("pdata", OleDbType.Date)
            cmd.Parameters.Add("preferente", OleDbType.VarChar)
            cmd.Parameters.Add("pstatus", OleDbType.Integer)
            cmd.Parameters.Add("pdtrecebimento", OleDbType.Date)
            cmd.Parameters.Add("pvlrecebido", OleDbType.Single)
            cmd.Parameters("pcodprod").Value = cmbProdutor.EditValue
            cmd.Parameters("pvalor").Value = calValor.Value
            cmd.Parameters("pdata").Value = dteData.DateTime
            cmd.Parameters("preferente").Value = Trim(txtDescricao.Text)
            cmd.Parameters("pstatus").Value = 1
            cmd.Parameters("pdtrecebimento").Value = dteData.DateTime
            cmd.Parameters("pvlrecebido").Value = calValor.Value
        End If

        ' This runs after the insert inside the same transaction, so the highest chaveextra for
        ' the producer is taken as the new row's key.
        Dim cmdcodigo As New OleDbCommand
        cmdcodigo.Connection = cn
        cmdcodigo.CommandText = "select top 1 chaveextra from com_extra where codprod=@pcodprod order by chaveextra desc"
        cmdcodigo.Parameters.Add("pcodprod", OleDbType.Integer)
        cmdcodigo.Parameters("pcodprod").Value = cmbProdutor.EditValue

        Dim cmdsaldo As New OleDbCommand
        cmdsaldo.Connection = cn
        ' Reads the balance of the producer's most recent statement row, ordered by chaveextrato.
        cmdsaldo.CommandText = "select top 1 vlsaldo from com_extrato where codprod=@pcodprod order by chaveextrato desc"
        cmdsaldo.Parameters.Add("pcodprod", OleDbType.Integer)
        cmdsaldo.Parameters("pcodprod").Value = cmbProdutor.EditValue

        Dim cmdextrato As New OleDbCommand
        cmdextrato.Connection = cn
        ' tipolancamento is fixed to 'E' and status to 'A' for every extra statement row.
        cmdextrato.CommandText = "insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,status) values (@pcodprod,@pdtlanca,@pdescrlanca,@pvllanca,@ptipodc,@pvlsaldo,'E',@porigem,'A')"
        cmdextrato.Parameters.Add("pcodprod", OleDbType.Integer)
        cmdextrato.Parameters.Add("pdtlanca", OleDbType.Date)
        cmdextrato.Parameters.Add("pdescrlanca", OleDbType.VarChar)
        cmdextrato.Parameters.Add("pvllanca", OleDbType.Single)
        cmdextrato.Parameters.Add("ptipodc", OleDbType.VarChar)
        cmdextrato.Parameters.Add("pvlsaldo", OleDbType.Single)
        cmdextrato.Parameters.Add("porigem", OleDbType.Integer)

        ' If the user answers No, the form stays open with its values and nothing is written.
        If MsgBox("Confirma lançamento para o produtor " & Trim(DsetCadastro.produtores.Rows(cmbProdutor.ItemIndex).Item("nome")) & " no valor de R$ " & Format(calValor.Value, "###,###,##0.00") & " ?", MsgBoxStyle.YesNo, "Lançamento Extra") = vbNo Then
            Exit Sub
        End If
        ' If the connection cannot be opened, the handler exits before any transaction starts.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        ' iniciando a transação
        Dim Transacao As OleDbTransaction
        ' Each command must be enlisted in this transaction before it executes on the connection.
        Transacao = cn.BeginTransaction

        ' atribuindo a transação aos objetos Command
        cmd.Transaction = Transacao
        cmdcodigo.Transaction = Transacao
        cmdextrato.Transaction = Transacao
        cmdsaldo.Transaction = Transacao


        Try
            cmd.ExecuteNonQuery()
            Dim codextra As Integer, vlsaldo As Single
            Dim drd As OleDbDataReader
            ' A statement row is written only for entries marked as received.
            If chkBaixado.Checked Then
                codextra = cmdcodigo.ExecuteScalar()
                drd = cmdsaldo.ExecuteReader()

                If drd.Read Then
                    ' Example: a last balance of 150.00 and a value of -30.00 give a new balance
                    ' of 120.00. With no earlier statement row, the balance is the value alone.
                    vlsaldo = drd.GetValue(0) + calValor.Value
                Else
                    vlsaldo = calValor.Value
                End If
                ' The reader must be closed before cmdextrato runs on the same connection.
                drd.Close()

                cmdextrato.Parameters("pcodprod").Value = cmbProdutor.EditValue
                cmdextrato.Parameters("pdtlanca").Value = Today
                ' Example: a value of -30 gives "DESCONTO EXTRA" with type "D", and a value of 25
                ' gives "RECEBIMENTO EXTRA" with type "C".
                cmdextrato.Parameters("pdescrlanca").Value = IIf(calValor.Value > 0, "RECEBIMENTO EXTRA", "DESCONTO EXTRA")
                cmdextrato.Parameters("pvllanca").Value = calValor.Value
                cmdextrato.Parameters("ptipodc").Value = IIf(calValor.Value > 0, "C", "D")
                ' The Single sum is rounded to two decimals so the stored balance carries no float
                ' noise.
                cmdextrato.Parameters("pvlsaldo").Value = Math.Round(CDbl(vlsaldo), 2)
                cmdextrato.Parameters("porigem").Value = codextra
                cmdextrato.ExecuteNonQuery()
            End If
            'A transação é confirmada
            Transacao.Commit()
            ' The connection is closed and the form is disposed only after a successful commit.
            cn.Close()

            Dispose()

        Catch Erro As Exception
            'Havendo qualquer erro as modificações feitas serão desfeitas
            Transacao.Rollback()
            erro_comum()
        End Try
    End Sub

    ''' <summary>
    ''' The form's name is passed to frmHelp through wc_formhelp before the help form is shown.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
