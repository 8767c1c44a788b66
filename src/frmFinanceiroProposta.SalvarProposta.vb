' Saves the financial side of one proposal, identified by wn_auxchaveproposta, after a validation
' step and a Yes/No confirmation. Every OleDb command is built and parameterized first on the
' shared connection cn. All of them are then enlisted in one transaction that updates the
' seg_proposta row and deletes and re-inserts the proposal's rows in com_parcelas, com_rateio,
' seg_parcelas and com_extra, using the form's datasets and controls. The movement type in
' cmbTipoMovimento and the flag wl_bloqueiofinanceiro decide which tables are rewritten and
' whether amounts are negated. Client installments go through grava_parcela, which receives the
' already enlisted insert and lookup commands. Success commits, closes cn and sets wl_confirma
' True; any exception rolls everything back, calls erro_comum and sets wl_confirma False.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False without touching the database when consiste_campos fails or the user answers
    ''' No. After the transaction the return value and wl_confirma always hold the same outcome.
    ''' </summary>
    Public Function salvar_proposta()
        ' Pushes any pending edit from the bound controls into the data source, so that validation
        ' and the proposta row read below see the values just typed.
        PropostaBindingSource.EndEdit()
        If consiste_campos() = False Then
            Return False
        End If

        ' The question comes before any command is built, so answering No costs nothing and leaves
        ' the database unchanged.
        If MsgBox("Pode salvar financeiro da proposta ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then
            Return False
        End If

        ' Every command is created up front and only gets values and runs inside the Try, which
        ' keeps the transactional part short. All of them use the same connection cn.
        Dim comupd_prop As New OleDb.OleDbCommand
        Dim cominip_rateio As New OleDb.OleDbCommand
        Dim cominip_parpropini As New OleDb.OleDbCommand
        Dim cominip_parpropextra As New OleDb.OleDbCommand
        Dim cominip_segparcelas As New OleDb.OleDbCommand
        Dim comdel_rateio As New OleDb.OleDbCommand
        Dim comdel_parpropini As New OleDb.OleDbCommand
        Dim comdel_parpropextra As New OleDb.OleDbCommand
        Dim comdel_parcprop As New OleDb.OleDbCommand
        Dim comsel As New OleDb.OleDbCommand
        Dim cominip_contacliente As New OleDb.OleDbCommand
        Dim comsel_cartao As New OleDb.OleDbCommand
        Dim cominip_cartao As New OleDb.OleDbCommand

        comupd_prop.Connection = cn
        cominip_rateio.Connection = cn
        cominip_parpropini.Connection = cn
        cominip_parpropextra.Connection = cn
        cominip_segparcelas.Connection = cn
        comdel_rateio.Connection = cn
        comdel_parpropini.Connection = cn
        comdel_parpropextra.Connection = cn
        comdel_parcprop.Connection = cn
        comsel.Connection = cn
        cominip_contacliente.Connection = cn
        comsel_cartao.Connection = cn
        cominip_cartao.Connection = cn

        '
        'Abertura de Proposta
        comupd_prop.CommandText = "update seg_proposta set tipomovimento=@ptipomovimento,premioliquido=@ppremioliquido,comissaotrab=@pcomissaotrab,impostoretido=@pimpostoretido,qtdparccomissao=@pqtdparccomissao,dtparccomissao=@pdtparccomissao,qtdparcseguro=@pqtdparcseguro,tipovencimento=@ptipovencimento,ca=@pca,adicional=@padicional,iof=@piof,desccorretor=@pdesccorretor where chaveproposta=@pchaveproposta"
        ' OleDb binds parameters by position, not by name, so the order of these Add calls must
        ' match the order of the placeholders in the SQL text. The proposal key is added last
        ' because the WHERE clause comes last.
        comupd_prop.Parameters.Add("ptipomovimento", OleDb.OleDbType.Integer)
        comupd_prop.Parameters.Add("ppremioliquido", OleDb.OleDbType.Single)
        comupd_prop.Parameters.Add("pcomissaotrab", OleDb.OleDbType.Single)
        comupd_prop.Parameters.Add("pimpostoretido", OleDb.OleDbType.Single)
        comupd_prop.Parameters.Add("pqtdparccomissao", OleDb.OleDbType.Integer)
        comupd_prop.Parameters.Add("pdtparccomissao", OleDb.OleDbType.Date)
        comupd_prop.Parameters.Add("pqtdparcseguro", OleDb.OleDbType.Integer)
        comupd_prop.Parameters.Add("ptipovencimento", OleDb.OleDbType.Integer)
        comupd_prop.Parameters.Add("pca", OleDb.OleDbType.Single)
        comupd_prop.Parameters.Add("padicional", OleDb.OleDbType.Single)
        comupd_prop.Parameters.Add("piof", OleDb.OleDbType.Single)
        comupd_prop.Parameters.Add("pdesccorretor", OleDb.OleDbType.Single)
        comupd_prop.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        comupd_prop.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        ' The number of client installments saved here is also the count that decides how many
        ' grava_parcela calls run further down.
        comupd_prop.Parameters("ptipomovimento").Value = cmbTipoMovimento.EditValue
        comupd_prop.Parameters("pqtdparcseguro").Value = cmbParcelasCliente.Value
        ' The due-date rule is stored one-based: SelectedIndex 0 saves 1, and index 2 saves 3.
        comupd_prop.Parameters("ptipovencimento").Value = cmbCalculoVencimento.SelectedIndex + 1

        ' Only the first row of the proposta table is read. Which of its values reach the update
        ' depends on the movement type.
        With DsetPropostas.proposta.Rows(0)
            Select Case cmbTipoMovimento.EditValue
                ' Billing copies the row values as they are, except that the worked commission is
                ' rounded to two decimals (15.678 becomes 15.68).
                Case 1 'FATURAMENTO
                    comupd_prop.Parameters("ppremioliquido").Value = .Item("premioliquido")
                    comupd_prop.Parameters("pcomissaotrab").Value = Math.Round(.Item("comissaotrab"), 2)
                    comupd_prop.Parameters("pimpostoretido").Value = .Item("impostoretido")
                    comupd_prop.Parameters("pqtdparccomissao").Value = .Item("qtdparccomissao")
                    comupd_prop.Parameters("pdtparccomissao").Value = .Item("dtparccomissao")
                    comupd_prop.Parameters("pca").Value = .Item("ca")
                    comupd_prop.Parameters("padicional").Value = .Item("adicional")
                    comupd_prop.Parameters("piof").Value = .Item("iof")
                    comupd_prop.Parameters("pdesccorretor").Value = .Item("desccorretor")

                ' Reversal and refund negate the net premium (1500 becomes -1500), force a single
                ' commission installment and zero the ca, adicional and iof values. The
                ' commission, withheld tax and discount keep their values.
                Case 2, 5 'ESTORNO E DEVOLUCAO
                    comupd_prop.Parameters("ppremioliquido").Value = -1 * .Item("premioliquido")
                    comupd_prop.Parameters("pcomissaotrab").Value = Math.Round(.Item("comissaotrab"), 2)
                    comupd_prop.Parameters("pimpostoretido").Value = .Item("impostoretido")
                    comupd_prop.Parameters("pqtdparccomissao").Value = 1
                    comupd_prop.Parameters("pdtparccomissao").Value = .Item("dtparccomissao")
                    comupd_prop.Parameters("pca").Value = 0
                    comupd_prop.Parameters("padicional").Value = 0
                    comupd_prop.Parameters("piof").Value = 0
                    comupd_prop.Parameters("pdesccorretor").Value = .Item("desccorretor")

                ' Enrollment and reactivation store no financial amounts: every value is zero and
                ' the commission date is DBNull.
                Case 3, 4 'ADESAO E REATIVACAO
                    comupd_prop.Parameters("ppremioliquido").Value = 0
                    comupd_prop.Parameters("pcomissaotrab").Value = 0
                    comupd_prop.Parameters("pimpostoretido").Value = 0
                    comupd_prop.Parameters("pqtdparccomissao").Value = 0
                    comupd_prop.Parameters("pdtparccomissao").Value = System.DBNull.Value
                    comupd_prop.Parameters("pca").Value = 0
                    comupd_prop.Parameters("padicional").Value = 0
                    comupd_prop.Parameters("piof").Value = 0
                    comupd_prop.Parameters("pdesccorretor").Value = 0
            End Select
        End With
        '
        'DELETE RATEIO
        comdel_rateio.CommandText = "delete from com_rateio where chaveproposta=@pchavepropostä"
        ' The proposal key is fixed here. The rateio rows are removed only when the financial
        ' block is off, just before they are re-inserted.
        comdel_rateio.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        comdel_rateio.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '
        'INSERT RATEIO
        cominip_rateio.CommandText = "insert into com_rateio (chaveproposta,codprod,porcentagem) values (@pchaveproposta,@pcodprod,@pporcentagem)"
        ' The key is assigned inside the Try. Producer and percentage are set for each rateio row,
        ' and the percentage is sent as VarChar.
        cominip_rateio.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cominip_rateio.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cominip_rateio.Parameters.Add("pporcentagem", OleDb.OleDbType.VarChar)
        '
        'DELETAR PARCELAS INICIAIS
        comdel_parpropini.CommandText = "delete from com_parcelas where chaveproposta=@pchaveproposta and parcelaextra='N' and status=0"
        ' Only non-extra installments with status 0 are removed, so installments with any other
        ' status survive the rewrite. This matches the insert loop, which writes back only
        ' status-0 rows.
        comdel_parpropini.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        comdel_parpropini.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '
        'DELETAR PARCELAS EXTRAS
        comdel_parpropextra.CommandText = "delete from com_parcelas where chaveproposta=@pchaveproposta and parcelaextra='S'"
        ' Extra installments are removed whatever their status, because the extra insert below
        ' writes back status, received date and received value from the dataset.
        comdel_parpropextra.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        comdel_parpropextra.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '
        'INSERIR PARCELAS INICIAIS
        cominip_parpropini.CommandText = "insert into com_parcelas (chaveproposta,valor,data,nparcela,parcelaextra,rateioigual,codprodextra,refextra) values (@pchaveproposta,@pvalor,@pdata,@pnparcela,@pparcelaextra,@prateioigual,@pcodprodextra,@prefextra)"
        ' Used for the initial installments. Value, installment number and date change on each
        ' row, while the extra flag, rateio flag, producer and reference are constants.
        cominip_parpropini.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cominip_parpropini.Parameters.Add("pvalor", OleDb.OleDbType.VarChar)
        cominip_parpropini.Parameters.Add("pdata", OleDb.OleDbType.Date)
        cominip_parpropini.Parameters.Add("pnparcela", OleDb.OleDbType.Integer)
        cominip_parpropini.Parameters.Add("pparcelaextra", OleDb.OleDbType.VarChar)
        cominip_parpropini.Parameters.Add("prateioigual", OleDb.OleDbType.VarChar)
        cominip_parpropini.Parameters.Add("pcodprodextra", OleDb.OleDbType.Integer)
        cominip_parpropini.Parameters.Add("prefextra", OleDb.OleDbType.VarChar)
        '
        'INSERIR PARCELAS EXTRA
        cominip_parpropextra.CommandText = "insert into com_parcelas (chaveproposta,valor,data,nparcela,parcelaextra,rateioigual,codprodextra,refextra,dtrecebimento,status,vlrecebido,lancamentoca) values (@pchaveproposta,@pvalor,@pdata,@pnparcela,@pparcelaextra,@prateioigual,@pcodprodextra,@prefextra,@pdtrecebimento,@pstatus,@pvlrecebido,plancamentoca)"
        ' Unlike the initial insert, this one also carries the receipt fields (received date,
        ' status, received value and lancamentoca), so receipts already recorded are kept across
        ' the rewrite.
        cominip_parpropextra.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cominip_parpropextra.Parameters.Add("pvalor", OleDb.OleDbType.VarChar)
        cominip_parpropextra.Parameters.Add("pdata", OleDb.OleDbType.Date)
        cominip_parpropextra.Parameters.Add("pnparcela", OleDb.OleDbType.Integer)
        cominip_parpropextra.Parameters.Add("pparcelaextra", OleDb.OleDbType.VarChar)
        cominip_parpropextra.Parameters.Add("prateioigual", OleDb.OleDbType.VarChar)
        cominip_parpropextra.Parameters.Add("pcodprodextra", OleDb.OleDbType.Integer)
        cominip_parpropextra.Parameters.Add("prefextra", OleDb.OleDbType.VarChar)
        cominip_parpropextra.Parameters.Add("pdtrecebimento", OleDb.OleDbType.Date)
        cominip_parpropextra.Parameters.Add("pstatus", OleDb.OleDbType.Integer)
        cominip_parpropextra.Parameters.Add("pvlrecebido", OleDb.OleDbType.VarChar)
        cominip_parpropextra.Parameters.Add("plancamentoca", OleDb.OleDbType.Integer)
        '
        'DELETE SEGPARCELAS
        comdel_parcprop.CommandText = "delete from seg_parcelas where chaveproposta=@pchavepropostä"
        ' Removes every client installment of the proposal. They are rebuilt only for billing and
        ' reversal when the financial block is off.
        comdel_parcprop.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        comdel_parcprop.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '
        'INSERT SEGPARCELAS
        cominip_segparcelas.CommandText = "insert into seg_parcelas (chaveproposta,nparcela,vencimento,valor,formapag,codbanco,agencia,conta,pessoa,cpfcnpj,codbandeira,ncartao,validadecartao,obscartao) values (@pchaveproposta,@pnparcela,@pvencimento,@pvalor,@pformapag,@pcodbanco,@pagencia,@pconta,@ppessoa,@pcpfcnpj,@pcodbandeira,@pncartao,@pvalidadecartao,@pobscartao)"
        ' This command is filled and executed once per installment by grava_parcela. The parameter
        ' order follows the column list in the SQL text.
        cominip_segparcelas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cominip_segparcelas.Parameters.Add("pnparcela", OleDb.OleDbType.Integer)
        cominip_segparcelas.Parameters.Add("pvencimento", OleDb.OleDbType.Date)
        cominip_segparcelas.Parameters.Add("pvalor", OleDb.OleDbType.VarChar)
        cominip_segparcelas.Parameters.Add("pformapag", OleDb.OleDbType.Integer)
        cominip_segparcelas.Parameters.Add("pcodbanco", OleDb.OleDbType.Integer)
        cominip_segparcelas.Parameters.Add("pagencia", OleDb.OleDbType.VarChar)
        cominip_segparcelas.Parameters.Add("pconta", OleDb.OleDbType.VarChar)
        cominip_segparcelas.Parameters.Add("ppessoa", OleDb.OleDbType.VarChar)
        cominip_segparcelas.Parameters.Add("pcpfcnpj", OleDb.OleDbType.VarChar)
        cominip_segparcelas.Parameters.Add("pcodbandeira", OleDb.OleDbType.Integer)
        cominip_segparcelas.Parameters.Add("pncartao", OleDb.OleDbType.VarChar)
        cominip_segparcelas.Parameters.Add("pvalidadecartao", OleDb.OleDbType.VarChar)
        cominip_segparcelas.Parameters.Add("pobscartao", OleDb.OleDbType.VarChar)
        '
        'Consultar Conta
        comsel.CommandText = "select chave from contascliente where codbanco=@pcodbanco and rtrim(agencia)=@pagencia and rtrim(conta)=@pconta and codcli=@pcodcli"
        ' Agency and account are compared after rtrim, so stored values with trailing spaces still
        ' match. This lookup and the account insert below are both handed to grava_parcela.
        comsel.Parameters.Add("pcodbanco", OleDb.OleDbType.Integer)
        comsel.Parameters.Add("pagencia", OleDb.OleDbType.VarChar)
        comsel.Parameters.Add("pconta", OleDb.OleDbType.VarChar)
        comsel.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        '
        'Inserir Conta
        cominip_contacliente.CommandText = "insert into contascliente (codcli,codbanco,agencia,conta,pessoa,cpf,cnpj,obs) values (@pcodcli,@pcodbanco,@pagencia,@pconta,@ppessoa,@pcpf,@pcnpj,@pobs)"
        cominip_contacliente.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cominip_contacliente.Parameters.Add("pcodbanco", OleDb.OleDbType.Integer)
        cominip_contacliente.Parameters.Add("pagencia", OleDb.OleDbType.VarChar)
        cominip_contacliente.Parameters.Add("pconta", OleDb.OleDbType.VarChar)
        cominip_contacliente.Parameters.Add("ppessoa", OleDb.OleDbType.VarChar)
        cominip_contacliente.Parameters.Add("pcpf", OleDb.OleDbType.VarChar)
        cominip_contacliente.Parameters.Add("pcnpj", OleDb.OleDbType.VarChar)
        cominip_contacliente.Parameters.Add("pobs", OleDb.OleDbType.VarChar)
        '
        'Consultar Cartao
        comsel_cartao.CommandText = "select chave from cartoescliente where rtrim(ncartao)=@pncartao and codcli=@pcodcli"
        ' Looks up a stored card of the client by its trimmed number. Like the account pair, it is
        ' passed to grava_parcela together with the card insert.
        comsel_cartao.Parameters.Add("pncartao", OleDb.OleDbType.VarChar)
        comsel_cartao.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        '
        'Inserir Cartao
        cominip_cartao.CommandText = "insert into cartoescliente (codcli,codbandeira,ncartao,validade,obs) values (@pcodcli,@pcodbandeira,@pncartao,@pvalidade,@pobs)"
        cominip_cartao.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        cominip_cartao.Parameters.Add("pcodbandeira", OleDb.OleDbType.Integer)
        cominip_cartao.Parameters.Add("pncartao", OleDb.OleDbType.VarChar)
        cominip_cartao.Parameters.Add("pvalidade", OleDb.OleDbType.VarChar)
        cominip_cartao.Parameters.Add("pobs", OleDb.OleDbType.VarChar)
        '
        'DELETE COM_EXTRA
        Dim comdel_extra As New OleDb.OleDbCommand
        comdel_extra.Connection = cn
        ' Rows in com_extra are tied to the proposal through origem, which holds the proposal key.
        ' All such rows are deleted before the additional-fee entries are recreated.
        comdel_extra.CommandText = "delete from com_extra where origem=@porigem"
        comdel_extra.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        comdel_extra.Parameters("porigem").Value = wn_auxchaveproposta

        Dim wc_refextra As String
        Dim wv_valor As Single
        ' The reference is the 11-character prefix plus the client label, cut to 50 characters. A
        ' 45-character label gives 56 characters, which keeps only its first 39.
        wc_refextra = "ADIC.FRAC. " & lblCliente.Text

        If Len(wc_refextra) > 50 Then
            wc_refextra = Mid(wc_refextra, 1, 50)
        End If

        Dim cominip_extra As New OleDb.OleDbCommand
        cominip_extra.Connection = cn
        ' The installment number is the literal 1 in the SQL text. Date, reference and origin are
        ' set once below, and only producer and value change per rateio row.
        cominip_extra.CommandText = "insert into com_extra (codprod,valor,data,referente,nparcela,origem) values (@pcodprod,@pvalor,@pdata,@preferente,1,@porigem)"
        cominip_extra.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cominip_extra.Parameters.Add("pvalor", OleDb.OleDbType.Single)
        cominip_extra.Parameters.Add("pdata", OleDb.OleDbType.Date)
        cominip_extra.Parameters.Add("preferente", OleDb.OleDbType.VarChar)
        cominip_extra.Parameters.Add("porigem", OleDb.OleDbType.Integer)

        ' The entries are dated on the day of saving, not on the proposal's dates.
        cominip_extra.Parameters("pdata").Value = Today
        cominip_extra.Parameters("preferente").Value = wc_refextra
        cominip_extra.Parameters("porigem").Value = wn_auxchaveproposta

        '
        'INICIANDO TRANSACAO
        abrir_cn()
        Dim tran As OleDb.OleDbTransaction
        tran = cn.BeginTransaction()

        ' On a connection with a pending transaction, OleDb refuses to run a command that is not
        ' enlisted. That is why every command built above, including the ones passed to
        ' grava_parcela, gets the transaction.
        comupd_prop.Transaction = tran
        cominip_rateio.Transaction = tran
        cominip_parpropini.Transaction = tran
        cominip_parpropextra.Transaction = tran
        cominip_segparcelas.Transaction = tran
        comdel_rateio.Transaction = tran
        comdel_parpropini.Transaction = tran
        comdel_parpropextra.Transaction = tran
        comdel_parcprop.Transaction = tran
        comsel.Transaction = tran
        cominip_contacliente.Transaction = tran
        comsel_cartao.Transaction = tran
        cominip_cartao.Transaction = tran
        comdel_extra.Transaction = tran
        cominip_extra.Transaction = tran

        ' The steps run in a fixed order: proposal update, then initial installments, then rateio,
        ' client installments and com_extra (unless blocked), then extra installments. The first
        ' exception skips the rest and goes to the rollback.
        Try
            '
            'Update proposta
            comupd_prop.ExecuteNonQuery()
            '
            'DELETE PARCELAS INICIAIS
            comdel_parpropini.ExecuteNonQuery()

            ' Only billing, reversal and refund re-insert. For enrollment and reactivation the
            ' status-0 installments just deleted stay deleted.
            If cmbTipoMovimento.EditValue = 1 Or cmbTipoMovimento.EditValue = 2 Or cmbTipoMovimento.EditValue = 5 Then
                cominip_parpropini.Parameters("pchaveproposta").Value = wn_auxchaveproposta
                '
                'INSERT PARCELAS INICIAIS
                Dim a As Integer
                ' The installment number is the row's position in com_parcelas_oficial, counting
                ' rows that are skipped. With statuses 1, 0, 0 the inserted rows get numbers 2 and
                ' 3.
                For a = 0 To DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count - 1
                    With DsetFinanceiroProposta.com_parcelas_oficial.Rows(a)
                        If .Item("status") = 0 Then
                            If cmbTipoMovimento.EditValue = 1 Then
                                ' Billing stores the value as typed, and reversal and refund store
                                ' it negated, so 200 becomes -200.
                                cominip_parpropini.Parameters("pvalor").Value = .Item("valor")
                            Else
                                cominip_parpropini.Parameters("pvalor").Value = -1 * .Item("valor")
                            End If
                            ' A missing or non-date value, such as DBNull, falls back to the date
                            ' of saving.
                            If IsDate(.Item("data")) Then
                                cominip_parpropini.Parameters("pdata").Value = .Item("data")
                            Else
                                cominip_parpropini.Parameters("pdata").Value = Today
                            End If
                            cominip_parpropini.Parameters("pnparcela").Value = a + 1
                            cominip_parpropini.Parameters("pparcelaextra").Value = "N"
                            cominip_parpropini.Parameters("prateioigual").Value = "S"
                            cominip_parpropini.Parameters("pcodprodextra").Value = 0
                            cominip_parpropini.Parameters("prefextra").Value = ""
                            cominip_parpropini.ExecuteNonQuery()
                        End If
                    End With
                Next
            End If

            ' While the financial block flag is True, rateio, client installments and com_extra
            ' are left exactly as stored. Only the proposal and its installments are rewritten.
            If wl_bloqueiofinanceiro = False Then
                'DELETE RATEIO
                comdel_rateio.ExecuteNonQuery()

                If cmbTipoMovimento.EditValue = 1 Or cmbTipoMovimento.EditValue = 2 Or cmbTipoMovimento.EditValue = 5 Then
                    cominip_rateio.Parameters("pchaveproposta").Value = wn_auxchaveproposta
                    '
                    'INSERT RATEIO
                    Dim a As Integer
                    ' Each row of the in-memory rateio becomes one database row. Types other than
                    ' 1, 2 and 5 end with no rateio rows at all.
                    For a = 0 To DsetFinanceiroProposta.com_rateio.Rows.Count - 1
                        With DsetFinanceiroProposta.com_rateio.Rows(a)
                            cominip_rateio.Parameters("pcodprod").Value = .Item("codprod")
                            cominip_rateio.Parameters("pporcentagem").Value = .Item("porcentagem")
                            cominip_rateio.ExecuteNonQuery()
                        End With
                    Next
                End If
                '
                'DELETE SEGPARCELAS
                comdel_parcprop.ExecuteNonQuery()

                ' Client installments are rebuilt only for billing and reversal. Refund,
                ' enrollment and reactivation are left with none after the delete above.
                If cmbTipoMovimento.EditValue = 1 Or cmbTipoMovimento.EditValue = 2 Then
                    cominip_segparcelas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
                    '
                    'Grava Parcela 1
                    If cmbParcelasCliente.Value >= 1 Then
                        ' The calls run in ascending order up to the chosen count, with at most
                        ' 12. A count of 3 writes installments 1 to 3 and ignores the controls of
                        ' 4 to 12, and a count of 0 writes none.
                        grava_parcela(1, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento01, calValor01, cmbForma01, cmbBanco01, txtAgencia01, txtConta01, cmbPessoa01, txtCPFCNPJ01, cmbBandeira01, txtCartao01, txtValidade01, txtObs01)
                    End If
                    '
                    'Grava Parcela 2
                    If cmbParcelasCliente.Value >= 2 Then
                        grava_parcela(2, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento02, calValor02, cmbForma02, cmbBanco02, txtAgencia02, txtConta02, cmbPessoa02, txtCPFCNPJ02, cmbBandeira02, txtCartao02, txtValidade02, txtObs02)
                    End If
                    '
                    'Grava Parcela 3
                    If cmbParcelasCliente.Value >= 3 Then
                        grava_parcela(3, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento03, calValor03, cmbForma03, cmbBanco03, txtAgencia03, txtConta03, cmbPessoa03, txtCPFCNPJ03, cmbBandeira03, txtCartao03, txtValidade03, txtObs03)
                    End If
                    '
                    'Grava Parcela 4
                    If cmbParcelasCliente.Value >= 4 Then
                        grava_parcela(4, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento04, calValor04, cmbForma04, cmbBanco04, txtAgencia04, txtConta04, cmbPessoa04, txtCPFCNPJ04, cmbBandeira04, txtCartao04, txtValidade04, txtObs04)
                    End If
                    '
                    'Grava Parcela 5
                    If cmbParcelasCliente.Value >= 5 Then
                        grava_parcela(5, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento05, calValor05, cmbForma05, cmbBanco05, txtAgencia05, txtConta05, cmbPessoa05, txtCPFCNPJ05, cmbBandeira05, txtCartao05, txtValidade05, txtObs05)
                    End If
                    '
                    'Grava Parcela 6
                    If cmbParcelasCliente.Value >= 6 Then
                        grava_parcela(6, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento06, calValor06, cmbForma06, cmbBanco06, txtAgencia06, txtConta06, cmbPessoa06, txtCPFCNPJ06, cmbBandeira06, txtCartao06, txtValidade06, txtObs06)
                    End If
                    '
                    'Grava Parcela 7
                    If cmbParcelasCliente.Value >= 7 Then
                        grava_parcela(7, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento07, calValor07, cmbForma07, cmbBanco07, txtAgencia07, txtConta07, cmbPessoa07, txtCPFCNPJ07, cmbBandeira07, txtCartao07, txtValidade07, txtObs07)
                    End If
                    '
                    'Grava Parcela 8
                    If cmbParcelasCliente.Value >= 8 Then
                        grava_parcela(8, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento08, calValor08, cmbForma08, cmbBanco08, txtAgencia08, txtConta08, cmbPessoa08, txtCPFCNPJ08, cmbBandeira08, txtCartao08, txtValidade08, txtObs08)
                    End If
                    '
                    'Grava Parcela 9
                    If cmbParcelasCliente.Value >= 9 Then
                        grava_parcela(9, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento09, calValor09, cmbForma09, cmbBanco09, txtAgencia09, txtConta09, cmbPessoa09, txtCPFCNPJ09, cmbBandeira09, txtCartao09, txtValidade09, txtObs09)
                    End If
                    '
                    'Grava Parcela 10
                    If cmbParcelasCliente.Value >= 10 Then
                        grava_parcela(10, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento10, calValor10, cmbForma10, cmbBanco10, txtAgencia10, txtConta10, cmbPessoa10, txtCPFCNPJ10, cmbBandeira10, txtCartao10, txtValidade10, txtObs10)
                    End If
                    '
                    'Grava Parcela 11
                    If cmbParcelasCliente.Value >= 11 Then
                        grava_parcela(11, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento11, calValor11, cmbForma11, cmbBanco11, txtAgencia11, txtConta11, cmbPessoa11, txtCPFCNPJ11, cmbBandeira11, txtCartao11, txtValidade11, txtObs11)
                    End If
                    '
                    'Grava Parcela 12
                    If cmbParcelasCliente.Value >= 12 Then
                        grava_parcela(12, cominip_segparcelas, cominip_contacliente, cominip_cartao, comsel, comsel_cartao, dteVencimento12, calValor12, cmbForma12, cmbBanco12, txtAgencia12, txtConta12, cmbPessoa12, txtCPFCNPJ12, cmbBandeira12, txtCartao12, txtValidade12, txtObs12)
                    End If
                End If 'If cmbTipoMovimento.EditValue = 1 Or cmbTipoMovimento.EditValue = 2 Then

                ' The inner Catch rethrows the same exception, so a failure here still reaches the
                ' outer Catch and rolls back the whole transaction.
                Try
                    'DELETE COM_EXTRA
                    comdel_extra.ExecuteNonQuery()

                    ' All three conditions must hold: commission on additional checked, an
                    ' additional above zero, and wc_pagaadicional equal to "S". VB's And evaluates
                    ' every operand before combining them.
                    If chkComissaoSobreAdicional.Checked = True And calAdicional.Value > 0 And wc_pagaadicional = "S" Then
                        If cmbTipoMovimento.EditValue = 1 Or cmbTipoMovimento.EditValue = 2 Or cmbTipoMovimento.EditValue = 5 Then
                            'INSERT COM_EXTRA - ADICIONAIS
                            Dim a As Integer
                            For a = 0 To DsetFinanceiroProposta.com_rateio.Rows.Count - 1
                                With DsetFinanceiroProposta.com_rateio.Rows(a)
                                    ' Producers whose corretora field in DsetCadastro.produtores
                                    ' is "1" get no entry. Every other producer in the rateio gets
                                    ' one negative entry.
                                    If find_dataset(DsetCadastro.produtores, "codprod", "corretora", .Item("codprod")) <> "1" Then
                                        ' The value is the commission percentage of the
                                        ' additional, times the producer's share, negated. With
                                        ' commission 20, additional 300 and a 50 percent share:
                                        ' 20/100*300 = 60, 60*0.5 = 30, stored as -30 after
                                        ' rounding to two decimals.
                                        wv_valor = (calComissaoTrabalhada.Value / 100 * calAdicional.Value) * (.Item("porcentagem") / 100) * (-1)
                                        wv_valor = Math.Round(wv_valor, 2)

                                        cominip_extra.Parameters("pcodprod").Value = .Item("codprod")
                                        cominip_extra.Parameters("pvalor").Value = wv_valor
                                        cominip_extra.ExecuteNonQuery()
                                    End If
                                End With
                            Next
                        End If
                    End If
                Catch ex As Exception
                    Throw
                End Try
            End If 'If wl_bloqueiofinanceiro = False Then

            'DELETE PARCELAS EXTRA
            comdel_parpropextra.ExecuteNonQuery()

            ' Extra installments are re-inserted for billing, reversal and refund. Their values
            ' are copied as stored and are never negated, unlike the initial installments.
            If cmbTipoMovimento.EditValue = 1 Or cmbTipoMovimento.EditValue = 2 Or cmbTipoMovimento.EditValue = 5 Then
                '
                'INSERT PARCELAS EXTRA
                Dim a As Integer
                For a = 0 To DsetFinanceiroProposta.com_parcelas_extra.Rows.Count - 1
                    With DsetFinanceiroProposta.com_parcelas_extra.Rows(a)
                        cominip_parpropextra.Parameters("pchaveproposta").Value = wn_auxchaveproposta
                        cominip_parpropextra.Parameters("pvalor").Value = .Item("valor")
                        cominip_parpropextra.Parameters("pdata").Value = .Item("data")
                        cominip_parpropextra.Parameters("pnparcela").Value = .Item("nparcela")
                        cominip_parpropextra.Parameters("pparcelaextra").Value = "S"
                        cominip_parpropextra.Parameters("prateioigual").Value = .Item("rateioigual")
                        ' "S" means the installment is split by the normal rateio, so no producer
                        ' is stored (0). Otherwise it belongs to the single producer in
                        ' codprodextra.
                        If .Item("rateioigual") = "S" Then
                            cominip_parpropextra.Parameters("pcodprodextra").Value = 0
                        Else
                            cominip_parpropextra.Parameters("pcodprodextra").Value = .Item("codprodextra")
                        End If
                        cominip_parpropextra.Parameters("prefextra").Value = .Item("refextra")
                        cominip_parpropextra.Parameters("pdtrecebimento").Value = .Item("dtrecebimento")
                        cominip_parpropextra.Parameters("pstatus").Value = .Item("status")
                        cominip_parpropextra.Parameters("pvlrecebido").Value = .Item("vlrecebido")
                        cominip_parpropextra.Parameters("plancamentoca").Value = .Item("lancamentoca")
                        cominip_parpropextra.ExecuteNonQuery()
                    End With
                Next
            End If
            '
            'FINALIZANDO TRANSACAO
            tran.Commit()
            ' The connection is closed only on this path, after the commit.
            cn.Close()
            ' Callers can read wl_confirma to learn that the save committed.
            wl_confirma = True
            Return True
        Catch ex As Exception
            ' Rolling back undoes every update, delete and insert made so far, including
            ' statements run through the commands handed to grava_parcela. The function then
            ' reports through erro_comum and returns False.
            tran.Rollback()
            erro_comum()
            wl_confirma = False
            Return False
        End Try 'Try
    End Function


End Class
