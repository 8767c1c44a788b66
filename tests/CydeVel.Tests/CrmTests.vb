' Workshops, prospecting and the agenda (jobs E6, F1, F4 and F5 of jobs.md), from frmInicial.
<TestFixture>
Public Class CrmTests

    ' A contact entered through frmProspect's "Incluir": a new one by name and phones, or (nome
    ' Nothing) the first registered client picked in frmImportarCliente.
    Private Shared Sub NovoContato(ByVal p As frmProspect, ByVal nome As String, ByVal descricao As String)
        ' The handler for frmIncluirProspect is registered before cmdIncluir is clicked at the end
        ' of this helper, so it fills the dialog while that click runs. When nome is Nothing, it
        ' first registers a handler for frmImportarCliente and then clicks cmdSelecionarCliente,
        ' so three dialogs nest inside one click on the list's "Incluir".
        AoAbrir("frmIncluirProspect", Sub(d)
                                          Dim ip As frmIncluirProspect = CType(d, frmIncluirProspect)
                                          If nome Is Nothing Then
                                              AoAbrir("frmImportarCliente", Sub(c)
                                                                                ' Row handle 0 is the first row of the import grid.
                                                                                ' In ProspeccaoGuardaContatosComHistoricoEImprime
                                                                                ' the only registered client is FULANO DE TAL. The
                                                                                ' join on clientecadastrado='S' in that test checks
                                                                                ' that this client was linked.
                                                                                CType(c, frmImportarCliente).GridView1.FocusedRowHandle = 0
                                                                                CType(c, frmImportarCliente).cmdConfirma.PerformClick()
                                                                            End Sub)
                                              ' The import handler is already in place when this
                                              ' click opens frmImportarCliente, so the client is
                                              ' picked and confirmed before the click returns to
                                              ' this dialog.
                                              ClientesTests.Clicar(ip.cmdSelecionarCliente)
                                          Else
                                              ' The new-contact branch fills the fields in the
                                              ' order the refusal test checks them: the option
                                              ' first, then the name, then the phones. Leaving any
                                              ' of them out brings back that field's message
                                              ' instead of a save.
                                              ip.optClienteNovo.Checked = True
                                              ip.txtCliente.Text = nome
                                              ip.txtFones.Text = "(11) 3333-2222"
                                          End If
                                          ' The description is filled in both branches because
                                          ' confirming without it gives "Informe a descrição do
                                          ' seguro.", as the refusal test shows.
                                          ip.txtDescricao.Text = descricao
                                          ' The Yes is queued before cmdConfirma so that the
                                          ' confirmation the click raises already has its answer
                                          ' waiting.
                                          Respostas.Enqueue(DialogResult.Yes)
                                          ip.cmdConfirma.PerformClick()
                                      End Sub)
        ClientesTests.Clicar(p.cmdIncluir)
    End Sub

    <Test>
    Public Sub ProspeccaoGuardaContatosComHistoricoEImprime()
        ' A registered client has to exist before the second NovoContato call imports one, so
        ' FULANO DE TAL is created before the list is opened.
        Dim ini As frmInicial = ClientesTests.Abrir()
        ClientesTests.NovoCliente(ini, "FULANO DE TAL")
        ' The values start at -1 and "" rather than 0. If a nested handler never runs, the
        ' assertion then fails on a value no real grid would report.
        Dim linhas As Integer = -1, historico As Integer = -1, fones As String = ""
        ' The whole prospecting session runs inside this handler, and the handler only runs when
        ' Menu opens the list further down. Results are therefore copied into the locals and
        ' checked only after that Menu call returns.
        AoAbrir("frmProspect", Sub(f)
                                   Dim p As frmProspect = CType(f, frmProspect)
                                   NovoContato(p, "JOSE PROSPECTO", "SEGURO AUTO")
                                   NovoContato(p, Nothing, "SEGURO RESIDENCIAL")
                                   ' Two contacts are expected: the new JOSE PROSPECTO and the
                                   ' imported FULANO DE TAL.
                                   linhas = p.GridView1.RowCount
                                   p.GridView1.FocusedRowHandle = 0
                                   ' There are three levels of handlers here. The history screen
                                   ' registers its maintenance handler before clicking its own
                                   ' cmdIncluir, and the history screen itself is opened by
                                   ' cmdHistorico below, for the focused row 0.
                                   AoAbrir("frmHistoricoProspect", Sub(h)
                                                                       AoAbrir("frmHistoricoProspectManutencao", Sub(m)
                                                                                                                     CType(m, frmHistoricoProspectManutencao).txtObs.Text = "Ligar em março"
                                                                                                                     CType(m, frmHistoricoProspectManutencao).cmdConfirma.PerformClick()
                                                                                                                 End Sub)
                                                                       CType(h, frmHistoricoProspect).cmdIncluir.PerformClick()
                                                                       ' The count is read after the maintenance dialog has
                                                                       ' confirmed and closed, so the single history row is
                                                                       ' the note "Ligar em março".
                                                                       historico = CType(h, frmHistoricoProspect).GridView1.RowCount
                                                                       CType(h, frmHistoricoProspect).cmdVoltar.PerformClick()
                                                                   End Sub)
                                   p.cmdHistorico.PerformClick()
                                   ' This screen is opened by cmdFone below and reads column 1 of
                                   ' the first atalhos_rapidos row. The expected "(11) 5555-1234"
                                   ' is neither of the phones typed in NovoContato, so it does not
                                   ' come from the new contact's fields.
                                   AoAbrir("frmAtalhosRapidos", Sub(a)
                                                                    fones = CType(a, frmAtalhosRapidos).DsetOutros.atalhos_rapidos.Rows(0)(1).ToString
                                                                    CType(a, frmAtalhosRapidos).cmdVoltar.PerformClick()
                                                                End Sub)
                                   ClientesTests.Clicar(p.cmdFone)
                                   ' Whatever cmdImprimir prints is collected by
                                   ' Cenario.Impressos. The assertions below look there for the
                                   ' new contact's name and for the imported contact's
                                   ' description.
                                   ClientesTests.Clicar(p.cmdImprimir)
                                   ' cmdCancela closes the list. Only after that does the Menu
                                   ' call that opened it return and let the assertions run.
                                   p.cmdCancela.PerformClick()
                               End Sub)
        ClientesTests.Menu(ini, "lstProspect")
        ' Mensagens is joined into the failure text so that a wrong count also shows which dialogs
        ' the program raised.
        Assert.AreEqual(2, linhas, String.Join("|", Mensagens))
        Assert.AreEqual(1, historico, String.Join("|", Mensagens))
        Assert.AreEqual("(11) 5555-1234", fones, String.Join("|", Mensagens))
        ' The imported contact is stored in prospect_extra with codcli pointing at the clients row
        ' and clientecadastrado set to 'S'.
        Assert.AreEqual("FULANO DE TAL", Valor("select c.nome from prospect_extra p inner join clientes c on c.codcli=p.codcli where p.clientecadastrado='S'"))
        ' The note is read back as typed, including the "ç" of "março".
        Assert.AreEqual("Ligar em março", Valor("select descrhistorico from prospect_historico"))
        Dim txt As String = Cenario.Impressos()
        StringAssert.Contains("JOSE PROSPECTO", txt)
        StringAssert.Contains("SEGURO RESIDENCIAL", txt)
    End Sub

    <Test>
    Public Sub ProspeccaoRecusaContatoIncompletoFiltraPeloNomeAlteraEExclui()
        Dim ini As frmInicial = ClientesTests.Abrir()
        ' Three counts are collected here: the rows after the name filter, the rows after clearing
        ' it, and the rows after the deletion.
        Dim linhas As New List(Of Integer)
        AoAbrir("frmProspect", Sub(f)
                                   Dim p As frmProspect = CType(f, frmProspect)
                                   ' One dialog is confirmed four times, adding one field before
                                   ' each try. The four refusals must come out in the order
                                   ' asserted at the end: client choice, name, phones,
                                   ' description.
                                   AoAbrir("frmIncluirProspect", Sub(d)
                                                                     Dim ip As frmIncluirProspect = CType(d, frmIncluirProspect)
                                                                     ' With neither option chosen, the first refusal is
                                                                     ' "Selecione o cliente para incluir o contato.".
                                                                     ip.cmdConfirma.PerformClick()
                                                                     ip.optClienteNovo.Checked = True
                                                                     ip.cmdConfirma.PerformClick()
                                                                     ip.txtCliente.Text = "JOSE PROSPECTO"
                                                                     ip.cmdConfirma.PerformClick()
                                                                     ip.txtFones.Text = "(11) 3333-2222"
                                                                     ip.cmdConfirma.PerformClick()
                                                                     ' This Yes answers "Pode sair sem salvar ?", the
                                                                     ' fifth message checked below. The incomplete
                                                                     ' contact is dropped, which is why clearing the
                                                                     ' filter later shows only the two full contacts.
                                                                     Respostas.Enqueue(DialogResult.Yes)
                                                                     ip.cmdCancela.PerformClick()
                                                                 End Sub)
                                   ClientesTests.Clicar(p.cmdIncluir)
                                   ' Two complete contacts are saved, so that the name filter has
                                   ' one row to keep and one to hide.
                                   NovoContato(p, "JOSE PROSPECTO", "SEGURO AUTO")
                                   NovoContato(p, "MARIA PROSPECTO", "SEGURO VIDA")
                                   ' The typed "MARIA" keeps "MARIA PROSPECTO" and hides "JOSE
                                   ' PROSPECTO", giving the first count of 1. The filter therefore
                                   ' matches part of a name, not the whole name.
                                   p.chkNome.Checked = True
                                   p.txtNome.Text = "MARIA"
                                   ClientesTests.Clicar(p.cmdFiltar)
                                   linhas.Add(p.GridView1.RowCount)
                                   ' Row 0 of the filtered grid is MARIA's contact. The alteration
                                   ' dialog opens on it and only the description is changed; the
                                   ' saved "SEGURO VIDA EM GRUPO" is checked at the end.
                                   p.GridView1.FocusedRowHandle = 0
                                   AoAbrir("frmIncluirProspect", Sub(d)
                                                                     CType(d, frmIncluirProspect).txtDescricao.Text = "SEGURO VIDA EM GRUPO"
                                                                     Respostas.Enqueue(DialogResult.Yes)
                                                                     CType(d, frmIncluirProspect).cmdConfirma.PerformClick()
                                                                 End Sub)
                                   ClientesTests.Clicar(p.cmdAlterar)
                                   ' The name filter is unchecked and the list filtered again, so
                                   ' both saved contacts come back and the count is 2.
                                   p.chkNome.Checked = False
                                   ClientesTests.Clicar(p.cmdFiltar)
                                   linhas.Add(p.GridView1.RowCount)
                                   ' Only MARIA PROSPECTO is left in prospect_extra afterwards, so
                                   ' row 0 of the unfiltered grid was JOSE's contact. The count
                                   ' drops to 1.
                                   p.GridView1.FocusedRowHandle = 0
                                   Respostas.Enqueue(DialogResult.Yes)
                                   ClientesTests.Clicar(p.cmdExcluir)
                                   linhas.Add(p.GridView1.RowCount)
                                   p.cmdCancela.PerformClick()
                               End Sub)
        ClientesTests.Menu(ini, "lstProspect")
        ' Take(5) limits the check to the refusals and the exit prompt. The saves that follow
        ' raise further confirmations, and those are not part of this check.
        Assert.AreEqual({"Selecione o cliente para incluir o contato.", "Informe o nome do cliente.", "Informe os telefones do cliente.", "Informe a descrição do seguro.", "Pode sair sem salvar ?"}, Mensagens.Take(5).ToArray())
        Assert.AreEqual({1, 2, 1}, linhas.ToArray(), String.Join("|", Mensagens))
        ' One row is left, so Valor reads the remaining contact's name without needing any
        ' ordering.
        Assert.AreEqual("MARIA PROSPECTO", Valor("select nomecliente from prospect_extra"))
        Assert.AreEqual("SEGURO VIDA EM GRUPO", Valor("select descrseguro from prospect_extra"))
    End Sub

    ' A proposal not renewed comes into the list as a contact on the date suggested (a year after its
    ' term); its date, status and notes are changed through frmAlteraProspectProposta.
    <Test>
    Public Sub PropostaNaoRenovadaViraContatoAlteradoNaProspeccao()
        ' The telemarketing status "RETORNAR LIGAÇÃO" is registered first. The later
        ' cmbStatus.EditValue = 2 picks it, and the grid then shows this text under STATUS, so the
        ' new status takes the code 2.
        Dim ini As frmInicial = SegurosTests.Abrir()
        CadastrosTests.PeloInicial("lstVAuxGerais", "lstStatusTelemarketing", "frmStatusTelemarketing", Sub(f) CadastrosTests.Caixa("txtDescricao", "cmdIncluir")(f, "RETORNAR LIGAÇÃO"))
        ' The reason "CLIENTE DESISTIU" given when refusing the renewal comes back as the
        ' contact's obs in the list.
        SegurosTests.NovaPropostaRE(ini)
        SegurosTests.NaPasta(ini, Sub(sp) SegurosTests.NaoRenovar(sp, "CLIENTE DESISTIU"))
        Dim linhas As New List(Of String)
        AoAbrir("frmProspect", Sub(f)
                                   Dim p As frmProspect = CType(f, frmProspect)
                                   ' The contact date lies two years ahead. The next test shows
                                   ' that with chkFinal left checked the filter returns no row, so
                                   ' it is unchecked before filtering.
                                   p.chkFinal.Checked = False
                                   ClientesTests.Clicar(p.cmdFiltar)
                                   ' Count, client, date and obs are joined into one string per
                                   ' check. Both sides of the comparison format the date with "d",
                                   ' so the result does not depend on the machine's date culture.
                                   linhas.Add(p.GridView1.RowCount & " " & p.GridView1.GetRowCellValue(0, "CLIENTE") & " " & CDate(p.GridView1.GetRowCellValue(0, "DATA")).ToString("d") & " " & p.GridView1.GetRowCellValue(0, "obs"))
                                   p.GridView1.FocusedRowHandle = 0
                                   AoAbrir("frmAlteraProspectProposta", Sub(d)
                                                                            Dim a As frmAlteraProspectProposta = CType(d, frmAlteraProspectProposta)
                                                                            ' The date is moved to a week from today. The code 2
                                                                            ' selects the status registered at the start of the
                                                                            ' test.
                                                                            a.dteData.DateTime = Today.AddDays(7)
                                                                            a.cmbStatus.EditValue = 2
                                                                            a.txtObs.Text = "LIGAR NA SEXTA"
                                                                            Respostas.Enqueue(DialogResult.Yes)
                                                                            a.cmdConfirma.PerformClick()
                                                                        End Sub)
                                   ClientesTests.Clicar(p.cmdAlterar)
                                   ' Only the STATUS column is recorded after the change. It shows
                                   ' the description of code 2, not the number.
                                   linhas.Add(p.GridView1.RowCount & " " & p.GridView1.GetRowCellValue(0, "STATUS"))
                                   p.cmdCancela.PerformClick()
                               End Sub)
        ClientesTests.Menu(ini, "lstProspect")
        ' The first string expects the contact date two years from today, with the refusal reason
        ' as obs. The second expects the new status text after the alteration.
        Assert.AreEqual({"1 FULANO DE TAL " & Today.AddYears(2).ToString("d") & " CLIENTE DESISTIU", "1 RETORNAR LIGAÇÃO"}, linhas.ToArray(), String.Join("|", Mensagens))
        ' The contact's changes are written to the proposal row itself: prospect 'S',
        ' statusprospect 2 and obsprospect. The pieces are joined with the database's || operator.
        Assert.AreEqual("S 2 LIGAR NA SEXTA", Valor("select prospect || ' ' || statusprospect || ' ' || obsprospect from seg_proposta"))
        ' Equality with Today.AddDays(7) holds only if no time of day was added between the date
        ' editor and the column.
        Assert.AreEqual(Today.AddDays(7), CDate(Valor("select dataprospect from seg_proposta")))
    End Sub

    ' The list takes the proposal by its contact date and status; deleting its contact only takes
    ' the proposal off the list.
    <Test>
    Public Sub PropostaNaProspeccaoFiltradaPelaDataEStatusEExcluidaSoDaLista()
        ' The setup is the same as in the previous test: a status with code 2 and one proposal
        ' that is not renewed, carrying status 1.
        Dim ini As frmInicial = SegurosTests.Abrir()
        CadastrosTests.PeloInicial("lstVAuxGerais", "lstStatusTelemarketing", "frmStatusTelemarketing", Sub(f) CadastrosTests.Caixa("txtDescricao", "cmdIncluir")(f, "RETORNAR LIGAÇÃO"))
        SegurosTests.NovaPropostaRE(ini)
        SegurosTests.NaPasta(ini, Sub(sp) SegurosTests.NaoRenovar(sp, "CLIENTE DESISTIU"))
        Dim linhas As New List(Of Integer)
        AoAbrir("frmProspect", Sub(f)
                                   Dim p As frmProspect = CType(f, frmProspect)
                                   ' Each pass filters with the settings the previous pass left,
                                   ' then sets the next ones. The counts are therefore: defaults
                                   ' with chkFinal checked, 0; no end limit and status 1, 1;
                                   ' status 2, 0; status 1 again (filtered after the loop), 1.
                                   For Each status As Integer In {1, 2, 1}
                                       ClientesTests.Clicar(p.cmdFiltar)
                                       linhas.Add(p.GridView1.RowCount)
                                       p.chkFinal.Checked = False
                                       p.chkStatus.Checked = True
                                       p.cmbStatus.EditValue = status
                                   Next
                                   ClientesTests.Clicar(p.cmdFiltar)
                                   linhas.Add(p.GridView1.RowCount)
                                   ' After the Yes, row 0 is deleted and the last count is 0.
                                   p.GridView1.FocusedRowHandle = 0
                                   Respostas.Enqueue(DialogResult.Yes)
                                   ClientesTests.Clicar(p.cmdExcluir)
                                   linhas.Add(p.GridView1.RowCount)
                                   p.cmdCancela.PerformClick()
                               End Sub)
        ClientesTests.Menu(ini, "lstProspect")
        Assert.AreEqual({0, 1, 0, 1, 0}, linhas.ToArray(), String.Join("|", Mensagens))
        ' The proposal itself survives the deletion: prospect returns to 'N', status stays 4, and
        ' its RE item "CASA DE PRAIA" is still joined to it.
        Assert.AreEqual("N 4 CASA DE PRAIA", Valor("select p.prospect || ' ' || p.status || ' ' || i.logradouro from seg_proposta p inner join seg_itensre i on i.chaveproposta=p.chaveproposta"))
    End Sub

    <Test>
    Public Sub OficinaGuardaEnderecoPeloCEPEAlteraOsFones()
        ' The workshop is entered, then altered with new phones, and both steps must leave a
        ' single row.
        Dim ini As frmInicial = ClientesTests.Abrir()
        Dim endereco As String = ""
        AoAbrir("frmOficina", Sub(f)
                                  Dim o As frmOficina = CType(f, frmOficina)
                                  ' The maintenance handler is registered before o.cmdIncluir
                                  ' opens it. The second handler, registered later, serves the
                                  ' cmdAlterar click.
                                  AoAbrir("frmOficinaManutencao", Sub(d)
                                                                      Dim m As frmOficinaManutencao = CType(d, frmOficinaManutencao)
                                                                      m.txtNome.Text = "OFICINA BOA"
                                                                      m.txtFones.Text = "(11) 4444-0000"
                                                                      ' EnderecoPeloCEP runs before cmdIncluirEndereco.
                                                                      ' The address that click adds carries the CEP
                                                                      ' 01310-100 and the number 900 checked in the last
                                                                      ' assertion.
                                                                      ClientesTests.EnderecoPeloCEP()
                                                                      ClientesTests.Clicar(m.cmdIncluirEndereco)
                                                                      Respostas.Enqueue(DialogResult.Yes)
                                                                      m.cmdSalvar.PerformClick()
                                                                  End Sub)
                                  ClientesTests.Clicar(o.cmdIncluir)
                                  ' Only the phones change in the alteration. The cep and numero
                                  ' in the final row show that the address survived the update.
                                  o.GridView1.FocusedRowHandle = 0
                                  AoAbrir("frmOficinaManutencao", Sub(d)
                                                                      CType(d, frmOficinaManutencao).txtFones.Text = "(11) 4444-9999"
                                                                      Respostas.Enqueue(DialogResult.Yes)
                                                                      CType(d, frmOficinaManutencao).cmdSalvar.PerformClick()
                                                                  End Sub)
                                  ClientesTests.Clicar(o.cmdAlterar)
                                  ' The address is read from the grid's data set before cmdVoltar
                                  ' closes the screen. The screen's data set no longer matters
                                  ' after that.
                                  endereco = o.DsSinistro.oficinas.Rows(0)("endereco").ToString
                                  o.cmdVoltar.PerformClick()
                              End Sub)
        ClientesTests.Menu(ini, "lstOficinas")
        StringAssert.Contains("PAULISTA 900", endereco, String.Join("|", Mensagens))
        ' One row proves that the alteration updated the workshop instead of inserting a second
        ' one.
        Assert.AreEqual(1, CInt(Valor("select count(*) from oficinas")))
        Assert.AreEqual("OFICINA BOA|(11) 4444-9999|01310-100|900", Valor("select nomeoficina||'|'||fones||'|'||cep||'|'||numero from oficinas"))
    End Sub

    ' The appointment form's field of that name (its editors are the scheduler's own, not public).
    Private Shared Function Campo(ByVal f As Form, ByVal nome As String) As Control
        ' GetField is looked up on AppointmentForm, the type that declares the editors, so it also
        ' works on an AptForm instance. A wrong name makes GetField return Nothing, and GetValue
        ' then throws.
        Return CType(GetType(DevExpress.XtraScheduler.UI.AppointmentForm).GetField(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Control)
    End Function

    ' An appointment entered through the agenda's "Novo" button and AptForm.
    Private Shared Sub NovoCompromisso(ByVal ag As frmAgenda, ByVal assunto As String)
        ' The handler is registered before the "Novo" click below, so subject and location are
        ' filled and OK is pressed while the click runs.
        AoAbrir("AptForm", Sub(f)
                               Campo(f, "tbSubject").Text = assunto
                               Campo(f, "tbLocation").Text = "ESCRITÓRIO"
                               CType(Campo(f, "btnOk"), Button).PerformClick()
                           End Sub)
        ' The button is found as the first Button captioned "Novo" in the first Panel among the
        ' scheduler's child controls. First throws if either is missing.
        ClientesTests.Clicar(ag.SchedulerControl1.Controls.OfType(Of Panel)().First().Controls.OfType(Of Button)().First(Function(b) b.Text = "Novo"))
    End Sub

    <Test>
    Public Sub AgendaGuardaCompromissoDoUsuarioEImprime()
        Dim ini As frmInicial = ClientesTests.Abrir()
        ' Opening the agenda from the menu makes Telas.frmAgenda the screen the next calls use.
        Escolher(ini.lstAgenda, "lstAgenda")
        NovoCompromisso(Telas.frmAgenda, "VISITAR CLIENTE")
        ' codigousuario 1 is the user logged in by Abrir. The title checked below names this user
        ' ADMINISTRADOR.
        Assert.AreEqual("VISITAR CLIENTE|ESCRITÓRIO|1", Valor("select subject||'|'||location||'|'||codigousuario from agenda"), String.Join("|", Mensagens))
        ' The agenda is opened a second time, through the button this time. It must still hold a
        ' single visible appointment, so reopening adds no duplicate.
        ini.cmdAgenda.PerformClick()
        Assert.AreEqual("Agenda de ADMINISTRADOR", Telas.frmAgenda.Text)
        Assert.AreEqual(1, Telas.frmAgenda.SchedulerControl1.VisibleAppointments().Count)
        ' The printout of NavBarItem1 lists the appointment as subject followed by location in
        ' parentheses.
        SegurosTests.Link(Telas.frmAgenda.NavBarItem1)
        StringAssert.Contains("VISITAR CLIENTE (ESCRITÓRIO)", Cenario.Impressos())
    End Sub

    ' Alterations and deletions of an appointment reach the database through the storage events.
    <Test>
    Public Sub AgendaAlteraEExcluiCompromissoPeloFormulario()
        Dim ini As frmInicial = ClientesTests.Abrir()
        Escolher(ini.lstAgenda, "lstAgenda")
        Dim ag As frmAgenda = Telas.frmAgenda
        NovoCompromisso(ag, "VISITAR CLIENTE")
        ' The appointments are reached through the ListView inside the scheduler. Double-clicking
        ' its selected item opens AptForm for that appointment.
        Dim lista As ListView = ag.SchedulerControl1.Controls.OfType(Of ListView)().First()
        ' The first pass ("") changes the subject and presses OK. The second pass presses
        ' btnDelete. Each pass registers its handler before raising the double-click.
        For Each botao As String In {"", "btnDelete"}
            AoAbrir("AptForm", Sub(f)
                                   If botao = "" Then
                                       Campo(f, "tbSubject").Text = "VISITAR CLIENTE NOVO"
                                       CType(Campo(f, "btnOk"), Button).PerformClick()
                                   Else
                                       CType(Campo(f, botao), Button).PerformClick()
                                   End If
                               End Sub)
            lista.Items(0).Selected = True
            ' OnDoubleClick is protected on Control, so it is invoked through reflection to raise
            ' DoubleClick. Item 0 is selected first so the form opens on that appointment.
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lista, New Object() {EventArgs.Empty})
            ' Ocioso runs before Valor, so the database is read only after the form's action has
            ' been handled.
            Ocioso()
            If botao = "" Then Assert.AreEqual("VISITAR CLIENTE NOVO", Valor("select subject from agenda"), String.Join("|", Mensagens))
        Next
        ' After the delete pass, the agenda table and the ListView are both empty.
        Assert.AreEqual(0, CInt(Valor("select count(*) from agenda")), String.Join("|", Mensagens))
        Assert.AreEqual(0, lista.Items.Count)
    End Sub

    ' A user JOAO (password 4321) entered in frmUsuarios.
    Private Shared Sub NovoUsuario(ByVal ini As frmInicial)
        ' The user screen registers its maintenance handler before its own cmdIncluir is clicked.
        ' It then leaves through cmdVoltar so that the menu click returns.
        AoAbrir("frmUsuarios", Sub(f)
                                   AoAbrir("frmManutencaoUsuarios", Sub(m)
                                                                        Dim u As frmManutencaoUsuarios = CType(m, frmManutencaoUsuarios)
                                                                        ' cmbTipo gets index 1. The password is typed twice,
                                                                        ' in txtSenha and txtConfirma, with the same value.
                                                                        u.txtNome.Text = "JOAO" : u.cmbTipo.SelectedIndex = 1
                                                                        u.txtSenha.Text = "4321" : u.txtConfirma.Text = "4321"
                                                                        u.cmdConfirma.PerformClick()
                                                                    End Sub)
                                   ClientesTests.Clicar(CType(f, frmUsuarios).cmdIncluir)
                                   CType(f, frmUsuarios).cmdVoltar.PerformClick()
                               End Sub)
        ' The menu item opens frmUsuarios, and the handler registered above runs during this
        ' click.
        ini.strCadastroUsuarios.PerformClick()
        Ocioso()
    End Sub

    ' Switches to JOAO through frmTrocaUsuario, as a user does.
    Private Shared Sub TrocarParaJoao(ByVal ini As frmInicial)
        AoAbrir("frmTrocaUsuario", Sub(f)
                                       Dim t As frmTrocaUsuario = CType(f, frmTrocaUsuario)
                                       ' IndexOf returns -1 when "JOAO" is missing. NovoUsuario
                                       ' therefore has to run before this switch.
                                       t.cmbUsuario.SelectedIndex = t.cmbUsuario.Items.IndexOf("JOAO")
                                       t.txtSenha.Text = "4321"
                                       t.cmdConfirma.PerformClick()
                                   End Sub)
        ' The menu item opens frmTrocaUsuario, and the handler registered above runs during this
        ' click.
        ini.strTrocaUsuario.PerformClick()
        Ocioso()
    End Sub

    ' The administrator sets his agenda to the week view and lets JOAO see it; JOAO opens it.
    <Test>
    Public Sub AgendaConfiguradaELiberadaAbreParaOutroUsuario()
        Dim ini As frmInicial = ClientesTests.Abrir()
        AoAbrir("frmConfiguraAgenda", Sub(f)
                                          ' RadioButton2 and CheckEdit1 end up as visualagenda 'S'
                                          ' and autoagenda 'S' for user 1. The same setting makes
                                          ' the agenda open in the week view checked further down.
                                          CType(f, frmConfiguraAgenda).RadioButton2.Checked = True
                                          CType(f, frmConfiguraAgenda).CheckEdit1.Checked = True
                                          CType(f, frmConfiguraAgenda).cmdConfirma.PerformClick()
                                      End Sub)
        Escolher(ini.lstAgenda, "lstConfigurar")
        Assert.AreEqual("S|S", Valor("select visualagenda||'|'||autoagenda from usuarios where codusuario=1"), String.Join("|", Mensagens))
        ' JOAO has to exist before the permission screen opens, so that row 0 of its first grid is
        ' JOAO.
        NovoUsuario(ini)
        Dim liberados As Integer = -1
        AoAbrir("frmPermissaoAgenda", Sub(f)
                                          Dim p As frmPermissaoAgenda = CType(f, frmPermissaoAgenda)
                                          ' The focused row 0 is JOAO. cmdIncluir moves him to
                                          ' GridView2, which then counts 1.
                                          p.GridView1.FocusedRowHandle = 0
                                          p.cmdIncluir.PerformClick()
                                          liberados = p.GridView2.RowCount
                                          p.cmdVoltar.PerformClick()
                                      End Sub)
        Escolher(ini.lstAgenda, "lstPermissao")
        Assert.AreEqual(1, liberados, String.Join("|", Mensagens))
        Escolher(ini.lstAgenda, "lstAgenda")
        Assert.AreEqual(DevExpress.XtraScheduler.SchedulerViewType.Week, Telas.frmAgenda.SchedulerControl1.ActiveViewType)
        ' The appointment is added while the administrator is logged in, so JOAO has exactly one
        ' appointment to find.
        NovoCompromisso(Telas.frmAgenda, "REUNIÃO DE VENDAS")
        TrocarParaJoao(ini)
        ' The only owner listed for JOAO is the administrator, at row 0. Confirming opens that
        ' agenda while JOAO is the logged user.
        AoAbrir("frmSelecionarOutroUsuario", Sub(f)
                                                 CType(f, frmSelecionarOutroUsuario).GridView1.FocusedRowHandle = 0
                                                 CType(f, frmSelecionarOutroUsuario).cmdConfirma.PerformClick()
                                             End Sub)
        Escolher(ini.lstAgenda, "lstOutro")
        ' The logged user is now JOAO, yet the title still names the administrator's agenda.
        Assert.AreEqual("JOAO", stUsuario.NOMEUSUARIO)
        Assert.AreEqual("Agenda de ADMINISTRADOR", Telas.frmAgenda.Text, String.Join("|", Mensagens))
        ' Single throws unless exactly one appointment is visible, so this checks the count and
        ' the subject together.
        Assert.AreEqual("REUNIÃO DE VENDAS", Telas.frmAgenda.SchedulerControl1.VisibleAppointments().Single().Subject)
    End Sub

    ' The permission lists leave out the owner and whom he already let in; a permission taken back
    ' leaves the other user with no agenda to pick.
    <Test>
    Public Sub PermissaoRetiradaTiraAAgendaDoOutroUsuario()
        Dim ini As frmInicial = ClientesTests.Abrir()
        NovoUsuario(ini)
        Dim linhas As New List(Of Integer)
        AoAbrir("frmPermissaoAgenda", Sub(f)
                                          Dim p As frmPermissaoAgenda = CType(f, frmPermissaoAgenda)
                                          ' The grids are recorded as pairs of (candidates,
                                          ' allowed). At the start it is {1,0}: JOAO is the only
                                          ' candidate, because the owner is left out. After
                                          ' including him it is {0,1}. After removing him it is
                                          ' {1,0} again.
                                          linhas.AddRange({p.GridView1.RowCount, p.GridView2.RowCount})
                                          p.GridView1.FocusedRowHandle = 0
                                          p.cmdIncluir.PerformClick()
                                          linhas.AddRange({p.GridView1.RowCount, p.GridView2.RowCount})
                                          p.GridView2.FocusedRowHandle = 0
                                          p.cmdExcluir.PerformClick()
                                          linhas.AddRange({p.GridView1.RowCount, p.GridView2.RowCount})
                                          p.cmdVoltar.PerformClick()
                                      End Sub)
        Escolher(ini.lstAgenda, "lstPermissao")
        Assert.AreEqual({1, 0, 0, 1, 1, 0}, linhas.ToArray(), String.Join("|", Mensagens))
        ' Taking the permission back leaves no row in agenda_permissao.
        Assert.AreEqual(0, CInt(Valor("select count(*) from agenda_permissao")))
        TrocarParaJoao(ini)
        Dim outros As Integer = -1
        AoAbrir("frmSelecionarOutroUsuario", Sub(f)
                                                 ' JOAO finds no owner to pick, so the count is 0.
                                                 ' cmdCancela follows cmdConfirma so that the screen
                                                 ' closes even if confirming with no row leaves it
                                                 ' open.
                                                 outros = CType(f, frmSelecionarOutroUsuario).GridView1.RowCount
                                                 CType(f, frmSelecionarOutroUsuario).cmdConfirma.PerformClick()
                                                 CType(f, frmSelecionarOutroUsuario).cmdCancela.PerformClick()
                                             End Sub)
        Escolher(ini.lstAgenda, "lstOutro")
        Assert.AreEqual(0, outros)
        ' No agenda form was opened by that attempt.
        Assert.IsFalse(Application.OpenForms.OfType(Of frmAgenda)().Any())
    End Sub

    ' A workshop needs a name and has room for one address; deleting asks first.
    <Test>
    Public Sub OficinaRecusaSemNomeESegundoEnderecoEExcluiAposConfirmar()
        Dim ini As frmInicial = ClientesTests.Abrir()
        ' Three counts are collected: the address grid after the second inclusion, then the list
        ' after the No and after the Yes.
        Dim linhas As New List(Of Integer)
        AoAbrir("frmOficina", Sub(f)
                                  Dim o As frmOficina = CType(f, frmOficina)
                                  AoAbrir("frmOficinaManutencao", Sub(d)
                                                                      Dim m As frmOficinaManutencao = CType(d, frmOficinaManutencao)
                                                                      ' A single space counts as no name. The save is
                                                                      ' refused with "Nome da oficina deve ser
                                                                      ' preenchido.".
                                                                      m.txtNome.Text = " "
                                                                      m.cmdSalvar.PerformClick()
                                                                      ClientesTests.EnderecoPeloCEP()
                                                                      ClientesTests.Clicar(m.cmdIncluirEndereco)
                                                                      ' The second click brings the one-address message,
                                                                      ' and the address grid keeps its 1 row.
                                                                      ClientesTests.Clicar(m.cmdIncluirEndereco)
                                                                      linhas.Add(m.GridView4.RowCount)
                                                                      m.txtNome.Text = "OFICINA BOA"
                                                                      ' The Yes answers "Confirma Gravação ?", the third
                                                                      ' message checked below.
                                                                      Respostas.Enqueue(DialogResult.Yes)
                                                                      m.cmdSalvar.PerformClick()
                                                                  End Sub)
                                  ClientesTests.Clicar(o.cmdIncluir)
                                  o.GridView1.FocusedRowHandle = 0
                                  ' The No keeps the workshop, so the row count stays 1. The Yes
                                  ' on the second attempt deletes it, so the count becomes 0. Both
                                  ' prompts name OFICINA BOA.
                                  Respostas.Enqueue(DialogResult.No)
                                  ClientesTests.Clicar(o.cmdExcluir)
                                  linhas.Add(o.GridView1.RowCount)
                                  Respostas.Enqueue(DialogResult.Yes)
                                  ClientesTests.Clicar(o.cmdExcluir)
                                  linhas.Add(o.GridView1.RowCount)
                                  o.cmdVoltar.PerformClick()
                              End Sub)
        ClientesTests.Menu(ini, "lstOficinas")
        ' The whole of Mensagens is compared, so this test must raise no other dialog than these
        ' five.
        Assert.AreEqual({"Nome da oficina deve ser preenchido.", "Pode ser incluido apenas um endereço para a oficina.", "Confirma Gravação ?", "Pode excluir a oficina OFICINA BOA ?", "Pode excluir a oficina OFICINA BOA ?"}, Mensagens.ToArray())
        Assert.AreEqual({1, 1, 0}, linhas.ToArray())
        Assert.AreEqual(0, CInt(Valor("select count(*) from oficinas")))
    End Sub

End Class
