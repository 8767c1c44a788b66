' Proposals, policies and claims (jobs D and E of jobs.md), from frmInicial.
<TestFixture>
Public Class SegurosTests

    ' frmInicial with an insurer and a client entered through the program, the client focused.
    Private Shared Function Abrir() As frmInicial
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

    Private Shared Sub Link(ByVal item As DevExpress.XtraNavBar.NavBarItem)
        GetType(DevExpress.XtraNavBar.NavBarItem).GetMethod("RaiseLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, New Object() {New DevExpress.XtraNavBar.NavBarItemLink(item)})
        Ocioso()
    End Sub

    ' Opens the client's folder of that line in frmSegurosPastas, then acao on its proposals.
    Private Shared Sub NaPasta(ByVal ini As frmInicial, ByVal acao As Action(Of frmSegPropostas))
        Dim pasta As String = ClientesTests.Valor("select chavepasta from seg_pasta").ToString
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
        Assert.AreEqual(1, CInt(ClientesTests.Valor("select count(*) from seg_proposta")), String.Join("|", Mensagens))
        Assert.AreEqual("CASA DE PRAIA", ClientesTests.Valor("select logradouro from seg_itensre"))
        Assert.AreEqual(2, CInt(ClientesTests.Valor("select codramo from seg_pasta")))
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
        Assert.AreEqual(0, CInt(ClientesTests.Valor("select count(*) from seg_proposta")), String.Join("|", Mensagens))
        Assert.AreEqual(0, CInt(ClientesTests.Valor("select count(*) from seg_itensre")))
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
        Assert.AreEqual(0, CInt(ClientesTests.Valor("select count(*) from seg_proposta")))
    End Sub

End Class
