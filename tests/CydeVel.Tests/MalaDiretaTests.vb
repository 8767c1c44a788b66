' Mailings (jobs K): e-mailed notices sent to an SMTP server on this machine (aiosmtpd, which prints
' each message it gets), printed notices, envelopes and labels, written as printouts.
<TestFixture>
Public Class MalaDiretaTests
    Inherits Cenario

    ''' <summary>
    ''' This is the aiosmtpd process started once for the fixture. Each line it prints about a
    ''' message it received is added to recebido.
    ''' </summary>
    Private smtp As Process
    ''' <summary>
    ''' Lines are appended on the process's output-reading thread and read by Chegou on the test
    ''' thread, so every access to recebido is inside SyncLock.
    ''' </summary>
    Private ReadOnly recebido As New Text.StringBuilder

    <OneTimeSetUp>
    Public Sub LigaSmtp()
        ' Waits while another run holds the port (the server then exits at once).
        For i As Integer = 1 To 60
            ' Each attempt starts a server with unbuffered output (-u), so lines arrive as they
            ' are printed. If WaitForExit(1500) returns False, the server is still running and the
            ' loop stops. If it exits quickly, the port is busy, so it tries again, up to 60
            ' times.
            smtp = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:2525") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            If Not smtp.WaitForExit(1500) Then Exit For
        Next
        ' The handler is attached only after the loop, to the process that stayed up. stderr is
        ' read asynchronously too, but it has no handler, so its lines are dropped.
        AddHandler smtp.OutputDataReceived, Sub(s, e)
                                                 SyncLock recebido
                                                     recebido.AppendLine(e.Data)
                                                 End SyncLock
                                             End Sub
        smtp.BeginOutputReadLine()
        smtp.BeginErrorReadLine()
    End Sub

    <OneTimeTearDown>
    Public Sub DesligaSmtp()
        ' The process is killed and then awaited, so it has ended before the fixture finishes.
        smtp.Kill()
        smtp.WaitForExit()
    End Sub

    ''' <summary>
    ''' Chegou checks all output gathered so far up to 30 times, 100 ms apart, and returns True on
    ''' the first match. A False answer therefore costs about three seconds. recebido is never
    ''' cleared, so text from an earlier test in the fixture also matches.
    ''' </summary>
    Private Function Chegou(ByVal texto As String) As Boolean
        For i As Integer = 1 To 30
            SyncLock recebido
                If recebido.ToString().Contains(texto) Then Return True
            End SyncLock
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ''' <summary>
    ''' Carta sets both default colours to 1 and adds one letter of the given tipo whose body is the
    ''' title wrapped in a greeting. For example, Carta(1, "AVISO DE RENOVACAO") stores the body
    ''' "Prezado cliente, AVISO DE RENOVACAO.", which later asserts look for in the mail and in
    ''' printouts.
    ''' </summary>
    Private Function Carta(ByVal tipo As Integer, ByVal titulo As String) As frmInicial
        Dim ini As frmInicial = Cena()
        Sql("update parametros set corpadraoemail=1,corpadraoimp=1")
        Sql("insert into cartas (tipocarta,titulo,descricao,alinhamento,letra) values (" & tipo & ",'" & titulo & "','Prezado cliente, " & titulo & ".','J',10)")
        Return ini
    End Function

    <Test>
    Public Sub AvisoDeRenovacaoPorEmailFiltraPeloVencimentoEEnvia()
        Dim ini As frmInicial = Carta(1, "AVISO DE RENOVACAO")
        Menu(Of frmMalaPadrao)(ini.lstMalaDireta, "lstERenovacao", Sub(f)
            f.chkInicio.Checked = True : f.chkFinal.Checked = True
            Assert.IsTrue(f.dteInicio.Enabled)
            f.dteInicio.EditValue = CDate("2026-05-01") : f.dteFinal.EditValue = CDate("2026-05-31")
            f.cmdFiltrar.PerformClick()
            ' A May range finds nothing, because the policy falls due in April.
            Assert.AreEqual(0, f.dbgFiltro.Rows.Count, "vence em abril")
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            ' With the base filter at index 2, the April filter lists two rows: the client and the
            ' related person.
            f.chkBase.Checked = True : f.cmbBase.SelectedIndex = 2
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(2, f.dbgFiltro.Rows.Count, "o cliente e o relacionado")
            f.cmdIncluirTodos.PerformClick()
            ' Switching to the second tab and letting the UI go idle lays out dbgEnvio before its
            ' cells are addressed.
            f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2 : Ocioso()
            ' The second row of the send grid is removed, so only one message is sent.
            f.dbgEnvio.CurrentCell = f.dbgEnvio.Item("CLIENTE", 1)
            f.cmdExcluir.PerformClick()
            Assert.AreEqual(1, f.dbgEnvio.Rows.Count)
            ' The queued Yes answers the confirmation that cmdEnviar asks for.
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdEnviar.PerformClick()
            Assert.AreEqual("ENVIADO", f.dbgEnvio.Item("STATUS", 0).Value)
        End Sub)
        Assert.IsTrue(Chegou("AVISO DE RENOVACAO"), "a mensagem chegou ao servidor")
        Assert.IsTrue(Chegou("joao@example.com"))
    End Sub

    <Test>
    Public Sub AvisosDeLicenciamentoRastreadorEParcelaAchamOVeiculoEAParcela()
        Dim ini As frmInicial = Carta(3, "LICENCIAMENTO")
        Sql("insert into cartas (tipocarta,titulo,descricao,alinhamento,letra) values (5,'RASTREADOR','Texto.','J',10)")
        Sql("insert into cartas (tipocarta,titulo,descricao,alinhamento,letra) values (6,'PARCELA','Texto.','J',10)")
        Sql("insert into apoiorastreador (codigo,descricao) values (2,'COM RASTREADOR')")
        ' The month is read from the licenciamento row for plate ending 4, so the test follows
        ' whatever the scenario stores. Index mes - 1 picks it in the zero-based month combo.
        Dim mes As Integer = CInt(Valor("select veiculo from licenciamento where final=4"))
        For Each tag As String In {"lstELicenciamento", "lstERastreador", "lstVencimentoParcela"}
            Menu(Of frmMalaPadrao)(ini.lstMalaDireta, tag, Sub(f)
                ' The loop variable tag picks which extra settings apply. Each of the three
                ' screens must find the one vehicle, a GOL 1.0.
                If tag = "lstELicenciamento" Then f.cmbMes.SelectedIndex = mes - 1
                If tag = "lstVencimentoParcela" Then
                    f.chkInicio.Checked = True : f.chkFinal.Checked = True
                    f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
                    f.chkBase.Checked = True : f.cmbBase.SelectedIndex = 0
                End If
                f.cmdFiltrar.PerformClick()
                Assert.AreEqual(1, f.dbgFiltro.Rows.Count, tag)
                StringAssert.Contains("GOL 1.0", f.dbgFiltro.Item("BEMF", 0).Value)
                If tag = "lstVencimentoParcela" Then Assert.AreEqual("250,00", f.dbgFiltro.Item("VALORF", 0).Value)
                If tag = "lstELicenciamento" Then
                    ' mes Mod 12 moves to the next month and wraps December around. For example,
                    ' mes 4 gives index 4, the fifth month, and mes 12 gives index 0.
                    f.cmbMes.SelectedIndex = mes Mod 12
                    f.cmdFiltrar.PerformClick()
                    Assert.AreEqual(0, f.dbgFiltro.Rows.Count, "outro mês")
                End If
            End Sub)
        Next
    End Sub

    ' A control of frmMalaPadrao or frmMalaPadraoI, which name theirs alike.
    Private Shared Function Controle(ByVal f As Form, ByVal nome As String) As Object
        ' Find with searchAll True also looks inside nested containers, and (0) throws if no
        ' control has that name. Returning Object means callers reach Checked, EditValue or
        ' PerformClick by late binding, without a cast.
        Return f.Controls.Find(nome, True)(0)
    End Function

    ' The instalment notice lists its client and the user leaves with Voltar or with the window's
    ' close box (which only hides a modal dialog); the tracker notice, opened next from the menu,
    ' then lists the vehicle's client on a fresh screen.
    Private Sub ParcelaDepoisRastreador(Of T As Form)(ByVal ini As frmInicial, ByVal parcela As String, ByVal rastreador As String, ByVal voltar As Boolean)
        ' n starts at -1, so a handler that never ran fails differently from a filter that found
        ' no rows.
        Dim n As Integer = -1
        ' The handler is keyed by T's type name and registered before Escolher opens the
        ' instalment screen. voltar decides whether the handler leaves through cmdVoltar1 or
        ' through Close.
        AoAbrir(GetType(T).Name, Sub(f)
            Controle(f, "chkInicio").Checked = True : Controle(f, "chkFinal").Checked = True
            Controle(f, "dteInicio").EditValue = CDate("2026-04-01") : Controle(f, "dteFinal").EditValue = CDate("2026-04-30")
            Controle(f, "chkBase").Checked = True : Controle(f, "cmbBase").SelectedIndex = 0
            Controle(f, "cmdFiltrar").PerformClick()
            n = Controle(f, "dbgFiltro").Rows.Count
            If voltar Then Controle(f, "cmdVoltar1").PerformClick() Else f.Close()
        End Sub)
        ' The handler runs while this menu item is chosen, so n is set by the time it is asserted.
        Escolher(ini.lstMalaDireta, parcela)
        Assert.AreEqual(1, n, parcela)
        Menu(Of T)(ini.lstMalaDireta, rastreador, Sub(f)
            Controle(f, "cmdFiltrar").PerformClick()
            Dim g As Object = Controle(f, "dbgFiltro")
            Assert.AreEqual(1, g.Rows.Count, rastreador)
            StringAssert.Contains("GOL 1.0", g.Item("BEMF", 0).Value)
        End Sub)
        ' Mensagens must stay empty: neither screen raised a message during the sequence.
        Assert.IsEmpty(Mensagens, rastreador)
    End Sub

    <Test>
    Public Sub ParcelaERastreadorAbertosUmAposOOutroListamCadaUmSeusClientes()
        Dim ini As frmInicial = Carta(6, "PARCELA")
        Sql("insert into cartas (tipocarta,titulo,descricao,alinhamento,letra) values (5,'RASTREADOR','Texto.','J',10)")
        Sql("insert into apoiorastreador (codigo,descricao) values (2,'COM RASTREADOR')")
        ' Each way of leaving is tried on both frmMalaPadrao and frmMalaPadraoI. Every pair opens
        ' the instalment screen first and then the tracker screen from the same frmInicial.
        For Each voltar As Boolean In {True, False}
            ParcelaDepoisRastreador(Of frmMalaPadrao)(ini, "lstVencimentoParcela", "lstERastreador", voltar)
            ParcelaDepoisRastreador(Of frmMalaPadraoI)(ini, "lstVencimentoParcelaI", "lstIRastreador", voltar)
        Next
    End Sub

    <Test>
    Public Sub CartaEnviadaPorEmailFicaRegistradaENaoPodeSerExcluida()
        Dim ini As frmInicial = Carta(1, "AVISO DE RENOVACAO")
        Menu(Of frmMalaPadrao)(ini.lstMalaDireta, "lstERenovacao", Sub(f)
            f.chkBase.Checked = True : f.cmbBase.SelectedIndex = 2
            f.cmdFiltrar.PerformClick()
            f.cmdIncluirTodos.PerformClick()
            f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2 : Ocioso()
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdEnviar.PerformClick()
            ' Nothing is removed here, so both rows are sent and row index 1 is the second one.
            Assert.AreEqual("ENVIADO", f.dbgEnvio.Item("STATUS", 1).Value)
        End Sub)
        Dim codigo As Object = Valor("select codcarta from cartas where titulo='AVISO DE RENOVACAO'")
        ' Sending to the client and to the related person leaves two cartas_envio rows under
        ' client 1001 for this letter.
        Assert.AreEqual(2, CInt(Valor("select count(*) from cartas_envio where codcliente=1001 and codcarta=" & codigo)), "ao cliente e ao relacionado")
        Menu(Of frmCarta)(ini.lstMalaDireta, "lstTextodaCarta", Sub(f)
            ' The row is picked by its TITULO rather than by position, because the letter list may
            ' hold other letters.
            f.dbgCarta.CurrentCell = f.dbgCarta.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("TITULO").Value) = "AVISO DE RENOVACAO").Cells(0)
            f.cmdExcluir.PerformClick()
        End Sub)
        Assert.Contains("Está carta já foi enviada para clientes. Não pode ser excluída.", Mensagens)
        ' A count of 1 confirms the refused delete left the letter in place.
        Assert.AreEqual(1, CInt(Valor("select count(*) from cartas where codcarta=" & codigo)))
    End Sub

    <Test>
    Public Sub AniversariantesDoMesEDoDiaRecebemOEmail()
        Dim ini As frmInicial = Carta(2, "FELIZ ANIVERSARIO")
        Sql("insert into seg_itenscondutor (chaveitem,nome,nascimento,relacao) values (9001,'PEDRO CONDUTOR','1990-03-05 00:00:00','FILHO')")
        Menu(Of frmMalaAniversario)(ini.lstMalaDireta, "lstEAniversario", Sub(f)
            ' Month index 2 is March. The filter lists the client, the related person and the
            ' driver added above.
            f.cmbMes.SelectedIndex = 2
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(3, f.DsCarta.cnh.Rows.Count, "cliente, relacionado e condutor de março")
            f.chkDia.Checked = True
            Assert.IsTrue(f.cmbDia.Enabled)
            ' Ticking chkDia enables cmbDia. Index 14 is day 15, which narrows the list to one
            ' row.
            f.cmbDia.SelectedIndex = 14
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsCarta.cnh.Rows.Count, "só o dia 15")
            ' cmdNenhum clears every check, and then only the first row is ticked, so exactly one
            ' e-mail is sent.
            f.cmdNenhum.PerformClick()
            f.DsCarta.cnh.Rows(0)("check") = True
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdEnviar.PerformClick()
            Assert.AreEqual("ENVIADO", f.DsCarta.cnh.Rows(0)("status"))
            f.cmdImprimirRelatorio.PerformClick()
        End Sub)
        Assert.IsTrue(Chegou("FELIZ ANIVERSARIO"))
        Assert.AreEqual(1, CInt(Valor("select count(*) from cartas_envio where codcliente=1001")), "envio registrado")
        StringAssert.Contains("JOAO TESTE", Impressos())
    End Sub

    <Test>
    Public Sub AvisoDeVencimentoDaCnhFiltraPeloPeriodoEEnvia()
        Dim ini As frmInicial = Carta(4, "VENCIMENTO DA CNH")
        ' Moving the related person's CNH date into May leaves only the client and the new driver
        ' due in April.
        Sql("update relacaocliente set validadecnh='2026-05-10 00:00:00'")
        Sql("insert into seg_itenscondutor (chaveitem,nome,nascimento,relacao,validadecnh,email) values (9001,'PEDRO CONDUTOR','1990-03-05 00:00:00','FILHO','2026-04-25 00:00:00','pedro@example.com')")
        Menu(Of frmMalaCNH)(ini.lstMalaDireta, "lstVencimentoCNH", Sub(f)
            ' chkProdutor is ticked only to check that it enables cmbProdutor. It is then cleared
            ' so the producer does not filter the list.
            f.chkProdutor.Checked = True
            Assert.IsTrue(f.cmbProdutor.Enabled)
            f.chkProdutor.Checked = False
            f.dteInicio.EditValue = CDate("2026-05-01") : f.dteFinal.EditValue = CDate("2026-05-31")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsCarta.cnh.Rows.Count, "só o relacionado vence em maio")
            f.dteInicio.EditValue = CDate("2026-04-01") : f.dteFinal.EditValue = CDate("2026-04-30")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(2, f.DsCarta.cnh.Rows.Count, "cliente e condutor de abril")
            f.cmdNenhum.PerformClick()
            ' The driver row is found by its tipo value rather than by position, since the row
            ' order in cnh is not asserted.
            Dim condutor As DataRow = f.DsCarta.cnh.Select("tipo='CONDUTOR'")(0)
            condutor("check") = True
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdEnviar.PerformClick()
            Assert.AreEqual("ENVIADO", condutor("status"))
            f.cmdImprimirRelatorio.PerformClick()
        End Sub)
        Assert.IsTrue(Chegou("pedro@example.com"))
        ' The body of the mail carries the driver's CNH validity in day/month/year form.
        Assert.IsTrue(Chegou("Validade da CNH: 25/04/2026"))
        Assert.AreEqual(1, CInt(Valor("select count(*) from cartas_envio where codcliente=1001")), "envio registrado")
        StringAssert.Contains("JOAO TESTE", Impressos())
    End Sub

    <Test>
    Public Sub EmailPersonalizadoFiltraPorRamoEEnvia()
        Dim ini As frmInicial = Carta(0, "COMUNICADO")
        Menu(Of frmMalaPersonalizada)(ini.lstMalaDireta, "lstEPersonalizado", Sub(f)
            f.chkRamo.Checked = True
            Assert.IsTrue(f.cmbRamo.Enabled)
            f.cmbRamo.SelectedIndex = 0
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.dbgFiltro.Rows.Count)
            ' chkRamoNao turns the branch filter around, to clients without a policy in that
            ' branch, which empties the list.
            f.chkRamoNao.Checked = True
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(0, f.dbgFiltro.Rows.Count, "sem seguro do ramo")
            ' With the branch filter off and the base at index 2, both recipients are listed, so
            ' row 1 is the second one sent.
            f.chkRamo.Checked = False : f.cmbBase.SelectedIndex = 2
            f.cmdFiltrar.PerformClick()
            f.cmdIncluirTodos.PerformClick()
            f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2 : Ocioso()
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdEnviar.PerformClick()
            Assert.AreEqual("ENVIADO", f.dbgEnvio.Item("STATUS", 1).Value)
        End Sub)
        Assert.IsTrue(Chegou("maria@example.com"))
        Assert.AreEqual(2, CInt(Valor("select count(*) from cartas_envio where codcliente=1001")), "envio registrado")
    End Sub

    <Test>
    Public Sub CartasImpressasDeLicenciamentoComEtiquetas()
        Dim ini As frmInicial = Carta(3, "AVISO DE LICENCIAMENTO")
        Dim mes As Integer = CInt(Valor("select veiculo from licenciamento where final=4"))
        Menu(Of frmMalaPadraoI)(ini.lstMalaDireta, "lstILicenciamento", Sub(f)
            f.cmbMes.SelectedIndex = mes - 1
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.dbgFiltro.Rows.Count)
            f.cmdIncluirTodos.PerformClick()
            Assert.AreEqual(1, f.dbgEnvio.Rows.Count)
            f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2 : Ocioso()
            ' The letter, the licensing report and the labels are printed in turn. The label-size
            ' dialog handler is registered just before cmdEtiqueta opens it.
            f.cmdImprimir.PerformClick()
            f.cmdRelatorioLicenciamento.PerformClick()
            AoAbrir("frmSelecionaEtiqueta", Sub(a) CType(a, frmSelecionaEtiqueta).cmdConfirma.PerformClick())
            f.cmdEtiqueta.PerformClick() : Ocioso()
        End Sub)
        ' Impressos returns the printed text that the asserts search: the letter body and the
        ' client's address from the labels.
        Dim impresso As String = Impressos()
        StringAssert.Contains("Prezado cliente, AVISO DE LICENCIAMENTO", impresso)
        StringAssert.Contains("RUA DAS FLORES 12", impresso)
    End Sub

    <Test>
    Public Sub CartaPersonalizadaImpressaFiltraPorPessoa()
        Dim ini As frmInicial = Carta(0, "COMUNICADO")
        Menu(Of frmMalaPersonalizadaI)(ini.lstMalaDireta, "lstIPersonalizado", Sub(g)
            g.chkPessoa.Checked = True
            Assert.IsTrue(g.optFisica.Enabled)
            g.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, g.dbgFiltro.Rows.Count)
            g.optJuridica.Checked = True
            g.cmdFiltrar.PerformClick()
            Assert.AreEqual(0, g.dbgFiltro.Rows.Count, "o cliente é pessoa física")
            g.optFisica.Checked = True
            g.cmdFiltrar.PerformClick()
            g.cmdIncluirTodos.PerformClick()
            g.XtraTabControl1.SelectedTabPage = g.XtraTabPage2 : Ocioso()
            g.cmdImprimir.PerformClick()
        End Sub)
        StringAssert.Contains("Prezado cliente, COMUNICADO", Impressos())
    End Sub

    <Test>
    Public Sub EmailDeApoliceEmitidaVaiAosClientesDoPeriodo()
        Dim ini As frmInicial = Carta(7, "APOLICE EMITIDA")
        Menu(Of frmMalaEmissao)(ini.lstMalaDireta, "lstEmailEmissao", Sub(f)
            ' This screen's date pickers are set through Value, not EditValue. The April range is
            ' empty because the policy was issued in March.
            f.dteInicio.Value = CDate("2026-04-01") : f.dteFinal.Value = CDate("2026-04-30")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(0, f.DsCarta.emissaoapolice.Rows.Count, "emitida em março")
            f.dteInicio.Value = CDate("2026-03-01") : f.dteFinal.Value = CDate("2026-03-31")
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.DsCarta.emissaoapolice.Rows.Count)
            f.cmdMarcar.PerformClick()
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdEnviar.PerformClick()
            Assert.AreEqual("ENVIADO", f.DsCarta.emissaoapolice.Rows(0)("status"))
        End Sub)
        Assert.IsTrue(Chegou("APOLICE EMITIDA"))
        Assert.AreEqual(1, CInt(Valor("select count(*) from cartas_envio where codcliente=1001")), "envio registrado")
    End Sub

    <Test>
    Public Sub CartasCoresTiposEEnvelopesCadastradosEEnvelopeAvulsoImpresso()
        ' Only Cena is used here. The letter is created through frmCartaManutencao, whose handler
        ' is registered before cmdIncluir opens it.
        Dim ini As frmInicial = Cena()
        Menu(Of frmCarta)(ini.lstMalaDireta, "lstTextodaCarta", Sub(f)
            AoAbrir("frmCartaManutencao", Sub(m)
                                              Dim c As frmCartaManutencao = CType(m, frmCartaManutencao)
                                              c.cmbTipo.SelectedIndex = 0 : c.txtTitulo.Text = "LEMBRETE" : c.txtCarta.Text = "Texto do lembrete."
                                              c.cmdConfirma.PerformClick()
                                          End Sub)
            f.cmdIncluir.PerformClick() : Ocioso()
        End Sub)
        Assert.AreEqual("Texto do lembrete.", Valor("select descricao from cartas where titulo='LEMBRETE'"))
        Menu(Of frmCartaCores)(ini.lstMalaDireta, "lstCoresdaCarta", Sub(f)
            AoAbrir("frmCartaCoresManutencao", Sub(m)
                                                   Dim c As frmCartaCoresManutencao = CType(m, frmCartaCoresManutencao)
                                                   c.txtCor.Text = "VERDE" : c.cmbBorda.Color = Drawing.Color.Green
                                                   c.cmdConfirma.PerformClick()
                                               End Sub)
            f.cmdIncluir.PerformClick() : Ocioso()
        End Sub)
        ' The border colour is stored by name, so Color.Green is saved as "Green".
        Assert.AreEqual("Green", Valor("select borda from cartas_cores where descricao='VERDE'"))
        Menu(Of frmTipoCarta)(ini.lstMalaDireta, "lstTiposdeCarta", Sub(f)
            ' The first row is selected before its description is edited, so cmdGravar saves the
            ' change to that row.
            f.dbgApoio.CurrentCell = f.dbgApoio.Item(0, 0)
            f.txtDescricao.Text = "RENOVACAO ANUAL"
            f.cmdGravar.PerformClick()
        End Sub)
        Assert.AreEqual(1, CInt(Valor("select count(*) from apoiotipocarta where descrtipocarta='RENOVACAO ANUAL'")))
        Menu(Of frmTipoEnvelope)(ini.lstMalaDireta, "lstTipoEnvelope", Sub(f)
            f.cmdIncluir.PerformClick()
            ' A width of 40 is refused with the millimetre message, and nothing of the envelope is
            ' asserted until the width is 229.
            f.txtDescricao.Text = "OFICIO" : f.numLargura.Value = 40 : f.numAltura.Value = 114
            f.cmdGravar.PerformClick()
            Assert.Contains("Informe a largura e a altura do envelope em milímetros.", Mensagens)
            f.numLargura.Value = 229
            f.cmdGravar.PerformClick()
        End Sub)
        Assert.AreEqual(229, CInt(Valor("select largura from apoioenvelope where descricao='OFICIO'")))
        Menu(Of frmEnderecoAvulso)(ini.lstMalaDireta, "lstEnvelopeAvulso", Sub(f)
            f.txtDestinatario.Text = "ANA AVULSA" : f.txtEndereco.Text = "AV B 2" : f.txtCidade.Text = "SANTOS"
            f.cmdIncluir.PerformClick()
            AoAbrir("frmSelecionaEnvelope", Sub(a) CType(a, frmSelecionaEnvelope).cmdConfirma.PerformClick())
            f.cmdEnvelope.PerformClick() : Ocioso()
        End Sub)
        StringAssert.Contains("ANA AVULSA", Impressos())
    End Sub

    <Test>
    Public Sub DatasDeLicenciamentoSaoGravadasPorFinalDePlaca()
        Dim ini As frmInicial = Cena()
        Menu(Of frmDatasLicenciamento)(ini.lstMalaDireta, "lstPlacasLicenciamento", Sub(f)
            ' The row is found by its FINAL value. Month 13 is refused, as the message says the
            ' month must be 1 to 12, and 11 is then stored.
            Dim i As Integer = f.dbgApoio.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("FINAL").Value) = "4").Index
            f.dbgApoio.Item("VEICULO", i).Value = "13"
            f.cmdGravar.PerformClick()
            Assert.Contains("Mês inválido para o final de placa 4. Informe um mês de 1 a 12.", Mensagens)
            f.dbgApoio.Item("VEICULO", i).Value = "11"
            f.cmdGravar.PerformClick()
        End Sub)
        Assert.AreEqual(11, CInt(Valor("select veiculo from licenciamento where final=4")))
    End Sub

    <Test>
    Public Sub EtiquetasDeClientesEDoRemetente()
        Dim ini As frmInicial = Cena()
        Menu(Of frmMalaNomeI)(ini.lstMalaDireta, "lstParaClientes", Sub(f)
            f.txtCliente.Text = "JOAO"
            f.cmdFiltrar.PerformClick()
            Assert.AreEqual(1, f.dbgFiltro.Rows.Count)
            f.cmdIncluirTodos.PerformClick()
            f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2 : Ocioso()
            AoAbrir("frmSelecionaEtiqueta", Sub(a) CType(a, frmSelecionaEtiqueta).cmdConfirma.PerformClick())
            f.cmdEtiqueta.PerformClick() : Ocioso()
        End Sub)
        StringAssert.Contains("RUA DAS FLORES 12", Impressos())
        Menu(Of frmEtiquetaRemetente)(ini.lstMalaDireta, "lstEtiquetaRemetente", Sub(f)
            ' cmbQtd is set to 2 before printing, and the label-size dialog is confirmed as it
            ' opens.
            f.cmbQtd.Value = 2
            AoAbrir("frmSelecionaEtiqueta", Sub(a) CType(a, frmSelecionaEtiqueta).cmdConfirma.PerformClick())
            f.cmdImprimir.PerformClick() : Ocioso()
        End Sub)
        StringAssert.Contains("CORRETORA TESTE", Impressos())
    End Sub

    ' With the registered-address filter off, a client without an address listed after one with
    ' an address shows none of that address.
    <Test>
    Public Sub ClienteSemEnderecoNaoMostraOEnderecoDoAnterior()
        Dim ini As frmInicial = Cena()
        Sql("insert into clientes (codcli,nome,pessoa,status,produtor) values (1002,'JOAO ZETA','F',1,1)")
        Menu(Of frmMalaNomeI)(ini.lstMalaDireta, "lstParaClientes", Sub(f)
            f.txtCliente.Text = "JOAO"
            ' Clearing chkEndCadastrado lets clients without an address appear, here the client
            ' inserted above.
            f.chkEndCadastrado.Checked = False
            f.cmdFiltrar.PerformClick()
            ' Each row becomes the name and the city joined by a space. The second entry ends in a
            ' bare space because its city cell is empty, which shows the first row's city did not
            ' carry over.
            Assert.AreEqual("JOAO TESTE SAO PAULO|JOAO ZETA ", String.Join("|", From r As DataGridViewRow In f.dbgFiltro.Rows Select r.Cells("CLIENTEF").Value & " " & r.Cells("CIDADEF").Value))
        End Sub)
    End Sub

    <Test>
    Public Sub EmailSemServidorNaPortaFicaComoFalha()
        Dim ini As frmInicial = Carta(2, "SEM SERVIDOR")
        ' Saving port 2599 in the preferences points sending at a port where no server listens.
        Menu(Of frmPreferencias)(ini.lstView, "lstPaineldeControle", Sub(p)
                                                                         p.txtPorta.Text = "2599"
                                                                         p.cmdSalvar.PerformClick()
                                                                     End Sub)
        Menu(Of frmMalaAniversario)(ini.lstMalaDireta, "lstEAniversario", Sub(f)
            f.cmbMes.SelectedIndex = 2
            f.cmdFiltrar.PerformClick()
            f.cmdNenhum.PerformClick()
            f.DsCarta.cnh.Rows(0)("check") = True
            Respostas.Enqueue(DialogResult.Yes)
            f.cmdEnviar.PerformClick()
            ' A failed send marks the row FALHA and writes no cartas_envio row. Chegou then runs
            ' its full wait and finds nothing.
            Assert.AreEqual("FALHA", f.DsCarta.cnh.Rows(0)("status"))
        End Sub)
        Assert.IsFalse(Chegou("SEM SERVIDOR"))
        Assert.AreEqual(0, CInt(Valor("select count(*) from cartas_envio where codcliente=1001")), "falha não é registrada")
    End Sub

End Class
