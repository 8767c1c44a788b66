' Payables (jobs I1 to I12) and service receipts (J1 to J3), reached from frmInicial's lists as a user does.
Imports System.Reflection

<TestFixture>
Public Class PagarTests

    Private ini As frmInicial

    ''' <summary>
    ''' Runs before each test: opens the initial form whose lists every test goes through, then sets
    ''' the brokerage name.
    ''' </summary>
    <SetUp>
    Public Sub Abrir()
        ini = AbrirInicial()
        ' The brokerage's name, as the preferences screen leaves it (Libera_Acesso asks for it).
        Valor("update parametros set nome='CORRETORA TESTE'")
        dsParametros.Tables("parametros").Rows(0)("nome") = "CORRETORA TESTE"
    End Sub

    <TearDown>
    Public Sub Fechar()
        ' Disposes the initial form after each test, so every test starts from a freshly opened
        ' one.
        ini.Dispose()
    End Sub

    ' AoAbrir, with what fails inside the dialog's action shown in Mensagens.
    Private Sub Em(ByVal nome As String, ByVal acao As Action(Of Form))
        ' The action is wrapped so that an exception inside it does not escape the dialog. Its
        ' message is added to Mensagens as "name: message", which Erros then puts into the
        ' assertion text.
        AoAbrir(nome, Sub(f)
            Try
                acao(f)
            Catch ex As Exception
                Mensagens.Add(nome & ": " & ex.Message)
            End Try
        End Sub)
    End Sub

    Private Sub Botao(ByVal f As Form, ByVal nome As String)
        ' Searches nested containers too and takes the first match. A missing control throws, and
        ' clicking something that is not a Button fails the cast.
        CType(f.Controls.Find(nome, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Opens cn through abrir_cn, loads the whole result into a new table and closes the connection
    ''' before returning, so callers get data that no longer needs the connection.
    ''' </summary>
    Private Function Tabela(ByVal sql As String) As DataTable
        Dim t As New DataTable
        Dim c = cn.CreateCommand()
        c.CommandText = sql
        abrir_cn()
        t.Load(c.ExecuteReader())
        cn.Close()
        Return t
    End Function

    Private Function Linha(ByVal sql As String) As String
        ' Joins the values of the first row with "|", e.g. agencia 123 and conta 4567 give
        ' "123|4567". An empty result throws on Rows(0) rather than returning an empty string.
        Return String.Join("|", Tabela(sql).Rows(0).ItemArray)
    End Function

    Private Function Impresso(ByVal rpt As String) As String
        ' Takes the report file with the highest number after the last underscore in the temp
        ' folder. The order is numeric, so rpt_10.txt wins over rpt_2.txt, which a plain string
        ' order would not do. No matching file makes Last throw.
        Return File.ReadAllText(Directory.GetFiles(Path.Combine(CurDir(), "temp"), rpt & "_*.txt").OrderBy(Function(x) CInt(Path.GetFileNameWithoutExtension(x).Split("_"c).Last())).Last())
    End Function

    Private Function Erros() As String
        ' All collected messages in one string, used as the failure text of assertions so that a
        ' failing test shows what the screens reported.
        Return String.Join("|", Mensagens)
    End Function

    ' One record of a register: its list opened from lst, Incluir, the fields typed into the maintenance form.
    Private Sub Incluir(ByVal lst As ListView, ByVal tag As String, ByVal tela As String, ByVal manutencao As String, ByVal ParamArray campos() As String)
        ' The handlers are registered from the outside in, before anything is clicked: the list
        ' screen's action is in place when Escolher opens it, and the maintenance form's action is
        ' in place before cmdIncluir opens that form.
        Em(tela, Sub(f)
            Em(manutencao, Sub(m)
                ' campos holds name/value pairs, so the loop steps by two. An odd count makes
                ' campos(i + 1) go out of range.
                For i As Integer = 0 To campos.Length - 1 Step 2
                    m.Controls.Find(campos(i), True)(0).Text = campos(i + 1)
                Next
                ' Runs the validation of the typed controls before confirming, so edits that take
                ' effect on leaving a field are applied as if the user had tabbed out.
                m.ValidateChildren()
                Botao(m, "cmdConfirma")
            End Sub)
            Botao(f, "cmdIncluir")
            Ocioso()
            Botao(f, "cmdVoltar")
        End Sub)
        ' Opening the list item shows the screen, and that is what sets off the actions registered
        ' above.
        Escolher(lst, tag)
    End Sub

    ' The supplier PAPELARIA X, the account PAPEL A4 of the first group and the current account BANCO A.
    Private Sub Cadastrar()
        ' Registers the supplier, the account and the current account that most tests below build
        ' their bills on.
        Incluir(ini.lstPagarApoio, "lstFornecedores", "frmFornecedores", "frmManutencaoFornecedor", "txtFantasia", "PAPELARIA X")
        Em("frmTipoConta", Sub(f)
            Dim t As frmTipoConta = CType(f, frmTipoConta)
            ' Index 0 is the first group; the first test checks that this is the group with the
            ' lowest ordem.
            t.cmbGrupos.SelectedIndex = 0
            t.cmdOk.PerformClick()
            ' Registered before cmdIncluir is clicked at the next step, since that click opens the
            ' maintenance form.
            Em("frmTipoContaManutencao", Sub(m)
                CType(m, frmTipoContaManutencao).txtConta.Text = "PAPEL A4"
                CType(m, frmTipoContaManutencao).cmdConfirma.PerformClick()
            End Sub)
            t.cmdIncluir.PerformClick()
            Ocioso()
            t.cmdVoltar.PerformClick()
            t.cmdFechar.PerformClick()
        End Sub)
        Escolher(ini.lstPagarApoio, "lstContas")
        ' Picks the first bank in the current account's maintenance form. It is registered ahead
        ' of the Incluir below, which registers the typing and confirming for the same form.
        Em("frmContaCorrenteManutencao", Sub(m) CType(m, frmContaCorrenteManutencao).cmbBanco.ItemIndex = 0)
        Incluir(ini.lstPagarApoio, "lstContasCorrentes", "frmContaCorrente", "frmContaCorrenteManutencao", "txtNome", "BANCO A", "txtAgencia", "123", "txtConta", "4567")
    End Sub

    ' An instalment bill of PAPELARIA X through lstContasParceladas: n instalments of valor, monthly from venc.
    Private Sub Lancar(ByVal valor As Double, ByVal n As Integer, ByVal venc As Date, Optional ByVal total As Double = 0)
        Em("frmLancarConta", Sub(f)
            Dim l As frmLancarConta = CType(f, frmLancarConta)
            l.cmbGrupos.SelectedIndex = 0
            ' IndexOf gives -1 when the name is not in the list, which leaves no account selected.
            l.cmbContas.SelectedIndex = l.cmbContas.Properties.Items.IndexOf("PAPEL A4")
            l.cmbFornecedores.SelectedIndex = l.cmbFornecedores.Properties.Items.IndexOf("PAPELARIA X")
            ' Without a total, the document value is the sum of the instalments: Lancar(100, 3,
            ' ...) gives 300. Passing total lets a test make them disagree, e.g. 3 × 33.33 = 99.99
            ' against 100.
            l.calValor.EditValue = If(total = 0, valor * n, total)
            l.cmbParcelas.Value = n
            ' The schedule is built first, and its rows are then overwritten. Each due date is
            ' venc plus i months, counted from venc and not chained, so 31 Jan 2030 gives 31 Jan,
            ' 28 Feb and 31 Mar.
            l.cmdMontar.PerformClick()
            For i As Integer = 0 To n - 1
                l.DsGrid.LancaConta.Rows(i)("vencimento") = venc.AddMonths(i)
            Next
            ' One Yes is queued for the question the confirm raises.
            Respostas.Enqueue(DialogResult.Yes)
            l.cmdConfirma.PerformClick()
            Ocioso()
            ' Clears any answer the confirm left unused (for example when the totals disagree and
            ' nothing is saved), then queues the Yes that lets cancel close the form.
            Respostas.Clear()
            Respostas.Enqueue(DialogResult.Yes)
            l.cmdCancela.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstContasParceladas")
    End Sub

    ' Pays the first open instalment through lstBaixarConta from BANCO A, then prints the payables list.
    Private Sub Pagar(ByVal forma As String, ByVal cheque As String)
        Em("frmConsultaPagar", Sub(f)
            Dim c As frmConsultaPagar = CType(f, frmConsultaPagar)
            ' With the upper date limit off, instalments due after today are listed too, so the
            ' first open one is in row 0 of the grid.
            c.chkAte.Checked = False
            c.cmdFiltro.PerformClick()
            Em("frmBaixarConta", Sub(b)
                Dim x As frmBaixarConta = CType(b, frmBaixarConta)
                ' Row 0 of the payment grid receives the form of payment, the debited account
                ' BANCO A and the cheque number, which may be empty.
                x.dbg.Item("FORMA", 0).Value = forma
                x.dbg.Item("CONTA", 0).Value = "BANCO A"
                x.dbg.Item("CHEQUE", 0).Value = cheque
                Respostas.Enqueue(DialogResult.Yes)
                x.cmdConfirma.PerformClick()
            End Sub)
            ' Opens the payment form registered above for the selected instalment.
            c.cmdEditar.PerformClick()
            Ocioso()
            ' Prints the payables list after the payment; tests read it back as rptPagar.
            c.cmdImprimir.PerformClick()
            c.cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstBaixarConta")
    End Sub

    ' A listing or chart screen opened from lst, filtered (from ontem to dias days on where it has a period) and printed.
    Private Sub Imprimir(ByVal lst As ListView, ByVal tag As String, ByVal tela As String, Optional ByVal dias As Integer = 0)
        Em(tela, Sub(f)
            ' Only when dias is given is the period set, from yesterday to dias days ahead.
            ' Otherwise the screen's own default dates are used.
            If dias > 0 Then
                CType(f.Controls.Find("dteInicio", True)(0), DevExpress.XtraEditors.DateEdit).DateTime = Today.AddDays(-1)
                CType(f.Controls.Find("dteFinal", True)(0), DevExpress.XtraEditors.DateEdit).DateTime = Today.AddDays(dias)
            End If
            ' Filter, print and return, in that order, since printing uses what the filter loaded.
            For Each b As String In {"cmdFiltro", "cmdImprimir", "cmdVoltar"}
                Botao(f, b)
            Next
        End Sub)
        Escolher(lst, tag)
    End Sub

    <Test>
    Public Sub FornecedorContaEContaCorrenteCadastrados()
        Cadastrar()
        ' A supplier typed in by a user is not the default one, so indefinido is N.
        Assert.AreEqual("N", Valor("select indefinido from fornecedor where fantasia='PAPELARIA X'"), Erros())
        Assert.AreEqual(1, Valor("select count(*) from conta c inner join grupoconta g on c.chavegrupo=g.chavegrupo where c.descrconta='PAPEL A4' and g.ordem=(select min(ordem) from grupoconta)"))
        Assert.AreEqual("123|4567", Linha("select agencia, conta from contacorrente where nome='BANCO A'"))
    End Sub

    <Test>
    Public Sub CentroDeCustoGrupoFormaDePagamentoTrocaDeGrupoEPlano()
        Cadastrar()
        ' Centre code is typed as 7; the assertion below expects it stored as '007'.
        Incluir(ini.lstPagarApoio, "lstCentrosdeCusto", "frmLojas", "frmLojasManutencao", "txtCodigo", "7", "txtNome", "FILIAL CENTRO")
        Incluir(ini.lstPagarApoio, "lstGruposdeConta", "frmGrupos", "frmGruposManutencao", "txtNome", "VEICULOS")
        Incluir(ini.lstPagarApoio, "lstFormasdePagamento", "frmFormaPagamento", "frmFormaPagamentoManutencao", "txtDescricao", "BOLETO")
        Em("frmTipoConta", Sub(f)
            Dim t As frmTipoConta = CType(f, frmTipoConta)
            t.cmbGrupos.SelectedIndex = 0
            t.cmdOk.PerformClick()
            ' Finds the table index of PAPEL A4 and selects that row in the grid. This relies on
            ' the grid rows being in the table's row order.
            t.dbgApoio.CurrentCell = t.dbgApoio.Item(0, t.ds.Tables("contas").Rows.IndexOf(t.ds.Tables("contas").Select("descrconta='PAPEL A4'")(0)))
            Em("frmTrocaGrupo", Sub(m)
                CType(m, frmTrocaGrupo).cmbGrupos.SelectedIndex = CType(m, frmTrocaGrupo).cmbGrupos.Items.IndexOf("VEICULOS")
                CType(m, frmTrocaGrupo).cmdConfirma.PerformClick()
            End Sub)
            ' The regroup dialog's action is registered first because this click opens it.
            t.cmdTrocarGrupo.PerformClick()
            Ocioso()
            t.cmdVoltar.PerformClick()
            t.cmdFechar.PerformClick()
        End Sub)
        Escolher(ini.lstPagarApoio, "lstContas")
        ' The accounts option makes the printed plan list the accounts under their groups.
        Em("frmListarPlano", Sub(f) CType(f, frmListarPlano).optContas.Checked = True)
        Imprimir(ini.lstPagarApoio, "lstListarPlano", "frmListarPlano")
        Assert.AreEqual("FILIAL CENTRO", Valor("select nome from centrocusto where codigo='007'"), Erros())
        Assert.AreEqual("N", Valor("select icheque from tipopagamento where descrtipo='BOLETO'"))
        Assert.AreEqual("VEICULOS", Valor("select g.nomegrupo from conta c inner join grupoconta g on c.chavegrupo=g.chavegrupo where c.descrconta='PAPEL A4'"))
        Dim plano As String = Impresso("rptListarPlano")
        ' In the printed plan, PAPEL A4 has to come after the heading of VEICULOS, the group it
        ' was moved to.
        Assert.Greater(plano.IndexOf("PAPEL A4"), plano.IndexOf("VEICULOS"), plano)
    End Sub

    <Test>
    Public Sub FornecedorEContaEmUsoNaoSaoExcluidos()
        Cadastrar()
        ' The bill puts the supplier and the account in use, which is what blocks their deletion.
        Lancar(50, 1, Today)
        Em("frmFornecedores", Sub(f)
            Dim c As frmFornecedores = CType(f, frmFornecedores)
            ' Tries to delete two suppliers: PAPELARIA X, which is used by the bill, and the
            ' default supplier (indefinido='S'). Each refusal adds its own message.
            For Each filtro As String In {"fantasia='PAPELARIA X'", "indefinido='S'"}
                c.dbgApoio.CurrentCell = c.dbgApoio.Item(0, c.ds.Tables("fornecedores").Rows.IndexOf(c.ds.Tables("fornecedores").Select(filtro)(0)))
                c.cmdExcluir.PerformClick()
            Next
            c.cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstPagarApoio, "lstFornecedores")
        Em("frmTipoConta", Sub(f)
            Dim t As frmTipoConta = CType(f, frmTipoConta)
            t.cmbGrupos.SelectedIndex = 0
            t.cmdOk.PerformClick()
            t.dbgApoio.CurrentCell = t.dbgApoio.Item(0, t.ds.Tables("contas").Rows.IndexOf(t.ds.Tables("contas").Select("descrconta='PAPEL A4'")(0)))
            t.cmdExcluir.PerformClick()
            t.cmdVoltar.PerformClick()
            t.cmdFechar.PerformClick()
        End Sub)
        Escolher(ini.lstPagarApoio, "lstContas")
        Assert.Contains("Fornecedor está sendo utilizado em lançamentos. Não pode ser excluído.", Mensagens)
        Assert.Contains("Este fornecedor é padrão do sistema. Não pode ser excluído.", Mensagens)
        Assert.Contains("Conta está sendo utilizada. Não pode ser excluída.", Mensagens)
        ' Both the supplier and the account still exist after the refused deletions.
        Assert.AreEqual("1|1", Linha("select (select count(*) from fornecedor where fantasia='PAPELARIA X'), (select count(*) from conta where descrconta='PAPEL A4')"))
    End Sub

    <Test>
    Public Sub ContaParceladaLancadaEmParcelasMensais()
        Cadastrar()
        Lancar(100, 3, New Date(2030, 1, 31))
        ' Three instalments of 100 give document value 300, 3 instalments, and last instalment
        ' number 3.
        Assert.AreEqual("300|3|3", Linha("select valorc, qtdparcelas, ultimaparcela from cabpagar c inner join fornecedor f on c.codfor=f.codfor where f.fantasia='PAPELARIA X'"), Erros())
        ' Shows the month-end case: February has no 31st in 2030, so the second due date becomes
        ' the 28th, while March goes back to the 31st.
        Assert.AreEqual("2030-01-31|2030-02-28|2030-03-31", String.Join("|", From r As DataRow In Tabela("select dtvenc from detpagar where status='A' and valord=100 order by nparcela").Rows Select CDate(r(0)).ToString("yyyy-MM-dd")))
    End Sub

    <Test>
    Public Sub LancamentoSimplesJaPago()
        Cadastrar()
        Em("frmLancarSimples", Sub(f)
            Dim l As frmLancarSimples = CType(f, frmLancarSimples)
            l.cmbGrupos.SelectedIndex = 0
            l.cmbContas.SelectedIndex = l.cmbContas.Properties.Items.IndexOf("PAPEL A4")
            l.cmbFornecedores.SelectedIndex = l.cmbFornecedores.Properties.Items.IndexOf("PAPELARIA X")
            l.calValor.EditValue = 45
            l.dteVencimento.DateTime = Today
            ' Marks the bill as paid when it is entered, with a payment of 45 in cash from the
            ' first current account.
            l.chkBaixar.Checked = True
            l.calValorBaixa.EditValue = 45
            l.cmbForma.SelectedIndex = l.cmbForma.Properties.Items.IndexOf("DINHEIRO")
            l.cmbContaDebitada.SelectedIndex = 0
            Respostas.Enqueue(DialogResult.Yes)
            l.cmdConfirma.PerformClick()
            Ocioso()
            Respostas.Clear()
            Respostas.Enqueue(DialogResult.Yes)
            l.cmdCancela.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstLancamentoSimples")
        ' tipolanca 3, instalment status P with 45 paid, and exactly one payment row linked to the
        ' instalment.
        Assert.AreEqual("3|P|45|1", Linha("select c.tipolanca, d.status, d.vlpago, (select count(*) from pagpagar p where p.chavedpagar=d.chavedpagar) from cabpagar c inner join detpagar d on c.chavecpagar=d.chavecpagar"), Erros())
    End Sub

    <Test>
    Public Sub ParcelasQueNaoSomamOTotalNaoSaoGravadasEFiltrosDePeriodo()
        Cadastrar()
        Lancar(33.33, 3, Today, 100)
        ' 3 × 33.33 = 99.99 does not match the typed total of 100, so the save is refused and no
        ' instalment is written.
        Assert.Contains("Total do documento divergente da somatória das parcelas.", Mensagens)
        Assert.AreEqual(0, Valor("select count(*) from detpagar"))
        ' Three instalments of 100, due in 2 days, then about one and two months after that.
        Lancar(100, 3, Today.AddDays(2))
        Dim linhas As New List(Of String)
        Em("frmConsultaPagar", Sub(f)
            Dim c As frmConsultaPagar = CType(f, frmConsultaPagar)
            ' The screen's default filter is expected to find none of them, which gives the first
            ' "0".
            c.cmdFiltro.PerformClick()
            linhas.Add(c.dbg.Rows.Count.ToString())
            ' Choosing "next" periods while the end-date limit is still on gives the combination
            ' message checked at the end. Only after chkAte is cleared does the filter return
            ' instalment 1/3.
            c.chkUltimos.Checked = True
            c.cmbUltimos.SelectedIndex = 2
            c.cmdFiltro.PerformClick()
            c.chkAte.Checked = False
            c.cmdFiltro.PerformClick()
            linhas.Add(String.Join(",", From r As DataGridViewRow In c.dbg.Rows Select CStr(r.Cells("PARCELA").Value)))
            c.chkUltimos.Checked = False
            c.chkDe.Checked = True
            c.chkAte.Checked = True
            ' Days 20 to 50 from today catch only the second instalment (about 30 days after the
            ' first, which falls due in 2 days). The first falls before the window and the third
            ' after it.
            c.dteInicio.DateTime = Today.AddDays(20)
            c.dteFinal.DateTime = Today.AddDays(50)
            c.cmdFiltro.PerformClick()
            linhas.Add(String.Join(",", From r As DataGridViewRow In c.dbg.Rows Select CStr(r.Cells("PARCELA").Value)))
            c.cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstContasPagar")
        Assert.AreEqual("0|1/3|2/3", String.Join("|", linhas), Erros())
        Assert.Contains("Filtro de período não pode ser combinado com o filtro de 'próximos'.", Mensagens)
    End Sub

    <Test>
    Public Sub TotalDasContasAPagarGuardaOsCentavos()
        Cadastrar()
        ' 3 × 33333.33 = 99999.99, expected in the total as "99.999,99", cents included.
        Lancar(33333.33, 3, Today.AddDays(2))
        Em("frmConsultaPagar", Sub(f)
            Dim c As frmConsultaPagar = CType(f, frmConsultaPagar)
            c.chkAte.Checked = False
            c.cmdFiltro.PerformClick()
            c.cmdTotal.PerformClick()
            c.cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstContasPagar")
        Assert.Contains("Total da consulta: 99.999,99", Mensagens, Erros())
    End Sub

    <Test>
    Public Sub LancamentoAlteradoListadoEImpresso()
        Cadastrar()
        Lancar(80, 2, Today.AddDays(5))
        Em("frmConsultaLancamento", Sub(f)
            Dim c As frmConsultaLancamento = CType(f, frmConsultaLancamento)
            ' The period around today is enough to find the entry, although its instalments fall
            ' due in five days.
            c.dteInicio.DateTime = Today.AddDays(-1) : c.dteFinal.DateTime = Today.AddDays(1)
            c.cmdFiltro.PerformClick()
            Em("frmLancarConta", Sub(l)
                CType(l, frmLancarConta).txtDoc.Text = "NF 99"
                Respostas.Enqueue(DialogResult.Yes)
                CType(l, frmLancarConta).cmdConfirma.PerformClick()
            End Sub)
            c.cmdEditar.PerformClick()
            Ocioso()
            c.cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstEditarLancamento")
        ' Editing the document number keeps both instalments open.
        Assert.AreEqual("NF 99|2", Linha("select ndocc, (select count(*) from detpagar where status='A') from cabpagar"), Erros())
        Imprimir(ini.lstContasPagar, "lstLancamentos", "frmConsultaLancamento", 1)
        StringAssert.Contains("PAPELARIA X", Impresso("rptLancamentos"), Erros())
        ' 2 × 80 = 160, printed as 160,00.
        StringAssert.Contains("160,00", Impresso("rptLancamentos"))
    End Sub

    ' In an edit the schedule is rebuilt and a new instalment, which has no key yet, is removed
    ' before saving.
    <Test>
    Public Sub ParcelaNovaExcluidaNaAlteracaoEGravada()
        Cadastrar()
        Lancar(80, 2, Today.AddDays(5))
        Em("frmConsultaLancamento", Sub(f)
            Dim c As frmConsultaLancamento = CType(f, frmConsultaLancamento)
            c.dteInicio.DateTime = Today.AddDays(-1) : c.dteFinal.DateTime = Today.AddDays(1)
            c.cmdFiltro.PerformClick()
            Em("frmLancarConta", Sub(x)
                Dim l As frmLancarConta = CType(x, frmLancarConta)
                ' 240 over 4 instalments rebuilds the schedule; the Yes queued before cmdMontar
                ' answers the question that rebuilding the existing schedule raises.
                l.calValor.EditValue = 240
                l.cmbParcelas.Value = 4
                Respostas.Enqueue(DialogResult.Yes)
                l.cmdMontar.PerformClick()
                For i As Integer = 0 To 3
                    l.DsGrid.LancaConta.Rows(i)("vencimento") = Today.AddDays(5).AddMonths(i)
                Next
                ' The fourth row (handle 3) is the new one. It is removed and the value reduced to
                ' 180, so three instalments of 60 remain and match the total.
                l.GridView1.FocusedRowHandle = 3
                Respostas.Enqueue(DialogResult.Yes)
                l.cmdExcluirLinha.PerformClick()
                l.calValor.EditValue = 180
                Respostas.Enqueue(DialogResult.Yes)
                l.cmdConfirma.PerformClick()
            End Sub)
            c.cmdEditar.PerformClick()
            Ocioso()
            c.cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstEditarLancamento")
        ' Value 180, three instalments, summing to 180.
        Assert.AreEqual("180|3|180", Linha("select valorc, (select count(*) from detpagar), (select sum(valord) from detpagar) from cabpagar"), Erros())
    End Sub

    <Test>
    Public Sub ContaPagaSaiDasAPagarEntraNasPagasEEstornada()
        Cadastrar()
        Lancar(100, 3, Today.AddDays(2))
        ' Pays instalment 1 of 3 × 100 by internet banking, without a cheque.
        Pagar("INTERNET BANKING", "")
        Assert.AreEqual("1|100|100", Linha("select d.nparcela, d.vlpago, p.valor from detpagar d inner join pagpagar p on d.chavedpagar=p.chavedpagar where d.status='P'"), Erros())
        StringAssert.Contains("PAPELARIA X", Impresso("rptPagar"))
        ' The payables list printed after the payment shows the remaining 2 × 100 = 200,00.
        StringAssert.Contains("200,00", Impresso("rptPagar"))
        Imprimir(ini.lstContasPagar, "lstContasPagas", "frmConsultaPagas", 1)
        StringAssert.Contains("PAPELARIA X", Impresso("rptPagas"), Erros())
        StringAssert.Contains("100,00", Impresso("rptPagas"))
        Em("frmConsultaPagas", Sub(f)
            Dim c As frmConsultaPagas = CType(f, frmConsultaPagas)
            c.dteInicio.DateTime = Today.AddDays(-1) : c.dteFinal.DateTime = Today.AddDays(1)
            c.cmdFiltro.PerformClick()
            ' Yes answers the reversal question raised by cmdEditar on the paid instalment.
            Respostas.Enqueue(DialogResult.Yes)
            c.cmdEditar.PerformClick()
            c.cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstEstornarBaixa")
        ' After the reversal all three instalments are open with no amount paid, and no payment
        ' rows are left.
        Assert.AreEqual("3|0", Linha("select count(*), (select count(*) from pagpagar) from detpagar where status='A' and vlpago is null"), Erros())
    End Sub

    <Test>
    Public Sub PagamentoMultiploComUmCheque()
        Cadastrar()
        Lancar(40, 2, Today)
        Em("frmMultiplos", Sub(f)
            Dim m As frmMultiplos = CType(f, frmMultiplos)
            m.chkAte.Checked = False
            m.cmdFiltro.PerformClick()
            ' Marks every listed instalment and adds them to one payment, so both instalments of
            ' 40 share cheque 000555.
            m.cmdMarcar.PerformClick()
            m.cmdIncluir.PerformClick()
            m.cmbForma.SelectedIndex = 0
            m.cmbContaDebitada.SelectedIndex = 0
            m.txtCheque.Text = "000555"
            Respostas.Enqueue(DialogResult.Yes)
            m.cmdConfirma.PerformClick()
            m.cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstContasPagar, "lstMultiplos")
        ' Two payment rows totalling 80, both with the cheque and flagged as multiple.
        Assert.AreEqual("2|80", Linha("select count(*), sum(p.valor) from pagpagar p inner join detpagar d on p.chavedpagar=d.chavedpagar where d.status='P' and p.chequepagto='000555' and p.multiplo='S'"), Erros())
    End Sub

    <Test>
    Public Sub ChequeEmitidoNaBaixa()
        Cadastrar()
        Lancar(70, 1, Today)
        Pagar("CHEQUE", "000123")
        Imprimir(ini.lstContasPagar, "lstChequesEmitidos", "frmChequesEmitidos", 1)
        Assert.AreEqual("000123", Valor("select chequepagto from pagpagar"), Erros())
        StringAssert.Contains("000123", Impresso("rptCheques"), Erros())
    End Sub

    <Test>
    Public Sub ProgramacaoDiariaSemanalQuinzenalEAnualDasPagas()
        Cadastrar()
        ' The bill of 123,45 due in two days stays open. Pagar pays grid row 0, which the test
        ' expects to be the 67,89 bill due today, so that amount appears only in the annual report
        ' of paid bills.
        Lancar(123.45, 1, Today.AddDays(2))
        Lancar(67.89, 1, Today)
        Pagar("DINHEIRO", "")
        Imprimir(ini.lstContasPagar, "lstAcumuladoDia", "frmAcumuladoDia")
        Imprimir(ini.lstContasPagar, "lstPagarSemanal", "frmSemanal")
        Imprimir(ini.lstContasPagar, "lst15Dias", "frmQuinzenal")
        Imprimir(ini.lstContasPagar, "lstPagasAnual", "frmAnual")
        For Each r As String In {"rptAcumulado", "rptSemanal", "rptQuinzenal"}
            StringAssert.Contains("123,45", Impresso(r), r & " " & Erros())
        Next
        StringAssert.Contains("67,89", Impresso("rptAnual"))
    End Sub

    <Test>
    Public Sub GraficoDeDespesasPorGrupo()
        Cadastrar()
        Lancar(70, 1, Today)
        Pagar("DINHEIRO", "")
        Imprimir(ini.lstContasPagar, "lstGraficoGrupo", "frmGraficoGrupo", 1)
        StringAssert.Contains("70,00", Impresso("rptGraficoGrupo"), Erros())
    End Sub

    <Test>
    Public Sub GraficosDeDespesasSemFornecedorFecham()
        ' With no supplier at all, each chart screen is expected to show frmFaltaCadastro instead.
        Valor("delete from fornecedor")
        For Each tag As String In {"lstGraficoGrupo", "lstGraficoConta", "lstGraficoAnual"}
            Dim falta As Boolean = False
            Em("frmFaltaCadastro", Sub(f)
                falta = True
                ' Closing the missing-register form here lets the loop go on; falta proves it
                ' appeared, and an empty Erros proves nothing failed meanwhile.
                f.Close()
            End Sub)
            Escolher(ini.lstContasPagar, tag)
            Assert.IsTrue(falta, tag)
            Assert.AreEqual("", Erros(), tag)
        Next
    End Sub

    <Test>
    Public Sub FluxoDeCaixaMostraOsDebitosDoPeriodo()
        Cadastrar()
        Lancar(55.5, 1, Today.AddDays(3))
        ' 55,50 falls due in 3 days, inside the period from yesterday to 10 days ahead.
        Imprimir(ini.lstContasPagar, "lstFluxodeCaixa", "frmFluxodeCaixa", 10)
        StringAssert.Contains("55,50", Impresso("rptFluxodeCaixa"), Erros())
    End Sub

    ' Provider, taker and service through lstNFE, typed into their maintenance forms.
    Private Sub RegistrarPrestadorTomadorEServico()
        ' The address pairs are shared, and each register adds its own fields through Concat; the
        ' names TextEdit1 to 3 and SpinEdit1 are the form's control names.
        Dim endereco() As String = {"txtCEP", "01001-000", "txtLogradouro", "DA SE", "txtNumero", "10", "txtCidade", "SAO PAULO"}
        Incluir(ini.lstNFE, "lstPrestadores", "frmCadastroPrestadores", "frmCadastroPrestadoresManutencao", endereco.Concat({"txtCNPJ", "11.222.333/0001-81", "TextEdit3", "CORRETORA PREST", "TextEdit1", "SAO PAULO", "TextEdit2", "A", "SpinEdit1", "10"}).ToArray())
        Incluir(ini.lstNFE, "lstTomadores", "frmCadastroTomadores", "frmCadastroTomadoresManutencao", endereco.Concat({"txtCNPJ", "33.000.167/0001-01", "TextEdit3", "SEGURADORA TOM"}).ToArray())
        Incluir(ini.lstNFE, "lstServicos", "frmCadastroServicos", "frmCadastroServicosManutencao", "TextEdit3", "CORRETAGEM")
    End Sub

    <Test>
    Public Sub PrestadorTomadorEServicoCadastrados()
        RegistrarPrestadorTomadorEServico()
        ' The CNPJ is matched with wildcards between the digit groups, so the check holds whatever
        ' separators are stored.
        Assert.AreEqual("A|SAO PAULO", Linha("select serie, cidade_emissao from nfe_prestadores where razao='CORRETORA PREST' and cnpj like '%11%222%333%'"), Erros())
        Assert.AreEqual("SAO PAULO", Valor("select cidade from nfe_tomadores where razao='SEGURADORA TOM'"))
        Assert.AreEqual(1, Valor("select count(*) from nfe_codigoservico where descricao='CORRETAGEM'"))
    End Sub

    <Test>
    Public Sub PreferenciasDoRPSGravamOTituloERecusamVazioOuMaisDeTresLinhas()
        Em("frmPreferenciasNFE", Sub(f)
            Dim p As frmPreferenciasNFE = CType(f, frmPreferenciasNFE)
            ' Three titles in turn: empty and four lines are rejected, each with one message. The
            ' two-line title is accepted and stored.
            For Each titulo As String In {"", "A" & vbCrLf & "B" & vbCrLf & "C" & vbCrLf & "D", "CORRETORA PREST" & vbCrLf & "RPS"}
                ClientesTests.Digitar(p.MemoEdit1, titulo)
                p.cmdConfirma.PerformClick()
            Next
        End Sub)
        Escolher(ini.lstNFE, "lstPreferencias")
        ' The exact array also proves that the accepted title produced no further message.
        Assert.AreEqual({"Título do RPS deve ser informado.", "Título do RPS pode conter no máximo 3 linhas."}, Mensagens.ToArray())
        Assert.AreEqual("CORRETORA PREST" & vbCrLf & "RPS", Valor("select topo from nfe_parametros"))
    End Sub

    <Test>
    Public Sub RPSEmitidoComONumeroSeguinteDoPrestador()
        RegistrarPrestadorTomadorEServico()
        Em("frmRPS", Sub(f)
            Em("frmRPSManutencao", Sub(m)
                Dim r As frmRPSManutencao = CType(m, frmRPSManutencao)
                r.CalcEdit1.EditValue = 150
                ' The lookups are given the key of the taker and the code of the service, found by
                ' name in the form's own dataset.
                r.LookUpEdit3.EditValue = r.DsNFE.nfe_tomadores.Select("razao='SEGURADORA TOM'")(0)("chave")
                r.LookUpEdit4.EditValue = r.DsNFE.nfe_codigoservico.Select("descricao='CORRETAGEM'")(0)("codigo")
                r.ValidateChildren()
                r.cmdConfirma.PerformClick()
            End Sub)
            CType(f, frmRPS).cmdIncluir.PerformClick()
            Ocioso()
            Assert.AreEqual(1, CType(f, frmRPS).GridView1.RowCount)
            CType(f, frmRPS).cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstNFE, "lstRPS")
        ' The provider was registered with 10 in SpinEdit1, and the RPS is expected to get the
        ' next number, 11.
        Assert.AreEqual("11|150|SEGURADORA TOM|CORRETAGEM", Linha("select r.nrps, r.valor, t.razao, s.descricao from (nfe_rps r inner join nfe_tomadores t on r.cod_tomador=t.chave) inner join nfe_codigoservico s on r.cod_servico=s.codigo"), Erros())
    End Sub

    ' The grid of the weekly or 15-day schedule: its headers, then each row's cells.
    Private Function Grade(ByVal f As Form) As String
        ' dbg is typed as Object, so Rows, Columns and Item are resolved late and the same code
        ' serves both screens.
        Dim dbg As Object = f.Controls.Find("dbg", True)(0)
        Dim linhas As New List(Of String)
        ' Row -1 stands for the header line. For two columns and one row the result is "A|B" then
        ' a line feed and "1|2".
        For r As Integer = -1 To dbg.Rows.Count - 1
            Dim celulas As New List(Of String)
            For c As Integer = 0 To dbg.Columns.Count - 1
                celulas.Add(If(r < 0, dbg.Columns.Item(c).HeaderText, CStr(dbg.Item(c, r).Value)))
            Next
            linhas.Add(String.Join("|", celulas))
        Next
        Return String.Join(vbLf, linhas)
    End Function

    <Test>
    Public Sub SemanalEQuinzenalSomamOsCentavosDeTotaisAltos()
        Cadastrar()
        Lancar(700000.1, 1, Today)
        Lancar(700000.2, 1, Today.AddDays(1))
        For Each tela As String() In {New String() {"lstPagarSemanal", "frmSemanal"}, New String() {"lst15Dias", "frmQuinzenal"}}
            Dim dias As String = "", total As String = ""
            Em(tela(1), Sub(f)
                Dim dbg As Object = f.Controls.Find("dbg", True)(0)
                Botao(f, "cmdFiltro")
                ' Row 0 is the group of PAPEL A4, the only one with bills.
                dias = Format(valorn(dbg.Item(1, 0).Value) + valorn(dbg.Item(2, 0).Value), "###,###,##0.00")
                total = CStr(dbg.Item("TOTAL", 0).Value)
                Botao(f, "cmdVoltar")
            End Sub)
            Escolher(ini.lstContasPagar, tela(0))
            Assert.AreEqual("1.400.000,32", dias, tela(1) & " " & Erros())
            ' The grid's TOTAL column has to match the sum of the day columns, cents included.
            Assert.AreEqual(dias, total, tela(1) & " " & Erros())
        Next
    End Sub

    <Test>
    Public Sub SemanalEQuinzenalSemFornecedorEscolhidoMantemAGrade()
        Cadastrar()
        Lancar(70, 1, Today)
        For Each tela As String() In {New String() {"lstPagarSemanal", "frmSemanal"}, New String() {"lst15Dias", "frmQuinzenal"}}
            Dim antes As String = "", depois As String = ""
            Em(tela(1), Sub(f)
                Botao(f, "cmdFiltro")
                antes = Grade(f)
                ' Moves the start to tomorrow and asks for a supplier without choosing one. The
                ' filter has to refuse with a message and leave the earlier grid as it was.
                CType(f.Controls.Find("dteInicio", True)(0), DevExpress.XtraEditors.DateEdit).DateTime = Today.AddDays(1)
                CType(f.Controls.Find("chkFornecedor", True)(0), DevExpress.XtraEditors.CheckEdit).Checked = True
                Botao(f, "cmdFiltro")
                depois = Grade(f)
                Botao(f, "cmdVoltar")
            End Sub)
            Escolher(ini.lstContasPagar, tela(0))
            StringAssert.Contains("70,00", antes, tela(1) & " " & Erros())
            Assert.AreEqual(antes, depois, tela(1) & " " & Erros())
        Next
        Assert.Contains("Selecione o fornecedor para a consulta.", Mensagens)
    End Sub

    <Test>
    Public Sub RPSSemValorPedeOValor()
        RegistrarPrestadorTomadorEServico()
        Em("frmRPS", Sub(f)
            Em("frmRPSManutencao", Sub(m)
                Dim r As frmRPSManutencao = CType(m, frmRPSManutencao)
                ' With no value, the confirm is refused with a message; the queued Yes then lets
                ' cancel close the form without saving.
                r.CalcEdit1.EditValue = Nothing
                r.LookUpEdit3.EditValue = r.DsNFE.nfe_tomadores.Select("razao='SEGURADORA TOM'")(0)("chave")
                r.LookUpEdit4.EditValue = r.DsNFE.nfe_codigoservico.Select("descricao='CORRETAGEM'")(0)("codigo")
                r.ValidateChildren()
                r.cmdConfirma.PerformClick()
                Respostas.Enqueue(DialogResult.Yes)
                r.cmdCancela.PerformClick()
            End Sub)
            CType(f, frmRPS).cmdIncluir.PerformClick()
            Ocioso()
            CType(f, frmRPS).cmdVoltar.PerformClick()
        End Sub)
        Escolher(ini.lstNFE, "lstRPS")
        ' The cancel question's text is collected in Mensagens as well, after the refusal.
        Assert.AreEqual({"Informe o valor do RPS.", "Cancela a edição do RPS ? "}, Mensagens.ToArray())
        Assert.AreEqual(0, Valor("select count(*) from nfe_rps"))
    End Sub

    <Test>
    Public Sub ContasSemGrupoEscolhidoNaoAbremOPainel()
        ' Starts as True, so the assertion also fails if the dialog's action never runs.
        Dim painel As Boolean = True
        Em("frmTipoConta", Sub(f)
            Dim t As frmTipoConta = CType(f, frmTipoConta)
            ' -1 leaves no group chosen. cmdOk must then neither show the accounts frame nor
            ' disable the group frame.
            t.cmbGrupos.SelectedIndex = -1
            t.cmdOk.PerformClick()
            painel = t.fraConta.Visible OrElse Not t.fraGrupo.Enabled
            t.cmdFechar.PerformClick()
        End Sub)
        Escolher(ini.lstPagarApoio, "lstContas")
        Assert.IsFalse(painel, Erros())
    End Sub

End Class
