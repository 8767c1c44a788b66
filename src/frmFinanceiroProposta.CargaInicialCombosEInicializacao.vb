' Loads the finance screen for one proposal, identified by wn_auxchaveproposta, and sets it up for
' entering movements. On form load, carrega_combos fills the typed datasets for the proposal, its
' folder, client, line, insurer, producer and payment lookups over the shared connection cn, and
' decides whether the finance data is locked. inicializacao_padrao then sets default control
' values from those rows and calls acertar_unb_comissao_extra, which fills the display-only unb_
' columns of the extra commission rows. The calls must run in this order, because each step reads
' rows that the step before it filled.
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order is required: carrega_combos opens and closes cn and fills every table the next two
    ''' calls read. wl_primeira is True for the whole sequence and is set back to False only after
    ''' carrega_valores_parcelas returns, so it marks the span of the initial load.
    ''' </summary>
    Private Sub frmFinanceiroProposta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' **********************************************
        ' rotina de carga inicial
        ' **********************************************
        wl_primeira = True
        wl_acertaiof = False
        Me.carrega_combos()
        Me.inicializacao_padrao()
        Me.carrega_valores_parcelas()
        wl_primeira = False

    End Sub

    ''' <summary>
    ''' Precondition: wn_auxchaveproposta must match an existing proposal. Rows(0) of proposta,
    ''' seg_pasta, clientes, ramos and produtores is read without checking the row count. Every
    ''' adapter and command is pointed at the one connection cn, which is opened here and closed
    ''' after the last query.
    ''' </summary>
    Function carrega_combos()
        Dim xrow As DataRow
        Dim wcmdcomparcelas As OleDbCommand
        Dim wrsparc As OleDbDataReader
        '
        cn.Open()
        '
        ' alimenta tabelas de apoio
        '
        Me.PropostaTableAdapter.Connection = cn
        ' The first proposal row is kept in xrow. It supplies the folder key, and later the
        ' default commission date.
        Me.PropostaTableAdapter.Fill(Me.DsetPropostas.proposta, wn_auxchaveproposta)
        '
        ' carrega segbasicos
        '
        xrow = Me.DsetPropostas.proposta.Rows(0)
        '
        Me.Seg_pastaTableAdapter.Connection = cn
        ' The folder row provides codcli and codramo, which filter the client, the line and the
        ' insurer commission table loaded below.
        Me.Seg_pastaTableAdapter.Fill(Me.DsetPropostas.seg_pasta, xrow("chavepasta"))
        '
        ' carrega cliente
        '
        Me.ClientesTableAdapter.Connection = cn
        Me.ClientesTableAdapter.Fill_codcli(Me.DsetCliente.clientes, DsetPropostas.seg_pasta.Rows(0).Item("codcli"))
        '
        ' carrega ramo
        '
        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill(Me.DsetCadastro.ramos, DsetPropostas.seg_pasta.Rows(0).Item("codramo"))
        ' carrega combos de forma de pagamento, cartão e bandeira
        ' 
        ApoioformapagTableAdapter.Connection = cn
        ' Code 0 is appended after the fill, so it comes last. Rows(0) used by
        ' inicializacao_padrao is still the first fetched row, unless the fill returned nothing.
        ' AcceptChanges marks the added row Unchanged, so an adapter Update would not try to
        ' insert it.
        ApoioformapagTableAdapter.Fill(DsetApoio.apoioformapag)
        Dim wrow As System.Data.DataRow
        '
        ' 25/03/2013
        ' Inclusao de forma de pagamento 0
        ' 
        wrow = DsetApoio.apoioformapag.NewRow
        wrow.Item("codigo") = 0
        wrow.Item("descricao") = "NÃO INFORMADO"
        wrow.Item("tipodedado") = "N"
        wrow.Item("id_importacao") = 0
        DsetApoio.apoioformapag.Rows.Add(wrow)
        DsetApoio.apoioformapag.AcceptChanges()
        '
        ApoiobancoTableAdapter.Connection = cn
        ApoiobancoTableAdapter.Fill(DsetApoio.apoiobanco)
        ApoiobandeiracartaoTableAdapter.Connection = cn
        ApoiobandeiracartaoTableAdapter.Fill(DsetApoio.apoiobandeiracartao)
        ApoiotipomovimentoTableAdapter.Connection = cn
        ApoiotipomovimentoTableAdapter.Fill(DsetApoio.apoiotipomovimento)
        '
        ' coloca estruturamento
        '
        If Rotinas.confere_parametros_opcoes(60, False) = "S" Then
            cmbTipoMovimento.EditValue = 5
            pnlParcelasCliente.Visible = False
        Else
            cmbTipoMovimento.EditValue = 1
        End If
        '
        ' parcelas do cliente
        '
        Me.Seg_parcelasTableAdapter.Connection = cn
        Me.Seg_parcelasTableAdapter.Fill(Me.DsetFinanceiroProposta.seg_parcelas, wn_auxchaveproposta)
        '
        ' carrega os componentes do financeiro das seguradoras
        '
        Me.Com_rateioTableAdapter.Connection = cn
        Me.Com_rateioTableAdapter.Fill(Me.DsetFinanceiroProposta.com_rateio, wn_auxchaveproposta)
        Me.Com_parcelas_oficialTableAdapter.Connection = cn
        Me.Com_parcelas_oficialTableAdapter.Fill(Me.DsetFinanceiroProposta.com_parcelas_oficial, wn_auxchaveproposta)
        Me.Com_parcelas_extraTableAdapter.Connection = cn
        Me.Com_parcelas_extraTableAdapter.Fill(Me.DsetFinanceiroProposta.com_parcelas_extra, wn_auxchaveproposta)
        '
        ' determina padrao de pagamento da seguradora
        '
        Me.SeguradorasTableAdapter.Connection = cn
        ' The insurer and producer are filtered by the proposal's codseg and codprod. The
        ' commission table is filtered by the folder's codramo together with codseg.
        ' acertar_unb_comissao_extra later reads its first row for the imposto flag.
        Me.SeguradorasTableAdapter.Fill_codseg(Me.DsetCadastro.seguradoras, DsetPropostas.proposta.Rows(0).Item("codseg"))
        Me.ProdutoresTableAdapter.Connection = cn
        Me.ProdutoresTableAdapter.Fill_codprod(Me.DsetCadastro.produtores, DsetPropostas.proposta.Rows(0).Item("codprod"))
        Me.SeguradorascomissaoTableAdapter.Connection = cn
        Me.SeguradorascomissaoTableAdapter.Fill(Me.DsetCadastro.seguradorascomissao, DsetPropostas.seg_pasta.Rows(0).Item("codramo"), DsetPropostas.proposta.Rows(0).Item("codseg"))
        '
        ' calcula data de pagamento da comissão
        '
        If IsDBNull(xrow("dtparccomissao")) Then
            ' A stored date is kept; only a null one is defaulted. For example, opening a proposal
            ' without a date today sets it to today plus 10 days.
            xrow("dtparccomissao") = Today.AddDays(10)
        End If
        '
        lblSeguro.Text = gerar_nome_pastaproposta(DsetCadastro.ramos.Rows(0).Item("tiporamo"), wn_auxchaveproposta, False, False)
        lblProdutor.Text = DsetCadastro.produtores.Rows(0).Item("nome")
        '
        ' carrega parametros de permissao de rateio
        wc_permitirrateio = confere_parametros_opcoes(40, False)
        ' Options 40 and 50 are kept as strings. inicializacao_padrao compares them with "N" to
        ' lock the rateio buttons and grid columns.
        wc_permitirtrocapercentual = confere_parametros_opcoes(50, False)
        '
        ' determino se tem algum movimento alterado
        ' pelo financeiro para não permitir que seja arrumado indiretamente
        ' seja por alteração, inclusão ou exclusão de movimento
        '
        wcmdcomparcelas = New OleDbCommand
        wcmdcomparcelas.Connection = cn
        wcmdcomparcelas.CommandText = "select top 1 chavecomissao from com_parcelas where parcelaextra='N' and status<>0 and chaveproposta=@pchaveprosta"
        wcmdcomparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        wcmdcomparcelas.Parameters.Item("pchaveproposta").Value = wn_auxchaveproposta
        Dim wcmdsegparcelas As New OleDbCommand
        wcmdsegparcelas.Connection = cn
        wcmdsegparcelas.CommandText = "select top 1 chaveparcela from seg_parcelas where status<>0 and chaveproposta=@pchaveprosta"
        wcmdsegparcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        wcmdsegparcelas.Parameters.Item("pchaveproposta").Value = wn_auxchaveproposta
        Dim wcmdcomextra As New OleDbCommand
        wcmdcomextra.Connection = cn
        wcmdcomextra.CommandText = "select top 1 chaveextra from com_extra where origem=@porigem"
        wcmdcomextra.Parameters.Add("porigem", OleDbType.Integer)
        wcmdcomextra.Parameters.Item("porigem").Value = wn_auxchaveproposta
        wl_bloqueiofinanceiro = False
        ' Each reader is closed before the next command runs on the same connection. Either of the
        ' two queries finding a row is enough to lock, and the flag is never reset after being
        ' set.
        wrsparc = wcmdcomparcelas.ExecuteReader()
        If wrsparc.Read Then
            wl_bloqueiofinanceiro = True
        End If
        wrsparc.Close()
        wrsparc = wcmdsegparcelas.ExecuteReader()
        If wrsparc.Read Then
            wl_bloqueiofinanceiro = True
        End If
        wrsparc.Close()
        '
        ' Extra
        '
        Me.chkComissaoSobreAdicional.Checked = False
        ' The additional-commission box reflects whether any com_extra row has origem equal to
        ' this proposal key.
        wrsparc = wcmdcomextra.ExecuteReader()
        If wrsparc.Read Then
            Me.chkComissaoSobreAdicional.Checked = True
        End If
        wrsparc.Close()

        '
        ' verifica se é cancelamento
        wl_comissaocancelamento = False
        ' tipoproposta 3 or 4 loads desccorretor and comissaotrab from the latest other movement
        ' with the same origem: the highest chaveproposta that is not the current one. Both types
        ' set wn_desccorretor and wn_comissaotrab, but only type 4 marks wl_comissaocancelamento
        ' and copies them into the proposal.
        If DsetPropostas.proposta.Rows(0).Item("tipoproposta") = 3 Or DsetPropostas.proposta.Rows(0).Item("tipoproposta") = 4 Then
            ' carrega dados da última movimentação
            Dim wcmdultimomovimento As New OleDbCommand
            wcmdultimomovimento.Connection = cn
            wcmdultimomovimento.CommandText = "select top 1 desccorretor,comissaotrab from seg_proposta where origem=@porigem and chaveproposta<>@pchaveproposta order by chaveproposta desc"
            wcmdultimomovimento.Parameters.Add("porigem", OleDbType.Integer)
            wcmdultimomovimento.Parameters.Add("pchaveproposta", OleDbType.Integer)
            wcmdultimomovimento.Parameters.Item("porigem").Value = DsetPropostas.proposta.Rows(0).Item("origem")
            wcmdultimomovimento.Parameters.Item("pchaveproposta").Value = DsetPropostas.proposta.Rows(0).Item("chaveproposta")
            Dim wrec As OleDbDataReader = wcmdultimomovimento.ExecuteReader()
            If wrec.Read Then
                wn_desccorretor = wrec.GetValue(0)
                wn_comissaotrab = wrec.GetValue(1)
                If DsetPropostas.proposta.Rows(0).Item("tipoproposta") = 4 Then
                    wl_comissaocancelamento = True
                    If IsDBNull(DsetPropostas.proposta.Rows(0).Item("comissaotrab")) Then
                        DsetPropostas.proposta.Rows(0).Item("desccorretor") = wn_desccorretor
                        DsetPropostas.proposta.Rows(0).Item("comissaotrab") = wn_comissaotrab
                    Else
                        ' The values are copied only when the proposal's comissaotrab is null or
                        ' 0, so a value already entered is kept. For example, 0 with a previous
                        ' value of 15 becomes 15, but 12 stays 12.
                        If DsetPropostas.proposta.Rows(0).Item("comissaotrab") = 0 Then
                            DsetPropostas.proposta.Rows(0).Item("desccorretor") = wn_desccorretor
                            DsetPropostas.proposta.Rows(0).Item("comissaotrab") = wn_comissaotrab
                        End If
                    End If
                End If
            End If
            wrec.Close()
        End If
        '
        cn.Close()
        '
        If wl_bloqueiofinanceiro Then
            Me.lblStatus.Text = "BLOQUEADO"
            Me.lblStatus.ForeColor = Color.Red
        Else
            Me.lblStatus.Text = "LIBERADO"
            Me.lblStatus.ForeColor = Color.DarkGreen
        End If
        '
        Me.pnlParcelasCliente.Enabled = Not wl_bloqueiofinanceiro
        ' When locked, every movement, installment, calculation, premium and rateio area is
        ' disabled together with the commission and free-flow buttons. The screen then becomes
        ' read-only for finance data.
        Me.fraMovimento.Enabled = Not wl_bloqueiofinanceiro
        Me.fraParcelas.Enabled = Not wl_bloqueiofinanceiro
        Me.fraCalculo.Enabled = Not wl_bloqueiofinanceiro
        Me.cmdCalcularComissao.Enabled = Not wl_bloqueiofinanceiro
        Me.fraPremios.Enabled = Not wl_bloqueiofinanceiro
        Me.cmdFluxoLivre.Enabled = Not wl_bloqueiofinanceiro
        Me.fraRateio.Enabled = Not wl_bloqueiofinanceiro
        Return True
    End Function


    ''' <summary>
    ''' Runs after carrega_combos and reads its tables and the rateio option strings. It resets the
    ''' movement entry controls to defaults and ends by refreshing the extra commission display
    ''' columns.
    ''' </summary>
    Function inicializacao_padrao()
        '
        ' para inicializar os dados de movimento
        ' para entrada de movimentação
        '
        Me.ocultar_todos_frames()
        '
        Me.cmbParcelasCliente.Value = 1
        ' The first installment defaults to today and the expected date to ten days later,
        ' matching the default commission date.
        Me.cmbCalculoVencimento.SelectedIndex = 0
        '
        Me.dteVencimento01.DateTime = Today
        Me.dteDataPrevista.DateTime = Today.AddDays(10)
        '
        lblCliente.Text = Me.DsetCliente.clientes.Rows(0).Item("nome")
        '
        ' força primerio registro nos combos
        '
        Me.cmbForma01.EditValue = Me.DsetApoio.apoioformapag.Rows(0).Item("codigo")
        ' Like the payment form just above, each combo takes Rows(0) of its table. In
        ' apoioformapag the code 0 entry was appended after the fill, so it is chosen only when
        ' the fill returned no rows.
        Me.cmbBandeira01.EditValue = Me.DsetApoio.apoiobandeiracartao.Rows(0).Item("codigo")
        Me.cmbBanco01.EditValue = Me.DsetApoio.apoiobanco.Rows(0).Item("codigo")
        Me.cmbPessoa01.SelectedIndex = 0
        '
        ' tratamento de rateio
        '
        If wc_permitirrateio = "N" Then
            ' Any value other than "N" for option 40 enables both rateio buttons.
            Me.cmdIncluiProdutorRateio.Enabled = False
            Me.cmdExcluiProdutorRateio.Enabled = False
        Else
            Me.cmdIncluiProdutorRateio.Enabled = True
            Me.cmdExcluiProdutorRateio.Enabled = True
        End If
        If wc_permitirtrocapercentual = "N" Then
            ' With option 50 set to "N", the percentage and value columns can be neither edited
            ' nor focused and cmdRateio is disabled. Any other value enables all of them.
            Me.GridView1.Columns.Item("porcentagem").OptionsColumn.AllowEdit = False
            Me.GridView1.Columns.Item("porcentagem").OptionsColumn.AllowFocus = False
            Me.GridView1.Columns.Item("valor").OptionsColumn.AllowEdit = False
            Me.GridView1.Columns.Item("valor").OptionsColumn.AllowFocus = False
            Me.cmdRateio.Enabled = False
        Else
            Me.GridView1.Columns.Item("porcentagem").OptionsColumn.AllowEdit = True
            Me.GridView1.Columns.Item("porcentagem").OptionsColumn.AllowFocus = True
            Me.GridView1.Columns.Item("valor").OptionsColumn.AllowEdit = True
            Me.GridView1.Columns.Item("valor").OptionsColumn.AllowFocus = True
            Me.cmdRateio.Enabled = True
        End If
        '
        If Me.DsetCadastro.ramos.Rows(0).Item("tiporamo") = "A" And Me.DsetCadastro.seguradoras.Rows(0).Item("codigosusep") = "05312" Then
            ' extra bradesco
            Me.cmdExtraBradesco.Visible = True
        Else
            ' The extra button is shown only when tiporamo is "A" and the insurer's codigosusep
            ' equals the literal above. Any other combination hides it.
            Me.cmdExtraBradesco.Visible = False
        End If

        '
        ' acerta unb components
        '
        Me.acertar_unb_comissao_extra()
        '
        Me.chkRecalculo.Checked = False
        ' Recalculation starts unchecked with its button disabled.
        Me.cmdRecalculo.Enabled = False

        Return True
    End Function

    ''' <summary>
    ''' Rewrites the unb_ display columns of every com_parcelas_extra row in memory: the rateio
    ''' label, the status text and the gross value. It reads the insurer commission table and the
    ''' proposal row loaded by carrega_combos.
    ''' </summary>
    Function acertar_unb_comissao_extra()
        '
        ' acerta dados unb para as parcelas de comissão extra
        ' (feedback da grid não funciona bem)
        '
        Dim wrow As DataRow
        Dim x As Integer
        ' refaz o dataset para recalculo dos produores
        DsetCadastro.produtores.Rows.Clear()
        ' The unfiltered fill replaces the single producer loaded earlier with the full list, so
        ' the name lookup below can resolve any codprodextra. cn is closed at this point; a
        ' DataAdapter Fill opens and closes a closed connection by itself.
        Me.ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
        '
        For x = 0 To DsetFinanceiroProposta.com_parcelas_extra.Rows.Count - 1
            wrow = DsetFinanceiroProposta.com_parcelas_extra.Rows(x)
            ' With rateioigual "S" the label is fixed text. Otherwise it is the producer name
            ' found by find_dataset for codprodextra.
            If wrow.Item("rateioigual") = "S" Then
                wrow.Item("unb_rateio") = "MESMO RATEIO"
            Else
                wrow.Item("unb_rateio") = find_dataset(DsetCadastro.produtores, "codprod", "nome", wrow.Item("codprodextra"))
            End If
            ' Only statuses 0, 1 and 2 get a text; any other value leaves unb_status as it was.
            Select Case wrow.Item("status")
                Case 0
                    wrow.Item("unb_status") = "ABERTO"
                Case 1
                    wrow.Item("unb_status") = "RECEBIDO"
                Case 2
                    wrow.Item("unb_status") = "CANCELADO"
            End Select
            '
            ' VERIFICAR QUANDO SEJA UMA COMISSÃO EXTRA ADICIONAL
            ' OU OUTRA COMISSÃO EXTRA INDEPENDENTE, O VALOR BRUTO
            ' EH IGUAL AO VALOR DIGITADO. EM CASO DE ESTORNO, DEVE
            ' CONSIDERAR ACRESCIDO DO IMPOSTO, SE HOUVER
            '
            If wrow.Item("lancamentoca") = 1 Then
                ' independente ou adicional
                ' verifica se a segdesconta imposto
                If Me.DsetCadastro.seguradorascomissao.Rows.Count <> 0 Then
                    If Me.DsetCadastro.seguradorascomissao.Rows(0).Item("imposto") = "S" Then
                        If DsetPropostas.proposta.Rows(0).Item("impostoretido") = 0 Then
                            wrow.Item("unb_vlbruto") = wrow.Item("valor")
                        Else
                            ' For an independent or additional entry (lancamentoca 1), the gross
                            ' value reverses the tax only when the insurer withholds tax and the
                            ' proposal's impostoretido is not 0. The rate comes from calImposto:
                            ' with valor 90 and a rate of 10, the gross is 90 / 0.9 = 100. With no
                            ' commission row yet, the gross equals valor.
                            wrow.Item("unb_vlbruto") = wrow.Item("valor") / (1 - (Me.calImposto.Value / 100))
                        End If
                    Else
                        wrow.Item("unb_vlbruto") = wrow.Item("valor")
                    End If
                Else
                    ' nao calculado ainda
                    wrow.Item("unb_vlbruto") = wrow.Item("valor")
                End If
                If Me.DsetCadastro.seguradorascomissao.Rows.Count <> 0 Then
                    If Me.DsetCadastro.seguradorascomissao.Rows(0).Item("imposto") = "S" Then
                        If DsetPropostas.proposta.Rows(0).Item("impostoretido") = 0 Then
                            wrow.Item("unb_vlbruto") = wrow.Item("valor")
                        Else
                            wrow.Item("unb_vlbruto") = wrow.Item("valor") / (1 - (Me.calImposto.Value / 100))
                        End If
                    Else
                        wrow.Item("unb_vlbruto") = wrow.Item("valor")
                    End If
                Else
                    wrow.Item("unb_vlbruto") = wrow.Item("valor")
                End If
            Else
                ' de estorno
                If DsetPropostas.proposta.Rows(0).Item("impostoretido") = 0 Then
                    wrow.Item("unb_vlbruto") = wrow.Item("valor")
                Else
                    ' For a reversal, the rate is the proposal's own impostoretido. With valor 95
                    ' and impostoretido 5, the gross is 95 / 0.95 = 100. With impostoretido 0, the
                    ' gross equals valor.
                    wrow.Item("unb_vlbruto") = wrow.Item("valor") / (1 - (DsetPropostas.proposta.Rows(0).Item("impostoretido") / 100))
                End If
            End If
        Next
        Return True
    End Function

End Class
