' Auto and personal-lines proposals (jobs D of jobs.md), entered from frmInicial and printed.
<TestFixture>
Public Class PropostasTests

    ' A new proposal of the line in row linha of frmRamosSelecionar, filled by acao in form tela.
    Friend Shared Sub NovaProposta(ByVal ini As frmInicial, ByVal linha As Integer, ByVal tela As String, ByVal acao As Action(Of Form))
        AoAbrir("frmSegurosPastas", Sub(f)
                                        AoAbrir("frmRamosSelecionar", Sub(d)
                                                                          CType(d, frmRamosSelecionar).GridView1.FocusedRowHandle = linha
                                                                          CType(d, frmRamosSelecionar).cmdConfirma.PerformClick()
                                                                      End Sub)
                                        AoAbrir(tela, acao)
                                        ClientesTests.Menu(f, "lstSeguroNovo")
                                        CType(f, frmSegurosPastas).cmdVoltar.PerformClick()
                                    End Sub)
        ClientesTests.Menu(ini, "lstSeguros")
    End Sub

    Private Shared Function Impresso() As String
        Return String.Join("", Directory.GetFiles("temp").Select(Function(a) File.ReadAllText(a)))
    End Function

    ' frmInicial with an Auto proposal of one item, a driver and a coverage entered through the program.
    Private Shared Function AbrirComPropostaAuto() As frmInicial
        Dim ini As frmInicial = SegurosTests.Abrir()
        CadastrosTests.PeloInicial("lstVAuxGerais", "lstCoberturas", "frmCoberturas", Sub(f)
                                                                                   CadastrosTests.Clica(f, "cmdOk")
                                                                                   AoAbrir("frmCoberturasManutencao", Sub(d) CadastrosTests.Caixa("txtDescricao", "cmdConfirma")(d, "COLISAO"))
                                                                                   CadastrosTests.Clica(f, "cmdIncluir")
                                                                               End Sub)
        NovaProposta(ini, 0, "frmPropostaAuto", Sub(d)
                                                    Dim p As frmPropostaAuto = CType(d, frmPropostaAuto)
                                                    ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                    ClientesTests.Digitar(p.dteInicio, Today)
                                                    ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                    ClientesTests.Digitar(p.dteEmissao, Today)
                                                    ClientesTests.Digitar(p.txtVeiculo, "FUSCA AZUL")
                                                    ClientesTests.Digitar(p.cmbFab, 1975)
                                                    ClientesTests.Digitar(p.cmbMod, 1975)
                                                    p.GridView3.FocusedRowHandle = 0
                                                    ClientesTests.Clicar(p.cmdIncluiCobertura)
                                                    AoAbrir("frmCondutores", Sub(c)
                                                                                 Dim k As frmCondutores = CType(c, frmCondutores)
                                                                                 k.txtNome.Text = "CICLANO MOTORISTA"
                                                                                 k.cmbSexo.SelectedIndex = 0
                                                                                 ClientesTests.Digitar(k.cmbRelacao, 0)
                                                                                 ClientesTests.Digitar(k.cmbEcivil, 0)
                                                                                 ClientesTests.Digitar(k.dteNascimento, New Date(1980, 1, 1))
                                                                                 k.cmdConfirma.PerformClick()
                                                                             End Sub)
                                                    ClientesTests.Clicar(p.cmdIncluirCondutor)
                                                    Respostas.Enqueue(DialogResult.Yes)
                                                    p.cmdSalvar.PerformClick()
                                                End Sub)
        Return ini
    End Function

    <Test>
    Public Sub PropostaAutoComItemCondutorECoberturaGravadaEImpressa()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        Dim m As String = String.Join("|", Mensagens)
        Assert.AreEqual("FUSCA AZUL", Valor("select descr from seg_itensauto"), m)
        Assert.AreEqual("CICLANO MOTORISTA", Valor("select nome from seg_itenscondutor"), m)
        Assert.AreEqual(1, CInt(Valor("select count(*) from seg_itenscobertura")), m)
        Dim linhas As Integer = -1
        SegurosTests.NaPasta(ini, Sub(sp)
                                      linhas = sp.GridView1.RowCount
                                      AoAbrir("frmFichaAuto", Sub(x)
                                                                  CType(x, frmFichaAuto).cmdImprimir.PerformClick()
                                                                  CType(x, frmFichaAuto).cmdSair.PerformClick()
                                                              End Sub)
                                      SegurosTests.Link(sp.NavBarItem15)
                                  End Sub)
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
        StringAssert.Contains("FUSCA AZUL", Impresso())
        StringAssert.Contains("CICLANO MOTORISTA", Impresso())
    End Sub

    <Test>
    Public Sub PropostaPessoasComBeneficiarioGravadaEImpressa()
        Dim ini As frmInicial = SegurosTests.Abrir()
        NovaProposta(ini, 2, "frmPropostaPessoas", Sub(d)
                                                       Dim p As frmPropostaPessoas = CType(d, frmPropostaPessoas)
                                                       ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                       ClientesTests.Digitar(p.dteInicio, Today)
                                                       ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                       ClientesTests.Digitar(p.dteEmissao, Today)
                                                       ClientesTests.Digitar(p.txtTitular, "FULANO DE TAL")
                                                       AoAbrir("frmBeneficiarios", Sub(b)
                                                                                       Dim k As frmBeneficiarios = CType(b, frmBeneficiarios)
                                                                                       k.txtNome.Text = "BELTRANA HERDEIRA"
                                                                                       ClientesTests.Digitar(k.LookUpEdit1, 0)
                                                                                       k.calPercentual.Value = 100
                                                                                       k.cmdConfirma.PerformClick()
                                                                                   End Sub)
                                                       ClientesTests.Clicar(p.cmdIncluirBenef)
                                                       Respostas.Enqueue(DialogResult.Yes)
                                                       p.cmdSalvar.PerformClick()
                                                   End Sub)
        Assert.AreEqual("BELTRANA HERDEIRA", Valor("select beneficiario from seg_beneficiarios"), String.Join("|", Mensagens))
        Assert.AreEqual("FULANO DE TAL", Valor("select titular from seg_itenspessoas"))
        SegurosTests.NaPasta(ini, Sub(sp)
                                      AoAbrir("frmFichaPessoas", Sub(x)
                                                                     CType(x, frmFichaPessoas).cmdImprimir.PerformClick()
                                                                     CType(x, frmFichaPessoas).cmdSair.PerformClick()
                                                                 End Sub)
                                      SegurosTests.Link(sp.NavBarItem15)
                                  End Sub)
        StringAssert.Contains("BELTRANA HERDEIRA", Impresso(), String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub PropostaAutoRenovadaNaPastaCopiaItemECondutor()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        Dim linhas As Integer = -1
        SegurosTests.NaPasta(ini, Sub(sp)
                                      AoAbrir("frmPropostaAuto", Sub(d)
                                                                     Respostas.Enqueue(DialogResult.Yes)
                                                                     CType(d, frmPropostaAuto).cmdSalvar.PerformClick()
                                                                 End Sub)
                                      sp.GridView1.FocusedRowHandle = 0
                                      SegurosTests.Link(sp.NavBarItem3)
                                      linhas = sp.GridView1.RowCount
                                  End Sub)
        Dim m As String = String.Join("|", Mensagens)
        Assert.AreEqual(2, linhas, m)
        Assert.AreEqual(2, CInt(Valor("select count(*) from seg_itenscondutor where nome='CICLANO MOTORISTA'")), m)
        Assert.AreEqual(1, CInt(Valor("select count(*) from seg_proposta r inner join seg_proposta o on r.dtiniciovig=o.dtfinalvig where r.tipoproposta=2 and o.tipoproposta=1")), m)
    End Sub

End Class
