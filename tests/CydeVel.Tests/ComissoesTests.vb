' Commissions and production (jobs G and H), and the scene the mailing tests share: the office's
' preferences entered through frmPreferencias, one client with a proposal, and the menus of frmInicial.
Imports System.Reflection

Public MustInherit Class Cenario

    ''' <summary>
    ''' Passes the statement to Valor and discards whatever it returns. The tests use it to seed
    ''' rows and to change them between form steps.
    ''' </summary>
    Public Shared Sub Sql(ByVal texto As String)
        Valor(texto)
    End Sub

    ''' Picks the menu entry (its Tag) in a list of frmInicial, and runs acao on the form it opens.
    Public Shared Sub Menu(Of T As Form)(ByVal lista As ListView, ByVal tag As String, ByVal acao As Action(Of T))
        ' erro and tela are set inside the handler, which is expected to run when choosing the
        ' entry opens the form. Both stay Nothing if no form opens, and the final assertion turns
        ' that into a failure listing the collected Mensagens.
        Dim erro As Exception = Nothing, tela As Form = Nothing
        ' The handler is registered before Escolher because the form opens as a result of choosing
        ' the entry. It is keyed by the type name, so T must be the class of the form that the
        ' entry opens.
        AoAbrir(GetType(T).Name, Sub(f)
                                     tela = f
                                     ' An exception from acao is kept rather than let through, so
                                     ' the form can still be closed and disposed before the
                                     ' failure is reported.
                                     Try
                                         acao(CType(f, T))
                                     Catch ex As Exception
                                         erro = ex
                                     End Try
                                     ' Closes the form only if acao left it open, since acao may
                                     ' already have closed it, for example through a confirm
                                     ' button.
                                     If f.Visible Then f.Close()
                                 End Sub)
        Escolher(lista, tag)
        ' Disposed after Escolher returns whether acao passed or failed, so a failing check leaves
        ' no form behind.
        If tela IsNot Nothing Then tela.Dispose()
        ' ExceptionDispatchInfo rethrows the saved exception with its original stack trace, so a
        ' failed assertion inside acao is reported where it happened instead of here.
        If erro IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(erro).Throw()
        ' Reached only when acao did not throw. Here a Nothing tela means choosing the entry
        ' opened no form of type T.
        Assert.IsNotNull(tela, tag & " não abriu " & GetType(T).Name & " " & String.Join("|", Mensagens))
    End Sub

    ''' frmInicial, with the office entered in the preferences (SMTP on this machine, port 2525) and
    ''' a second producer and a client (born in March, CNH due in April) with an issued auto policy and a commission instalment.
    Public Shared Function Cena() As frmInicial
        ' The preferences are entered through the form itself, and the rows below are inserted
        ' afterwards by SQL.
        Dim ini As frmInicial = AbrirInicial()
        Menu(Of frmPreferencias)(ini.lstView, "lstPaineldeControle", Sub(p)
                                                                         p.txtNome.Text = "CORRETORA TESTE" : p.txtEndereco.Text = "RUA A 1"
                                                                         p.txtEmail.Text = "corretora@example.com"
                                                                         p.optSmtpCorretora.Checked = True
                                                                         p.txtSMTP.Text = "127.0.0.1" : p.txtPorta.Text = "2525"
                                                                         p.txtUsuario.Text = "u" : p.txtSenha.Text = "p" : p.chkSSL.Checked = False
                                                                         p.cmdSalvar.PerformClick()
                                                                     End Sub)
        ' Checks that cmdSalvar wrote the SMTP server to parametros, so a failure here points at
        ' the preferences form rather than at the seeded data.
        Assert.AreEqual("127.0.0.1", Valor("select esmtp from parametros"))
        ' Only producer 2 is inserted here. The client, proposal and commission instalment below
        ' are attributed to producer 1, which this method does not insert.
        Sql("insert into produtores (codprod,nome,ordem,nomeassi) values (2,'PRODUTOR DOIS',2,'Beltrano')")
        Sql("insert into seguradoras (codseg,descricao,ordem) values (1,'SEGURADORA X',1)")
        ' Client 1001 belongs to producer 1. The other rows tie back to it through codcli 1001,
        ' folder 5001 and proposal 7001.
        Sql("insert into clientes (codcli,nome,pessoa,status,produtor,nascimento,validadecnh) values (1001,'JOAO TESTE','F',1,1,'1980-03-15 00:00:00','2026-04-20 00:00:00')")
        Sql("insert into internetcliente (codcli,codtipointernet,internet,padrao) values (1001,1,'joao@example.com','S')")
        Sql("insert into enderecoscliente (codcli,codtipoendereco,tipologradouro,logradouro,numero,bairro,cidade,estado,cep,padrao) values (1001,1,'RUA','DAS FLORES','12','CENTRO','SAO PAULO','SP','01001-000','S')")
        Sql("insert into relacaocliente (codcli,nome,nascimento,email) values (1001,'MARIA TESTE','1982-03-20 00:00:00','maria@example.com')")
        Sql("insert into seg_pasta (chavepasta,codramo,codcli) values (5001,1,1001)")
        ' Proposal 7001 is emitted on 2026-03-10 with net premium 1000, commission 20 and one
        ' commission instalment. The March and April period checks in the tests hinge on this
        ' emission date.
        Sql("insert into seg_proposta (chaveproposta,chavepasta,codseg,codprod,dtemissao,dtiniciovig,dtfinalvig,premioliquido,comissaotrab,status,emitido,napolice,nproposta,tipoproposta,codigogrupo,tipomovimento,frota,datacadastroproposta,qtdparccomissao,impostoretido,tipovencimento) values (7001,5001,1,1,'2026-03-10 00:00:00','2026-03-10 00:00:00','2026-04-15 00:00:00',1000,20,1,1,'AP123','PR1',1,1,1,'N','2026-03-09 00:00:00',1,0,1)")
        ' Commission instalment of 200 (20% of 1000), status 1, with 190 received on 2026-04-12.
        ' Because rateioigual is 'N' it goes wholly to the proposal's producer; the tests that
        ' split it set rateioigual to 'S' and add com_rateio rows.
        Sql("insert into com_parcelas (chavecomissao,chaveproposta,chavefatura,seq,nparcela,valor,data,status,rateioigual,codprodextra,vlrecebido,dtrecebimento) values (1,7001,0,0,1,200,'2026-04-10 00:00:00',1,'N',1,190,'2026-04-12 00:00:00')")
        ' Client instalment 1 of 250, due 2026-04-10 and still status 0;
        ' ParcelaDoClienteVencidaNoPeriodoEPaga pays it later.
        Sql("insert into seg_parcelas (chaveproposta,chavefatura,nparcela,vencimento,valor,formapag,status) values (7001,0,1,'2026-04-10 00:00:00',250,1,0)")
        Sql("insert into seg_itensauto (chaveitem,chaveproposta,nitem,anofab,anomod,descr,placa,finalplaca,licenciamento,rastreador) values (9001,7001,1,2020,2021,'GOL 1.0','ABC1234','4',1,2)")
        Return ini
    End Function

    <TearDown>
    Public Sub FechaTelas()
        ' Runs after every test. OpenForms is copied with ToList first because disposing a form
        ' removes it from that collection, and changing the collection while enumerating it would
        ' throw.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ''' Texts of the printouts written so far in the temp folder.
    Public Shared Function Impressos(Optional ByVal relatorio As String = "") As String
        ' The folder is resolved against the current directory at the time of the call.
        Dim pasta As String = Path.Combine(CurDir(), "temp")
        ' No folder means nothing has been printed, so the empty string is returned.
        ' ComissoesRecebidasPorProdutorFiltraPeloRecebimento expects exactly this after printing
        ' an empty grid.
        If Not Directory.Exists(pasta) Then Return ""
        ' Matches files whose names start with relatorio (the empty default matches every file)
        ' and joins each file name and its text with line feeds. Impressos deletes nothing, so a
        ' later call also sees earlier printouts.
        Return String.Join(vbLf, Directory.GetFiles(pasta, relatorio & "*").Select(Function(a) Path.GetFileName(a) & vbLf & File.ReadAllText(a)))
    End Function

End Class

''' <summary>
''' Each test builds its data with Cena or ComissaoRecebidaComSaldo, drives the forms through Menu,
''' and checks both the dataset tables behind the grids and the database rows.
''' </summary>
<TestFixture>
Public Class ComissoesTests
    Inherits Cenario

    <Test>
    Public Sub ComissoesPorEmissaoFiltraPorProdutorEPeriodoEImprime()
        Dim ini As frmInicial = Cena()
        Menu(Of frmComissaoEmissao)(ini.lstFinanceiroComissoes, "lstComissaoEmissao", Sub(f)
            ' cmbRamo stays disabled until chkRamo is ticked. The test turns it back off so that
            ' no branch filter applies to the searches below.
            Assert.IsFalse(f.cmbRamo.Enabled)
            f.chkRamo.Checked = True
            Assert.IsTrue(f.cmbRamo.Enabled)
            f.chkRamo.Checked = False
            ' March 2026 contains the emission on 2026-03-10, so producer 1 sees one row.
            ' liqprodutor is the whole 200 because the instalment is not split.
            f.chkInicio.Checked = True : f.chkFinal.Checked = True
            f.dteInicio.EditValue = CDate("2026-03-01") : f.dteFinal.EditValue = CDate("2026-03-31")
            f.cmbProdutor.EditValue = 1
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsDevFinanceiro.cGeral.Rows.Count)
            Assert.AreEqual(200D, CDec(f.DsDevFinanceiro.cGeral.Rows(0)("liqprodutor")))
            ' April holds the instalment and receipt dates but not the emission, and the grid
            ' comes back empty.
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(0, f.DsDevFinanceiro.cGeral.Rows.Count, "emitida fora do período")
            ' Unticking both dates drops the period filter, so the grid is refilled before both
            ' print buttons run.
            f.chkInicio.Checked = False : f.chkFinal.Checked = False
            f.cmdFiltrar.PerformClick()
            f.cmdImprimir.PerformClick() : f.cmdImpressaoProdutor.PerformClick()
        End Sub)
        ' Checked after Menu returns, reading the printout files left in the temp folder.
        StringAssert.Contains("JOAO TESTE", Impressos())
    End Sub

    <Test>
    Public Sub ComissaoRateadaCabeAoProdutorPelaPorcentagem()
        Dim ini As frmInicial = Cena()
        ' With rateioigual 'S' the 200 is divided by com_rateio. Producer 2 gets 40% of 200 = 80
        ' and producer 1 gets 60% = 120.
        Sql("update com_parcelas set rateioigual='S'")
        Sql("insert into com_rateio (chaveproposta,chavefatura,seq,codprod,porcentagem) values (7001,0,0,1,60)")
        Sql("insert into com_rateio (chaveproposta,chavefatura,seq,codprod,porcentagem) values (7001,0,0,2,40)")
        Menu(Of frmComissaoEmissao)(ini.lstFinanceiroComissoes, "lstComissaoEmissao", Sub(f)
            ' Dates are switched off so no period can exclude the proposal.
            f.chkInicio.Checked = False : f.chkFinal.Checked = False
            f.cmbProdutor.EditValue = 2
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(80D, CDec(f.DsDevFinanceiro.cGeral.Rows(0)("liqprodutor")))
            f.cmbProdutor.EditValue = 1
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(120D, CDec(f.DsDevFinanceiro.cGeral.Rows(0)("liqprodutor")))
        End Sub)
    End Sub

    <Test>
    Public Sub ComissoesRecebidasPorProdutorFiltraPeloRecebimento()
        Dim ini As frmInicial = Cena()
        Menu(Of frmRelatorioComissoesRecebidasProdutor)(ini.lstFinanceiroComissoes, "lstRecebidasProdutor", Sub(g)
            ' April contains the receipt on 2026-04-12, while the March emission lies outside it.
            g.chkInicio.Checked = True : g.chkFinal.Checked = True
            g.dteInicio.EditValue = CDate("2026-04-01") : g.dteFinal.EditValue = CDate("2026-04-30")
            ' Producer 2 has no share of this unsplit instalment, so the grid is empty and
            ' printing must write no file.
            g.cmbProdutor.EditValue = 2
            g.cmdFiltrar.PerformClick()
            Assert.AreEqual(0, g.DsDevFinanceiro.cGeral.Rows.Count)
            g.cmdImpressaoProdutor.PerformClick()
            Assert.AreEqual("", Impressos(), "grade vazia não imprime")
            ' Producer 1 then gets the single row, which is printed.
            g.cmbProdutor.EditValue = 1
            g.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, g.DsDevFinanceiro.cGeral.Rows.Count)
            g.cmdImprimir.PerformClick()
        End Sub)
        StringAssert.Contains("JOAO TESTE", Impressos())
    End Sub

    <Test>
    Public Sub ProducaoDetalhadaFiltraEAjustaOPremio()
        Dim ini As frmInicial = Cena()
        Menu(Of frmProducaoDetalhada)(ini.lstFinanceiroProducao, "lstProducaoDetalhada", Sub(p)
            ' March contains the emission. Producer 2 has no proposal there and producer 1 has the
            ' one.
            p.chkInicio.Checked = True : p.chkFinal.Checked = True
            p.dteInicio.EditValue = CDate("2026-03-01") : p.dteFinal.EditValue = CDate("2026-03-31")
            p.chkProdutor.Checked = True
            Assert.IsTrue(p.cmbProdutor.Enabled)
            p.cmbProdutor.EditValue = 2
            p.cmdFiltar.PerformClick()
            Assert.AreEqual(0, p.DsDevFinanceiro.pDetalhada.Rows.Count)
            p.cmbProdutor.EditValue = 1
            p.cmdFiltar.PerformClick()
            Assert.AreEqual(1, p.DsDevFinanceiro.pDetalhada.Rows.Count)
            ' Row 0 must be focused, and the handler for frmAjustedePremio registered, before
            ' cmdAjuste opens that form. The queued Yes answers the confirmation raised by
            ' cmdConfirma.
            p.GridView1.FocusedRowHandle = 0
            AoAbrir("frmAjustedePremio", Sub(a)
                                             CType(a, frmAjustedePremio).calPremioLiquido.Value = 1200
                                             Respostas.Enqueue(DialogResult.Yes)
                                             CType(a, frmAjustedePremio).cmdConfirma.PerformClick()
                                         End Sub)
            p.cmdAjuste.PerformClick() : Ocioso()
            ' The new premium of 1200 must show in the refreshed grid row, and again in
            ' seg_proposta once the form is gone.
            Assert.AreEqual(1200D, CDec(p.DsDevFinanceiro.pDetalhada.Rows(0)("premio")))
            p.cmdImprimir.PerformClick()
        End Sub)
        Assert.AreEqual(1200D, CDec(Valor("select premioliquido from seg_proposta where chaveproposta=7001")))
        StringAssert.Contains("JOAO TESTE", Impressos())
    End Sub

    <Test>
    Public Sub LancamentoExtraEPagamentoEntramNoExtratoDoProdutor()
        ' Starts from a commission of 200 with 190 received, so producer 1's statement already
        ' holds 190.
        Dim ini As frmInicial = ComissaoRecebidaComSaldo()
        Menu(Of frmLancamentoExtra)(ini.lstFinanceiroComissoes, "lstExtra", Sub(f)
            ' A 300 bonus, already settled through chkBaixado, is confirmed with the queued Yes.
            f.cmbProdutor.EditValue = 1 : f.dteData.EditValue = Today : f.calValor.Value = 300
            f.txtDescricao.Text = "BONUS" : f.chkBaixado.Checked = True
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdConfirma.PerformClick()
        End Sub)
        Menu(Of frmPagarProdutor)(ini.lstFinanceiroComissoes, "lstPagarProdutor", Sub(f)
            ' A payment of 120 to producer 1, confirmed the same way.
            f.cmbProdutor.EditValue = 1 : f.calValor.Value = 120 : f.txtDescricao.Text = "PAGAMENTO"
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdConfirma.PerformClick()
        End Sub)
        ' Balance after the payment: 190 + 300 - 120 = 370.
        Assert.AreEqual(370D, CDec(Valor("select vlsaldo from com_extrato where descrlanca='PAGAMENTO'")), "190 recebidos + 300 - 120")
        Menu(Of frmExtratoDetalhado)(ini.lstFinanceiroComissoes, "lstExtratoDetalhado", Sub(f)
            f.cmbProdutor.EditValue = 1
            f.cmdFiltrar.PerformClick()
            ' Producer 1 has three statement lines, the third carrying the running balance of 370.
            ' Producer 2 has none.
            Assert.AreEqual(3, f.DsGrafico.extrato.Rows.Count)
            Assert.AreEqual(370D, CDec(f.DsGrafico.extrato.Rows(2)("saldo")))
            f.cmbProdutor.EditValue = 2
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(0, f.DsGrafico.extrato.Rows.Count)
        End Sub)
        Menu(Of frmPagamentosProdutor)(ini.lstFinanceiroComissoes, "lstPagamentos", Sub(f)
            ' Today's range must list only the payment of 120, not the bonus.
            f.cmbProdutor.EditValue = 1 : f.dteInicio.EditValue = Today : f.dteFinal.EditValue = Today
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsGrafico.pagamentos_produtor.Rows.Count, "só o pagamento")
            f.cmdImprimir.PerformClick()
            f.GridView1.FocusedRowHandle = 0
            ' The handler clicks cmdRecibo twice, before and after ticking chkPeriodo, then closes
            ' the dialog. The message and the "R$ 120,00" text asserted after Menu come from these
            ' clicks.
            AoAbrir("frmPeriodoRecibo", Sub(r)
                                            Dim p As frmPeriodoRecibo = CType(r, frmPeriodoRecibo)
                                            p.cmdRecibo.PerformClick()
                                            p.chkPeriodo.Checked = True
                                            p.cmdRecibo.PerformClick()
                                            p.Close()
                                        End Sub)
            f.cmdRecibo.PerformClick() : Ocioso()
        End Sub)
        Assert.Contains("Informe a data inicial para o período.", Mensagens)
        StringAssert.Contains("PAGAMENTO", Impressos())
        ' The receipt shows the amount in pt-BR currency format.
        StringAssert.Contains("R$ 120,00", Impressos(), "o recibo do pagamento")
    End Sub

    <Test>
    Public Sub RelatoriosDeComissoesAReceberERecebidasPeloPeriodo()
        Dim ini As frmInicial = Cena()
        Menu(Of frmRelatorioComissoesRecebidas)(ini.lstFinanceiroComissoes, "lstRecebidasGeral", Sub(f)
            ' April contains the receipt on 2026-04-12, so the general received report lists it.
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsRenovacoes.comissoesrecebidasgeral.Rows.Count)
            f.cmdImprimir.PerformClick()
        End Sub)
        ' The instalment is reopened (status 0) and split, with a 40% com_rateio row only for
        ' producer 2, so the to-receive reports now list it.
        Sql("update com_parcelas set status=0,rateioigual='S'")
        Sql("insert into com_rateio (chaveproposta,chavefatura,seq,codprod,porcentagem) values (7001,0,0,2,40)")
        Menu(Of frmRelatorioComissoes)(ini.lstFinanceiroComissoes, "lstReceberGeral", Sub(f)
            ' May holds nothing, while April holds the instalment dated 2026-04-10.
            f.dteInicio.EditValue = CDate("2026-05-01") : f.dteFinal.EditValue = CDate("2026-05-31")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(0, f.DsRenovacoes.comissoesrecebergeral.Rows.Count)
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsRenovacoes.comissoesrecebergeral.Rows.Count)
        End Sub)
        Menu(Of frmRelatorioComissoesProdutor)(ini.lstFinanceiroComissoes, "lstReceberProdutor", Sub(f)
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            ' Producer 2's expected share is 40% of 200 = 80.
            f.cmbProdutor.EditValue = 2
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(80D, CDec(f.DsRenovacoes.comissoesrecebergeral.Rows(0)("vlprevisto")), "40% de 200")
        End Sub)
    End Sub

    <Test>
    Public Sub ProducaoPorSeguradoraRamoEProdutorEContagemDePropostas()
        Dim ini As frmInicial = Cena()
        Menu(Of frmProducaoSeguradora)(ini.lstFinanceiroProducao, "lstProducaoSeguradora", Sub(f)
            ' March holds the emission. The premium column comes back as text already formatted as
            ' "1.000,00".
            f.dteInicio.EditValue = CDate("2026-03-01") : f.dteFinal.EditValue = CDate("2026-03-31")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual("SEGURADORA X", f.DsRenovacoes.producao.Rows(0)("descricao"))
            Assert.AreEqual("1.000,00", f.DsRenovacoes.producao.Rows(0)("premio"))
        End Sub)
        Menu(Of frmProducaoRamo)(ini.lstFinanceiroProducao, "lstProducaoRamo", Sub(f)
            ' The branch report finds nothing in April, since the proposal was emitted in March.
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(0, f.DsRenovacoes.producao.Rows.Count, "emitida em março")
        End Sub)
        Menu(Of frmProducaoProdutor)(ini.lstFinanceiroProducao, "lstProducaoProdutor", Sub(f)
            f.dteInicio.EditValue = CDate("2026-03-01") : f.dteFinal.EditValue = CDate("2026-03-31")
            f.cmdFiltrar.PerformClick()
            ' The producer report lists producer 1's production under the description "CORRETORA".
            Assert.AreEqual("CORRETORA", f.DsRenovacoes.producao.Rows(0)("descricao"))
            f.cmdImprimir.PerformClick()
        End Sub)
        Menu(Of frmPropostasProdutor)(ini.lstFinanceiroProducao, "lstContagem", Sub(f)
            f.dteInicio.EditValue = CDate("2026-03-01") : f.dteFinal.EditValue = CDate("2026-03-31")
            f.cmdFiltrar.PerformClick()
            ' One proposal is counted as new in March.
            Assert.AreEqual(1, CInt(f.DsDevFinanceiro.propostas_produtor.Rows(0)("novos")))
        End Sub)
        StringAssert.Contains("CORRETORA", Impressos())
    End Sub

    <Test>
    Public Sub ParcelaDoClienteVencidaNoPeriodoEPaga()
        Dim ini As frmInicial = Cena()
        ' A second instalment of 250 due 2026-04-20 joins the first, due 2026-04-10, so April
        ' lists two; the second is still open.
        Sql("insert into seg_parcelas (chaveproposta,chavefatura,nparcela,vencimento,valor,formapag,status) values (7001,0,2,'2026-04-20 00:00:00',250,1,0)")
        Menu(Of frmParcelasCliente)(ini.lstFinanceiroProducao, "lstParcelasCliente", Sub(f)
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(2, f.DsRenovacoes.parcelascliente.Rows.Count)
            Assert.AreEqual("ABERTO", f.DsRenovacoes.parcelascliente.Rows(1)("pagamento"))
            Assert.AreEqual("JOAO TESTE", f.DsRenovacoes.parcelascliente.Rows(1)("segurado"))
            ' Row 0 is the instalment that gets paid. The handler for frmPegaDataParcela is
            ' registered before cmdBaixar opens it and supplies the date 2026-04-09, which the
            ' final query must find on instalment 1.
            f.GridView1.FocusedRowHandle = 0
            AoAbrir("frmPegaDataParcela", Sub(d)
                                              CType(d, frmPegaDataParcela).dteData.EditValue = CDate("2026-04-09")
                                              CType(d, frmPegaDataParcela).cmdConfirma.PerformClick()
                                          End Sub)
            f.cmdBaixar.PerformClick() : Ocioso()
        End Sub)
        Assert.AreEqual(CDate("2026-04-09"), CDate(Valor("select dtpagamento from seg_parcelas where nparcela=1")))
    End Sub


    ''' frmInicial with an RE proposal whose premium (1000, 20% commission in one instalment due in ten
    ''' days) was entered in its Prêmios (frmFinanceiroProposta), and that instalment received in
    ''' frmBaixaComissaoAutoRE: 190 net, the balance of 10 going to a new instalment.
    Private Shared Function ComissaoRecebidaComSaldo() As frmInicial
        ' Unlike Cena, the proposal is built through the forms in SegurosTests, so the tests that
        ' use this method filter around Today rather than on fixed dates.
        Dim ini As frmInicial = SegurosTests.Abrir()
        SegurosTests.NovaPropostaRE(ini)
        SegurosTests.NaPasta(ini, Sub(sp)
                                      ' The handler fills in the premium form with 1000 net and
                                      ' 20% commission, so the calculated instalment is 200. The
                                      ' queued Yes confirms the save.
                                      AoAbrir("frmFinanceiroProposta", Sub(d)
                                                                           Dim f As frmFinanceiroProposta = CType(d, frmFinanceiroProposta)
                                                                           ClientesTests.Digitar(f.cmbTipoMovimento, 0)
                                                                           ClientesTests.Digitar(f.calPremioLiquido, "1000")
                                                                           ClientesTests.Digitar(f.calComissaoTrabalhada, "20")
                                                                           f.calValor01.Value = 1000
                                                                           f.cmdCalcularComissao.PerformClick()
                                                                           Respostas.Enqueue(DialogResult.Yes)
                                                                           f.cmdSalvar.PerformClick()
                                                                       End Sub)
                                      ' Focuses row 0 and follows NavBarItem20. The handler
                                      ' registered above must already be in place when this link
                                      ' runs.
                                      sp.GridView1.FocusedRowHandle = 0
                                      SegurosTests.Link(sp.NavBarItem20)
                                  End Sub)
        Menu(Of frmBaixaComissoes)(ini.lstFinanceiroComissoes, "lstBaixaComissao", Sub(f)
            f.chkInicio.Checked = True : f.chkFinal.Checked = True
            ' The window from Today to Today+30 contains the instalment due ten days ahead. The
            ' assertion message lists Mensagens, so a missing row shows why.
            f.dteInicio.EditValue = Today : f.dteFinal.EditValue = Today.AddDays(30)
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsDevFinanceiro.baixa_comissoes.Rows.Count, String.Join("|", Mensagens))
            Assert.AreEqual(200D, CDec(f.DsDevFinanceiro.baixa_comissoes.Rows(0)("valor")))
            ' 190 is received out of 200. optGerar moves the remaining 10 into a new instalment,
            ' and the queued Yes confirms.
            AoAbrir("frmBaixaComissaoAutoRE", Sub(d)
                                                  Dim b As frmBaixaComissaoAutoRE = CType(d, frmBaixaComissaoAutoRE)
                                                  b.calLiquido.Value = 190
                                                  b.optGerar.Checked = True
                                                  Respostas.Enqueue(DialogResult.Yes)
                                                  b.cmdConfirma.PerformClick()
                                              End Sub)
            f.GridView1.FocusedRowHandle = 0
            SegurosTests.Link(f.baixar)
        End Sub)
        Return ini
    End Function

    <Test>
    Public Sub BaixaDaComissaoRegistraORecebimentoEGeraParcelaDoSaldo()
        ComissaoRecebidaComSaldo()
        Dim m As String = String.Join("|", Mensagens)
        ' Instalment 1 is received (status 1, 190). The balance goes to instalment 2, open, 10 =
        ' 200 - 190, and not marked as extra.
        Assert.AreEqual(190D, CDec(Valor("select vlrecebido from com_parcelas where nparcela=1 and status=1")), m)
        Assert.AreEqual(10D, CDec(Valor("select valor from com_parcelas where nparcela=2 and status=0 and parcelaextra='N'")), m)
        ' gerouparcela on instalment 1 holds the key of instalment 2, linking the receipt to the
        ' balance it created.
        Assert.AreEqual(Valor("select chavecomissao from com_parcelas where nparcela=2"), Valor("select gerouparcela from com_parcelas where nparcela=1"))
        ' The proposal's commission instalment count grows from 1 to 2.
        Assert.AreEqual(2, CInt(Valor("select qtdparccomissao from seg_proposta")))
        ' Only the 190 received enters the producer's statement.
        Assert.AreEqual(190D, CDec(Valor("select vlsaldo from com_extrato")))
    End Sub

    <Test>
    Public Sub EstornoVoltaARecebidaParaAbertaApagaAParcelaDoSaldoEExigeAsDatas()
        Dim ini As frmInicial = ComissaoRecebidaComSaldo()
        Menu(Of frmEstornoComissoes)(ini.lstFinanceiroComissoes, "lstEstornaComissao", Sub(f)
            ' Filtering with no dates is refused with a message.
            f.cmdFiltrar.PerformClick()
            Assert.Contains("Data de início do período inválida.", Mensagens)
            f.dteInicio.EditValue = Today : f.dteFinal.EditValue = Today
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsDevFinanceiro.baixa_comissoes.Rows.Count)
            ' Reversing the focused received instalment, with the queued Yes, removes it from the
            ' grid.
            f.GridView1.FocusedRowHandle = 0
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdBaixar.PerformClick()
            Assert.AreEqual(0, f.DsDevFinanceiro.baixa_comissoes.Rows.Count, String.Join("|", Mensagens))
        End Sub)
        ' The reversal undoes each effect of the receipt: instalment 1 goes back to status 0,
        ' instalment 2 is deleted, and the count returns to 1.
        Assert.AreEqual(0, CInt(Valor("select status from com_parcelas where nparcela=1")))
        Assert.AreEqual(1, CInt(Valor("select count(*) from com_parcelas")), "a parcela do saldo é apagada")
        Assert.AreEqual(1, CInt(Valor("select qtdparccomissao from seg_proposta")))
    End Sub

    ' A commission entry with no proposal, and an extra entry whose extra record is gone: the
    ' statement lists both, and the digital archive of the first is refused with a message.
    <Test>
    Public Sub ExtratoListaLancamentosSemRegistroLigadoERecusaSeuArquivoDigital()
        Dim ini As frmInicial = Cena()
        ' Dates go into the SQL text as 'yyyy-MM-dd 00:00:00', the same form as the fixed dates in
        ' Cena.
        Dim hoje As String = Format(Today, "yyyy-MM-dd") & " 00:00:00"
        ' A credit of 30 of type 'C' with origem 0, tied to no proposal; balance 30.
        Sql("insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,pagamento) values (1,'" & hoje & "','COMISSAO AVULSA',30,'C',30,'C',0,'N')")
        ' An extra entry 'E' of 50 whose origem 99 matches no extra record; balance 30 + 50 = 80.
        Sql("insert into com_extrato (codprod,dtlanca,descrlanca,vllanca,tipodc,vlsaldo,tipolancamento,origem,pagamento) values (1,'" & hoje & "','EXTRA APAGADO',50,'C',80,'E',99,'N')")
        Menu(Of frmExtratoDetalhado)(ini.lstFinanceiroComissoes, "lstExtratoDetalhado", Sub(f)
            f.cmbProdutor.EditValue = 1
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(2, f.DsGrafico.extrato.Rows.Count)
            ' The second line's detalhe comes back empty instead of raising an error.
            Assert.AreEqual("", f.DsGrafico.extrato.Rows(1)("detalhe"))
            ' Row 0 is the commission entry. Its digital archive is refused, and Mensagens must
            ' hold exactly this one message.
            f.GridView1.FocusedRowHandle = 0
            f.cmdDigital.PerformClick()
        End Sub)
        Assert.AreEqual({"Arquivo digital inexistente para este lançamento."}, Mensagens.ToArray())
    End Sub

    ' A proposal with no start of cover is counted by its emission in the evolution by period.
    <Test>
    Public Sub EvolucaoPelaEmissaoContaPropostaSemInicioDeVigencia()
        Dim ini As frmInicial = Cena()
        ' Clearing dtiniciovig leaves only dtemissao, 2026-03-10, to place the proposal in March.
        ' The expected value is its premium of 1000.
        Sql("update seg_proposta set dtiniciovig=null")
        Menu(Of frmEvolucaoProducao)(ini.lstFinanceiroProducao, "lstEvolucaoPeriodo", Sub(f)
            f.dteInicio.EditValue = CDate("2026-03-01") : f.dteFinal.EditValue = CDate("2026-03-31")
            f.cmdFiltar.PerformClick()
            Assert.AreEqual(1000D, CDec(f.DsGrafico.grafico_linhas.Rows(0)("valor")))
        End Sub)
    End Sub

    <Test>
    Public Sub GraficoDeComissoesSomaAsAReceberDoPeriodo()
        Dim ini As frmInicial = ComissaoRecebidaComSaldo()
        Menu(Of frmGraficoComissao)(ini.lstFinanceiroComissoes, "lstGraficoComissao", Sub(f)
            ' Today's range holds the receipt made by ComissaoRecebidaComSaldo. With optRecebidas
            ' the value is the 190 received, not the 200 instalment.
            f.dteInicio.EditValue = Today : f.dteFinal.EditValue = Today
            f.optRecebidas.Checked = True
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(190D, CDec(f.DsGrafico.comissoes.Rows(0)("valor")))
            f.cmdImprimir.PerformClick()
        End Sub)
        StringAssert.Contains("190", Impressos())
    End Sub

    <Test>
    Public Sub GraficosDeComissaoEProducaoImprimemSemFiltrarAntes()
        Dim ini As frmInicial = SegurosTests.Abrir()
        ' Both charts are printed right after opening, with no filter run; only the production
        ' chart's title is asserted.
        Menu(Of frmGraficoComissao)(ini.lstFinanceiroComissoes, "lstGraficoComissao", Sub(f) f.cmdImprimir.PerformClick())
        Menu(Of frmGraficoProducao)(ini.lstFinanceiroProducao, "lstProducaoAcumulada", Sub(f) f.cmdImprimir.PerformClick())
        StringAssert.Contains("Gráfico de Produção", Impressos())
    End Sub

    <Test>
    Public Sub ProducaoAcumuladaEEvolucaoSomamOPremioDoPeriodo()
        Dim ini As frmInicial = ComissaoRecebidaComSaldo()
        Menu(Of frmGraficoProducao)(ini.lstFinanceiroProducao, "lstProducaoAcumulada", Sub(f)
            ' Today's range holds the 1000 premium of the proposal made by
            ' ComissaoRecebidaComSaldo.
            f.dteInicio.EditValue = Today : f.dteFinal.EditValue = Today
            f.cmdFiltar.PerformClick()
            Assert.AreEqual(1000D, CDec(f.DsGrafico.comissoes.Rows(0)("valor")))
            f.cmdImprimir.PerformClick()
        End Sub)
        ' Each entry is a menu tag, a colon, and the expected start of the series name: the year,
        ' branch, insurer or producer.
        For Each tag As String In {"lstEvolucaoPeriodo:" & Today.Year, "lstEvolucaoRamo:RESIDENCIAL", "lstEvolucaoSeguradora:SEGURADORA UM", "lstEvolucaoProdutor:CORRETORA"}
            ' The same frmEvolucaoProducao class opens for all four tags, and each must show the
            ' 1000 premium.
            Menu(Of frmEvolucaoProducao)(ini.lstFinanceiroProducao, tag.Split(":"c)(0), Sub(f)
                f.dteInicio.EditValue = Today : f.dteFinal.EditValue = Today
                f.cmdFiltar.PerformClick()
                Assert.AreEqual(1000D, CDec(f.DsGrafico.grafico_linhas.Rows(0)("valor")))
                StringAssert.StartsWith(tag.Split(":"c)(1), f.DsGrafico.grafico_linhas.Rows(0)("serie"))
                f.cmdImprimir.PerformClick()
            End Sub)
        Next
        ' The formatted premium must appear in at least one printout.
        StringAssert.Contains("1.000,00", Impressos())
    End Sub

    <Test>
    Public Sub ImpostosLancadosSaoFiltradosPeloPeriodo()
        Dim ini As frmInicial = SegurosTests.Abrir()
        Menu(Of frmImpostos)(ini.lstFinanceiroProducao, "lstImpostos", Sub(f)
            ' The handler for frmImpostosManutencao is registered before cmdIncluir opens it. The
            ' entry is dated 2026-04-05 with 500 gross and 7.5 IR.
            AoAbrir("frmImpostosManutencao", Sub(m)
                                                 Dim t As frmImpostosManutencao = CType(m, frmImpostosManutencao)
                                                 t.dteData.EditValue = CDate("2026-04-05") : t.cmbSeguradora.EditValue = 1
                                                 t.calBruto.Value = 500 : t.calIR.Value = 7.5
                                                 t.cmdConfirma.PerformClick()
                                             End Sub)
            f.cmdIncluir.PerformClick() : Ocioso()
            ' April holds the entry and March does not.
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            f.cmdFiltar.PerformClick()
            Assert.AreEqual(1, f.DsDevFinanceiro.impostos.Rows.Count)
            f.dteInicio.EditValue = CDate("2026-03-01") : f.dteFinal.EditValue = CDate("2026-03-31")
            f.cmdFiltar.PerformClick()
            Assert.AreEqual(0, f.DsDevFinanceiro.impostos.Rows.Count)
        End Sub)
        ' The gross amount reaches the impostos table.
        Assert.AreEqual(500D, CDec(Valor("select bruto from impostos")))
    End Sub

    <Test>
    Public Sub ConfiguracaoDeComissaoGravaOFluxoSemALinhaExcluida()
        Dim ini As frmInicial = Cena()
        ' The calculation type that frmSeguradorasFicha gives every new insurer.
        Sql("update seguradoras set tipocalculo='P' where codseg=1")
        ' The insurer is focused in frmSeguradoras before the lstConfiguraComissao entry of its
        ' lstView opens frmSeguradorasComissao, whose handler is registered first.
        Menu(Of frmSeguradoras)(ini.lstVAuxGerais, "lstSeguradoras", Sub(s)
            CadastrosTests.Foca(s.GridView2, "descricao", "SEGURADORA X")
            AoAbrir("frmSeguradorasComissao", Sub(f)
                                                  Dim c As frmSeguradorasComissao = CType(f, frmSeguradorasComissao)
                                                  ' Of the twelve default flow rows the last (12 instalments) is deleted, as Ctrl+Del in the grid
                                                  ' does, and the first one focused again.
                                                  c.GridView2.FocusedRowHandle = 11
                                                  c.SeguradorasfluxoBindingSource.RemoveCurrent()
                                                  c.GridView2.FocusedRowHandle = 0
                                                  Respostas.Enqueue(DialogResult.Yes)
                                                  c.cmdConfirma.PerformClick()
                                              End Sub)
            CadastrosTests.Clique(s, "lstView", "lstConfiguraComissao")
        End Sub)
        ' The confirmation is the only message, so saving raised nothing else.
        Assert.AreEqual({"Confirma operação ?"}, Mensagens.ToArray())
        ' Eleven of the twelve rows are saved, and none has qtdp=12.
        Assert.AreEqual(11, CInt(Valor("select count(*) from seguradorasfluxo where codseg=1")))
        Assert.AreEqual(0, CInt(Valor("select count(*) from seguradorasfluxo where codseg=1 and qtdp=12")))
    End Sub

    <Test>
    Public Sub EmissaoDeApolicesListaAsDoPeriodo()
        Dim ini As frmInicial = ComissaoRecebidaComSaldo()
        Menu(Of frmEmissaoApolice)(ini.lstFinanceiroProducao, "lstEmissaoApolice", Sub(f)
            ' The proposal was emitted today, so today's range lists one policy and the next
            ' thirty days list none.
            f.dteInicio.EditValue = Today : f.dteFinal.EditValue = Today
            f.cmdFiltar.PerformClick()
            Assert.AreEqual(1, f.DsDevFinanceiro.emissao_apolices.Rows.Count)
            f.dteInicio.EditValue = Today.AddDays(1) : f.dteFinal.EditValue = Today.AddDays(30)
            f.cmdFiltar.PerformClick()
            Assert.AreEqual(0, f.DsDevFinanceiro.emissao_apolices.Rows.Count)
        End Sub)
    End Sub

End Class
