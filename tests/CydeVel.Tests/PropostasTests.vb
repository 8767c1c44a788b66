' Auto and personal-lines proposals (jobs D of jobs.md), entered from frmInicial and printed.
<TestFixture>
Public Class PropostasTests

    ' A new proposal of the line in row linha of frmRamosSelecionar, filled by acao in form tela.
    Friend Shared Sub NovaProposta(ByVal ini As frmInicial, ByVal linha As Integer, ByVal tela As String, ByVal acao As Action(Of Form))
        ' Only the click at the end starts anything; the code before it registers handlers. That
        ' click opens frmSegurosPastas, and its handler arms the handlers for the line picker and
        ' for the proposal form. The handler then clicks "lstSeguroNovo" to open the picker. The
        ' picker's confirm opens form tela, where acao runs. Then the folder is closed.
        AoAbrir("frmSegurosPastas", Sub(f)
                                        AoAbrir("frmRamosSelecionar", Sub(d)
                                                                          ' The row picks the line by position: this file
                                                                          ' passes 0 for an Auto proposal and 2 for a
                                                                          ' personal-lines one.
                                                                          CType(d, frmRamosSelecionar).GridView1.FocusedRowHandle = linha
                                                                          CType(d, frmRamosSelecionar).cmdConfirma.PerformClick()
                                                                      End Sub)
                                        ' The handler is armed here, before the menu click,
                                        ' because the proposal form opens from inside the picker's
                                        ' confirm, not from this line.
                                        AoAbrir(tela, acao)
                                        ClientesTests.Menu(f, "lstSeguroNovo")
                                        ' Closing the folder ends its modal run, so control comes
                                        ' back to the menu click below once the whole chain is
                                        ' done.
                                        CType(f, frmSegurosPastas).cmdVoltar.PerformClick()
                                    End Sub)
        ' The chain armed above runs only from this click.
        ClientesTests.Menu(ini, "lstSeguros")
    End Sub

    ' frmInicial with an Auto proposal of one item (its vehicle found in the catalogue), a driver and a
    ' coverage entered through the program; cadastro runs in frmInicial before the proposal, item on
    ' the proposal before it is saved.
    Private Shared Function AbrirComPropostaAuto(Optional ByVal cadastro As Action = Nothing, Optional ByVal item As Action(Of frmPropostaAuto) = Nothing) As frmInicial
        ' SegurosTests.Abrir supplies the main form that every later step, and the caller, works
        ' through.
        Dim ini As frmInicial = SegurosTests.Abrir()
        ' A coverage is put in the catalogue first, so the proposal's coverage grid has a row 0
        ' for cmdIncluiCobertura to add further down.
        CadastrosTests.PeloInicial("lstVAuxGerais", "lstCoberturas", "frmCoberturas", Sub(f)
                                                                                   CadastrosTests.Clica(f, "cmdOk")
                                                                                   ' The handler for the maintenance form is armed just
                                                                                   ' before cmdIncluir, the click that opens it. It
                                                                                   ' types the description and confirms.
                                                                                   AoAbrir("frmCoberturasManutencao", Sub(d) CadastrosTests.Caixa("txtDescricao", "cmdConfirma")(d, "COLISAO"))
                                                                                   CadastrosTests.Clica(f, "cmdIncluir")
                                                                               End Sub)
        ' cadastro runs after the coverage exists and before the proposal opens, so what it
        ' registers (questionnaires, clauses) is already on file when the proposal form loads.
        If cadastro IsNot Nothing Then cadastro()
        NovaProposta(ini, 0, "frmPropostaAuto", Sub(d)
                                                    Dim p As frmPropostaAuto = CType(d, frmPropostaAuto)
                                                    ' The first insurer is chosen, and the term runs
                                                    ' from today to one year later, with issue date
                                                    ' today.
                                                    ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                    ClientesTests.Digitar(p.dteInicio, Today)
                                                    ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                    ClientesTests.Digitar(p.dteEmissao, Today)
                                                    ' A partial vehicle name is typed. The Enter key
                                                    ' sent below opens frmBuscarVeiculo, whose handler,
                                                    ' armed next, takes the first match.
                                                    ClientesTests.Digitar(p.txtVeiculo, "GOL")
                                                    AoAbrir("frmBuscarVeiculo", Sub(v)
                                                                                    CType(v, frmBuscarVeiculo).GridView1.FocusedRowHandle = 0
                                                                                    CType(v, frmBuscarVeiculo).cmdOk.PerformClick()
                                                                                End Sub)
                                                    ' OnKeyPress is protected on Control, so it is
                                                    ' reached through reflection and handed an Enter key
                                                    ' (character 13). This mimics pressing Enter in the
                                                    ' box and starts the catalogue search.
                                                    GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.txtVeiculo, New Object() {New KeyPressEventArgs(ChrW(13))})
                                                    ' The text the search left in the box goes back
                                                    ' through Digitar, so whatever Digitar raises for a
                                                    ' typed value also runs for the chosen vehicle.
                                                    ClientesTests.Digitar(p.txtVeiculo, p.txtVeiculo.Text)
                                                    ' The same year is given as manufacture and model
                                                    ' year, 1975.
                                                    ClientesTests.Digitar(p.cmbFab, 1975)
                                                    ClientesTests.Digitar(p.cmbMod, 1975)
                                                    ' The first coverage row must be focused, because
                                                    ' cmdIncluiCobertura adds the focused catalogue
                                                    ' coverage to the item.
                                                    p.GridView3.FocusedRowHandle = 0
                                                    ClientesTests.Clicar(p.cmdIncluiCobertura)
                                                    ' The driver form is armed here and opened by
                                                    ' cmdIncluirCondutor further down. This is the
                                                    ' proposal's first driver, born in 1980.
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
                                                    ' item runs with the first item, its driver and its
                                                    ' coverage already in place and nothing yet saved.
                                                    ' Tests use it to add items, answer profiles or
                                                    ' delete rows before the save.
                                                    If item IsNot Nothing Then item(p)
                                                    ' A Yes is queued before the save, so the
                                                    ' confirmation prompt the save raises is answered
                                                    ' without a user.
                                                    Respostas.Enqueue(DialogResult.Yes)
                                                    p.cmdSalvar.PerformClick()
                                                End Sub)
        ' The main form is returned so the test can reach the saved proposal through its folder.
        Return ini
    End Function

    <Test>
    Public Sub PropostaAutoComItemCondutorECoberturaGravadaEImpressa()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        ' The collected messages are joined as the failure text, so a failed assertion shows what
        ' the program reported.
        Dim m As String = String.Join("|", Mensagens)
        ' The description is the one the catalogue search filled in from the short name typed.
        Assert.AreEqual("VOLKSWAGEN GOL 1.0", Valor("select descr from seg_itensauto"), m)
        Assert.AreEqual("CICLANO MOTORISTA", Valor("select nome from seg_itenscondutor"), m)
        Assert.AreEqual(1, CInt(Valor("select count(*) from seg_itenscobertura")), m)
        ' The count starts at -1, so a folder action that never ran is told apart from an empty
        ' grid.
        Dim linhas As Integer = -1
        SegurosTests.NaPasta(ini, Sub(sp)
                                      linhas = sp.GridView1.RowCount
                                      ' The print sheet opened by NavBarItem15 prints and then
                                      ' exits, so its modal run ends and NaPasta can return.
                                      AoAbrir("frmFichaAuto", Sub(x)
                                                                  CType(x, frmFichaAuto).cmdImprimir.PerformClick()
                                                                  CType(x, frmFichaAuto).cmdSair.PerformClick()
                                                              End Sub)
                                      SegurosTests.Link(sp.NavBarItem15)
                                  End Sub)
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
        ' Cenario.Impressos holds what was printed. The vehicle and the driver must both reach the
        ' printed sheet.
        StringAssert.Contains("VOLKSWAGEN GOL 1.0", Cenario.Impressos())
        StringAssert.Contains("CICLANO MOTORISTA", Cenario.Impressos())
    End Sub

    ' The questionnaire reaches an Auto item through the insurer: questions entered (L11's choice one
    ' and a free-text one), the questionnaire chosen for the insurer (frmPerfisSeguradora).
    Private Shared Sub QuestionarioDaSeguradora()
        ' Another fixture's test is run as setup. It leaves in the questionnaire the choice
        ' question answered later ("POSSUI GARAGEM?").
        Call New CadastrosTests().L11_PerguntaComRespostasEntraNoQuestionario()
        ' A second question is added with type index 0. It is the one answered as free text in
        ' frmResponderPerfilLivre below.
        CadastrosTests.PeloInicial("lstVAuxPerfil", "lstPerfil_Perguntas", "frmPerguntasRespostas", Sub(f)
                                                                                                 CType(f, frmPerguntasRespostas).txtPergunta.Text = "ONDE PERNOITA?"
                                                                                                 CType(f, frmPerguntasRespostas).cmbTipo.SelectedIndex = 0
                                                                                                 CType(f, frmPerguntasRespostas).chkAtivo.Checked = True
                                                                                                 CadastrosTests.Clica(f, "cmdIncluir")
                                                                                             End Sub)
        ' Foca focuses the row whose "pergunta" column holds the text, and cmdMarcar then adds
        ' that question to the questionnaire.
        CadastrosTests.PeloInicial("lstVAuxPerfil", "lstPerfil_Quest", "frmQuestionarios", Sub(f)
                                                                                        CadastrosTests.Foca(CType(f, frmQuestionarios).GridView2, "pergunta", "ONDE PERNOITA?")
                                                                                        CadastrosTests.Clica(f, "cmdMarcar")
                                                                                    End Sub)
        ' No row is focused first, so the questionnaire marked for the insurer is whichever row
        ' the form focuses when it opens.
        CadastrosTests.PeloInicial("lstVAuxPerfil", "lstPerfisSeguradora", "frmPerfisSeguradora", Sub(f) CadastrosTests.Clica(f, "cmdMarcar"))
    End Sub

    ' Clicks the answer button of that question in the item's profile grid; acao answers in dialog tela.
    Private Shared Sub Responder(ByVal p As frmPropostaAuto, ByVal pergunta As String, ByVal tela As String, ByVal acao As Action(Of Form))
        ' The answer dialog's handler is armed before the click that opens it.
        AoAbrir(tela, acao)
        ' The question row must be focused first, because the cell button acts on the focused row
        ' of GridView8.
        CadastrosTests.Foca(p.GridView8, "pergunta", pergunta)
        ' RaiseClick is not public on RepositoryItem, so it is called through reflection with
        ' GridView8 as sender. This stands in for a click on the answer button of the focused
        ' cell.
        GetType(DevExpress.XtraEditors.Repository.RepositoryItem).GetMethod("RaiseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.RepositoryItemButtonEdit1, New Object() {p.GridView8, EventArgs.Empty})
        ' Ocioso runs before returning, so the caller's next answer or assertion comes after the
        ' click has been handled.
        Ocioso()
    End Sub

    ' Ticks these answers, in order, in frmResponderPerfil and confirms.
    Private Shared Function Marcar(ByVal ParamArray respostas() As String) As Action(Of Form)
        ' Nothing happens until the dialog opens: the returned closure is passed to AoAbrir as the
        ' dialog's handler.
        Return Sub(d)
                   Dim k As frmResponderPerfil = CType(d, frmResponderPerfil)
                   For Each r As String In respostas
                       ' The answers are ticked in the given order, each focused and its
                       ' "selecionar" cell set. For a one-answer question, the last one ticked is
                       ' the one expected to remain.
                       CadastrosTests.Foca(k.GridView1, "resposta", r)
                       k.GridView1.SetRowCellValue(k.GridView1.FocusedRowHandle, "selecionar", True)
                   Next
                   k.cmdOK.PerformClick()
               End Sub
    End Function

    ' The questionnaire picked on the item (frmTrocaQuestionario), one question of each kind answered,
    ' and an extra field of the proposal created from it (frmCamposSeguroManutencao) and filled in.
    <Test>
    Public Sub PerfilDoItemAutoRespondidoComTextoLivreEEscolhaECampoExtraGravados()
        AbrirComPropostaAuto(AddressOf QuestionarioDaSeguradora,
                             Sub(p)
                                 ' The first click on cmdPerfil opens frmTrocaQuestionario, and
                                 ' cmdTrocar takes the questionnaire offered for the insurer.
                                 AoAbrir("frmTrocaQuestionario", Sub(d) CType(d, frmTrocaQuestionario).cmdTrocar.PerformClick())
                                 ClientesTests.Clicar(p.cmdPerfil)
                                 ' The free-text question is answered through the text dialog.
                                 ' Caixa types into txtResposta and presses cmdOK.
                                 Responder(p, "ONDE PERNOITA?", "frmResponderPerfilLivre", Sub(d) CadastrosTests.Caixa("txtResposta", "cmdOK")(d, "GARAGEM FECHADA"))
                                 ' The choice question is answered through the list dialog,
                                 ' ticking one answer.
                                 Responder(p, "POSSUI GARAGEM?", "frmResponderPerfil", Marcar("SIM"))
                                 ' The handler for the new-field form is armed before
                                 ' cmdNovoCampoCapa opens it, and it names the field.
                                 AoAbrir("frmCamposSeguroManutencao", Sub(d) CadastrosTests.Caixa("txtDescricao", "cmdConfirma")(d, "VISTORIA"))
                                 ClientesTests.Clicar(p.cmdNovoCampoCapa)
                                 CadastrosTests.Foca(p.GridView4, "descricao", "VISTORIA")
                                 ' GridControl4 is handled as a DataGridView. The value column is
                                 ' found by its DataPropertyName rather than a fixed index, and
                                 ' the cell of the focused field row is set.
                                 p.GridControl4.Rows(p.GridView4.FocusedRowHandle).Cells(p.GridControl4.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "unb_descricao").Index).Value = "FEITA"
                                 ' OnLeave is protected, so it is raised through reflection. The
                                 ' grid's leave handling runs, and the typed value is then
                                 ' expected among the saved fields.
                                 GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.GridControl4, New Object() {EventArgs.Empty})
                             End Sub)
        Dim m As String = String.Join("|", Mensagens)
        ' The item must point at the questionnaire chosen for the insurer.
        Assert.AreEqual("AUTO", Valor("select q.nomequest from seg_itensauto i inner join perfil_quest q on i.chavequest=q.chavequest"), m)
        ' The text answer is stored in a row whose chaveresposta is 0, which is how it is told
        ' apart from the choice answer.
        Assert.AreEqual("GARAGEM FECHADA", Valor("select respostatexto from seg_itensperfil where chaveresposta=0"), m)
        ' The choice answer is stored by key and read back through the join to its answer text.
        Assert.AreEqual("SIM", Valor("select r.resposta from seg_itensperfil i inner join perfil_resposta r on i.chaveresposta=r.chaveresposta"), m)
        ' The field is found by its catalogue description, and its value must be the one typed in
        ' the grid.
        Assert.AreEqual("FEITA", Valor("select c.descricao from campossegurocapa c inner join apoiocampossegurocapa a on c.codcampo=a.chavecampo where a.descricao='VISTORIA'"), m)
    End Sub

    ' A date question of the item's profile answered "Sem resposta", then opened again and confirmed
    ' as it opens: the answer stays empty and does not become today's date.
    <Test>
    Public Sub PerfilDataSemRespostaReabertaEConfirmadaContinuaSemResposta()
        ' Besides the insurer's questionnaire, a question of type index 1 (the date kind) is
        ' created and marked into the questionnaire.
        AbrirComPropostaAuto(Sub()
                                 QuestionarioDaSeguradora()
                                 CadastrosTests.PeloInicial("lstVAuxPerfil", "lstPerfil_Perguntas", "frmPerguntasRespostas", Sub(f)
                                                                                                                          CType(f, frmPerguntasRespostas).txtPergunta.Text = "DATA DA VISTORIA?"
                                                                                                                          CType(f, frmPerguntasRespostas).cmbTipo.SelectedIndex = 1
                                                                                                                          CType(f, frmPerguntasRespostas).chkAtivo.Checked = True
                                                                                                                          CadastrosTests.Clica(f, "cmdIncluir")
                                                                                                                      End Sub)
                                 CadastrosTests.PeloInicial("lstVAuxPerfil", "lstPerfil_Quest", "frmQuestionarios", Sub(f)
                                                                                                                 CadastrosTests.Foca(CType(f, frmQuestionarios).GridView2, "pergunta", "DATA DA VISTORIA?")
                                                                                                                 CadastrosTests.Clica(f, "cmdMarcar")
                                                                                                             End Sub)
                             End Sub,
                             Sub(p)
                                 AoAbrir("frmTrocaQuestionario", Sub(d) CType(d, frmTrocaQuestionario).cmdTrocar.PerformClick())
                                 ClientesTests.Clicar(p.cmdPerfil)
                                 ' The first answer ticks optSemResposta and confirms, leaving the
                                 ' date unanswered.
                                 Responder(p, "DATA DA VISTORIA?", "frmResponderPerfilLivre", Sub(d)
                                                                                                  CType(d, frmResponderPerfilLivre).optSemResposta.Checked = True
                                                                                                  CType(d, frmResponderPerfilLivre).cmdOK.PerformClick()
                                                                                              End Sub)
                                 ' Reopening and confirming at once is the case under test: the
                                 ' dialog must not fill in a default date.
                                 Responder(p, "DATA DA VISTORIA?", "frmResponderPerfilLivre", Sub(d) CType(d, frmResponderPerfilLivre).cmdOK.PerformClick())
                             End Sub)
        ' The stored text must be the empty string, not a date.
        Assert.AreEqual("", Valor("select respostatexto from seg_itensperfil where chaveresposta=0"), String.Join("|", Mensagens))
    End Sub

    ' A second item of a fleet, given a clause and a driver and then deleted before the proposal is
    ' saved (its rows still new): the proposal keeps the first item alone, with its own driver.
    <Test>
    Public Sub ItemNovoComClausulaECondutorExcluidoAntesDeGravar()
        AbrirComPropostaAuto(Sub()
                                 ' A clause is registered in the catalogue so the new item has one
                                 ' to add.
                                 CadastrosTests.PeloInicial("lstVAuxGerais", "lstClausulas", "frmClausulas", Sub(f)
                                                                                                       CadastrosTests.Clica(f, "cmdOk")
                                                                                                       AoAbrir("frmClausulasManutencao", Sub(d) CadastrosTests.Caixa("txtDescricao", "cmdConfirma")(d, "VIDROS"))
                                                                                                       CadastrosTests.Clica(f, "cmdIncluir")
                                                                                                   End Sub)
                             End Sub,
                             Sub(p)
                                 ' The fleet option must be on before cmdIncluirItem can add a
                                 ' second item.
                                 p.optFrota.Checked = True
                                 ClientesTests.Clicar(p.cmdIncluirItem)
                                 ' The first clause row is focused, so cmdIncluiClausula adds the
                                 ' catalogue clause to the new item.
                                 p.GridView6.FocusedRowHandle = 0
                                 ClientesTests.Clicar(p.cmdIncluiClausula)
                                 ' The driver goes to the focused item, which is the new second
                                 ' item.
                                 IncluirCondutor(p, "BELTRANO MOTORISTA")
                                 ' A Yes is queued for the delete confirmation that cmdExcluirItem
                                 ' asks.
                                 Respostas.Enqueue(DialogResult.Yes)
                                 ClientesTests.Clicar(p.cmdExcluirItem)
                             End Sub)
        Dim m As String = String.Join("|", Mensagens)
        ' Deleting the unsaved item must leave one item. Its clause and driver must not be saved
        ' either, as the next three assertions check.
        Assert.AreEqual(1, CInt(Valor("select count(*) from seg_itensauto")), m)
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_itensclausula")), m)
        Assert.AreEqual("CICLANO MOTORISTA", Valor("select nome from seg_itenscondutor"), m)
        Assert.AreEqual(1, CInt(Valor("select count(*) from seg_itenscondutor")), m)
    End Sub

    ' A driver of that name added to the focused item through frmCondutores.
    Private Shared Sub IncluirCondutor(ByVal p As frmPropostaAuto, ByVal nome As String)
        ' The steps are those of the first driver in AbrirComPropostaAuto, with the name supplied
        ' and a 1985 birth date.
        AoAbrir("frmCondutores", Sub(c)
                                     Dim k As frmCondutores = CType(c, frmCondutores)
                                     k.txtNome.Text = nome
                                     k.cmbSexo.SelectedIndex = 0
                                     ClientesTests.Digitar(k.cmbRelacao, 0)
                                     ClientesTests.Digitar(k.cmbEcivil, 0)
                                     ClientesTests.Digitar(k.dteNascimento, New Date(1985, 1, 1))
                                     k.cmdConfirma.PerformClick()
                                 End Sub)
        ' The driver is added to whichever item is focused when this runs.
        ClientesTests.Clicar(p.cmdIncluirCondutor)
    End Sub

    ' A fleet of two items with two drivers each, the first item's second driver added after one of
    ' its drivers was deleted (so its new ordem repeats that of the second item's second driver):
    ' that driver of the second item moved up is saved first of its item, and the first item keeps
    ' its own drivers in their order.
    <Test>
    Public Sub CondutorMovidoParaCimaNaFrotaMudaSoOsDoSeuItem()
        AbrirComPropostaAuto(item:=Sub(p)
                                       ' A provisional second driver on the first item is added
                                       ' only to be deleted later, which makes the ordem gap.
                                       IncluirCondutor(p, "PROVISORIO")
                                       p.optFrota.Checked = True
                                       ' The second item is added with its own vehicle and years,
                                       ' then given two drivers in order.
                                       ClientesTests.Clicar(p.cmdIncluirItem)
                                       ClientesTests.Digitar(p.txtVeiculo, "FIAT PALIO")
                                       ClientesTests.Digitar(p.cmbFab, 1980)
                                       ClientesTests.Digitar(p.cmbMod, 1980)
                                       IncluirCondutor(p, "BELTRANO UM")
                                       IncluirCondutor(p, "BELTRANO DOIS")
                                       ' The first item (row 0) and its second driver (row 1, the
                                       ' provisional one) are focused. The delete's confirmation
                                       ' is answered Yes.
                                       p.GridView1.FocusedRowHandle = 0
                                       p.GridView7.FocusedRowHandle = 1
                                       Respostas.Enqueue(DialogResult.Yes)
                                       ClientesTests.Clicar(p.cmdExcluirCondutor)
                                       ' The new last driver of the first item gets an ordem equal
                                       ' to that of the second item's second driver.
                                       IncluirCondutor(p, "FULANO MOTORISTA")
                                       ' The second item and its second driver are focused, and
                                       ' cmdCima moves that driver to the top of its own item
                                       ' only.
                                       p.GridView1.FocusedRowHandle = 1
                                       p.GridView7.FocusedRowHandle = 1
                                       ClientesTests.Clicar(p.cmdCima)
                                   End Sub)
        Dim m As String = String.Join("|", Mensagens)
        ' Each query is this prefix plus an item description and an order. The first value read
        ' comes from ascending ordem for the top driver, or descending for the last.
        Dim sql As String = "select nome from seg_itenscondutor c inner join seg_itensauto i on c.chaveitem=i.chaveitem where i.descr="
        ' Four drivers must remain: two per item, with the provisional one gone.
        Assert.AreEqual(4, CInt(Valor("select count(*) from seg_itenscondutor")), m)
        Assert.AreEqual("CICLANO MOTORISTA", Valor(sql & "'VOLKSWAGEN GOL 1.0' order by c.ordem"), m)
        Assert.AreEqual("FULANO MOTORISTA", Valor(sql & "'VOLKSWAGEN GOL 1.0' order by c.ordem desc"), m)
        Assert.AreEqual("BELTRANO DOIS", Valor(sql & "'FIAT PALIO' order by c.ordem"), m)
        Assert.AreEqual("BELTRANO UM", Valor(sql & "'FIAT PALIO' order by c.ordem desc"), m)
    End Sub

    ' The questionnaire in use is not offered again, a one-answer question keeps the last answer
    ' ticked, and a profile cleared (after confirmation) leaves the item without questionnaire or answers.
    <Test>
    Public Sub PerfilSemOutroQuestionarioUmaSoEscolhaELimpoNaoGravado()
        ' trocar starts True, so the assertion fails if the second questionnaire dialog never
        ' opens or leaves the button enabled.
        Dim trocar As Boolean = True, resposta As String = ""
        AbrirComPropostaAuto(AddressOf QuestionarioDaSeguradora,
                             Sub(p)
                                 ' The first opening takes the questionnaire, as in the other
                                 ' profile tests.
                                 AoAbrir("frmTrocaQuestionario", Sub(d) CType(d, frmTrocaQuestionario).cmdTrocar.PerformClick())
                                 ClientesTests.Clicar(p.cmdPerfil)
                                 ' The second opening records whether cmdTrocar is enabled, then
                                 ' cancels. With the only questionnaire already in use, nothing
                                 ' else should be offered.
                                 AoAbrir("frmTrocaQuestionario", Sub(d)
                                                                     trocar = CType(d, frmTrocaQuestionario).cmdTrocar.Enabled
                                                                     CType(d, frmTrocaQuestionario).cmdCancelar.PerformClick()
                                                                 End Sub)
                                 ClientesTests.Clicar(p.cmdPerfil)
                                 ' Both answers are ticked in turn, and the grid is then expected
                                 ' to hold only the last one.
                                 Responder(p, "POSSUI GARAGEM?", "frmResponderPerfil", Marcar("SIM", "NAO"))
                                 ' The answer is read from the grid before cmdLimparPerfil clears
                                 ' it.
                                 resposta = p.GridView8.GetRowCellValue(p.GridView8.FocusedRowHandle, "resposta").ToString()
                                 ' A Yes is queued for the exclusion prompt, whose text is checked
                                 ' among the messages below.
                                 Respostas.Enqueue(DialogResult.Yes)
                                 ClientesTests.Clicar(p.cmdLimparPerfil)
                             End Sub)
        Dim m As String = String.Join("|", Mensagens)
        Assert.IsFalse(trocar, m)
        Assert.AreEqual("NAO", resposta, m)
        Assert.Contains("Confirma a exclusão do perfil deste item ?", Mensagens)
        ' After the clear, the item's questionnaire key is 0 and no answers are saved.
        Assert.AreEqual(0, CInt(Valor("select chavequest from seg_itensauto")), m)
        Assert.AreEqual(0, CInt(Valor("select count(*) from seg_itensperfil")), m)
    End Sub

    <Test>
    Public Sub PropostaPessoasComBeneficiarioDependenteEAlteracaoGravadaEImpressa()
        Dim ini As frmInicial = SegurosTests.Abrir()
        ' Row 2 of the line picker opens the personal-lines proposal form.
        NovaProposta(ini, 2, "frmPropostaPessoas", Sub(d)
                                                       Dim p As frmPropostaPessoas = CType(d, frmPropostaPessoas)
                                                       ClientesTests.Digitar(p.cmbSeguradora, 0)
                                                       ClientesTests.Digitar(p.dteInicio, Today)
                                                       ClientesTests.Digitar(p.dteFinal, Today.AddYears(1))
                                                       ClientesTests.Digitar(p.dteEmissao, Today)
                                                       ClientesTests.Digitar(p.txtTitular, "FULANO DE TAL")
                                                       ' A beneficiary with the first relationship in
                                                       ' LookUpEdit1 is given 100 percent, then added by
                                                       ' cmdIncluirBenef.
                                                       AoAbrir("frmBeneficiarios", Sub(b)
                                                                                       Dim k As frmBeneficiarios = CType(b, frmBeneficiarios)
                                                                                       k.txtNome.Text = "BELTRANA HERDEIRA"
                                                                                       ClientesTests.Digitar(k.LookUpEdit1, 0)
                                                                                       k.calPercentual.Value = 100
                                                                                       k.cmdConfirma.PerformClick()
                                                                                   End Sub)
                                                       ClientesTests.Clicar(p.cmdIncluirBenef)
                                                       ' The dependent's form is armed before
                                                       ' cmdIncluirDep, which opens it for the row focused
                                                       ' next.
                                                       AoAbrir("frmDependentes", Sub(b)
                                                                                     Dim k As frmDependentes = CType(b, frmDependentes)
                                                                                     k.txtNOme.Text = "ZEZINHO DEPENDENTE"
                                                                                     k.optMasculino.Checked = True
                                                                                     ClientesTests.Digitar(k.LookUpEdit1, 0)
                                                                                     ClientesTests.Digitar(k.cmbEcivil, 0)
                                                                                     ClientesTests.Digitar(k.dteNascimento, New Date(2010, 5, 1))
                                                                                     ClientesTests.Digitar(k.dtInclusao, Today)
                                                                                     ClientesTests.Digitar(k.dtInicio, Today)
                                                                                     k.cmdConfirma.PerformClick()
                                                                                 End Sub)
                                                       ' The first row is focused, so the dependent
                                                       ' attaches to that item. The query below looks it up
                                                       ' by the item's chaveitem.
                                                       p.GridView1.FocusedRowHandle = 0
                                                       ClientesTests.Clicar(p.cmdIncluirDep)
                                                       ' An alteration is registered through its form
                                                       ' before cmdIncluirAlteracao adds it.
                                                       AoAbrir("frmAlteracoesPessoas", Sub(b) CadastrosTests.Caixa("txtDescricao", "cmdConfirma")(b, "INCLUSÃO DO FILHO"))
                                                       ClientesTests.Clicar(p.cmdIncluirAlteracao)
                                                       Respostas.Enqueue(DialogResult.Yes)
                                                       p.cmdSalvar.PerformClick()
                                                   End Sub)
        Assert.AreEqual("BELTRANA HERDEIRA", Valor("select beneficiario from seg_beneficiarios"), String.Join("|", Mensagens))
        Assert.AreEqual("FULANO DE TAL", Valor("select titular from seg_itenspessoas"))
        ' The dependent must belong to the item saved with the titular.
        Assert.AreEqual("ZEZINHO DEPENDENTE", Valor("select dependente from seg_dependentes where chaveitem=(select chaveitem from seg_itenspessoas)"), String.Join("|", Mensagens))
        Assert.AreEqual("INCLUSÃO DO FILHO", Valor("select descricaomovimento from seg_movimento where chaveitem=(select chaveitem from seg_itenspessoas)"))
        SegurosTests.NaPasta(ini, Sub(sp)
                                      ' The personal-lines sheet, opened by NavBarItem15, prints
                                      ' and exits so the folder action can return.
                                      AoAbrir("frmFichaPessoas", Sub(x)
                                                                     CType(x, frmFichaPessoas).cmdImprimir.PerformClick()
                                                                     CType(x, frmFichaPessoas).cmdSair.PerformClick()
                                                                 End Sub)
                                      SegurosTests.Link(sp.NavBarItem15)
                                  End Sub)
        StringAssert.Contains("BELTRANA HERDEIRA", Cenario.Impressos(), String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub PropostaAutoRenovadaNaPastaCopiaItemECondutor()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        Dim linhas As Integer = -1
        SegurosTests.NaPasta(ini, Sub(sp)
                                      ' The renewal opens a proposal form, whose handler saves it
                                      ' at once with the confirmation answered Yes.
                                      AoAbrir("frmPropostaAuto", Sub(d)
                                                                     Respostas.Enqueue(DialogResult.Yes)
                                                                     CType(d, frmPropostaAuto).cmdSalvar.PerformClick()
                                                                 End Sub)
                                      ' The first proposal is focused, because NavBarItem3 renews
                                      ' the focused proposal.
                                      sp.GridView1.FocusedRowHandle = 0
                                      SegurosTests.Link(sp.NavBarItem3)
                                      linhas = sp.GridView1.RowCount
                                  End Sub)
        Dim m As String = String.Join("|", Mensagens)
        ' The folder must then list two proposals, and the driver must be copied into the new one.
        Assert.AreEqual(2, linhas, m)
        Assert.AreEqual(2, CInt(Valor("select count(*) from seg_itenscondutor where nome='CICLANO MOTORISTA'")), m)
        ' Exactly one pair must exist where a proposal of type 2 starts on the end date of one of
        ' type 1.
        Assert.AreEqual(1, CInt(Valor("select count(*) from seg_proposta r inner join seg_proposta o on r.dtiniciovig=o.dtfinalvig where r.tipoproposta=2 and o.tipoproposta=1")), m)
    End Sub

    ' Opens "Prêmios" (frmFinanceiroProposta) on the folder's first proposal and runs acao on it.
    ' Movement type 1 is "commission receivable". A button whose handler disposes its form is
    ' pressed with PerformClick: pumping messages after that (Clicar) leaves Mono's modal loop waiting.
    Private Shared Sub NosPremios(ByVal ini As frmInicial, ByVal acao As Action(Of frmFinanceiroProposta))
        ' Exceptions thrown inside the Prêmios handler are kept and rethrown after NaPasta
        ' returns. ExceptionDispatchInfo keeps the original stack trace.
        Dim erro As Exception = Nothing
        SegurosTests.NaPasta(ini, Sub(sp)
                                      AoAbrir("frmFinanceiroProposta", Sub(d)
                                                                           Try
                                                                               acao(CType(d, frmFinanceiroProposta))
                                                                           Catch ex As Exception
                                                                               erro = ex
                                                                           End Try
                                                                           ' The form is closed only if acao did not already
                                                                           ' dispose it, as a save pressed with PerformClick
                                                                           ' does.
                                                                           If Not d.IsDisposed Then d.Close()
                                                                       End Sub)
                                      sp.GridView1.FocusedRowHandle = 0
                                      ' NavBarItem20 opens Prêmios on the focused first proposal.
                                      SegurosTests.Link(sp.NavBarItem20)
                                  End Sub)
        If erro IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(erro).Throw()
    End Sub

    <Test>
    Public Sub PremioGravaParcelasDoClienteNoDebitoEComissaoRateadaComOutroProdutor()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        ' A second producer with 40 percent is registered through the producers form opened by
        ' "lstProdutores" below.
        AoAbrir("frmProdutores", Sub(f)
                                     AoAbrir("frmProdutoresFicha", Sub(d)
                                                                       CType(d, frmProdutoresFicha).txtNome.Text = "PRODUTOR DOIS"
                                                                       CType(d, frmProdutoresFicha).calPorcentagem.Value = 40
                                                                       CType(d, frmProdutoresFicha).cmdConfirma.PerformClick()
                                                                   End Sub)
                                     ClientesTests.Menu(f, "lstProdutorNovo")
                                     CType(f, frmProdutores).cmdVoltar.PerformClick()
                                 End Sub)
        ClientesTests.Menu(ini, "lstProdutores")
        NosPremios(ini, Sub(f)
                            ' The first movement type is taken, with a 1000 net premium and 20
                            ' percent commission.
                            ClientesTests.Digitar(f.cmbTipoMovimento, 0)
                            ClientesTests.Digitar(f.calPremioLiquido, 1000)
                            ClientesTests.Digitar(f.calComissaoTrabalhada, 20)
                            ' Two client instalments of 500 are set with payment form 2 and bank
                            ' 237, with branch and account. Both saved instalments must carry
                            ' them, and the branch must land in the client's accounts.
                            f.cmbParcelasCliente.Value = 2
                            f.calValor01.Value = 500
                            f.cmbForma01.EditValue = 2
                            f.cmbBanco01.EditValue = 237
                            f.txtAgencia01.Text = "1234"
                            f.txtConta01.Text = "56789"
                            ' Two commission instalments: 20 percent of 1000 is 200, split into
                            ' two of 100, as the assertion checks.
                            ClientesTests.Digitar(f.cmbQtdParcelasComissao, 2)
                            AoAbrir("frmProdutoresSelecionar", Sub(d)
                                                                   Dim k As frmProdutoresSelecionar = CType(d, frmProdutoresSelecionar)
                                                                   ' The producer is found in the data table by name,
                                                                   ' and its table index is used as the row handle.
                                                                   ' This holds only while the selection grid is
                                                                   ' unsorted and unfiltered.
                                                                   k.GridView1.FocusedRowHandle = k.DsetCadastro.produtores.Rows.IndexOf(k.DsetCadastro.produtores.Select("nome='PRODUTOR DOIS'")(0))
                                                                   k.cmdSelecionar.PerformClick()
                                                               End Sub)
                            ' Adding the second producer at its 40 percent leaves 60 percent to
                            ' the proposal's own producer, as the last two assertions check.
                            ClientesTests.Clicar(f.cmdIncluiProdutorRateio)
                            ClientesTests.Clicar(f.cmdCalcularComissao)
                            Respostas.Enqueue(DialogResult.Yes)
                            f.cmdSalvar.PerformClick()
                        End Sub)
        Dim m As String = String.Join("|", Mensagens)
        Assert.AreEqual(2, CInt(Valor("select count(*) from seg_parcelas where formapag=2 and valor=500 and conta='56789'")), m)
        Assert.AreEqual("1234", Valor("select agencia from contascliente where codbanco=237"), m)
        Assert.AreEqual(2, CInt(Valor("select count(*) from com_parcelas where parcelaextra='N' and valor=100")), m)
        Assert.AreEqual(60D, CDec(Valor("select r.porcentagem from com_rateio r inner join seg_proposta p on r.codprod=p.codprod")), m)
        Assert.AreEqual(40D, CDec(Valor("select r.porcentagem from com_rateio r inner join produtores p on r.codprod=p.codprod where p.nome='PRODUTOR DOIS'")), m)
    End Sub

    <Test>
    Public Sub RateioOrdenadoPorNomeExcluiOProdutorEscolhido()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        AoAbrir("frmProdutores", Sub(f)
                                     AoAbrir("frmProdutoresFicha", Sub(d)
                                                                       CType(d, frmProdutoresFicha).txtNome.Text = "PRODUTOR DOIS"
                                                                       CType(d, frmProdutoresFicha).calPorcentagem.Value = 40
                                                                       CType(d, frmProdutoresFicha).cmdConfirma.PerformClick()
                                                                   End Sub)
                                     ClientesTests.Menu(f, "lstProdutorNovo")
                                     CType(f, frmProdutores).cmdVoltar.PerformClick()
                                 End Sub)
        ClientesTests.Menu(ini, "lstProdutores")
        NosPremios(ini, Sub(f)
                            ClientesTests.Digitar(f.cmbTipoMovimento, 0)
                            ClientesTests.Digitar(f.calPremioLiquido, 1000)
                            ClientesTests.Digitar(f.calComissaoTrabalhada, 20)
                            ' A single instalment covers the whole 1000 premium.
                            f.calValor01.Value = 1000
                            AoAbrir("frmProdutoresSelecionar", Sub(d)
                                                                   Dim k As frmProdutoresSelecionar = CType(d, frmProdutoresSelecionar)
                                                                   k.GridView1.FocusedRowHandle = k.DsetCadastro.produtores.Rows.IndexOf(k.DsetCadastro.produtores.Select("nome='PRODUTOR DOIS'")(0))
                                                                   k.cmdSelecionar.PerformClick()
                                                               End Sub)
                            ClientesTests.Clicar(f.cmdIncluiProdutorRateio)
                            ' Sorted by name, descending: PRODUTOR DOIS, the second row of the split, comes first.
                            f.GridView1.Columns("nome").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                            ' With the name column descending, visible row 0 is data row 1, as
                            ' asserted. The delete therefore has to follow the grid's sorted row,
                            ' not the data-source index.
                            f.GridView1.FocusedRowHandle = 0
                            Assert.AreEqual(1, f.GridView1.GetDataSourceRowIndex(0))
                            ClientesTests.Clicar(f.cmdExcluiProdutorRateio)
                            ClientesTests.Clicar(f.cmdCalcularComissao)
                            Respostas.Enqueue(DialogResult.Yes)
                            f.cmdSalvar.PerformClick()
                        End Sub)
        Dim m As String = String.Join("|", Mensagens)
        ' Only one split row is left, and it gives the proposal's producer 100 percent.
        Assert.AreEqual(1, CInt(Valor("select count(*) from com_rateio")), m)
        Assert.AreEqual(100D, CDec(Valor("select r.porcentagem from com_rateio r inner join seg_proposta p on r.codprod=p.codprod")), m)
    End Sub

    <Test>
    Public Sub ComissaoCalculadaSobrePremioDaCalculadoraMaisAdicionalMenosImpostoEExigidaAntesDeGravar()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        Dim valores As New List(Of Decimal)
        ' Messages from the proposal's creation are cleared, so only the Prêmios messages are
        ' compared.
        Mensagens.Clear()
        NosPremios(ini, Sub(f)
                            ClientesTests.Digitar(f.cmbTipoMovimento, 0)
                            ' Calculating before any premium is entered must give the first
                            ' expected message and no instalments.
                            ClientesTests.Clicar(f.cmdCalcularComissao)
                            ClientesTests.Digitar(f.calPremioLiquido, 1000)
                            ' The calculator adds 200 of clauses to the 1000 and takes off 10
                            ' percent of discount: 1080, carried by cmdPremioLiquido.
                            AoAbrir("frmCalculadoraPremio", Sub(c)
                                                                Dim k As frmCalculadoraPremio = CType(c, frmCalculadoraPremio)
                                                                k.calPremioClausulas.Value = 200
                                                                k.calDescontoPremio.Value = 10
                                                                k.cmdConfirma.PerformClick()
                                                            End Sub)
                            ClientesTests.Clicar(f.cmdPremioLiquido)
                            ' The expected 70.8 fits (1080 + 100 additional) less 10 percent tax =
                            ' 1062. Twenty percent of that is 212.4, over three instalments.
                            ClientesTests.Digitar(f.calComissaoTrabalhada, 20)
                            ClientesTests.Digitar(f.calAdicional, 100)
                            ClientesTests.Digitar(f.calImposto, 10)
                            ' The client instalment is 1180, the calculator's 1080 plus the 100
                            ' additional.
                            f.calValor01.Value = 1180
                            Respostas.Enqueue(DialogResult.Yes)
                            ' Saving with no commission instalment gives the second expected
                            ' message and saves nothing. Clicar is used because the form stays
                            ' open.
                            ClientesTests.Clicar(f.cmdSalvar)
                            ClientesTests.Digitar(f.cmbQtdParcelasComissao, 3)
                            ClientesTests.Clicar(f.cmdCalcularComissao)
                            ' The in-form instalments are rounded to two places, so the comparison
                            ' ignores any finer remainder.
                            valores.AddRange(f.DsetFinanceiroProposta.com_parcelas_oficial.Rows.Cast(Of DataRow)().Select(Function(r) Math.Round(CDec(r("valor")), 2)))
                        End Sub)
        Assert.AreEqual({"Informe o valor do Prêmio Líquido.", "Não existe nenhuma parcela de comissão lançada."}, Mensagens.ToArray())
        Assert.AreEqual({70.8D, 70.8D, 70.8D}, valores.ToArray())
        ' Nothing reaches com_parcelas, because the only save attempt was refused.
        Assert.AreEqual(0, CInt(Valor("select count(*) from com_parcelas")))
    End Sub

    <Test>
    Public Sub PremioComCentavosDaCalculadoraEComissaoGravadosComoNaTela()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        NosPremios(ini, Sub(f)
                            ClientesTests.Digitar(f.cmbTipoMovimento, 0)
                            ' The calculator takes 2000 plus 300 and 200, less 10 percent, to
                            ' 2250. The client instalment and the saved premium both match it.
                            ClientesTests.Digitar(f.calPremioLiquido, 2000)
                            AoAbrir("frmCalculadoraPremio", Sub(c)
                                                                Dim k As frmCalculadoraPremio = CType(c, frmCalculadoraPremio)
                                                                k.calPremioClausulas.Value = 300
                                                                k.calOutrosPremios.Value = 200
                                                                k.calDescontoPremio.Value = 10
                                                                k.cmdConfirma.PerformClick()
                                                            End Sub)
                            ClientesTests.Clicar(f.cmdPremioLiquido)
                            ' Fifteen percent of 2250 is 337.5, which gives two commission
                            ' instalments of 168.75, saved as shown.
                            ClientesTests.Digitar(f.calComissaoTrabalhada, 15)
                            f.calValor01.Value = 2250
                            ClientesTests.Digitar(f.cmbQtdParcelasComissao, 2)
                            ClientesTests.Clicar(f.cmdCalcularComissao)
                            Respostas.Enqueue(DialogResult.Yes)
                            f.cmdSalvar.PerformClick()
                        End Sub)
        Dim m As String = String.Join("|", Mensagens)
        Assert.AreEqual(2250D, CDec(Valor("select premioliquido from seg_proposta")), m)
        Assert.AreEqual({168.75D, 168.75D}, Enumerable.Range(1, 2).Select(Function(n) CDec(Valor("select valor from com_parcelas where parcelaextra='N' and nparcela=" & n))).ToArray(), m)
    End Sub

    ' A 05118 proposal read into the Prêmios, its entry paid by debit and its later instalments by
    ' carnê: the entry keeps the bank, branch, account and CPF of the debit. The text is put in the
    ' import form's box as "Carregar" does, since the X clipboard loses the accents.
    <Test>
    Public Sub PremioImportadoComEntradaNoDebitoEDemaisNoCarneGuardaOBancoDaEntrada()
        Dim ini As frmInicial = AbrirComPropostaAuto()
        Dim lido As Boolean
        NosPremios(ini, Sub(f)
                            ' The import form is used straight from Telas, with its text box
                            ' filled before parsing.
                            Dim ip As frmImportacaoProposta = Telas.frmImportacaoProposta
                            ip.TextBox1.Text = String.Join(vbCrLf, {"Vigência: 10/01/2026 a 10/01/2027", "1 + 3 100 200 700", "Pagamento Entrada: DEBITO EM CONTA",
                                "Dados de Cobrança Demais Parcelas: CARNÊ", "Banco: 341 ITAU", "Agência: 1234 Conta Corrente: 56789-0 Melhor dia: 10", "CPF: 123.456.789-09"})
                            ' The person kind is set and the in-memory set cleared, so only rows
                            ' from this parse are counted.
                            stImporta.pessoa = "F"
                            dsImportaMemoria.Clear()
                            lido = ip.carregar_financeiro_05118_nova()
                            ' The import form is disposed here because it was never shown and
                            ' NosPremios closes only the Prêmios form.
                            ip.Dispose()
                        End Sub)
        Assert.IsTrue(lido)
        ' The "1 + 3" line gives four instalments. The first carries payment form 1 with the
        ' debit's bank data, and the second, like the later ones, payment form 3.
        Assert.AreEqual(4, dsImportaMemoria.parcelas.Rows.Count)
        With dsImportaMemoria.parcelas.Rows(0)
            Assert.AreEqual(1, CInt(.Item("id_formapag")))
            Assert.AreEqual("341", .Item("codbanco").ToString)
            Assert.AreEqual("1234", .Item("agencia").ToString)
            Assert.AreEqual("56789-0", .Item("conta").ToString)
            Assert.AreEqual("123.456.789-09", .Item("cpfcnpj").ToString)
        End With
        Assert.AreEqual(3, CInt(dsImportaMemoria.parcelas.Rows(1).Item("id_formapag")))
    End Sub

    <Test>
    Public Sub FaturaDaPropostaREGravaParcelasEComissaoRateadaEntreOsProdutores()
        Dim ini As frmInicial = SegurosTests.Abrir()
        ' SegurosTests.NovaPropostaRE supplies an RE proposal, the one the invoice is made on.
        SegurosTests.NovaPropostaRE(ini)
        Dim linhas As Integer = -1
        SegurosTests.NaPasta(ini, Sub(sp)
                                      AoAbrir("frmFaturas", Sub(f)
                                                                Dim ft As frmFaturas = CType(f, frmFaturas)
                                                                AoAbrir("frmFaturaDetalhe", Sub(d)
                                                                                                Dim fd As frmFaturaDetalhe = CType(d, frmFaturaDetalhe)
                                                                                                ' The second entry of cmbCheck is ticked and two
                                                                                                ' instalments asked for. cmdOk then fills
                                                                                                ' fatura_detalhe, which the loop overwrites.
                                                                                                fd.cmbCheck.Properties.Items(1).CheckState = CheckState.Checked
                                                                                                fd.txtQtd.Text = "2"
                                                                                                fd.cmdOk.PerformClick()
                                                                                                For Each r As DataRow In fd.DsDevSeguros.fatura_detalhe.Rows
                                                                                                    ' Each instalment falls due, and pays commission, as
                                                                                                    ' many months ahead as its number. It is 550 on a
                                                                                                    ' 500 base with 10 percent commission: two give 1100
                                                                                                    ' paid and 100 of commission.
                                                                                                    r("dtvenc") = Today.AddMonths(CInt(r("parcela")))
                                                                                                    r("dtcomissao") = Today.AddMonths(CInt(r("parcela")))
                                                                                                    r("vlparcela") = 550 : r("parcelacalculo") = 500 : r("prod01") = 10 : r("comissao") = 10
                                                                                                Next
                                                                                                AoAbrir("frmRateioComissao100", Sub(x)
                                                                                                                                    Dim t As DataTable = CType(CType(x, frmRateioComissao100).GridControl1.DataSource, DataTable)
                                                                                                                                    ' 70 plus 20 is refused with the percentage message
                                                                                                                                    ' checked below. Raising the second to 30 makes 100,
                                                                                                                                    ' and that confirm is taken.
                                                                                                                                    t.Rows(0)("percentual") = 70 : t.Rows(1)("percentual") = 20
                                                                                                                                    CType(x, frmRateioComissao100).cmdConfirma.PerformClick()
                                                                                                                                    t.Rows(1)("percentual") = 30
                                                                                                                                    CType(x, frmRateioComissao100).cmdConfirma.PerformClick()
                                                                                                                                End Sub)
                                                                                                ' The first instalment row is focused before
                                                                                                ' cmdRateio opens the split dialog.
                                                                                                fd.GridView1.FocusedRowHandle = 0
                                                                                                ClientesTests.Clicar(fd.cmdRateio)
                                                                                                Respostas.Enqueue(DialogResult.Yes)
                                                                                                fd.cmdSalvar.PerformClick()
                                                                                            End Sub)
                                                                ' cmdIncluir opens the detail form armed above.
                                                                ' Afterwards the invoice list must hold one row.
                                                                ClientesTests.Clicar(ft.cmdIncluir)
                                                                linhas = ft.GridView1.RowCount
                                                                f.Close()
                                                            End Sub)
                                      sp.GridView1.FocusedRowHandle = 0
                                      SegurosTests.Link(sp.NavBarItem18)
                                  End Sub)
        Dim m As String = String.Join("|", Mensagens)
        Assert.AreEqual(1, linhas, m)
        Assert.Contains("A soma dos percentuais deve ser 100%.", Mensagens)
        Assert.AreEqual(1100D, CDec(Valor("select sum(valor) from seg_parcelas where chavefatura>0")), m)
        Assert.AreEqual(100D, CDec(Valor("select sum(valor) from com_parcelas where chavefatura>0")), m)
        ' Two split rows per producer, one per instalment, carry the 70 and 30 confirmed in the
        ' dialog.
        Assert.AreEqual(2, CInt(Valor("select count(*) from com_rateio r inner join produtores p on r.codprod=p.codprod where p.nome='CORRETORA' and r.porcentagem=70")), m)
        Assert.AreEqual(2, CInt(Valor("select count(*) from com_rateio r inner join produtores p on r.codprod=p.codprod where p.nome='PRODUTOR UM' and r.porcentagem=30")), m)
    End Sub

    ' Two producers with a percentage typed for the first only, and the grade box ticked with no
    ' grade on file: the invoice is saved with the commission of the first producer.
    <Test>
    Public Sub FaturaComPercentualSoDoPrimeiroProdutorESemGradeGravaAComissao()
        Dim ini As frmInicial = SegurosTests.Abrir()
        SegurosTests.NovaPropostaRE(ini)
        SegurosTests.NaPasta(ini, Sub(sp)
                                      AoAbrir("frmFaturas", Sub(f)
                                                                AoAbrir("frmFaturaDetalhe", Sub(d)
                                                                                                Dim fd As frmFaturaDetalhe = CType(d, frmFaturaDetalhe)
                                                                                                fd.cmbCheck.Properties.Items(1).CheckState = CheckState.Checked
                                                                                                fd.txtQtd.Text = "2"
                                                                                                ' The grade box is ticked, and only prod01 is set in
                                                                                                ' each row, with no comissao value.
                                                                                                fd.chkGrade.Checked = True
                                                                                                fd.cmdOk.PerformClick()
                                                                                                For Each r As DataRow In fd.DsDevSeguros.fatura_detalhe.Rows
                                                                                                    r("dtvenc") = Today.AddMonths(CInt(r("parcela")))
                                                                                                    r("dtcomissao") = Today.AddMonths(CInt(r("parcela")))
                                                                                                    r("vlparcela") = 550 : r("parcelacalculo") = 500 : r("prod01") = 10
                                                                                                Next
                                                                                                Respostas.Enqueue(DialogResult.Yes)
                                                                                                fd.cmdSalvar.PerformClick()
                                                                                            End Sub)
                                                                ClientesTests.Clicar(CType(f, frmFaturas).cmdIncluir)
                                                                f.Close()
                                                            End Sub)
                                      sp.GridView1.FocusedRowHandle = 0
                                      SegurosTests.Link(sp.NavBarItem18)
                                  End Sub)
        Dim m As String = String.Join("|", Mensagens)
        ' Both instalments must give the first producer 100 percent, with 50 of commission each:
        ' 100 in all.
        Assert.AreEqual(2, CInt(Valor("select count(*) from com_rateio r inner join produtores p on r.codprod=p.codprod where p.nome='CORRETORA' and r.porcentagem=100")), m)
        Assert.AreEqual(100D, CDec(Valor("select sum(valor) from com_parcelas where chavefatura>0")), m)
    End Sub

End Class
