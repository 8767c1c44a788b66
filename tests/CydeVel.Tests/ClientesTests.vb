' Clients, the digital archive, pendências and agenda (jobs B, C and F of jobs.md), from frmInicial.
Imports System.Reflection

''' <summary>
''' Drives frmInicial's client features through its real forms, the way a user would. Each test
''' follows the same steps: open the start form with Abrir, use AoAbrir to register a handler for
''' each dialog that will pop up, then trigger the menu item or button that opens it. Afterwards it
''' checks the database through Valor, the grids, the printed text and the collected Mensagens.
''' Menu, Clicar and Digitar fake user input: they call protected event methods through reflection
''' and force data bindings to write. So a handler must be registered before the click that opens
''' its form. NovoCliente builds a client that most tests reuse, and answers to confirmation prompts
''' are queued in Respostas ahead of the action that asks them.
''' </summary>
<TestFixture>
Public Class ClientesTests

    ' Clicks the menu item of that tag in any list of the form, as a user does.
    Friend Shared Sub Menu(ByVal tela As Control, ByVal tag As String)
        ' The search is depth first through the control tree. A ListView matches only if one of
        ' its items has exactly this tag. A control that is not a matching list is searched as a
        ' container.
        For Each c As Control In tela.Controls
            ' CStr lets items with non-string tags still be compared as text against the requested
            ' tag.
            If TypeOf c Is ListView AndAlso CType(c, ListView).Items.Cast(Of ListViewItem)().Any(Function(i) CStr(i.Tag) = tag) Then
                For Each i As ListViewItem In CType(c, ListView).Items
                    ' Only the matching item is left selected, so the list's click handler sees
                    ' that one item as its selection. For example, with "lstClienteNovo", every
                    ' other item is deselected.
                    i.Selected = (CStr(i.Tag) = tag)
                Next
                ' Lists are clicked with a mouse event, because Clicar picks OnMouseClick for a
                ' ListView.
                Clicar(c)
                Exit Sub
            End If
            ' Nested panels and tab pages are searched the same way until a list holding the tag
            ' is found.
            Menu(c, tag)
        Next
    End Sub

    Friend Shared Sub Clicar(ByVal c As Control)
        ' ListView handlers here answer the mouse click, and every other control gets the plain
        ' click.
        Dim nome As String = If(TypeOf c Is ListView, "OnMouseClick", "OnClick")
        ' A single left-button click at the origin is enough for a handler that only reads the
        ' selection.
        Dim arg As EventArgs = If(TypeOf c Is ListView, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0), EventArgs.Empty)
        ' OnClick and OnMouseClick are protected, so they are found on Control through reflection.
        ' Invoke dispatches to the control's own override, so its Click handlers run as for a real
        ' click.
        GetType(Control).GetMethod(nome, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {arg})
        Ocioso()
    End Sub

    ' Types into a field and leaves it (its bindings take the value, as on leaving the field).
    Friend Shared Sub Digitar(ByVal c As Control, ByVal texto As Object)
        ' Each enclosing WinForms TabPage is made the selected page of its parent, so the field is
        ' on a shown page before its value is set. DevExpress tab pages are not TabPage, so
        ' callers such as NovoCliente switch those themselves.
        Dim pai As Control = c
        Do While pai IsNot Nothing
            If TypeOf pai Is TabPage Then CType(pai.Parent, TabControl).SelectedTab = CType(pai, TabPage)
            pai = pai.Parent
        Loop
        ' For a LookUpEdit the value is a row index, not text. Digitar(fc.LookUpEdit4, 1) picks
        ' its second row.
        If TypeOf c Is DevExpress.XtraEditors.LookUpEdit Then
            CType(c, DevExpress.XtraEditors.LookUpEdit).ItemIndex = texto
        ElseIf TypeOf texto Is Date Then
            CType(c, DevExpress.XtraEditors.DateEdit).DateTime = texto
        Else
            ' Other values are assigned as text, converted implicitly from Object.
            c.Text = texto
        End If
        ' WriteValue pushes the control's value into its data source now, as leaving the field
        ' would. Without it, the bound row could still hold the old value when a save button reads
        ' it.
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    ' frmInicial with the brokerage's name in the preferences, as the options ask for it
    ' (frmPreferencias itself stops under Mono at its WebBrowser logo previews).
    Friend Shared Function Abrir() As frmInicial
        ' The start form comes first. The preference, producer and pendency-type setup below then
        ' runs on top of it.
        Dim ini As frmInicial = AbrirInicial()
        ' The name is written both to the table and to the already loaded dsParametros row. The
        ' in-memory copy does not see the update by itself.
        Valor("update parametros set nome='CORRETORA MODELO'")
        dsParametros.Tables("parametros").Rows(0)("nome") = "CORRETORA MODELO"
        ' The outer handler runs when frmProdutores opens. It first registers the handler for the
        ' producer form, then clicks the menu item that opens that form, so exactly one producer
        ' is entered and confirmed.
        AoAbrir("frmProdutores", Sub(f)
                                     AoAbrir("frmProdutoresFicha", Sub(d)
                                                                       CType(d, frmProdutoresFicha).txtNome.Text = "PRODUTOR UM"
                                                                       CType(d, frmProdutoresFicha).cmdConfirma.PerformClick()
                                                                   End Sub)
                                     Menu(f, "lstProdutorNovo")
                                     ' Closing the producers screen lets the Menu call below
                                     ' return.
                                     CType(f, frmProdutores).cmdVoltar.PerformClick()
                                 End Sub)
        Menu(ini, "lstProdutores")
        ' One pendency type is entered and the screen closed. This gives the pendency tests a type
        ' to use.
        AoAbrir("frmTipoPendencia", Sub(f)
                                        CType(f, frmTipoPendencia).txtDescricao.Text = "RETORNO"
                                        CType(f, frmTipoPendencia).cmdIncluir.PerformClick()
                                        CType(f, frmTipoPendencia).cmdVoltar.PerformClick()
                                    End Sub)
        Menu(ini, "lstTipoPendencia")
        ' Messages raised during setup are dropped, so each test asserts only what its own actions
        ' produced.
        Mensagens.Clear()
        Return ini
    End Function

    ' The address that frmEnderecoDev completes from the CEP, confirmed, when the dialog opens.
    Friend Shared Sub EnderecoPeloCEP()
        ' Nothing happens now. The handler waits for the next frmEnderecoDev, which NovoCliente
        ' and the demo test open through the address button.
        AoAbrir("frmEnderecoDev", Sub(d)
                                      Dim en As frmEnderecoDev = CType(d, frmEnderecoDev)
                                      en.txtCEP.Text = "01310-100"
                                      ' The CEP button goes through Clicar, so its Click handlers
                                      ' run and Ocioso follows before the number is typed over the
                                      ' completed address.
                                      Clicar(en.cmdCompletarCEP)
                                      en.txtNumero.Text = "900"
                                      ' SimpleButton1 confirms the dialog, and the address is
                                      ' handed back to the ficha.
                                      en.SimpleButton1.PerformClick()
                                  End Sub)
    End Sub

    ' A client entered through frmFichaCliente from "Cliente Novo", with the phone, e-mail and the
    ' address that the CEP fills in.
    Friend Shared Sub NovoCliente(ByVal ini As frmInicial, ByVal nome As String, Optional ByVal codigo As String = "101", Optional ByVal contatos As Boolean = True)
        ' The whole client entry happens inside this handler. The Menu call at the end opens the
        ' ficha, and it returns after the handler has saved.
        AoAbrir("frmFichaCliente", Sub(f)
                                       Dim fc As frmFichaCliente = CType(f, frmFichaCliente)
                                       Digitar(fc.TextEdit1, nome)
                                       ' The code defaults to "101", so a second client in the
                                       ' same test must pass another code, such as "102".
                                       Digitar(fc.txtCodigo, codigo)
                                       fc.optMasculino.Checked = True
                                       Digitar(fc.LookUpEdit4, 1)
                                       ' With contatos False, the client is saved with name, code,
                                       ' sex and lookup only. There is one Yes queued for the save
                                       ' prompt, and no address, phone or e-mail rows.
                                       If Not contatos Then
                                           Respostas.Enqueue(DialogResult.Yes)
                                           fc.cmdSalvar.PerformClick()
                                           Exit Sub
                                       End If
                                       ' Each dialog handler is registered just before the button
                                       ' that opens it. The address handler must be in place
                                       ' before cmdIncluirEndereco.
                                       EnderecoPeloCEP()
                                       ' The DevExpress tabs are switched by hand because Digitar
                                       ' only selects WinForms TabPage parents.
                                       fc.XtraTabControl1.SelectedTabPage = fc.XtraTabPage2
                                       fc.cmdIncluirEndereco.PerformClick()
                                       AoAbrir("frmTelefone", Sub(d)
                                                                  CType(d, frmTelefone).txtFones.Text = "(11) 5555-1234"
                                                                  CType(d, frmTelefone).SimpleButton1.PerformClick()
                                                              End Sub)
                                       fc.XtraTabControl2.SelectedTabPage = fc.XtraTabPage4
                                       ' The phone and e-mail buttons go through Clicar, so their
                                       ' Click handlers run with Ocioso afterwards, as for the CEP
                                       ' button.
                                       Clicar(fc.cmdIncluirTelefone)
                                       AoAbrir("frmInternet", Sub(d)
                                                                  CType(d, frmInternet).txtInternet.Text = "cliente@exemplo.com"
                                                                  CType(d, frmInternet).SimpleButton1.PerformClick()
                                                              End Sub)
                                       fc.XtraTabControl2.SelectedTabPage = fc.XtraTabPage5
                                       Clicar(fc.cmdIncluirInternet)
                                       ' This Yes answers the confirmation that the save button
                                       ' asks.
                                       Respostas.Enqueue(DialogResult.Yes)
                                       fc.cmdSalvar.PerformClick()
                                   End Sub)
        Menu(ini, "lstClienteNovo")
    End Sub

    <Test>
    Public Sub ClienteNovoComEnderecoPorCEPFoneEEmailApareceNaLista()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        ' The joined Mensagens is the failure text, so a refused save shows what the form said.
        Assert.AreEqual("FULANO DE TAL", Valor("select nome from clientes"), String.Join("|", Mensagens))
        ' codcli is pasted into the queries below. It identifies the new client's address, phone
        ' and e-mail rows.
        Dim codcli As Object = Valor("select codcli from clientes")
        ' The street name is expected to come from the CEP completion in EnderecoPeloCEP, not from
        ' anything typed.
        Assert.AreEqual("PAULISTA", Valor("select logradouro from enderecoscliente where codcli=" & codcli))
        Assert.AreEqual("01310-100", Valor("select cep from enderecoscliente where codcli=" & codcli))
        Assert.AreEqual("(11) 5555-1234", Valor("select telefone from fonescliente where codcli=" & codcli))
        Assert.AreEqual("cliente@exemplo.com", Valor("select internet from internetcliente where codcli=" & codcli))
        ' The start form's grid must list the new client without a manual refresh.
        Assert.AreEqual(1, ini.GridView1.RowCount)
    End Sub

    <Test>
    Public Sub PendenciaEnviadaApareceParaODestinatarioERecebeHistorico()
        Dim ini As frmInicial = Abrir()
        AoAbrir("frmIncluirPendencia", Sub(f)
                                           Dim p As frmIncluirPendencia = CType(f, frmIncluirPendencia)
                                           ' The first confirm has no recipient checked. It must
                                           ' be refused with the message asserted below, leaving
                                           ' the dialog open for the second attempt.
                                           p.cmdConfirma.PerformClick()
                                           p.cmbCheck.Properties.Items(0).CheckState = CheckState.Checked
                                           p.txtDescricao.Text = "Ligar para o cliente"
                                           p.cmdConfirma.PerformClick()
                                       End Sub)
        ' tcmdNovo opens frmIncluirPendencia, which the handler above drives.
        ini.tcmdNovo.PerformClick()
        Assert.Contains("Selecione pelo menos um destinatário.", Mensagens)
        ' Exactly one request with status 1 must exist after the refused and the accepted confirm.
        Assert.AreEqual(1, CInt(Valor("select count(*) from pen_pedido where status=1")), String.Join("|", Mensagens))
        ' The resolve button's caption carries the count of pending requests, here 1.
        StringAssert.Contains("1", ini.tcmdResolver.Text)
        ' -1 and Nothing mark that the handler never ran, so a missing dialog fails the asserts
        ' instead of passing silently.
        Dim historico As Integer = -1
        Dim gravado As Object = Nothing
        AoAbrir("frmConsultaPendencia", Sub(f)
                                            Dim c As frmConsultaPendencia = CType(f, frmConsultaPendencia)
                                            Assert.AreEqual(1, c.GridView1.RowCount)
                                            AoAbrir("frmIncluirHistorico", Sub(h)
                                                                               CType(h, frmIncluirHistorico).txtHistorico.Text = "Cliente avisado"
                                                                               CType(h, frmIncluirHistorico).cmdConfirma.PerformClick()
                                                                           End Sub)
                                            ' cmdHistorico opens frmIncluirHistorico, so its
                                            ' handler must be registered just before.
                                            c.cmdHistorico.PerformClick()
                                            ' Read inside the handler while the form is open: the
                                            ' form's own dataset must hold the one new entry.
                                            historico = c.DsetPendencia.pen_historico.Rows.Count
                                            ' Captured before the edit, so the later assert can
                                            ' tell an insert of the first text from an edit of it.
                                            gravado = Valor("select descricao from pen_historico")
                                            ' The entry focused below the request is edited in place.
                                            wc_auxoperacao = "A"
                                            AoAbrir("frmIncluirHistorico", Sub(h)
                                                                               CType(h, frmIncluirHistorico).txtHistorico.Text = "Cliente avisado por e-mail"
                                                                               CType(h, frmIncluirHistorico).cmdConfirma.PerformClick()
                                                                           End Sub)
                                            ' The second history dialog is shown directly from
                                            ' Telas rather than through a button. With
                                            ' wc_auxoperacao set to "A", the handler's text
                                            ' replaces the existing entry.
                                            Telas.frmIncluirHistorico.ShowDialog()
                                            c.cmdVoltar.PerformClick()
                                        End Sub)
        ' tcmdResolver opens frmConsultaPendencia and runs the handler above.
        ini.tcmdResolver.PerformClick()
        Assert.AreEqual(1, historico, String.Join("|", Mensagens))
        Assert.AreEqual("Cliente avisado", gravado)
        ' After the edit, the stored description must be the new text.
        Assert.AreEqual("Cliente avisado por e-mail", Valor("select descricao from pen_historico"), String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub AgendaTelefonicaGuardaContatoEFone()
        Dim ini As frmInicial = Abrir()
        ' The agenda is shown without blocking, so the test keeps running and drives it through
        ' the Telas instance.
        ini.cmdAgendaTelefone.PerformClick()
        Dim ag As frmAgendaTelefone = Telas.frmAgendaTelefone
        AoAbrir("frmContatoManutencao", Sub(f)
                                            CType(f, frmContatoManutencao).txtNome.Text = "OFICINA BOA"
                                            CType(f, frmContatoManutencao).cmdConfirma.PerformClick()
                                        End Sub)
        ' cmdIncluir opens frmContatoManutencao, which enters one contact by name.
        ag.cmdIncluir.PerformClick()
        AoAbrir("frmIncluirTelefoneAgenda", Sub(f)
                                                CType(f, frmIncluirTelefoneAgenda).txtFones.Text = "(11) 4444-0000"
                                                CType(f, frmIncluirTelefoneAgenda).cmdConfirma.PerformClick()
                                            End Sub)
        ' The first contact row is focused, so the phone below is attached to it.
        ag.GridView1.FocusedRowHandle = 0
        Clicar(ag.cmdIncluirFone)
        ' One contact row, and one detail row in the form's dataset, show the phone was attached
        ' rather than added as a contact.
        Assert.AreEqual(1, ag.GridView1.RowCount)
        Assert.AreEqual(1, ag.SfdbDataSet.tel_det.Rows.Count, String.Join("|", Mensagens))
        Assert.AreEqual("(11) 4444-0000", Valor("select fone from tel_det"))
        ' The modeless agenda is disposed here because nothing else closes it.
        ag.Dispose()
    End Sub

    <Test>
    Public Sub ListaFiltraPeloNomeEAtalhosMostramFoneEEndereco()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        ' The second client needs its own code, 102, next to the default 101.
        NovoCliente(ini, "BELTRANO SILVA", "102")
        ini.txtCliente.Text = "BELTR"
        ' Enter is sent through the protected OnKeyPress, as a keystroke in the box. This is what
        ' applies the name filter.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ini.txtCliente, New Object() {New KeyPressEventArgs(Chr(13))})
        ' With "BELTR" only one of the two clients matches.
        Assert.AreEqual(1, ini.GridView1.RowCount)
        Dim linhas As New List(Of String)
        AoAbrir("frmAtalhosRapidos", Sub(f)
                                         Dim a As frmAtalhosRapidos = CType(f, frmAtalhosRapidos)
                                         ' Column 1 of each shortcut row is collected. The first
                                         ' batch is the phone list the form opens with.
                                         linhas.AddRange(a.DsetOutros.atalhos_rapidos.Rows.Cast(Of DataRow).Select(Function(r) r(1).ToString))
                                         ' cmdEndereco reloads the same table with addresses, and
                                         ' they are collected after the phones.
                                         a.cmdEndereco.PerformClick()
                                         linhas.AddRange(a.DsetOutros.atalhos_rapidos.Rows.Cast(Of DataRow).Select(Function(r) r(1).ToString))
                                         a.cmdVoltar.PerformClick()
                                     End Sub)
        ' cmdFones opens frmAtalhosRapidos for the focused, filtered client, who has one phone and
        ' one address.
        ini.cmdFones.PerformClick()
        ' Two lines in all: one phone from the first load and one address from the second.
        Assert.AreEqual(2, linhas.Count, String.Join("|", Mensagens) & "#" & String.Join("|", linhas))
        Assert.AreEqual("(11) 5555-1234", linhas(0))
        ' The address line joins the street with the number typed in EnderecoPeloCEP.
        StringAssert.Contains("PAULISTA 900", linhas(1))
        ' cmdTodos drops the name filter, so both clients are listed again.
        Clicar(ini.cmdTodos)
        Assert.AreEqual(2, ini.GridView1.RowCount)
    End Sub

    <Test>
    Public Sub ClienteSemSeguroEExcluidoComSeusContatos()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        ' The client must be focused because the delete item acts on the grid's focused row.
        ini.GridView1.FocusedRowHandle = 0
        ' The first prompt is answered No, so the client must survive.
        Respostas.Enqueue(DialogResult.No)
        Menu(ini, "lstExcluiCliente")
        Assert.AreEqual(1, CInt(Valor("select count(*) from clientes")))
        ' The second prompt is answered Yes. The client and its phone rows must both be gone.
        Respostas.Enqueue(DialogResult.Yes)
        Menu(ini, "lstExcluiCliente")
        Assert.AreEqual(0, CInt(Valor("select count(*) from clientes")), String.Join("|", Mensagens))
        Assert.AreEqual(0, CInt(Valor("select count(*) from fonescliente")))
        Assert.AreEqual(0, ini.GridView1.RowCount)
    End Sub

    <Test>
    Public Sub FichaRecusaClienteSemNomeESemCodigo()
        Dim ini As frmInicial = Abrir()
        AoAbrir("frmFichaCliente", Sub(f)
                                       Dim fc As frmFichaCliente = CType(f, frmFichaCliente)
                                       ' The first save has an empty name and is refused with the
                                       ' name message.
                                       fc.cmdSalvar.PerformClick()
                                       Digitar(fc.TextEdit1, "FULANO")
                                       ' The name is filled and the code cleared, so the second
                                       ' save is refused with the code message.
                                       Digitar(fc.txtCodigo, "")
                                       fc.cmdSalvar.PerformClick()
                                       ' The ficha is disposed in the handler so the Menu call
                                       ' that opened it can return after the refused saves.
                                       fc.Dispose()
                                   End Sub)
        Menu(ini, "lstClienteNovo")
        ' Exactly these two messages, in this order, must be raised, and nothing must be saved.
        Assert.AreEqual({"Nome do cliente deve ser informado.", "Código do cliente deve ser informado."}, Mensagens.ToArray())
        Assert.AreEqual(0, CInt(Valor("select count(*) from clientes")))
    End Sub

    ' The code that the screen proposes is saved as it stands; a code typed short is padded on
    ' leaving its box, saved so, and found by the search by code as typed.
    <Test>
    Public Sub CodigoPropostoGravadoECodigoDigitadoAchadoPelaBusca()
        Dim ini As frmInicial = Abrir()
        Dim proposto As String = ""
        AoAbrir("frmFichaCliente", Sub(f)
                                       Dim fc As frmFichaCliente = CType(f, frmFichaCliente)
                                       ' The proposed code is read as the form opens, before
                                       ' anything is typed. On an empty table it is "00001".
                                       proposto = fc.txtCodigo.Text
                                       Digitar(fc.TextEdit1, "FULANO DE TAL")
                                       fc.optMasculino.Checked = True
                                       Digitar(fc.LookUpEdit4, 1)
                                       ' A Yes answers the save prompt, and the proposed code is
                                       ' saved unchanged.
                                       Respostas.Enqueue(DialogResult.Yes)
                                       fc.cmdSalvar.PerformClick()
                                   End Sub)
        Menu(ini, "lstClienteNovo")
        Assert.AreEqual("00001", proposto)
        Assert.AreEqual("00001", Valor("select codigocliente from clientes where nome='FULANO DE TAL'"), String.Join("|", Mensagens))
        AoAbrir("frmFichaCliente", Sub(f)
                                       Dim fc As frmFichaCliente = CType(f, frmFichaCliente)
                                       Digitar(fc.TextEdit1, "BELTRANO SILVA")
                                       ' "501" is typed and written to the binding. The protected
                                       ' OnLostFocus then pads it, as leaving the box would.
                                       Digitar(fc.txtCodigo, "501")
                                       GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fc.txtCodigo, New Object() {EventArgs.Empty})
                                       fc.optMasculino.Checked = True
                                       Digitar(fc.LookUpEdit4, 1)
                                       Respostas.Enqueue(DialogResult.Yes)
                                       fc.cmdSalvar.PerformClick()
                                   End Sub)
        Menu(ini, "lstClienteNovo")
        AoAbrir("frmBuscaCliente", Sub(f)
                                       Dim b As frmBuscaCliente = CType(f, frmBuscaCliente)
                                       b.optCodigo.Checked = True
                                       ' The search uses the code exactly as typed, unpadded, and
                                       ' must still find the padded code on file.
                                       b.txtCodigo.Text = "501"
                                       b.cmdConfirma.PerformClick()
                                   End Sub)
        ' cmdBuscaCliente opens frmBuscaCliente, and the client found replaces the grid's
        ' contents.
        Clicar(ini.cmdBuscaCliente)
        Assert.AreEqual(1, ini.GridView1.RowCount, String.Join("|", Mensagens))
        Assert.AreEqual("BELTRANO SILVA", ini.DsDevClientes.clientes.Rows(0)("nome"))
    End Sub

    ' With codes of different lengths on file, the code proposed and the code that replaces one
    ' already in use on saving both follow the highest number, not the highest text.
    <Test>
    Public Sub CodigoNovoSegueOMaiorNumeroEntreCodigosDeTamanhosDiferentes()
        Dim ini As frmInicial = Abrir()
        ' The two codes have different lengths. As text, '9' sorts above '00010'; as numbers, 10
        ' is the highest. So the next code is 11, padded to "00011".
        Valor("insert into clientes (codcli,nome,pessoa,status,codigocliente) values (801,'CLIENTE NOVE','F',1,'9')")
        Valor("insert into clientes (codcli,nome,pessoa,status,codigocliente) values (802,'CLIENTE DEZ','F',1,'00010')")
        Dim proposto As String = ""
        AoAbrir("frmFichaCliente", Sub(f)
                                       Dim fc As frmFichaCliente = CType(f, frmFichaCliente)
                                       proposto = fc.txtCodigo.Text
                                       Digitar(fc.TextEdit1, "FULANO DE TAL")
                                       ' "00010" is already in use. On saving it is replaced by
                                       ' the next code, which is also "00011".
                                       Digitar(fc.txtCodigo, "00010")
                                       fc.optMasculino.Checked = True
                                       Digitar(fc.LookUpEdit4, 1)
                                       Respostas.Enqueue(DialogResult.Yes)
                                       fc.cmdSalvar.PerformClick()
                                   End Sub)
        Menu(ini, "lstClienteNovo")
        ' The proposal and the stored code both show the numeric maximum was used, not the text
        ' maximum.
        Assert.AreEqual("00011", proposto)
        Assert.AreEqual("00011", Valor("select codigocliente from clientes where nome='FULANO DE TAL'"), String.Join("|", Mensagens))
    End Sub

    ' Mono's file dialog: the path typed in its name box, then its Open button.
    Friend Shared Sub EscolherArquivo(ByVal d As Form, ByVal arquivo As String)
        ' Every control of the dialog is gathered with an explicit stack, so nested panels are
        ' reached without recursion.
        Dim todos As New List(Of Control)
        Dim pilha As New Stack(Of Control)(New Control() {d})
        Do While pilha.Count > 0
            Dim c As Control = pilha.Pop()
            todos.Add(c)
            For Each x As Control In c.Controls
                pilha.Push(x)
            Next
        Loop
        ' OfType also returns subclasses, so the exact type check picks a plain ComboBox. The
        ' first one in pop order gets the path.
        todos.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox)).Text = arquivo
        ' The button is matched by its caption with the accelerator ampersand removed. First
        ' throws if the dialog has no Open button.
        todos.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    <Test>
    Public Sub ArquivoDigitalDoClienteGuardaOArquivoEscolhido()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        ini.GridView1.FocusedRowHandle = 0
        ' The source file is written in the current directory, so its content can be compared with
        ' the stored copy.
        Dim arquivo As String = Path.Combine(CurDir(), "apolice.pdf")
        File.WriteAllText(arquivo, "APOLICE")
        ' The handler registers the document-type form's own handler, includes one type and closes
        ' the screen. lstDigital30 below opens it.
        AoAbrir("frmTipoDocumentoDigital", Sub(f)
                                               AoAbrir("frmDocDigitalManutencao", Sub(d)
                                                                                      CType(d, frmDocDigitalManutencao).txtNome.Text = "APÓLICE"
                                                                                      CType(d, frmDocDigitalManutencao).cmdSalvar.PerformClick()
                                                                                  End Sub)
                                               CType(f, frmTipoDocumentoDigital).cmdIncluir.PerformClick()
                                               f.Close()
                                           End Sub)
        Menu(ini, "lstDigital30")
        ' -1 and Nothing mark that the archive handler never ran.
        Dim linhas As Integer = -1, entregue As String = Nothing
        AoAbrir("frmArqDigital", Sub(f)
                                     Dim a As frmArqDigital = CType(f, frmArqDigital)
                                     AoAbrir("frmDescricaoArquivoDigital", Sub(d)
                                                                               CType(d, frmDescricaoArquivoDigital).txtDescricao.Text = "APÓLICE 2026"
                                                                               CType(d, frmDescricaoArquivoDigital).cmdIncluir.PerformClick()
                                                                           End Sub)
                                     ' This handler fills the file dialog that cmdIncluir opens
                                     ' after the description dialog, using EscolherArquivo.
                                     AoAbrir("", Sub(d) EscolherArquivo(d, arquivo))
                                     a.cmdIncluir.PerformClick()
                                     linhas = a.GridView1.RowCount
                                     ' Aberto returns what the open button hands over for opening.
                                     ' Here that is the path of the stored copy.
                                     entregue = Aberto(Sub() a.cmdAbrir.PerformClick())
                                     a.Close()
                                 End Sub)
        Menu(ini, "lstDigitalCliente")
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
        Assert.AreEqual("APÓLICE 2026", Valor("select descricao from digital where origem=30"))
        ' The stored copy sits in a documentos folder under the current directory, under a name
        ' the archive assigns, not the chosen file's name.
        Assert.AreEqual(Path.Combine(CurDir(), "documentos", "C00000001.PDF"), entregue, String.Join("|", Mensagens))
        ' The copy keeps the chosen file's content.
        Assert.AreEqual("APOLICE", File.ReadAllText(entregue))
    End Sub

    <Test>
    Public Sub ArquivoDigitalGuardadoSemTipoDeDocumentoCadastrado()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        ini.GridView1.FocusedRowHandle = 0
        Dim arquivo As String = Path.Combine(CurDir(), "apolice.pdf")
        File.WriteAllText(arquivo, "APOLICE")
        ' Same flow as the test above, but with no document type entered first.
        AoAbrir("frmArqDigital", Sub(f)
                                     AoAbrir("frmDescricaoArquivoDigital", Sub(d)
                                                                               CType(d, frmDescricaoArquivoDigital).txtDescricao.Text = "APÓLICE 2026"
                                                                               CType(d, frmDescricaoArquivoDigital).cmdIncluir.PerformClick()
                                                                           End Sub)
                                     AoAbrir("", Sub(d) EscolherArquivo(d, arquivo))
                                     CType(f, frmArqDigital).cmdIncluir.PerformClick()
                                     f.Close()
                                 End Sub)
        Menu(ini, "lstDigitalCliente")
        Assert.AreEqual("APÓLICE 2026", Valor("select descricao from digital where origem=30"), String.Join("|", Mensagens))
        ' The only message is the save confirmation, so a missing document type raises no
        ' complaint.
        CollectionAssert.AreEqual({"Confirma Gravação do Dados?"}, Mensagens)
    End Sub

    <Test>
    Public Sub AtendimentoRegistradoApareceNoHistoricoDoCliente()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        ini.GridView1.FocusedRowHandle = 0
        AoAbrir("frmAtenderCliente", Sub(f)
                                         ' The first confirm has an empty history and must raise
                                         ' the message asserted below before the filled one is
                                         ' saved.
                                         CType(f, frmAtenderCliente).cmdConfirma.PerformClick()
                                         CType(f, frmAtenderCliente).txtHistorico.Text = "Pediu cotação de seguro residencial"
                                         CType(f, frmAtenderCliente).cmdConfirma.PerformClick()
                                     End Sub)
        Menu(ini, "lstAtenderCliente")
        Dim linhas As New List(Of Integer)
        ' Both history menu items open frmAtendimentosCliente, and each must list the one record.
        For Each item As String In {"lstHistoricoAtendimento", "lstHistoricoGeral"}
            AoAbrir("frmAtendimentosCliente", Sub(f)
                                                  linhas.Add(CType(f, frmAtendimentosCliente).GridView1.RowCount)
                                                  f.Close()
                                              End Sub)
            Menu(ini, item)
        Next
        Assert.Contains("Informe o histórico do atendimento.", Mensagens)
        Assert.AreEqual({1, 1}, linhas.ToArray(), String.Join("|", Mensagens))
        Assert.AreEqual("Pediu cotação de seguro residencial", Valor("select historico from atendimentocliente"))
    End Sub

    <Test>
    Public Sub RelatoriosDeClientesImprimemListaEFones()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        Dim linhas As Integer = -1
        ' One report-choice session runs both reports. cmdPadrao opens the client list report and
        ' cmdFOnes the phone report, and their handlers are registered just before each click.
        AoAbrir("frmEscolhaRelatorio", Sub(f)
                                           Dim er As frmEscolhaRelatorio = CType(f, frmEscolhaRelatorio)
                                           AoAbrir("frmRelatorioClientes", Sub(d)
                                                                               Dim r As frmRelatorioClientes = CType(d, frmRelatorioClientes)
                                                                               ' The grid is filtered first, so the row count read
                                                                               ' next reflects the single client.
                                                                               Clicar(r.cmdFiltrar)
                                                                               linhas = r.GridView1.RowCount
                                                                               Clicar(r.cmdImprimir)
                                                                               d.Close()
                                                                           End Sub)
                                           Clicar(er.cmdPadrao)
                                           AoAbrir("frmClientesFones", Sub(d)
                                                                           Clicar(CType(d, frmClientesFones).cmdImprimir)
                                                                           d.Close()
                                                                       End Sub)
                                           Clicar(er.cmdFOnes)
                                           f.Close()
                                       End Sub)
        Menu(ini, "lstRelatorioClientes")
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
        ' Everything printed in the test is collected, so the client's name and phone must both
        ' appear.
        Dim txt As String = Cenario.Impressos()
        StringAssert.Contains("FULANO DE TAL", txt)
        StringAssert.Contains("(11) 5555-1234", txt)
    End Sub

    <Test>
    Public Sub RelatorioDeClientesComCampoExtraSemCamposConfiguradosListaOsClientes()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        Dim linhas As Integer = -1
        AoAbrir("frmEscolhaRelatorio", Sub(f)
                                           AoAbrir("frmRelatorioClientes", Sub(d)
                                                                               Dim r As frmRelatorioClientes = CType(d, frmRelatorioClientes)
                                                                               ' The extra-field option is on, but no extra fields
                                                                               ' are configured, and the list must still show the
                                                                               ' one client.
                                                                               r.chkExtra.Checked = True
                                                                               Clicar(r.cmdFiltrar)
                                                                               linhas = r.GridView1.RowCount
                                                                               d.Close()
                                                                           End Sub)
                                           Clicar(CType(f, frmEscolhaRelatorio).cmdPadrao)
                                           f.Close()
                                       End Sub)
        Menu(ini, "lstRelatorioClientes")
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub BuscaDetalhadaPeloNomeFiltraAListaERecusaNomeVazio()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        NovoCliente(ini, "BELTRANO SILVA", "102")
        AoAbrir("frmBuscaCliente", Sub(f)
                                       Dim b As frmBuscaCliente = CType(f, frmBuscaCliente)
                                       b.optNome.Checked = True
                                       ' The first confirm with an empty name is refused, and the
                                       ' dialog stays open for the second attempt.
                                       b.cmdConfirma.PerformClick()
                                       b.txtNome.Text = "BELTR"
                                       b.cmdConfirma.PerformClick()
                                   End Sub)
        Clicar(ini.cmdBuscaCliente)
        Assert.Contains("Informe parte do nome do cliente.", Mensagens)
        Assert.AreEqual(1, ini.GridView1.RowCount)
        Assert.AreEqual("BELTRANO SILVA", ini.DsDevClientes.clientes.Rows(0)("nome"))
    End Sub

    <Test>
    Public Sub BuscaPeloCPFDigitadoComEspacosAntesAchaOCliente()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL", "101", False)
        ' The CPF is stored formatted. The search below types digits only, with leading spaces,
        ' and must still match.
        Valor("update clientes set cpf='123.456.789-09'")
        AoAbrir("frmBuscaCliente", Sub(f)
                                       Dim b As frmBuscaCliente = CType(f, frmBuscaCliente)
                                       b.optCPFCNPJ.Checked = True
                                       b.txtCPFCNPJ.Text = "  12345678909"
                                       b.cmdConfirma.PerformClick()
                                   End Sub)
        Clicar(ini.cmdBuscaCliente)
        Assert.AreEqual(1, ini.GridView1.RowCount, String.Join("|", Mensagens))
        Assert.AreEqual("FULANO DE TAL", ini.DsDevClientes.clientes.Rows(0)("nome"))
    End Sub

    ' The evaluation version: no CEP completion, and no client beyond the 21st (a count equal to
    ' the limit of 20 still passes).
    <Test>
    Public Sub VersaoDemoRecusaCEPEClienteAlemDoLimite()
        Dim ini As frmInicial = Abrir()
        ' wl_demo is shared state, so it is reset in Finally and later tests do not run as the
        ' demo version.
        wl_demo = True
        Try
            ' 21 saves. Before the 21st, 20 clients are on file, which still equals the limit, so
            ' all 21 are saved.
            For i As Integer = 1 To 21
                NovoCliente(ini, "CLIENTE " & i, CStr(100 + i), False)
            Next
            Assert.AreEqual(21, CInt(Valor("select count(*) from clientes")), String.Join("|", Mensagens))
            ' The 22nd attempt is refused when the ficha is opened from the menu. No handler is
            ' registered for it.
            Menu(ini, "lstClienteNovo")
            ' The CEP completion is refused in the demo. The handler closes the address dialog
            ' opened below.
            AoAbrir("frmEnderecoDev", Sub(d)
                                          CType(d, frmEnderecoDev).txtCEP.Text = "01310-100"
                                          Clicar(CType(d, frmEnderecoDev).cmdCompletarCEP)
                                          d.Close()
                                      End Sub)
            ' The ficha is shown from Telas so its address button can open frmEnderecoDev while
            ' the demo flag is still set.
            Dim ficha As frmFichaCliente = Telas.frmFichaCliente
            ficha.Show()
            ficha.XtraTabControl1.SelectedTabPage = ficha.XtraTabPage2
            ficha.cmdIncluirEndereco.PerformClick()
            ficha.Dispose()
        Finally
            wl_demo = False
        End Try
        ' Exactly two refusals: one for the extra client and one for the CEP completion.
        Assert.AreEqual(2, Mensagens.Where(Function(m) m.Contains("apenas para avaliação") OrElse m = "Opção disponível apenas na versão completa do sistema.").Count(), String.Join("|", Mensagens))
        Assert.AreEqual(21, CInt(Valor("select count(*) from clientes")))
    End Sub

    <Test>
    Public Sub EmailAbreOProgramaDeEmailComOEnderecoPadraoERecusaClienteSemEmail()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "SEM EMAIL", "102", False)
        ini.GridView1.FocusedRowHandle = 0
        ' Setup messages are dropped, so only the e-mail refusal is compared.
        Mensagens.Clear()
        Clicar(ini.cmdEnviarEmail)
        ' A client without a default e-mail is refused with this one message.
        Assert.AreEqual({"Cliente não tem email padrão cadastrado."}, Mensagens.ToArray())
        NovoCliente(ini, "FULANO DE TAL")
        ' The second client is focused by name, since the grid now holds two rows.
        CadastrosTests.Foca(ini.GridView1, "nome", "FULANO DE TAL")
        ' Aberto captures what the form hands over for opening: a mailto address built from the
        ' client's default e-mail.
        Assert.AreEqual("mailto:cliente@exemplo.com", Aberto(Sub() Clicar(ini.cmdEnviarEmail)), String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub FichaAbreSoParaConsultaEImprimeOCliente()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        ini.GridView1.FocusedRowHandle = 0
        Mensagens.Clear()
        Dim nome As String = Nothing, salvar As Boolean = True
        ' The view-only ficha is opened from the view list. Its save button must be disabled, and
        ' opening it must raise no message.
        Cenario.Menu(Of frmFichaCliente)(ini.lstView, "lstVerCliente", Sub(f)
                                                                         nome = f.TextEdit1.Text
                                                                         salvar = f.cmdSalvar.Enabled
                                                                         f.cmdVoltar.PerformClick()
                                                                     End Sub)
        Assert.AreEqual("FULANO DE TAL", nome)
        Assert.IsFalse(salvar)
        Assert.IsEmpty(Mensagens)
        ' The print item prints the focused client's record under the header checked below.
        Menu(ini, "lstImprimirFicha")
        Dim txt As String = Cenario.Impressos()
        StringAssert.Contains("FICHA DO CLIENTE", txt, String.Join("|", Mensagens))
        StringAssert.Contains("FULANO DE TAL", txt)
    End Sub

    ' The score lists the client's insurances with their count of claims; the map shows the client's
    ' address in the desktop's browser (xdg-open), says so where there is none, and needs an address.
    <Test>
    Public Sub ScoreListaOsSegurosDoClienteEMapaRecusaClienteSemEndereco()
        ' SegurosTests sets up a client with one insurance and one claim, and the empty
        ' customization keeps its defaults.
        Dim ini As frmInicial = SegurosTests.Abrir()
        SegurosTests.NovoSinistro(ini, Sub(it)
                                       End Sub)
        Dim linhas As Integer = -1, totais As String = Nothing
        Cenario.Menu(Of frmScore)(ini.lstView, "lstScore", Sub(f)
                                                              linhas = f.GridView1.RowCount
                                                              ' The labels are joined so a single assert checks
                                                              ' both totals.
                                                              totais = f.lblApolices.Text & "|" & f.lblSinistros.Text
                                                              f.cmdImprimir.PerformClick()
                                                          End Sub)
        Assert.AreEqual(1, linhas, String.Join("|", Mensagens))
        Assert.AreEqual("Seguros: 1|Sinistros: 1", totais)
        StringAssert.Contains("SEGURADORA UM", Cenario.Impressos())
        Mensagens.Clear()
        ' Called without Aberto, the launch fails here, so the form's own failure message is what
        ' gets checked.
        Menu(ini, "lstMapa")
        Assert.AreEqual({"Não foi possível abrir seu navegador."}, Mensagens.ToArray())
        ' The map address is the client's default address, joined with spaces and escaped with
        ' Uri.EscapeDataString.
        Assert.AreEqual("https://www.google.com/maps/search/?api=1&query=" & Uri.EscapeDataString("AVENIDA PAULISTA 900 BELA VISTA SÃO PAULO SP"), Aberto(Sub() Menu(ini, "lstMapa")), String.Join("|", Mensagens))
        NovoCliente(ini, "SEM ENDERECO", "102", False)
        ' The new client without an address is focused by name, since the grid holds two clients.
        CadastrosTests.Foca(ini.GridView1, "nome", "SEM ENDERECO")
        Mensagens.Clear()
        Menu(ini, "lstMapa")
        Assert.AreEqual({"Cliente não tem endereço cadastrado."}, Mensagens.ToArray())
    End Sub

    ' A correspondence envelope with the client's default address, on an envelope type entered in
    ' the mailing options; a client without an address gets none.
    <Test>
    Public Sub EnvelopeImprimeOEnderecoDoClienteERecusaClienteSemEndereco()
        Dim ini As frmInicial = Abrir()
        ' One envelope type is entered from the mailing list so that the envelope dialog has
        ' something to select.
        Cenario.Menu(Of frmTipoEnvelope)(ini.lstMalaDireta, "lstTipoEnvelope", Sub(f)
                                                                                  f.cmdIncluir.PerformClick()
                                                                                  f.txtDescricao.Text = "OFICIO" : f.numLargura.Value = 229 : f.numAltura.Value = 114
                                                                                  f.cmdGravar.PerformClick()
                                                                              End Sub)
        NovoCliente(ini, "SEM ENDERECO", "102", False)
        ini.GridView1.FocusedRowHandle = 0
        Mensagens.Clear()
        ' For a client without an address, printing is refused before any envelope selection. No
        ' frmSelecionaEnvelope handler is registered.
        Cenario.Menu(Of frmBuscaEnvelope)(ini.lstView, "lstEnvelope", Sub(f) f.cmdImprimir.PerformClick())
        Assert.AreEqual({"Cliente sem endereço cadastrado."}, Mensagens.ToArray())
        NovoCliente(ini, "FULANO DE TAL")
        CadastrosTests.Foca(ini.GridView1, "nome", "FULANO DE TAL")
        Cenario.Menu(Of frmBuscaEnvelope)(ini.lstView, "lstEnvelope", Sub(f)
                                                                         ' For the client with an address, the selection
                                                                         ' dialog is confirmed with the one envelope type
                                                                         ' entered above.
                                                                         AoAbrir("frmSelecionaEnvelope", Sub(a) CType(a, frmSelecionaEnvelope).cmdConfirma.PerformClick())
                                                                         f.cmdImprimir.PerformClick()
                                                                     End Sub)
        Dim txt As String = Cenario.Impressos()
        StringAssert.Contains("FULANO DE TAL", txt, String.Join("|", Mensagens))
        ' The printed envelope must carry the name, the street with its number, and the CEP.
        StringAssert.Contains("PAULISTA 900", txt)
        StringAssert.Contains("01310-100", txt)
    End Sub

End Class
