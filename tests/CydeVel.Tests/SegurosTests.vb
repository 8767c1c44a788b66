' Proposals, policies and claims (jobs D and E of jobs.md), from frmInicial.
<TestFixture>
Public Class SegurosTests

    ' frmInicial with an insurer and a client entered through the program, the client focused.
    Friend Shared Function Abrir() As frmInicial
        Dim ini As frmInicial = ClientesTests.Abrir()
        AoAbrir("frmSeguradoras", Sub(f)
                                      AoAbrir("frmSeguradorasFicha", Sub(d)
                                                                         CType(d, frmSeguradorasFicha).txtDescricao.Text = "SEGURADORA UM"
                                                                         CType(d, frmSeguradorasFicha).cmdConfirma.PerformClick()
                                                                     End Sub)
                                      ClientesTests.Menu(f, "lstSeguradoraNova")
                                      CType(f, frmSeguradoras).cmdVoltar.PerformClick()
                                  End Sub)
        ClientesTests.Menu(ini, "lstSeguradoras")
        ClientesTests.NovoCliente(ini, "FULANO DE TAL")
        ini.GridView1.FocusedRowHandle = 0
        Mensagens.Clear()
        Return ini
    End Function

    ' A new RE proposal from the client's insurance folders: line, insurer, term and the risk address.
    Private Shared Sub NovaPropostaRE(ByVal ini As frmInicial)
        AoAbrir("frmSegurosPastas", Sub(f)
                                        AoAbrir("frmRamosSelecionar", Sub(d)
                                                                          CType(d, frmRamosSelecionar).GridView1.FocusedRowHandle = 1
                                                                          CType(d, frmRamosSelecionar).cmdConfirma.PerformClick()
                                                                      End Sub)
                                        AoAbrir("frmPropostaRE", Sub(d)
                                                                     Dim p As frmPropostaRE = CType(d, frmPropostaRE)
                                                                     ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                                     ClientesTests.Digitar(p.dteInicio, Today)
                                                                     ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                                     ClientesTests.Digitar(p.dteEmissao, Today)
                                                                     ClientesTests.Digitar(p.txtDescricao, "CASA DE PRAIA")
                                                                     Respostas.Enqueue(DialogResult.Yes)
                                                                     p.cmdSalvar.PerformClick()
                                                                 End Sub)
                                        ClientesTests.Menu(f, "lstSeguroNovo")
                                        CType(f, frmSegurosPastas).cmdVoltar.PerformClick()
                                    End Sub)
        ClientesTests.Menu(ini, "lstSeguros")
    End Sub

    Friend Shared Sub Link(ByVal item As DevExpress.XtraNavBar.NavBarItem)
        GetType(DevExpress.XtraNavBar.NavBarItem).GetMethod("RaiseLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, New Object() {New DevExpress.XtraNavBar.NavBarItemLink(item)})
        Ocioso()
    End Sub

    ' Opens the client's folder of that line in frmSegurosPastas, then acao on its proposals.
    Friend Shared Sub NaPasta(ByVal ini As frmInicial, ByVal acao As Action(Of frmSegPropostas))
        Dim pasta As String = Valor("select chavepasta from seg_pasta").ToString
        AoAbrir("frmSegurosPastas", Sub(f)
                                        AoAbrir("frmSegPropostas", Sub(d)
                                                                       acao(CType(d, frmSegPropostas))
                                                                       d.Close()
                                                                   End Sub)
                                        ClientesTests.Menu(f, pasta)
                                        CType(f, frmSegurosPastas).cmdVoltar.PerformClick()
                                    End Sub)
        ClientesTests.Menu(ini, "lstSeguros")
    End Sub

    <Test>
    Public Sub PropostaRENovaGravaPastaPropostaEItem()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        Assert.AreEqual(1, CInt(Valor("select count(*) from seg_proposta")), String.Join("|", Mensagens))
        Assert.AreEqual("CASA DE PRAIA", Valor("select logradouro from seg_itensre"))
        Assert.AreEqual(2, CInt(Valor("select codramo from seg_pasta")))
    End Sub

    <Test>
    Public Sub PropostaEncontradaNaPastaEImpressaNaFicha()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        Dim linhas As Integer = -1
        NaPasta(ini, Sub(sp)
                         linhas = sp.GridView1.RowCount
                         AoAbrir("frmFichaRE", Sub(x)
                                                   CType(x, frmFichaRE).cmdImprimir.PerformClick()
                                                   CType(x, frmFichaRE).cmdSair.PerformClick()
                                               End Sub)
                         Link(sp.NavBarItem15)
                     End Sub)
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
        Dim txt As String = String.Join("", Directory.GetFiles("temp").Select(Function(a) File.ReadAllText(a)))
        StringAssert.Contains("CASA DE PRAIA", txt)
        StringAssert.Contains("SEGURADORA UM", txt)
    End Sub

    <Test>
    Public Sub PropostaExcluidaDaPastaEClienteComSeguroNaoEExcluido()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        Respostas.Enqueue(DialogResult.Yes)
        ClientesTests.Menu(ini, "lstExcluiCliente")
        Assert.Contains("Este cliente possui seguros cadastrados e não pode ser excluído.", Mensagens)
        NaPasta(ini, Sub(sp)
                         Respostas.Enqueue(DialogResult.Yes)
                         Link(sp.NavBarItem9)
                     End Sub)
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_proposta")), String.Join("|", Mensagens))
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_itensre")))
    End Sub

    <Test>
    Public Sub PropostaRecusaVigenciaInvertida()
        Dim ini As frmInicial = Abrir()
        AoAbrir("frmSegurosPastas", Sub(f)
                                        AoAbrir("frmRamosSelecionar", Sub(d)
                                                                          CType(d, frmRamosSelecionar).GridView1.FocusedRowHandle = 1
                                                                          CType(d, frmRamosSelecionar).cmdConfirma.PerformClick()
                                                                      End Sub)
                                        AoAbrir("frmPropostaRE", Sub(d)
                                                                     Dim p As frmPropostaRE = CType(d, frmPropostaRE)
                                                                     ClientesTests.Digitar(p.dteInicio, Today)
                                                                     ClientesTests.Digitar(p.dteFinal, Today.AddDays(-1))
                                                                     p.cmdSalvar.PerformClick()
                                                                     p.Dispose()
                                                                 End Sub)
                                        ClientesTests.Menu(f, "lstSeguroNovo")
                                        CType(f, frmSegurosPastas).cmdVoltar.PerformClick()
                                    End Sub)
        ClientesTests.Menu(ini, "lstSeguros")
        Assert.Contains("Data de início de vigência não pode ser maior ou igual a data de final de vigência.", Mensagens)
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_proposta")))
    End Sub

    <Test>
    Public Sub RenovacoesListamAsPropostasQueVencemNoPeriodo()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        Dim linhas As New List(Of Integer)
        AoAbrir("frmRenovacoes", Sub(f)
                                     Dim r As frmRenovacoes = CType(f, frmRenovacoes)
                                     r.cmdOk.PerformClick()
                                     linhas.Add(r.GridView1.RowCount)
                                     r.dteInicio.DateTime = Today.AddYears(1).AddDays(-5)
                                     r.dteFinal.DateTime = Today.AddYears(1)
                                     r.cmdOk.PerformClick()
                                     linhas.Add(r.GridView1.RowCount)
                                     r.dteFinal.DateTime = Today
                                     r.cmdOk.PerformClick()
                                     r.cmdVoltar.PerformClick()
                                 End Sub)
        ClientesTests.Menu(ini, "lstRenovacoes")
        Assert.AreEqual({0, 1}, linhas.ToArray(), String.Join("|", Mensagens))
        Assert.Contains("Data final deve ser maior ou igual à data inicial.", Mensagens)
    End Sub

    ' A claim on the RE proposal's item (claim status and nature entered first in their registers),
    ' opened from the client's claims folders; then acao on the claims of the item.
    Friend Shared Function NovoSinistro(ByVal ini As frmInicial, ByVal acao As Action(Of frmItensSinistro)) As Integer
        NovaPropostaRE(ini)
        AoAbrir("frmStatusSinistro", Sub(f)
                                         CType(f, frmStatusSinistro).txtDescricao.Text = "ABERTO"
                                         CType(f, frmStatusSinistro).cmdIncluir.PerformClick()
                                         f.Close()
                                     End Sub)
        ClientesTests.Menu(ini, "lstStatusSinistro")
        AoAbrir("frmNaturezadoSinistro", Sub(f)
                                             CType(f, frmNaturezadoSinistro).cmbRamo.SelectedIndex = 1
                                             AoAbrir("frmNaturezadoSinistroManutencao", Sub(d)
                                                                                            CType(d, frmNaturezadoSinistroManutencao).txtDescricao.Text = "INCÊNDIO"
                                                                                            CType(d, frmNaturezadoSinistroManutencao).cmdConfirma.PerformClick()
                                                                                        End Sub)
                                             CType(f, frmNaturezadoSinistro).cmdIncluir.PerformClick()
                                             f.Close()
                                         End Sub)
        ClientesTests.Menu(ini, "lstNaturezaSinistro")
        Dim pasta As String = Valor("select chavepasta from seg_pasta").ToString
        Dim processos As Integer = -1
        AoAbrir("frmSegurosSinistro", Sub(f)
                                          AoAbrir("frmSinistro", Sub(s1)
                                                                     AoAbrir("frmItensSinistro", Sub(i)
                                                                                                     Dim it As frmItensSinistro = CType(i, frmItensSinistro)
                                                                                                     AoAbrir("frmAberturaSinistroRE", Sub(a)
                                                                                                                                          Dim ab As frmAberturaSinistroRE = CType(a, frmAberturaSinistroRE)
                                                                                                                                          ClientesTests.Digitar(ab.cmbStatus, 0)
                                                                                                                                          ClientesTests.Digitar(ab.cmbNatureza, 0)
                                                                                                                                          ClientesTests.Digitar(ab.dteData, Today)
                                                                                                                                          ClientesTests.Digitar(ab.dteAviso, Today)
                                                                                                                                          ab.txtAviso.Text = "AV-1"
                                                                                                                                          Respostas.Enqueue(DialogResult.Yes)
                                                                                                                                          ab.cmdConfirma.PerformClick()
                                                                                                                                      End Sub)
                                                                                                     it.GridView1.FocusedRowHandle = 0
                                                                                                     ClientesTests.Clicar(it.cmdIncluir)
                                                                                                     processos = it.GridView2.RowCount
                                                                                                     acao(it)
                                                                                                     i.Close()
                                                                                                 End Sub)
                                                                     CType(s1, frmSinistro).GridView1.FocusedRowHandle = 0
                                                                     Link(CType(s1, frmSinistro).NavBarItem1)
                                                                     s1.Close()
                                                                 End Sub)
                                          ClientesTests.Menu(f, pasta)
                                          f.Close()
                                      End Sub)
        ClientesTests.Menu(ini, "lstSinistros")
        Return processos
    End Function

    <Test>
    Public Sub SinistroAbertoNoItemDaPropostaRecebeHistorico()
        Dim ini As frmInicial = Abrir()
        Dim processos As Integer = NovoSinistro(ini, Sub(it)
                                                         AoAbrir("frmHistoricoSinistro", Sub(h)
                                                                                             AoAbrir("frmHistoricoManutencao", Sub(m)
                                                                                                                                   CType(m, frmHistoricoManutencao).txtObs.Text = "Vistoria marcada"
                                                                                                                                   CType(m, frmHistoricoManutencao).cmdConfirma.PerformClick()
                                                                                                                               End Sub)
                                                                                             CType(h, frmHistoricoSinistro).cmdIncluir.PerformClick()
                                                                                             h.Close()
                                                                                         End Sub)
                                                         it.GridView2.FocusedRowHandle = 0
                                                         ClientesTests.Clicar(it.cmdHistorico)
                                                     End Sub)
        Assert.AreEqual(1, processos, String.Join("|", Mensagens))
        Assert.AreEqual("AV-1", Valor("select avisosinistro from sinistro_processo"))
        Assert.AreEqual("Vistoria marcada", Valor("select descrhistorico from sinistro_historico"))
    End Sub

    <Test>
    Public Sub AcompanhamentoFiltraOSinistroEImprimeOAviso()
        Dim ini As frmInicial = Abrir()
        NovoSinistro(ini, Sub(it)
                          End Sub)
        Dim linhas As New List(Of Integer)
        AoAbrir("frmAcompanhaSinistro", Sub(f)
                                            Dim a As frmAcompanhaSinistro = CType(f, frmAcompanhaSinistro)
                                            linhas.Add(a.GridView1.RowCount)
                                            a.dteInicio.EditValue = Today.AddDays(1)
                                            a.dteFinal.EditValue = Today.AddDays(9)
                                            a.cmdFiltrar.PerformClick()
                                            linhas.Add(a.GridView1.RowCount)
                                            a.dteInicio.EditValue = Today
                                            a.cmdFiltrar.PerformClick()
                                            a.GridView1.FocusedRowHandle = 0
                                            a.cmdImprimir.PerformClick()
                                            a.Close()
                                        End Sub)
        ClientesTests.Menu(ini, "lstAcompanhaSinistro")
        Assert.AreEqual({1, 0}, linhas.ToArray(), String.Join("|", Mensagens))
        Dim txt As String = String.Join("", Directory.GetFiles("temp").Select(Function(a) File.ReadAllText(a)))
        StringAssert.Contains("AV-1", txt)
        StringAssert.Contains("FULANO DE TAL", txt)
    End Sub

End Class
