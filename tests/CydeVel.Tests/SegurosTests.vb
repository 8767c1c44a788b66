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

    <Test>
    Public Sub PropostaRENovaGravaPastaPropostaEItem()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        Assert.AreEqual(1, CInt(ClientesTests.Valor("select count(*) from seg_proposta")), String.Join("|", Mensagens))
        Assert.AreEqual("CASA DE PRAIA", ClientesTests.Valor("select logradouro from seg_itensre"))
        Assert.AreEqual(2, CInt(ClientesTests.Valor("select codramo from seg_pasta")))
    End Sub

End Class
