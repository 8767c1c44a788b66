' Proposals, policies and claims (jobs D and E of jobs.md), from frmInicial.
<TestFixture>
Public Class SegurosTests

    ' frmInicial with an insurer and a client entered through the program, the client focused.
    Friend Shared Function Abrir() As frmInicial
        ' Starts from the screen that ClientesTests.Abrir returns. Everything below either
        ' registers handlers or drives menus on that same frmInicial, and the same instance is
        ' returned so callers keep working on it.
        Dim ini As frmInicial = ClientesTests.Abrir()
        ' AoAbrir registers what to do when a form of that name opens, so each handler is set up
        ' before the menu that opens its form. Nothing here runs until lstSeguradoras is used
        ' further down. The handler for the insurer sheet is registered inside the list's handler,
        ' before lstSeguradoraNova opens that sheet.
        AoAbrir("frmSeguradoras", Sub(f)
                                      AoAbrir("frmSeguradorasFicha", Sub(d)
                                                                         ' SEGURADORA UM is the text later tests look for in
                                                                         ' printed sheets and lists, so changing it means
                                                                         ' changing those assertions too.
                                                                         CType(d, frmSeguradorasFicha).txtDescricao.Text = "SEGURADORA UM"
                                                                         CType(d, frmSeguradorasFicha).cmdConfirma.PerformClick()
                                                                     End Sub)
                                      ' Opens the new-insurer sheet, which the handler registered
                                      ' just above fills and confirms. Only afterwards does
                                      ' cmdVoltar leave the insurer list, so the insert is done
                                      ' before control goes back to frmInicial.
                                      ClientesTests.Menu(f, "lstSeguradoraNova")
                                      CType(f, frmSeguradoras).cmdVoltar.PerformClick()
                                  End Sub)
        ' This menu click is what runs the insurer handlers above. If it came before the AoAbrir
        ' call, the list would open with no handler waiting for it.
        ClientesTests.Menu(ini, "lstSeguradoras")
        ' The client is entered after the insurer so the proposal screens have an insurer to pick.
        ' Its name is later looked for in printed claim follow-ups and group reports, and as the
        ' holder copied by an export.
        ClientesTests.NovoCliente(ini, "FULANO DE TAL")
        ' Row handle 0 is the first grid row. The queries in later tests select codcli from
        ' clientes without a filter, so they expect this one client to be the only one.
        ini.GridView1.FocusedRowHandle = 0
        ' Messages gathered while entering the insurer and client are dropped. Each test's
        ' assertions on Mensagens, including exact comparisons of the whole list, then see only
        ' what came after setup.
        Mensagens.Clear()
        Return ini
    End Function

    ' A new RE proposal from the client's insurance folders: line, insurer, term and the risk address.
    Friend Shared Sub NovaPropostaRE(ByVal ini As frmInicial)
        ' The second argument is 1 here and 2 for personal-lines proposals. A proposal started
        ' this way ends up in a folder whose codramo is 2, as
        ' PropostaRENovaGravaPastaPropostaEItem asserts. The lambda fills the frmPropostaRE that
        ' NovaProposta opens.
        PropostasTests.NovaProposta(ini, 1, "frmPropostaRE", Sub(d)
                                                                 Dim p As frmPropostaRE = CType(d, frmPropostaRE)
                                                                 ' Index 0 picks the first insurer in the combo, the
                                                                 ' one Abrir entered.
                                                                 ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                                 ' The term runs from today to exactly one year
                                                                 ' ahead. The renewal and inactive-proposal tests
                                                                 ' choose their date windows around that end date, so
                                                                 ' changing it shifts what those screens list.
                                                                 ClientesTests.Digitar(p.dteInicio, Today)
                                                                 ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                                 ClientesTests.Digitar(p.dteEmissao, Today)
                                                                 ' The description typed here is stored as
                                                                 ' seg_itensre.logradouro. It is the text searched
                                                                 ' for in printed RE sheets, renewal sheets and
                                                                 ' policy receipts.
                                                                 ClientesTests.Digitar(p.txtDescricao, "CASA DE PRAIA")
                                                                 ' Respostas is a queue of dialog answers. Yes is
                                                                 ' queued before the click because saving asks for
                                                                 ' confirmation, and the answer has to be waiting
                                                                 ' when the question is shown.
                                                                 Respostas.Enqueue(DialogResult.Yes)
                                                                 p.cmdSalvar.PerformClick()
                                                             End Sub)
    End Sub

    ''' <summary>
    ''' Nav bar items are clicked by calling the item's non-public RaiseLinkClicked through
    ''' reflection, with a new NavBarItemLink wrapping the item, which runs the handlers attached to
    ''' the link click. Ocioso runs after it, before the caller goes on.
    ''' </summary>
    Friend Shared Sub Link(ByVal item As DevExpress.XtraNavBar.NavBarItem)
        GetType(DevExpress.XtraNavBar.NavBarItem).GetMethod("RaiseLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, New Object() {New DevExpress.XtraNavBar.NavBarItemLink(item)})
        Ocioso()
    End Sub

    ' Opens the client's folder of that line in frmSegurosPastas, then acao on its proposals.
    Friend Shared Sub NaPasta(ByVal ini As frmInicial, ByVal acao As Action(Of frmSegPropostas))
        ' The query has no filter, so it relies on the client having a single folder. That
        ' folder's key, as text, is passed as the menu entry name in frmSegurosPastas, as
        ' NovoSinistro does in the claims folders.
        Dim pasta As String = Valor("select chavepasta from seg_pasta").ToString
        AoAbrir("frmSegurosPastas", Sub(f)
                                        ' acao runs while frmSegPropostas is open, and the form is
                                        ' closed as soon as acao returns. Anything acao needs from
                                        ' the grid, such as RowCount, must be read inside acao.
                                        ' Handlers that acao registers fire during its own clicks.
                                        AoAbrir("frmSegPropostas", Sub(d)
                                                                       acao(CType(d, frmSegPropostas))
                                                                       d.Close()
                                                                   End Sub)
                                        ' Using the folder's entry opens frmSegPropostas and so
                                        ' runs the handler above. cmdVoltar then leaves the folder
                                        ' list.
                                        ClientesTests.Menu(f, pasta)
                                        CType(f, frmSegurosPastas).cmdVoltar.PerformClick()
                                    End Sub)
        ' Nothing registered above runs until this menu opens frmSegurosPastas from frmInicial.
        ClientesTests.Menu(ini, "lstSeguros")
    End Sub

    <Test>
    Public Sub PropostaRENovaGravaPastaPropostaEItem()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        ' The joined messages are the failure text, so a refused save shows its reason when the
        ' count is not 1.
        Assert.AreEqual(1, CInt(Valor("select count(*) from seg_proposta")), String.Join("|", Mensagens))
        Assert.AreEqual("CASA DE PRAIA", Valor("select logradouro from seg_itensre"))
        ' codramo 2 is the line the folder was created in for a proposal started with line
        ' argument 1.
        Assert.AreEqual(2, CInt(Valor("select codramo from seg_pasta")))
    End Sub

    <Test>
    Public Sub PropostaEncontradaNaPastaEImpressaNaFicha()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        ' -1 can never be a row count, so the assertion fails visibly if the folder handler never
        ' ran.
        Dim linhas As Integer = -1
        NaPasta(ini, Sub(sp)
                         ' Read here because NaPasta closes the form right after acao returns.
                         linhas = sp.GridView1.RowCount
                         ' Registered before NavBarItem15 is clicked, which opens the RE sheet.
                         ' The handler prints the sheet and then leaves it.
                         AoAbrir("frmFichaRE", Sub(x)
                                                   CType(x, frmFichaRE).cmdImprimir.PerformClick()
                                                   CType(x, frmFichaRE).cmdSair.PerformClick()
                                               End Sub)
                         Link(sp.NavBarItem15)
                     End Sub)
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
        ' Impressos with no report name gives all printed text of the scenario. Other tests pass a
        ' report name to read one report only.
        Dim txt As String = Cenario.Impressos()
        StringAssert.Contains("CASA DE PRAIA", txt)
        StringAssert.Contains("SEGURADORA UM", txt)
    End Sub

    ' A proposal with no note and an item with no note, number or complement is still printed,
    ' with the notes asked for.
    <Test>
    Public Sub PropostaSemObservacaoNemComplementoImpressaNaFicha()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        ' The nulls are written straight to the tables after the save. The sheet is then printed
        ' from rows whose obs, obsitem and complemento are null.
        Valor("update seg_proposta set obs=null")
        Valor("update seg_itensre set obsitem=null, complemento=null")
        NaPasta(ini, Sub(sp)
                         AoAbrir("frmFichaRE", Sub(x)
                                                   ' Both note boxes are checked, so the print reads
                                                   ' the proposal and item notes that were just set to
                                                   ' null.
                                                   CType(x, frmFichaRE).chkObsProposta.Checked = True
                                                   CType(x, frmFichaRE).chkObsItem.Checked = True
                                                   CType(x, frmFichaRE).cmdImprimir.PerformClick()
                                                   CType(x, frmFichaRE).cmdSair.PerformClick()
                                               End Sub)
                         Link(sp.NavBarItem15)
                     End Sub)
        ' The item description in the printed text shows the sheet was produced. Any error message
        ' shows up in the joined messages.
        StringAssert.Contains("CASA DE PRAIA", Cenario.Impressos(), String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub PropostaExcluidaDaPastaEClienteComSeguroNaoEExcluido()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        ' Yes answers the deletion question, so the refusal checked next comes from the insurance
        ' rule and not from a declined confirmation.
        Respostas.Enqueue(DialogResult.Yes)
        ClientesTests.Menu(ini, "lstExcluiCliente")
        ' The exact refusal text is compared, so rewording the message breaks this assertion.
        Assert.Contains("Este cliente possui seguros cadastrados e não pode ser excluído.", Mensagens)
        NaPasta(ini, Sub(sp)
                         ' NavBarItem9 deletes the focused folder proposal after a confirmation,
                         ' answered Yes here.
                         Respostas.Enqueue(DialogResult.Yes)
                         Link(sp.NavBarItem9)
                     End Sub)
        ' Both the proposal and its item row are gone, so deleting a proposal also removes its RE
        ' items.
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_proposta")), String.Join("|", Mensagens))
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_itensre")))
    End Sub

    ' An RE proposal whose item has an extra field filled in, deleted from the folder: the item's
    ' field goes with it.
    <Test>
    Public Sub PropostaREExcluidaLevaOCampoExtraDoItem()
        Dim ini As frmInicial = Abrir()
        PropostasTests.NovaProposta(ini, 1, "frmPropostaRE", Sub(d)
                                                                 Dim p As frmPropostaRE = CType(d, frmPropostaRE)
                                                                 ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                                 ClientesTests.Digitar(p.dteInicio, Today)
                                                                 ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                                 ClientesTests.Digitar(p.dteEmissao, Today)
                                                                 ClientesTests.Digitar(p.txtDescricao, "CASA DE PRAIA")
                                                                 ' The field-maintenance form gets MATRICULA in
                                                                 ' txtDescricao and is confirmed through
                                                                 ' CadastrosTests.Caixa. It is registered before
                                                                 ' cmdNovoCampoItem, whose click opens it.
                                                                 AoAbrir("frmCamposSeguroManutencao", Sub(c) CadastrosTests.Caixa("txtDescricao", "cmdConfirma")(c, "MATRICULA"))
                                                                 ClientesTests.Clicar(p.cmdNovoCampoItem)
                                                                 ' Foca moves GridView11's focus to the row whose
                                                                 ' descricao is MATRICULA, the field just created.
                                                                 CadastrosTests.Foca(p.GridView11, "descricao", "MATRICULA")
                                                                 ' The value 12345 goes into the focused row's cell
                                                                 ' in the column bound to unb_descricao. The column
                                                                 ' is found by DataPropertyName, so its position in
                                                                 ' the grid does not matter.
                                                                 p.GridControl11.Rows(p.GridView11.FocusedRowHandle).Cells(p.GridControl11.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "unb_descricao").Index).Value = "12345"
                                                                 ' OnLeave is protected, so it is called through
                                                                 ' reflection on GridControl11. This raises the
                                                                 ' grid's Leave event as if focus had moved away,
                                                                 ' before saving; the assertion that follows shows
                                                                 ' the typed value reached the saved item.
                                                                 GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.GridControl11, New Object() {EventArgs.Empty})
                                                                 Respostas.Enqueue(DialogResult.Yes)
                                                                 p.cmdSalvar.PerformClick()
                                                             End Sub)
        ' The value typed into the grid is saved in camposseguroitem.descricao.
        Assert.AreEqual("12345", Valor("select descricao from camposseguroitem"), String.Join("|", Mensagens))
        NaPasta(ini, Sub(sp)
                         Respostas.Enqueue(DialogResult.Yes)
                         Link(sp.NavBarItem9)
                     End Sub)
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_proposta")), String.Join("|", Mensagens))
        ' No camposseguroitem row outlives the deletion of its proposal.
        Assert.AreEqual(0, CInt(Valor("select count(*) from camposseguroitem")))
    End Sub

    <Test>
    Public Sub PropostaRecusaVigenciaInvertida()
        Dim ini As frmInicial = Abrir()
        ' The proposal screen is reached by hand rather than through NovaProposta. Row handle 1 of
        ' frmRamosSelecionar is focused and confirmed, then the RE screen opens.
        AoAbrir("frmSegurosPastas", Sub(f)
                                        AoAbrir("frmRamosSelecionar", Sub(d)
                                                                          CType(d, frmRamosSelecionar).GridView1.FocusedRowHandle = 1
                                                                          CType(d, frmRamosSelecionar).cmdConfirma.PerformClick()
                                                                      End Sub)
                                        AoAbrir("frmPropostaRE", Sub(d)
                                                                     Dim p As frmPropostaRE = CType(d, frmPropostaRE)
                                                                     ClientesTests.Digitar(p.dteInicio, Today)
                                                                     ' The final date is one day before the start. With
                                                                     ' today against yesterday the start is the greater
                                                                     ' date, which the save refuses.
                                                                     ClientesTests.Digitar(p.dteFinal, Today.AddDays(-1))
                                                                     ' No Yes is queued here; the save is expected to
                                                                     ' stop at the date check.
                                                                     p.cmdSalvar.PerformClick()
                                                                     ' Disposed here so the screen does not stay open
                                                                     ' after the refused save.
                                                                     p.Dispose()
                                                                 End Sub)
                                        ' lstSeguroNovo starts a new proposal from the folder
                                        ' list. It opens frmRamosSelecionar and then frmPropostaRE
                                        ' through the handlers above.
                                        ClientesTests.Menu(f, "lstSeguroNovo")
                                        CType(f, frmSegurosPastas).cmdVoltar.PerformClick()
                                    End Sub)
        ClientesTests.Menu(ini, "lstSeguros")
        ' The message text is compared exactly.
        Assert.Contains("Data de início de vigência não pode ser maior ou igual a data de final de vigência.", Mensagens)
        ' No proposal row is written for the inverted term.
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_proposta")))
    End Sub

    <Test>
    Public Sub RenovacoesListamAsPropostasQueVencemNoPeriodoEImprimemTodasAsFichas()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        ' A personal-lines proposal with the same one-year term, so two proposals end on the same
        ' day.
        NovaPropostaPessoas(ini)
        Dim linhas As New List(Of Integer)
        AoAbrir("frmRenovacoes", Sub(f)
                                     Dim r As frmRenovacoes = CType(f, frmRenovacoes)
                                     ' The first OK uses the screen's default dates. The count
                                     ' recorded is asserted to be 0, so the default window does
                                     ' not reach a year ahead.
                                     r.cmdOk.PerformClick()
                                     linhas.Add(r.GridView1.RowCount)
                                     ' The start becomes five days before the shared end date. OK
                                     ' is clicked while the final date is still at its default,
                                     ' and is refused with the message asserted below, so that
                                     ' default is earlier than this start.
                                     r.dteInicio.DateTime = Today.AddYears(1).AddDays(-5)
                                     r.cmdOk.PerformClick()
                                     ' The window now runs from one year minus five days to one
                                     ' year ahead. Both proposals end exactly one year ahead,
                                     ' inside it, so the grid shows 2 rows.
                                     r.dteFinal.DateTime = Today.AddYears(1)
                                     r.cmdOk.PerformClick()
                                     linhas.Add(r.GridView1.RowCount)
                                     ' frmFichaTodas is handled before cmdFichas opens it. Its
                                     ' print gives an RE sheet and a personal-lines sheet, each
                                     ' checked by report name below.
                                     AoAbrir("frmFichaTodas", Sub(x) CType(x, frmFichaTodas).cmdImprimir.PerformClick())
                                     r.cmdFichas.PerformClick()
                                     r.cmdVoltar.PerformClick()
                                 End Sub)
        ClientesTests.Menu(ini, "lstRenovacoes")
        ' 0 for the default window and 2 for the window around the end date.
        Assert.AreEqual({0, 2}, linhas.ToArray(), String.Join("|", Mensagens))
        Assert.Contains("Data final deve ser maior ou igual à data inicial.", Mensagens)
        ' The RE sheet carries the item description. The personal-lines sheet carries the insurer
        ' name.
        StringAssert.Contains("CASA DE PRAIA", Cenario.Impressos("rptPropostaRE"), String.Join("|", Mensagens))
        StringAssert.Contains("SEGURADORA UM", Cenario.Impressos("rptPropostaPessoas"))
    End Sub

    ' Renewal sheets of proposals with no note and items with no note or complement are printed,
    ' with the notes asked for in the print defaults.
    <Test>
    Public Sub RenovacoesImprimemFichasSemObservacaoNemComplemento()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        NovaPropostaPessoas(ini)
        Valor("update seg_proposta set obs=null")
        Valor("update seg_itensre set obsitem=null, complemento=null")
        Valor("update seg_itenspessoas set obsitem=null")
        ' Exactly one print-defaults row is expected, so the update below sets the defaults for
        ' the whole table.
        Assert.AreEqual(1, CInt(Valor("select count(*) from padroesimpressao")))
        ' The r_ and p_ columns are set for the RE and personal-lines sheets, proposal and item
        ' notes both. Printing therefore reads every note cleared above.
        Valor("update padroesimpressao set r_obsproposta='S', r_obsitem='S', p_obsproposta='S', p_obsitem='S'")
        AoAbrir("frmRenovacoes", Sub(f)
                                     Dim r As frmRenovacoes = CType(f, frmRenovacoes)
                                     ' Only the final date is moved. The start keeps its default,
                                     ' and the sheets asserted below show this range still lists
                                     ' both proposals.
                                     r.dteFinal.DateTime = Today.AddYears(1)
                                     r.cmdOk.PerformClick()
                                     AoAbrir("frmFichaTodas", Sub(x) CType(x, frmFichaTodas).cmdImprimir.PerformClick())
                                     r.cmdFichas.PerformClick()
                                     r.cmdVoltar.PerformClick()
                                 End Sub)
        ClientesTests.Menu(ini, "lstRenovacoes")
        StringAssert.Contains("CASA DE PRAIA", Cenario.Impressos("rptPropostaRE"), String.Join("|", Mensagens))
        StringAssert.Contains("SEGURADORA UM", Cenario.Impressos("rptPropostaPessoas"), String.Join("|", Mensagens))
    End Sub

    ' A claim on the RE proposal's item (claim status and nature entered first in their registers),
    ' opened from the client's claims folders; then acao on the claims of the item.
    Friend Shared Function NovoSinistro(ByVal ini As frmInicial, ByVal acao As Action(Of frmItensSinistro)) As Integer
        ' The claim needs an RE item, so the proposal is made first. Callers start from Abrir
        ' alone, because the folder-key query below reads seg_pasta without a filter.
        NovaPropostaRE(ini)
        AoAbrir("frmStatusSinistro", Sub(f)
                                         ' ABERTO is entered as a claim status, and cmdIncluir
                                         ' adds it. The handler then closes the register.
                                         CType(f, frmStatusSinistro).txtDescricao.Text = "ABERTO"
                                         CType(f, frmStatusSinistro).cmdIncluir.PerformClick()
                                         f.Close()
                                     End Sub)
        ' The status register opens only here, with its handler already waiting.
        ClientesTests.Menu(ini, "lstStatusSinistro")
        AoAbrir("frmNaturezadoSinistro", Sub(f)
                                             ' SelectedIndex 1 picks the line the nature belongs
                                             ' to. cmdIncluir then opens the maintenance form
                                             ' filled in below.
                                             CType(f, frmNaturezadoSinistro).cmbRamo.SelectedIndex = 1
                                             AoAbrir("frmNaturezadoSinistroManutencao", Sub(d)
                                                                                            CType(d, frmNaturezadoSinistroManutencao).txtDescricao.Text = "INCÊNDIO"
                                                                                            CType(d, frmNaturezadoSinistroManutencao).cmdConfirma.PerformClick()
                                                                                        End Sub)
                                             CType(f, frmNaturezadoSinistro).cmdIncluir.PerformClick()
                                             f.Close()
                                         End Sub)
        ClientesTests.Menu(ini, "lstNaturezaSinistro")
        ' The folder's key names the menu entry in frmSegurosSinistro, as in NaPasta.
        Dim pasta As String = Valor("select chavepasta from seg_pasta").ToString
        Dim processos As Integer = -1
        ' The handlers nest in the order the screens open: claims folders, then frmSinistro for
        ' the folder, frmItensSinistro for the proposal, and frmAberturaSinistroRE for the item.
        ' Each is registered before the click that opens it, and all of them run when lstSinistros
        ' is used at the end.
        AoAbrir("frmSegurosSinistro", Sub(f)
                                          AoAbrir("frmSinistro", Sub(s1)
                                                                     AoAbrir("frmItensSinistro", Sub(i)
                                                                                                     Dim it As frmItensSinistro = CType(i, frmItensSinistro)
                                                                                                     AoAbrir("frmAberturaSinistroRE", Sub(a)
                                                                                                                                          Dim ab As frmAberturaSinistroRE = CType(a, frmAberturaSinistroRE)
                                                                                                                                          ' Index 0 selects the status and nature entered
                                                                                                                                          ' above. Both dates are today, which
                                                                                                                                          ' AcompanhamentoFiltraOSinistroEImprimeOAviso relies
                                                                                                                                          ' on when it filters by period.
                                                                                                                                          ClientesTests.Digitar(ab.cmbStatus, 0)
                                                                                                                                          ClientesTests.Digitar(ab.cmbNatureza, 0)
                                                                                                                                          ClientesTests.Digitar(ab.dteData, Today)
                                                                                                                                          ClientesTests.Digitar(ab.dteAviso, Today)
                                                                                                                                          ' AV-1 is stored as sinistro_processo.avisosinistro
                                                                                                                                          ' and appears in the printed follow-up.
                                                                                                                                          ab.txtAviso.Text = "AV-1"
                                                                                                                                          ' Opening the claim asks for confirmation, answered
                                                                                                                                          ' Yes.
                                                                                                                                          Respostas.Enqueue(DialogResult.Yes)
                                                                                                                                          ab.cmdConfirma.PerformClick()
                                                                                                                                      End Sub)
                                                                                                     ' Row 0 is the proposal's single item, the one the
                                                                                                     ' new claim is opened on.
                                                                                                     it.GridView1.FocusedRowHandle = 0
                                                                                                     ClientesTests.Clicar(it.cmdIncluir)
                                                                                                     ' The number of claims listed for the item once
                                                                                                     ' cmdIncluir returns; callers expect 1. It stays -1
                                                                                                     ' if the chain never reached this screen.
                                                                                                     processos = it.GridView2.RowCount
                                                                                                     ' acao runs with frmItensSinistro still open, before
                                                                                                     ' it is closed below.
                                                                                                     acao(it)
                                                                                                     i.Close()
                                                                                                 End Sub)
                                                                     ' Focuses the folder's first proposal before
                                                                     ' NavBarItem1 opens its items.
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
        ' This acao adds a history entry to the claim just opened.
        Dim processos As Integer = NovoSinistro(ini, Sub(it)
                                                         AoAbrir("frmHistoricoSinistro", Sub(h)
                                                                                             ' frmHistoricoManutencao is registered inside the
                                                                                             ' history screen's handler, before that screen's
                                                                                             ' cmdIncluir opens it. It saves the note.
                                                                                             AoAbrir("frmHistoricoManutencao", Sub(m)
                                                                                                                                   CType(m, frmHistoricoManutencao).txtObs.Text = "Vistoria marcada"
                                                                                                                                   CType(m, frmHistoricoManutencao).cmdConfirma.PerformClick()
                                                                                                                               End Sub)
                                                                                             CType(h, frmHistoricoSinistro).cmdIncluir.PerformClick()
                                                                                             h.Close()
                                                                                         End Sub)
                                                         ' Row 0 of GridView2 is the claim created by
                                                         ' NovoSinistro. cmdHistorico opens its history.
                                                         it.GridView2.FocusedRowHandle = 0
                                                         ClientesTests.Clicar(it.cmdHistorico)
                                                     End Sub)
        ' One claim listed for the item.
        Assert.AreEqual(1, processos, String.Join("|", Mensagens))
        Assert.AreEqual("AV-1", Valor("select avisosinistro from sinistro_processo"))
        ' The history note is saved in sinistro_historico.descrhistorico.
        Assert.AreEqual("Vistoria marcada", Valor("select descrhistorico from sinistro_historico"))
    End Sub

    ' Claims folders whose proposal has a field left empty: the failed load leaves the
    ' connection closed.
    <Test>
    Public Sub PastaDeSinistrosComCampoVazioNaPropostaFechaAConexao()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        ' The update goes through cn directly: abrir_cn opens the shared connection, the command
        ' runs, and cn.Close closes it again. The closed state checked at the end therefore comes
        ' from the screens, not from this step.
        Dim c = cn.CreateCommand()
        ' emitido is the field left empty on the proposal.
        c.CommandText = "update seg_proposta set emitido=null"
        abrir_cn()
        c.ExecuteNonQuery()
        cn.Close()
        ' With its one folder, the claims screen opens that folder's proposals on its own, while
        ' it loads; it is closed after them.
        AoAbrir("frmSinistro", Sub(s)
                                   ' frmSinistro is closed as soon as it opens.
                                   s.Close()
                                   ' The handler that closes the claims-folder form is registered
                                   ' only once frmSinistro has opened.
                                   AoAbrir("frmSegurosSinistro", Sub(f) f.Close())
                               End Sub)
        ClientesTests.Menu(ini, "lstSinistros")
        ' The failed load reaches Mensagens as a message starting with (erro:.
        Assert.IsTrue(Mensagens.Any(Function(m) m.StartsWith("(erro:")), String.Join("|", Mensagens))
        ' cn is found closed after the failed load.
        Assert.AreEqual(ConnectionState.Closed, cn.State, String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub AcompanhamentoFiltraOSinistroEImprimeOAviso()
        Dim ini As frmInicial = Abrir()
        ' An empty acao, since only the claim itself is needed.
        NovoSinistro(ini, Sub(it)
                          End Sub)
        Dim linhas As New List(Of Integer)
        AoAbrir("frmAcompanhaSinistro", Sub(f)
                                            Dim a As frmAcompanhaSinistro = CType(f, frmAcompanhaSinistro)
                                            ' With no filter applied, the follow-up list shows the
                                            ' one claim, dated today.
                                            linhas.Add(a.GridView1.RowCount)
                                            ' A window from tomorrow to nine days ahead leaves out
                                            ' a claim dated today, so the count is 0.
                                            a.dteInicio.EditValue = Today.AddDays(1)
                                            a.dteFinal.EditValue = Today.AddDays(9)
                                            a.cmdFiltrar.PerformClick()
                                            linhas.Add(a.GridView1.RowCount)
                                            ' Moving the start back to today, with the final date
                                            ' still nine days ahead, brings the claim back so it
                                            ' can be focused and printed. This count is not
                                            ' recorded.
                                            a.dteInicio.EditValue = Today
                                            a.cmdFiltrar.PerformClick()
                                            a.GridView1.FocusedRowHandle = 0
                                            a.cmdImprimir.PerformClick()
                                            a.Close()
                                        End Sub)
        ClientesTests.Menu(ini, "lstAcompanhaSinistro")
        ' 1 with no filter, and 0 for the window after today.
        Assert.AreEqual({1, 0}, linhas.ToArray(), String.Join("|", Mensagens))
        Dim txt As String = Cenario.Impressos()
        ' The printed follow-up carries the claim's notice and the client's name.
        StringAssert.Contains("AV-1", txt)
        StringAssert.Contains("FULANO DE TAL", txt)
    End Sub

    ' A new personal-lines proposal whose holder is the client.
    Private Shared Sub NovaPropostaPessoas(ByVal ini As frmInicial)
        ' Line argument 2 instead of the RE's 1. Otherwise it uses the same insurer and the same
        ' one-year term as NovaPropostaRE.
        PropostasTests.NovaProposta(ini, 2, "frmPropostaPessoas", Sub(d)
                                                                      Dim p As frmPropostaPessoas = CType(d, frmPropostaPessoas)
                                                                      ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                                      ClientesTests.Digitar(p.dteInicio, Today)
                                                                      ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                                      ClientesTests.Digitar(p.dteEmissao, Today)
                                                                      ' The holder typed is the client's own name, which
                                                                      ' exports and group reports carry over.
                                                                      ClientesTests.Digitar(p.txtTitular, "FULANO DE TAL")
                                                                      Respostas.Enqueue(DialogResult.Yes)
                                                                      p.cmdSalvar.PerformClick()
                                                                  End Sub)
    End Sub

    <Test>
    Public Sub PropostaSalvaEmCopiaNumaPastaDeOutroRamoComSeuTitular()
        Dim ini As frmInicial = Abrir()
        ' PeloInicial reaches frmRamos through lstVAuxGerais and lstRamos. The maintenance handler
        ' is registered before cmdIncluir opens it.
        CadastrosTests.PeloInicial("lstVAuxGerais", "lstRamos", "frmRamos", Sub(f)
                                                                                 AoAbrir("frmRamosManutencao", Sub(d)
                                                                                                                   ' optRamoPessoas makes PREVIDENCIA a personal-lines
                                                                                                                   ' line, so a personal-lines proposal can be exported
                                                                                                                   ' into it.
                                                                                                                   CType(d, frmRamosManutencao).optRamoPessoas.Checked = True
                                                                                                                   CadastrosTests.Caixa("txtRamo", "cmdSalvar")(d, "PREVIDENCIA")
                                                                                                               End Sub)
                                                                                 CadastrosTests.Clica(f, "cmdIncluir")
                                                                             End Sub)
        NovaPropostaPessoas(ini)
        ' The new line's code, used both as the export target and in the query below.
        Dim ramo As Object = Valor("select codramo from ramos where nomeramo='PREVIDENCIA'")
        NaPasta(ini, Sub(sp)
                         AoAbrir("frmExportarProposta", Sub(d)
                                                            ' The lookup's EditValue is set to the code read
                                                            ' from ramos.
                                                            CType(d, frmExportarProposta).LookUpEdit1.EditValue = ramo
                                                            Respostas.Enqueue(DialogResult.Yes)
                                                            CType(d, frmExportarProposta).cmdConfirma.PerformClick()
                                                        End Sub)
                         ' NavBarItem10 opens the export screen for the folder's proposal.
                         Link(sp.NavBarItem10)
                     End Sub)
        ' Success is read from the exact confirmation text.
        Assert.Contains("Exportação realizada com sucesso.", Mensagens, String.Join("|", Mensagens))
        ' There are two proposals after the export: the original stays and the copy is added.
        Assert.AreEqual(2, CInt(Valor("select count(*) from seg_proposta")))
        ' The query joins the copied holder to its proposal and folder, limited to the new line
        ' and the single client. It concatenates titular and tipoproposta with a space, so FULANO
        ' DE TAL 1 means the holder was copied and tipoproposta is 1. ramo is concatenated into
        ' the SQL as text.
        Assert.AreEqual("FULANO DE TAL 1", Valor("select i.titular || ' ' || p.tipoproposta from seg_itenspessoas i inner join seg_proposta p on i.chaveproposta=p.chaveproposta " &
                                                 "inner join seg_pasta s on p.chavepasta=s.chavepasta where s.codramo=" & ramo.ToString & " and s.codcli=(select codcli from clientes)"))
    End Sub

    ' Marks the focused proposal not renewed (NavBarItem7, frmAlterarStatusProposta) with that note.
    Friend Shared Sub NaoRenovar(ByVal sp As frmSegPropostas, ByVal obs As String)
        ' The status form gets the note in txtObs, and the confirmation is queued as Yes before
        ' cmdConfirma. NaoRenovar acts on whichever proposal the caller has focused.
        AoAbrir("frmAlterarStatusProposta", Sub(d)
                                                CType(d, frmAlterarStatusProposta).txtObs.Text = obs
                                                Respostas.Enqueue(DialogResult.Yes)
                                                CType(d, frmAlterarStatusProposta).cmdConfirma.PerformClick()
                                            End Sub)
        ' NavBarItem7 opens frmAlterarStatusProposta through the handler above.
        Link(sp.NavBarItem7)
    End Sub

    <Test>
    Public Sub PropostaNaoRenovadaEmitidaBloqueadaComPendenciaApareceNosInativados()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        NaPasta(ini, Sub(sp)
                         ' Focuses the only proposal before the nav bar actions.
                         sp.GridView1.FocusedRowHandle = 0
                         ' NavBarItem16 marks the proposal emitted; emitido is 1 at the end.
                         Link(sp.NavBarItem16)
                         NaoRenovar(sp, "CLIENTE DESISTIU")
                         ' frmIncluirPendencia, opened by NavBarItem8, gets its first check item
                         ' ticked and is confirmed. The pending item's description then contains
                         ' the RE item description.
                         AoAbrir("frmIncluirPendencia", Sub(d)
                                                            CType(d, frmIncluirPendencia).cmbCheck.Properties.Items(0).CheckState = CheckState.Checked
                                                            CType(d, frmIncluirPendencia).cmdConfirma.PerformClick()
                                                        End Sub)
                         Link(sp.NavBarItem8)
                         ' NavBarItem17 blocks the proposal last, after the other changes. A
                         ' blocked proposal refuses status and emission changes, as
                         ' PropostaBloqueadaRecusaStatusEEmissaoEVoltaAAtivaSaiDosInativados
                         ' shows.
                         Link(sp.NavBarItem17)
                     End Sub)
        Dim m As String = String.Join("|", Mensagens)
        ' Status, non-renewal note, emitted and blocked flags are concatenated. The expected
        ' values are status 4 after NaoRenovar, the note as typed, and 1 for both flags.
        Assert.AreEqual("4 CLIENTE DESISTIU 1 1", Valor("select status || ' ' || obsprospect || ' ' || emitido || ' ' || bloqueio from seg_proposta"), m)
        StringAssert.Contains("CASA DE PRAIA", Valor("select descricao from pen_pedido").ToString, m)
        Dim linhas As Integer = -1
        AoAbrir("frmSegurosInativos", Sub(f)
                                          Dim r As frmSegurosInativos = CType(f, frmSegurosInativos)
                                          ' The final date is two years ahead, so the range covers
                                          ' the proposal's end one year ahead.
                                          r.dteFinal.DateTime = Today.AddYears(2)
                                          r.cmdOk.PerformClick()
                                          linhas = r.GridView1.RowCount
                                          ' The inactive list is printed, and the note is then
                                          ' looked for in the printed text.
                                          r.cmdImprimir.PerformClick()
                                          r.cmdVoltar.PerformClick()
                                      End Sub)
        ClientesTests.Menu(ini, "lstInativados")
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
        StringAssert.Contains("CLIENTE DESISTIU", Cenario.Impressos())
    End Sub

    <Test>
    Public Sub PropostaBloqueadaRecusaStatusEEmissaoEVoltaAAtivaSaiDosInativados()
        Dim ini As frmInicial = Abrir()
        NovaPropostaRE(ini)
        Mensagens.Clear()
        ' Sets the proposal inactive (False) or active (True) through the status screen, answering
        ' its confirmation with Yes. Each call adds the status confirmation question to Mensagens.
        Dim status = Sub(sp As frmSegPropostas, ativa As Boolean)
                         AoAbrir("frmAlterarStatusProposta", Sub(d)
                                                                 CType(d, frmAlterarStatusProposta).optAtivo.Checked = ativa
                                                                 Respostas.Enqueue(DialogResult.Yes)
                                                                 CType(d, frmAlterarStatusProposta).cmdConfirma.PerformClick()
                                                             End Sub)
                         Link(sp.NavBarItem7)
                     End Sub
        NaPasta(ini, Sub(sp)
                         ' The first NavBarItem17 blocks the proposal and adds no message.
                         Link(sp.NavBarItem17)
                         ' With the block on, NavBarItem7 and NavBarItem16 are both refused with
                         ' the block message. That is why no status-screen handler is registered
                         ' for these two clicks.
                         Link(sp.NavBarItem7)
                         Link(sp.NavBarItem16)
                         ' NavBarItem17 again lifts the block, so the status changes below go
                         ' through.
                         Link(sp.NavBarItem17)
                         ' Inactive first and then active again, leaving status 1.
                         status(sp, False)
                         status(sp, True)
                         ' TIPOUSUARIO 2 makes the user a non-administrator, so NavBarItem17 is
                         ' refused with the administrators-only message. It is set back to 1
                         ' straight away because stUsuario is shared by every later test.
                         stUsuario.TIPOUSUARIO = 2
                         Link(sp.NavBarItem17)
                         stUsuario.TIPOUSUARIO = 1
                     End Sub)
        Dim linhas As Integer = -1
        AoAbrir("frmSegurosInativos", Sub(f)
                                          Dim r As frmSegurosInativos = CType(f, frmSegurosInativos)
                                          r.dteFinal.DateTime = Today.AddYears(2)
                                          r.cmdOk.PerformClick()
                                          linhas = r.GridView1.RowCount
                                          ' A final date one day before the start is refused with
                                          ' the final-date message.
                                          r.dteFinal.DateTime = r.dteInicio.DateTime.AddDays(-1)
                                          r.cmdOk.PerformClick()
                                          r.cmdVoltar.PerformClick()
                                      End Sub)
        ClientesTests.Menu(ini, "lstInativados")
        Dim bloqueio As String = "Proposta com bloqueio. Operação não permitida."
        ' The whole message list is compared in order: two block refusals, two status
        ' confirmations, the administrators-only refusal and the date refusal. Mensagens was
        ' cleared after the proposal was saved, so only these remain.
        Assert.AreEqual({bloqueio, bloqueio, "Confirma status da proposta ?", "Confirma status da proposta ?", "Opção disponível apenas para usuários Administradores.",
                         "Data final deve ser maior ou igual à data inicial."}, Mensagens.ToArray())
        ' Status 1, motivonaorenova 0, emitted 0 and blocked 0. The refused emission left emitido
        ' at 0.
        Assert.AreEqual("1 0 0 0", Valor("select status || ' ' || motivonaorenova || ' ' || emitido || ' ' || bloqueio from seg_proposta"))
        ' The proposal is active again, so the inactive list is empty.
        Assert.AreEqual(0, linhas)
    End Sub

    <Test>
    Public Sub ListaDePropostasItensEGrupoSeguradoImpressos()
        Dim ini As frmInicial = Abrir()
        NovaPropostaPessoas(ini)
        Dim linhas As New List(Of Integer)
        NaPasta(ini, Sub(sp)
                         ' No handler is registered for NavBarItem11. The insurer name asserted in
                         ' all printed text comes from the prints made in this block.
                         Link(sp.NavBarItem11)
                         AoAbrir("frmImpressaoPessoas", Sub(d)
                                                            Dim ip As frmImpressaoPessoas = CType(d, frmImpressaoPessoas)
                                                            ' frmGrupoAtivo opens on the first confirm, with the
                                                            ' option the screen starts on. Its row count is
                                                            ' recorded and the list is printed.
                                                            AoAbrir("frmGrupoAtivo", Sub(g)
                                                                                         linhas.Add(CType(g, frmGrupoAtivo).GridView1.RowCount)
                                                                                         CType(g, frmGrupoAtivo).cmdImprimir.PerformClick()
                                                                                         CType(g, frmGrupoAtivo).cmdCancela.PerformClick()
                                                                                     End Sub)
                                                            ip.cmdConfirma.PerformClick()
                                                            ' Ocioso runs after each confirm, before the next
                                                            ' handler is registered.
                                                            Ocioso()
                                                            AoAbrir("frmGrupoMovimento", Sub(g)
                                                                                             Dim gm As frmGrupoMovimento = CType(g, frmGrupoMovimento)
                                                                                             ' Both date limits are unchecked, so the movement
                                                                                             ' filter is not limited by period and lists the one
                                                                                             ' holder.
                                                                                             gm.chkInicio.Checked = False
                                                                                             gm.chkFinal.Checked = False
                                                                                             gm.cmdFiltrar.PerformClick()
                                                                                             linhas.Add(gm.GridView1.RowCount)
                                                                                             gm.cmdImprimir.PerformClick()
                                                                                             gm.cmdCancela.PerformClick()
                                                                                         End Sub)
                                                            ' Switching to optMovimento makes the second confirm
                                                            ' open frmGrupoMovimento.
                                                            ip.optMovimento.Checked = True
                                                            ip.cmdConfirma.PerformClick()
                                                            Ocioso()
                                                            ip.cmdCancela.PerformClick()
                                                        End Sub)
                         ' NavBarItem13 opens frmImpressaoPessoas for the folder's personal-lines
                         ' proposal.
                         Link(sp.NavBarItem13)
                     End Sub)
        ' One holder in both the active group and the movement list.
        Assert.AreEqual({1, 1}, linhas.ToArray(), String.Join("|", Mensagens))
        StringAssert.Contains("SEGURADORA UM", Cenario.Impressos())
        StringAssert.Contains("FULANO DE TAL", Cenario.Impressos("rptGrupoAtivo"))
        StringAssert.Contains("FULANO DE TAL", Cenario.Impressos("rptGrupoMovimento"))
    End Sub

    <Test>
    Public Sub RecibosDaApoliceEDaParcelaImpressos()
        Dim ini As frmInicial = Abrir()
        ' A receipt template titled RECIBO DE ENTREGA and named ENTREGA is registered before any
        ' proposal exists. Its title is checked on the printed policy receipt.
        CadastrosTests.PeloInicial("lstVAuxGerais", "lstRecibos", "frmCadastrodeRecibos", Sub(f)
                                                                                             AoAbrir("frmCadastrodeRecibosManutencao", Sub(d)
                                                                                                                                           CType(d, frmCadastrodeRecibosManutencao).txtTitulo.Text = "RECIBO DE ENTREGA"
                                                                                                                                           CadastrosTests.Caixa("txtNome", "cmdConfirma")(d, "ENTREGA")
                                                                                                                                       End Sub)
                                                                                             CadastrosTests.Clica(f, "cmdIncluir")
                                                                                         End Sub)
        NovaPropostaRE(ini)
        NaPasta(ini, Sub(sp)
                         ' Focuses the RE proposal the receipts are printed for.
                         sp.GridView1.FocusedRowHandle = 0
                         AoAbrir("frmReciboApolice", Sub(d)
                                                         ' Confirm prints the receipt and cancel closes the
                                                         ' screen.
                                                         CType(d, frmReciboApolice).cmdConfirma.PerformClick()
                                                         CType(d, frmReciboApolice).cmdCancela.PerformClick()
                                                     End Sub)
                         ' NavBarItem14 opens the policy receipt.
                         Link(sp.NavBarItem14)
                         AoAbrir("frmReciboParcela", Sub(d)
                                                         ' 150.5 is expected in print as 150,50, with a comma
                                                         ' as decimal separator, and spelled out starting
                                                         ' with CENTO E CINQUENTA.
                                                         CType(d, frmReciboParcela).calValor.Value = 150.5
                                                         CType(d, frmReciboParcela).cmdConfirma.PerformClick()
                                                         CType(d, frmReciboParcela).cmdCancela.PerformClick()
                                                     End Sub)
                         ' NavBarItem19 opens the instalment receipt.
                         Link(sp.NavBarItem19)
                     End Sub)
        Dim m As String = String.Join("|", Mensagens)
        StringAssert.Contains("RECIBO DE ENTREGA", Cenario.Impressos("rptReciboApolice"), m)
        StringAssert.Contains("CASA DE PRAIA", Cenario.Impressos("rptReciboApolice"), m)
        StringAssert.Contains("150,50", Cenario.Impressos("rptReciboParcela"), m)
        ' ToUpper lets the spelled-out amount match whatever case the report uses.
        StringAssert.Contains("CENTO E CINQUENTA", Cenario.Impressos("rptReciboParcela").ToUpper(), m)
    End Sub

    <Test>
    Public Sub DocumentoDigitalDoTitularGuardadoNoTitular()
        Dim ini As frmInicial = Abrir()
        ' A document type RG is registered through the menu lstDigitalTitulares before the
        ' proposal exists.
        AoAbrir("frmTipoDocumentoDigital", Sub(f)
                                               AoAbrir("frmDocDigitalManutencao", Sub(d)
                                                                                      CType(d, frmDocDigitalManutencao).txtNome.Text = "RG"
                                                                                      CType(d, frmDocDigitalManutencao).cmdSalvar.PerformClick()
                                                                                  End Sub)
                                               CType(f, frmTipoDocumentoDigital).cmdIncluir.PerformClick()
                                               f.Close()
                                           End Sub)
        ClientesTests.Menu(ini, "lstDigitalTitulares")
        NovaPropostaPessoas(ini)
        ' rg.pdf is written to the current directory with the text RG. Only its path is used; the
        ' assertion checks the stored description.
        Dim arquivo As String = Path.Combine(CurDir(), "rg.pdf")
        File.WriteAllText(arquivo, "RG")
        Dim linhas As New List(Of Integer)
        NaPasta(ini, Sub(sp)
                         AoAbrir("frmDigitalTitulares", Sub(d)
                                                            Dim t As frmDigitalTitulares = CType(d, frmDigitalTitulares)
                                                            ' cmdIncluir on frmArqDigital asks for a
                                                            ' description, filled here, and the file, chosen
                                                            ' with EscolherArquivo. Both handlers are registered
                                                            ' before the click.
                                                            AoAbrir("frmArqDigital", Sub(a)
                                                                                         AoAbrir("frmDescricaoArquivoDigital", Sub(x)
                                                                                                                                   CType(x, frmDescricaoArquivoDigital).txtDescricao.Text = "RG DO TITULAR"
                                                                                                                                   CType(x, frmDescricaoArquivoDigital).cmdIncluir.PerformClick()
                                                                                                                               End Sub)
                                                                                         AoAbrir("", Sub(x) ClientesTests.EscolherArquivo(x, arquivo))
                                                                                         CType(a, frmArqDigital).cmdIncluir.PerformClick()
                                                                                         ' Files listed after the include: one.
                                                                                         linhas.Add(CType(a, frmArqDigital).GridView1.RowCount)
                                                                                         a.Close()
                                                                                     End Sub)
                                                            ' The holders listed for the proposal. This count is
                                                            ' recorded before cmdDigital opens the files screen,
                                                            ' so it comes first in linhas.
                                                            linhas.Add(t.GridView1.RowCount)
                                                            t.GridView1.FocusedRowHandle = 0
                                                            t.cmdDigital.PerformClick()
                                                            t.cmdVoltar.PerformClick()
                                                        End Sub)
                         ' NavBarItem25 opens frmDigitalTitulares.
                         Link(sp.NavBarItem25)
                     End Sub)
        Assert.AreEqual({1, 1}, linhas.ToArray(), String.Join("|", Mensagens))
        ' The file is stored against the holder. The row is looked up by origem 8 and the holder's
        ' item key, through a subquery that needs a single seg_itenspessoas row.
        Assert.AreEqual("RG DO TITULAR", Valor("select descricao from digital where origem=8 and codorigem=(select chaveitem from seg_itenspessoas)"))
    End Sub

    ' Three holders, the first deleted, then a fourth with a coverage: the coverage is saved on the
    ' fourth holder alone, not on the third too.
    <Test>
    Public Sub PropostaPessoasTitularIncluidoAposExclusaoTemSoSuaCobertura()
        Dim ini As frmInicial = Abrir()
        PropostasTests.NovaProposta(ini, 2, "frmPropostaPessoas", Sub(d)
                                                                      Dim p As frmPropostaPessoas = CType(d, frmPropostaPessoas)
                                                                      ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                                      ClientesTests.Digitar(p.dteInicio, Today)
                                                                      ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                                      ClientesTests.Digitar(p.dteEmissao, Today)
                                                                      ' optFrota lets one proposal hold several holders.
                                                                      p.optFrota.Checked = True
                                                                      ClientesTests.Digitar(p.txtTitular, "TITULAR UM")
                                                                      ' Each pass adds a holder row and types its name,
                                                                      ' giving TITULAR UM, DOIS and TRES.
                                                                      For Each nome As String In {"TITULAR DOIS", "TITULAR TRES"}
                                                                          ClientesTests.Clicar(p.cmdIncluirItem)
                                                                          ClientesTests.Digitar(p.txtTitular, nome)
                                                                      Next
                                                                      ' Row 0, TITULAR UM, is deleted after a Yes to the
                                                                      ' confirmation, leaving DOIS and TRES.
                                                                      p.GridView1.FocusedRowHandle = 0
                                                                      Respostas.Enqueue(DialogResult.Yes)
                                                                      ClientesTests.Clicar(p.cmdExcluirItem)
                                                                      ' The fourth holder is added after the deletion, so
                                                                      ' three rows remain.
                                                                      ClientesTests.Clicar(p.cmdIncluirItem)
                                                                      ClientesTests.Digitar(p.txtTitular, "TITULAR QUATRO")
                                                                      ' The coverage MORTE is created through its
                                                                      ' maintenance form, focused in GridView3, and
                                                                      ' attached to the current holder with
                                                                      ' cmdIncluiCobertura.
                                                                      AoAbrir("frmCoberturasManutencao", Sub(c) CadastrosTests.Caixa("txtDescricao", "cmdConfirma")(c, "MORTE"))
                                                                      ClientesTests.Clicar(p.cmdNovaCobertura)
                                                                      p.GridView3.FocusedRowHandle = 0
                                                                      ClientesTests.Clicar(p.cmdIncluiCobertura)
                                                                      Respostas.Enqueue(DialogResult.Yes)
                                                                      p.cmdSalvar.PerformClick()
                                                                  End Sub)
        ' Three holders are saved: DOIS, TRES and QUATRO.
        Assert.AreEqual(3, CInt(Valor("select count(*) from seg_itenspessoas")), String.Join("|", Mensagens))
        Dim sql As String = "select count(*) from seg_itenscobertura c inner join seg_itenspessoas i on c.chaveitem=i.chaveitem where i.titular="
        ' The coverage belongs to TITULAR QUATRO only. TITULAR TRES, the row before it, has none.
        Assert.AreEqual(1, CInt(Valor(sql & "'TITULAR QUATRO'")))
        Assert.AreEqual(0, CInt(Valor(sql & "'TITULAR TRES'")))
    End Sub

    ' Three RE items, the first deleted, then a fourth with a coverage: the coverage is saved on the
    ' fourth item alone, not on the third too.
    <Test>
    Public Sub PropostaREItemIncluidoAposExclusaoTemSoSuaCobertura()
        Dim ini As frmInicial = Abrir()
        PropostasTests.NovaProposta(ini, 1, "frmPropostaRE", Sub(d)
                                                                 Dim p As frmPropostaRE = CType(d, frmPropostaRE)
                                                                 ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                                 ClientesTests.Digitar(p.dteInicio, Today)
                                                                 ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                                 ClientesTests.Digitar(p.dteEmissao, Today)
                                                                 ' optFrota lets one proposal hold several RE items.
                                                                 p.optFrota.Checked = True
                                                                 ClientesTests.Digitar(p.txtDescricao, "CASA UM")
                                                                 ' Each pass adds an item and types its description,
                                                                 ' giving CASA UM, DOIS and TRES.
                                                                 For Each nome As String In {"CASA DOIS", "CASA TRES"}
                                                                     ClientesTests.Clicar(p.cmdIncluirItem)
                                                                     ClientesTests.Digitar(p.txtDescricao, nome)
                                                                 Next
                                                                 ' Row 0, CASA UM, is deleted after a Yes, leaving
                                                                 ' DOIS and TRES before CASA QUATRO is added.
                                                                 p.GridView1.FocusedRowHandle = 0
                                                                 Respostas.Enqueue(DialogResult.Yes)
                                                                 ClientesTests.Clicar(p.cmdExcluirItem)
                                                                 ClientesTests.Clicar(p.cmdIncluirItem)
                                                                 ClientesTests.Digitar(p.txtDescricao, "CASA QUATRO")
                                                                 ' The coverage INCENDIO is created, focused in
                                                                 ' GridView3 and attached to the current item.
                                                                 AoAbrir("frmCoberturasManutencao", Sub(c) CadastrosTests.Caixa("txtDescricao", "cmdConfirma")(c, "INCENDIO"))
                                                                 ClientesTests.Clicar(p.cmdNovaCobertura)
                                                                 p.GridView3.FocusedRowHandle = 0
                                                                 ClientesTests.Clicar(p.cmdIncluiCobertura)
                                                                 Respostas.Enqueue(DialogResult.Yes)
                                                                 p.cmdSalvar.PerformClick()
                                                             End Sub)
        ' Three items are saved: DOIS, TRES and QUATRO.
        Assert.AreEqual(3, CInt(Valor("select count(*) from seg_itensre")), String.Join("|", Mensagens))
        Dim sql As String = "select count(*) from seg_itenscobertura c inner join seg_itensre i on c.chaveitem=i.chaveitem where i.logradouro="
        ' The coverage belongs to CASA QUATRO only. CASA TRES has none.
        Assert.AreEqual(1, CInt(Valor(sql & "'CASA QUATRO'")))
        Assert.AreEqual(0, CInt(Valor(sql & "'CASA TRES'")))
    End Sub

    ' A holder marked excluded with an exclusion date but no final date: the proposal is refused.
    <Test>
    Public Sub PropostaPessoasTitularExcluidoSemFinalDeVigenciaRecusada()
        Dim ini As frmInicial = Abrir()
        PropostasTests.NovaProposta(ini, 2, "frmPropostaPessoas", Sub(d)
                                                                      Dim p As frmPropostaPessoas = CType(d, frmPropostaPessoas)
                                                                      ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                                      ClientesTests.Digitar(p.dteInicio, Today)
                                                                      ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                                      ClientesTests.Digitar(p.dteEmissao, Today)
                                                                      ClientesTests.Digitar(p.txtTitular, "FULANO DE TAL")
                                                                      ' cmbStatus index 1 together with an exclusion date
                                                                      ' of today marks the holder excluded.
                                                                      ClientesTests.Digitar(p.cmbStatus, 1)
                                                                      ClientesTests.Digitar(p.dteExclusao, Today)
                                                                      ' DateEdit4 is emptied, and the refusal checked
                                                                      ' below asks for the final date.
                                                                      ClientesTests.Digitar(p.DateEdit4, "")
                                                                      Respostas.Enqueue(DialogResult.Yes)
                                                                      p.cmdSalvar.PerformClick()
                                                                      ' Disposed here so the screen does not stay open
                                                                      ' after the refused save.
                                                                      p.Dispose()
                                                                  End Sub)
        Assert.Contains("Informe a data de final de vigência.", Mensagens)
        ' No proposal row is written when the holder's final date is missing.
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_proposta")))
    End Sub

End Class
