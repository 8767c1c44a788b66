' Registers (jobs L1-L15): each list opened from frmInicial as a user does, its rows added, altered
' and deleted through its screens, and the refusals those screens make.
Imports System.Runtime.ExceptionServices
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Each test starts in Preparar from a fresh copy of the upgraded data folder that
''' Ambiente.AbrirInicial makes, so rows saved by one test never reach another. Screens are driven
''' as a user drives them: a click reaches a menu list's handler, and the dialog it opens is
''' answered by an action queued with AoAbrir. Message boxes are recorded in Mensagens and answered
''' from Respostas, with OK when that queue is empty.
''' </summary>
<TestFixture>
Public Class CadastrosTests

    ''' <summary>
    ''' A count(*) always yields one integer row. A query that finds no row makes ExecuteScalar
    ''' return Nothing, which CInt turns into 0. A DBNull result, such as a null id_importacao,
    ''' makes CInt throw instead.
    ''' </summary>
    Friend Shared Function Conta(ByVal sql As String) As Integer
        Return CInt(Valor(sql))
    End Function

    ''' <summary>
    ''' Looks up a property by name, public or not, and returns its value as Object, so callers use
    ''' late binding such as M(f, "cmdOk").PerformClick(). Designer controls declared WithEvents in
    ''' VB are reached through properties, which is why a property lookup finds them. A misspelt
    ''' name gives Nothing from GetProperty, and GetValue then throws a NullReferenceException.
    ''' </summary>
    Friend Shared Function M(ByVal f As Object, ByVal nome As String) As Object
        Return f.GetType().GetProperty(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>
    ''' Pumps messages both before and after the click, so that queued work (BeginInvoke calls and
    ''' Idle handlers) has run before the button acts and again before the test reads the screen. A
    ''' click such as cmdVoltar can close and dispose f, and then only the first pump runs.
    ''' </summary>
    Friend Shared Sub Clica(ByVal f As Form, ByVal botao As String)
        Ocioso()
        M(f, botao).PerformClick()
        If Not f.IsDisposed Then Ocioso()
    End Sub

    ''' <summary>
    ''' Walks the visible row handles 0 to RowCount-1 and compares each cell's trimmed text with
    ''' valor; appending "" turns a Nothing cell into "". Only the first match gets the focus, so a
    ''' duplicate further down is never reached. If no row matches, the test fails with the value in
    ''' the message. In a filtered grid only the rows that pass the filter are searched.
    ''' </summary>
    Friend Shared Sub Foca(ByVal gv As GridView, ByVal campo As String, ByVal valor As String)
        For h As Integer = 0 To gv.RowCount - 1
            If Trim(gv.GetRowCellValue(h, campo) & "") = valor Then gv.FocusedRowHandle = h : Exit Sub
        Next
        Assert.Fail("linha " & valor & " não está na grade")
    End Sub

    ' Fills a maintenance dialog's box and confirms it.
    Friend Shared Function Caixa(ByVal nome As String, ByVal botao As String) As Action(Of Form, String)
        ' Returns the fill-and-confirm step as a delegate, so it can be handed to Ciclo as
        ' preenche or called on the spot. For example, Caixa("txtRamo", "cmdSalvar")(d, "NOVO
        ' TESTE") sets d.txtRamo.Text and clicks d.cmdSalvar. No message pumping happens between
        ' the two steps.
        Return Sub(f, t)
                   M(f, nome).Text = t
                   M(f, botao).PerformClick()
               End Sub
    End Function

    ' Selects item tag in form origem's list and clicks it.
    Friend Shared Sub Clique(ByVal origem As Form, ByVal lista As String, ByVal tag As String, Optional ByVal handler As String = Nothing)
        ' The ListView is found by name on origem, and the Object from M is converted by late
        ' binding.
        Dim lv As ListView = M(origem, lista)
        For Each it As ListViewItem In lv.Items
            ' Every item is set: the one whose Tag matches is selected and all others are cleared,
            ' so the handler sees a single selection. If no tag matches, nothing is selected.
            it.Selected = (CStr(it.Tag) = tag)
        Next
        ' Calls the form's private handler directly, by default lista & "_MouseClick" unless
        ' handler names another, passing lv as sender and a left single click at 0,0.
        ' Ambiente.Escolher raises Control.OnMouseClick instead. If the handler opens a dialog
        ' with ShowDialog, Invoke returns only after that dialog closes. In the meantime
        ' Ambiente's timer runs the queued AoAbrir actions and answers the boxes. An exception
        ' thrown by the handler reaches the caller wrapped in a TargetInvocationException.
        origem.GetType().GetMethod(If(handler, lista & "_MouseClick"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(origem, New Object() {lv, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Ocioso()
    End Sub

    ' Clicks item tag of origem's list and runs acao on screen tela when it opens; closes it after.
    Friend Shared Sub Abre(ByVal origem As Form, ByVal lista As String, ByVal tag As String, ByVal tela As String, ByVal acao As Action(Of Form), Optional ByVal handler As String = Nothing)
        ' The action must be queued before the click, because the screen opens inside Clique. erro
        ' and aberta are read only after Clique returns, so the action is seen only when the
        ' screen's own loop ran it before the click came back, as with a screen shown by
        ' ShowDialog.
        Dim erro As Exception = Nothing, aberta As Boolean = False
        ' Ambiente runs the action through BeginInvoke from the dialog's message loop. An
        ' exception there, NUnit's failed assertions included, would escape into that loop, so it
        ' is caught and kept for the test thread.
        AoAbrir(tela, Sub(f)
                          aberta = True
                          Try
                              acao(f)
                          Catch ex As Exception
                              erro = ex
                          End Try
                          ' The screen is closed if the action left it open, so that the modal
                          ' call inside Clique can return. A screen that the action already
                          ' confirmed or closed is disposed or hidden and is left alone.
                          If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                      End Sub)
        Clique(origem, lista, tag, handler)
        ' Rethrows the action's exception on the test thread with its original stack, so a failed
        ' assertion inside a dialog fails the test at its real line.
        If erro IsNot Nothing Then ExceptionDispatchInfo.Capture(erro).Throw()
        ' aberta stays False when the click never opened the screen. The queued action then stays
        ' in Ambiente's list until the next Entrar clears it. The failure message carries
        ' Mensagens, which usually holds the refusal the program showed instead.
        Assert.IsTrue(aberta, tag & " abre " & tela & " " & String.Join("|", Mensagens))
    End Sub

    ''' <summary>
    ''' Uses the default frmInicial instance that Preparar opened, as the root of every chain of
    ''' screens.
    ''' </summary>
    Friend Shared Sub PeloInicial(ByVal lista As String, ByVal tag As String, ByVal tela As String, ByVal acao As Action(Of Form), Optional ByVal handler As String = Nothing)
        Abre(Telas.frmInicial, lista, tag, tela, acao, handler)
    End Sub

    ' A new insurer through frmSeguradoras' record form, as L2 does; a refused one is left by Cancela,
    ' and the list by Voltar.
    Private Shared Sub NovaSeguradora(ByVal nome As String, ByVal cnpj As String)
        ' Two nested Abre calls: the record dialog opens inside the list dialog, and the inner one
        ' has finished before Voltar closes the list.
        PeloInicial("lstVAuxGerais", "lstSeguradoras", "frmSeguradoras", Sub(f)
                                                                             Abre(f, "lstView", "lstSeguradoraNova", "frmSeguradorasFicha", Sub(d)
                                                                                                                                                 M(d, "txtCNPJ").Text = cnpj
                                                                                                                                                 Caixa("txtDescricao", "cmdConfirma")(d, nome)
                                                                                                                                                 ' A confirmation that the program accepts closes the
                                                                                                                                                 ' record screen, and then d is disposed. A refused
                                                                                                                                                 ' one (an invalid CNPJ, say) leaves it open, and
                                                                                                                                                 ' Cancela is needed so that the list's modal call
                                                                                                                                                 ' returns.
                                                                                                                                                 If Not d.IsDisposed Then M(d, "cmdCancela").PerformClick()
                                                                                                                                             End Sub)
                                                                             Clica(f, "cmdVoltar")
                                                                         End Sub)
    End Sub

    ' Two addresses (the first completed from its CEP), two phones and two e-mails through a record
    ' screen's buttons and the program's dialogs for them.
    Private Shared Sub Contatos(ByVal d As Form)
        ' The first address comes through this call from ClientesTests. ConfereContatos later
        ' expects it to read PAULISTA 900.
        ClientesTests.EnderecoPeloCEP()
        Clica(d, "cmdIncluirEndereco")
        ' Queued for the second cmdIncluirEndereco click only; each AoAbrir entry is used by a
        ' single opening. Later ConfereContatos expects this address's type code 2 to join
        ' apoioendereco as COMERCIAL.
        AoAbrir("frmEnderecoDev", Sub(x)
                                      Dim en As frmEnderecoDev = CType(x, frmEnderecoDev)
                                      en.cmbTipoEndereco.EditValue = 2
                                      en.txtCEP.Text = "04538-133"
                                      en.txtLogradouro.Text = "FARIA LIMA"
                                      en.txtCidade.Text = "SAO PAULO"
                                      Caixa("txtNumero", "SimpleButton1")(x, "3477")
                                  End Sub)
        Clica(d, "cmdIncluirEndereco")
        ' A new dialog action is queued before every click, because each entry is removed when its
        ' dialog opens. Two rows are kept in each of the three lists, which AlteraContatos checks.
        For Each t As String In {"(11) 1111-1111", "(11) 2222-2222"}
            AoAbrir("frmTelefone", Sub(x) Caixa("txtFones", "SimpleButton1")(x, t))
            Clica(d, "cmdIncluirTelefone")
        Next
        For Each t As String In {"primeiro@teste.example", "segundo@teste.example"}
            AoAbrir("frmInternet", Sub(x) Caixa("txtInternet", "SimpleButton1")(x, t))
            Clica(d, "cmdIncluirInternet")
        Next
        ' Saves the record, which disposes or hides the screen, so Abre's closing step does
        ' nothing.
        Clica(d, "cmdConfirma")
    End Sub

    ' On the record screen again: the second address and phone altered, the second e-mail checked as
    ' the default, the first of each deleted.
    Private Shared Sub AlteraContatos(ByVal d As Form)
        ' GridView1 to GridView3 stand for the address, phone and internet grids, in the order
        ' that listas below and the Alterar buttons use.
        Dim gv = Function(n As Integer) CType(M(d, "GridView" & n), GridView)
        ' Two rows in each grid, as Contatos left them; otherwise the focus on handle 1 below
        ' would point at nothing.
        Assert.AreEqual({2, 2, 2}, {gv(1).RowCount, gv(2).RowCount, gv(3).RowCount})
        gv(1).FocusedRowHandle = 1
        AoAbrir("frmEnderecoDev", Sub(x) Caixa("txtNumero", "SimpleButton1")(x, "100"))
        Clica(d, "cmdAlterarEndereco")
        gv(2).FocusedRowHandle = 1
        AoAbrir("frmTelefone", Sub(x) Caixa("txtFones", "SimpleButton1")(x, "(11) 3333-3333"))
        Clica(d, "cmdAlterarTelefone")
        gv(3).FocusedRowHandle = 1
        ' Calls the default check's handler with no sender, on the focused second e-mail.
        ' ConfereContatos then expects that e-mail stored with padrao S, and no "não tem email
        ' padrão" message.
        d.GetType().GetMethod("RepositoryItemCheckEdit2_EditValueChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, New Object() {Nothing, EventArgs.Empty})
        Dim listas() As String = {"Endereco", "Telefone", "Internet"}
        ' Grid n pairs with button cmdExcluir & listas(n - 1). Row 0 (the first entry) is deleted
        ' from each grid, and a Yes is queued for every confirmation box. Afterwards only the
        ' altered second address (number 100), the altered phone and the second e-mail remain.
        For n As Integer = 1 To 3
            gv(n).FocusedRowHandle = 0
            Respostas.Enqueue(DialogResult.Yes)
            Clica(d, "cmdExcluir" & listas(n - 1))
        Next
        Clica(d, "cmdConfirma")
    End Sub

    ' What frmAtalhosRapidos shows for the row focused in list f: its addresses, phones and internet.
    Private Shared Function Atalhos(ByVal f As Form) As String()
        ' One quick-view dialog opens per button, and its rows' coluna2 values are joined with
        ' "|". The result is in the order addresses, phones, internet, so vistas(0), vistas(1) and
        ' vistas(2). A view that does not open adds no entry, and indexing by ConfereContatos then
        ' fails.
        Dim vistas As New List(Of String)
        For Each botao As String In {"cmdEndereco", "cmdFones", "cmdInternet"}
            AoAbrir("frmAtalhosRapidos", Sub(a)
                                             vistas.Add(String.Join("|", CType(a, frmAtalhosRapidos).DsetOutros.atalhos_rapidos.Rows.Cast(Of DataRow)().Select(Function(r) r("coluna2").ToString())))
                                             M(a, "cmdVoltar").PerformClick()
                                         End Sub)
            Clica(f, botao)
        Next
        Return vistas.ToArray()
    End Function

    ' The contacts kept by Contatos and then AlteraContatos, as the table's rows read.
    Private Shared Sub ConfereContatos(ByVal sufixo As String, ByVal chave As String, ByVal codigo As Object, ByVal vistas As String())
        ' vistas was taken before AlteraContatos, so it still lists both addresses, both phones
        ' and both e-mails. The database reads below see what remains after the alterations.
        StringAssert.Contains("PAULISTA 900", vistas(0), String.Join("|", Mensagens))
        StringAssert.Contains("FARIA LIMA 3477", vistas(0))
        Assert.AreEqual({"(11) 1111-1111|(11) 2222-2222", "primeiro@teste.example|segundo@teste.example"}, vistas.Skip(1).ToArray())
        ' The SQLite || operator builds one string per address row, and ExecuteScalar returns the
        ' first row. After the deletes only one address row is expected, so the value is its type
        ' description, street, number and padrao flag.
        Assert.AreEqual("COMERCIAL FARIA LIMA 100 S", Valor("select a.descricao || ' ' || e.logradouro || ' ' || e.numero || ' ' || e.padrao from enderecos" & sufixo & " e, apoioendereco a where e.codtipoendereco=a.codigo and e." & chave & "=" & codigo), "só o segundo endereço, alterado, e agora o padrão")
        ' group_concat joins the remaining rows with commas. A single number with no comma shows
        ' that the first phone is gone and the second was altered.
        Assert.AreEqual("(11) 3333-3333", Valor("select group_concat(telefone) from fones" & sufixo & " where " & chave & "=" & codigo))
        Assert.AreEqual("segundo@teste.example S", Valor("select group_concat(internet || ' ' || padrao) from internet" & sufixo & " where " & chave & "=" & codigo))
        Assert.IsFalse(Mensagens.Any(Function(m) m.Contains("não tem email padrão")), String.Join("|", Mensagens))
    End Sub

    ' Adds, alters and deletes a row through the list form f and its maintenance dialog manut.
    ' A line's last type or coverage can't be deleted, so primeiro adds one first.
    Private Shared Sub Ciclo(ByVal f As Form, ByVal manut As String, ByVal preenche As Action(Of Form, String), ByVal tabela As String, ByVal campo As String, Optional ByVal primeiro As Boolean = False)
        ' The count n is taken after the optional PRIMEIRO row, so the sums below read n+1 after
        ' inclusion and n after deletion. For example, 3 rows become 4, then 3 again. PRIMEIRO
        ' stays in the table.
        Dim gv As GridView = M(f, "GridView1")
        If primeiro Then
            AoAbrir(manut, Sub(d) preenche(d, "PRIMEIRO"))
            Clica(f, "cmdIncluir")
        End If
        Dim n As Integer = gv.RowCount
        AoAbrir(manut, Sub(d) preenche(d, "NOVO TESTE"))
        Clica(f, "cmdIncluir")
        ' Exactly one row must have the description, so an earlier row with the same text would
        ' also fail here.
        Assert.AreEqual(1, Conta("select count(*) from " & tabela & " where " & campo & "='NOVO TESTE'"), f.Name & " inclui " & String.Join("|", Mensagens))
        Assert.AreEqual(n + 1, gv.RowCount, f.Name & " grade")
        Foca(gv, campo, "NOVO TESTE")
        AoAbrir(manut, Sub(d) preenche(d, "ALTERADO"))
        Clica(f, "cmdAlterar")
        Assert.AreEqual(1, Conta("select count(*) from " & tabela & " where " & campo & "='ALTERADO'"), f.Name & " altera")
        Foca(gv, campo, "ALTERADO")
        ' The Yes answers the delete confirmation. Respostas is cleared afterwards, so that an
        ' answer not used (when the program refuses without asking) cannot answer a later box.
        Respostas.Enqueue(DialogResult.Yes)
        Clica(f, "cmdExcluir")
        Respostas.Clear()
        Assert.AreEqual(0, Conta("select count(*) from " & tabela & " where " & campo & "='ALTERADO'"), f.Name & " exclui " & String.Join("|", Mensagens))
        Assert.AreEqual(n, gv.RowCount, f.Name & " grade após excluir")
    End Sub

    ' Lists edited in place: an empty description refused, then add, alter and delete.
    Private Shared Sub NaTela(ByVal f As Form, ByVal tabela As String, ByVal campo As String)
        ' These screens edit the description in txtDescricao on the list form itself, with no
        ' maintenance dialog. Mensagens is cleared so that the first Contains sees only this
        ' form's refusal.
        Dim gv As GridView = M(f, "GridView1")
        Dim n As Integer = gv.RowCount
        Mensagens.Clear()
        ' An empty text must be refused, so the grid count is still n when NOVO TESTE is added
        ' next and reaches n+1.
        M(f, "txtDescricao").Text = ""
        Clica(f, "cmdIncluir")
        Assert.Contains("Descrição deve ser informada.", Mensagens, f.Name)
        M(f, "txtDescricao").Text = "NOVO TESTE"
        Clica(f, "cmdIncluir")
        Assert.AreEqual(n + 1, gv.RowCount, f.Name)
        Foca(gv, campo, "NOVO TESTE")
        M(f, "txtDescricao").Text = "ALTERADO"
        Clica(f, "cmdAlterar")
        Assert.AreEqual(1, Conta("select count(*) from " & tabela & " where " & campo & "='ALTERADO'"), f.Name)
        Foca(gv, campo, "ALTERADO")
        Respostas.Enqueue(DialogResult.Yes)
        Clica(f, "cmdExcluir")
        Respostas.Clear()
        Assert.AreEqual(0, Conta("select count(*) from " & tabela & " where " & campo & "='ALTERADO'"), f.Name)
        Assert.AreEqual(n, gv.RowCount, f.Name)
    End Sub

    <SetUp>
    Public Sub Preparar()
        ' AbrirInicial makes a fresh copy of the upgraded folder, logs in the administrator and
        ' opens the main screen. The brokerage name is set only in the in-memory parametros row.
        ' With an empty name the program refuses to open screens and asks for the preferences, as
        ' LiberaAcessoRecusa... checks.
        AbrirInicial()
        dsParametros.Tables("parametros").Rows(0)("nome") = "CORRETORA TESTE"
    End Sub

    <TearDown>
    Public Sub Fechar()
        ' My.Forms creates a new default frmInicial on the next access after this Dispose. Other
        ' screens left open are disposed by FecharTelas when the next folder is made.
        Telas.frmInicial.Dispose()
    End Sub

    <Test>
    Public Sub L1_RamosIncluiAlteraExclui()
        PeloInicial("lstVAuxGerais", "lstRamos", "frmRamos", Sub(f) Ciclo(f, "frmRamosManutencao", Caixa("txtRamo", "cmdSalvar"), "ramos", "nomeramo"))
    End Sub

    ' A new line saved while the list of lines, filtered by a column, shows no row.
    <Test>
    Public Sub L1_RamoIncluidoComAGradeFiltradaSemLinhas()
        ' With a filter that hides every row, the grid has no focused row when the new line is
        ' saved; the test checks that the save still reaches the table.
        PeloInicial("lstVAuxGerais", "lstRamos", "frmRamos", Sub(f)
                                                                  Dim gv As GridView = M(f, "GridView1")
                                                                  gv.Columns("nomeramo").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[nomeramo] = 'NENHUM'")
                                                                  Assert.AreEqual(0, gv.RowCount)
                                                                  AoAbrir("frmRamosManutencao", Sub(d) Caixa("txtRamo", "cmdSalvar")(d, "NOVO RAMO"))
                                                                  Clica(f, "cmdIncluir")
                                                                  gv.Columns("nomeramo").ClearFilter()
                                                              End Sub)
        ' Checked after the screen has closed, against the table rather than the grid, which was
        ' filtered during the insertion.
        Assert.AreEqual(1, Conta("select count(*) from ramos where nomeramo='NOVO RAMO'"), String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub L2_SeguradoraNovaEntraNaLista()
        ' An empty CNPJ is accepted, since the row is found below.
        NovaSeguradora("SEGURADORA X", "")
        Assert.AreEqual(1, Conta("select count(*) from seguradoras where descricao='SEGURADORA X'"))
        Dim linhas As Integer = 0
        ' The list's second grid must show every insurer in the table, the new one included.
        PeloInicial("lstVAuxGerais", "lstSeguradoras", "frmSeguradoras", Sub(f) linhas = CType(M(f, "GridView2"), GridView).RowCount)
        Assert.AreEqual(Conta("select count(*) from seguradoras"), linhas)
    End Sub

    <Test>
    Public Sub L3_ProdutorNovoEntraNaLista()
        Dim linhas As Integer = 0
        PeloInicial("lstVAuxGerais", "lstProdutores", "frmProdutores", Sub(f)
                                                                            Abre(f, "lstView", "lstProdutorNovo", "frmProdutoresFicha", Sub(d) Caixa("txtNome", "cmdConfirma")(d, "PRODUTOR X"))
                                                                            ' Read after the record screen has closed, so the
                                                                            ' count includes the producer just saved.
                                                                            linhas = CType(M(f, "GridView2"), GridView).RowCount
                                                                        End Sub)
        Assert.AreEqual(1, Conta("select count(*) from produtores where nome='PRODUTOR X'"))
        Assert.AreEqual(Conta("select count(*) from produtores"), linhas)
    End Sub

    ' Job L2's contacts: the insurer's addresses, phones and e-mails through its record screen, then
    ' the list's quick views and e-mail button.
    <Test>
    Public Sub L2_SeguradoraGuardaEnderecosFonesEEmailsNaFicha()
        Dim vistas() As String = Nothing
        PeloInicial("lstVAuxGerais", "lstSeguradoras", "frmSeguradoras", Sub(f)
                                                                             ' The new insurer is saved with its contacts, which
                                                                             ' leaves the list open with the new row to be
                                                                             ' focused.
                                                                             Abre(f, "lstView", "lstSeguradoraNova", "frmSeguradorasFicha", Sub(d)
                                                                                                                                                 M(d, "txtDescricao").Text = "SEGURADORA X"
                                                                                                                                                 Contatos(d)
                                                                                                                                             End Sub)
                                                                             ' Focus is set again after each record screen, so
                                                                             ' the quick views, the reopened record and the
                                                                             ' e-mail button all act on SEGURADORA X.
                                                                             Foca(M(f, "GridView2"), "descricao", "SEGURADORA X")
                                                                             vistas = Atalhos(f)
                                                                             Abre(f, "lstView", "lstFichaSeguradora", "frmSeguradorasFicha", AddressOf AlteraContatos)
                                                                             Foca(M(f, "GridView2"), "descricao", "SEGURADORA X")
                                                                             ' Cleared so that the check in ConfereContatos for a
                                                                             ' missing default e-mail sees only the messages of
                                                                             ' this send.
                                                                             Mensagens.Clear()
                                                                             Clica(f, "cmdEnviarEmail")
                                                                             Clica(f, "cmdVoltar")
                                                                         End Sub)
        ' codseg is read after the list has closed, and ConfereContatos compares both the quick
        ' views and the stored rows.
        ConfereContatos("seguradora", "codseg", Valor("select codseg from seguradoras where descricao='SEGURADORA X'"), vistas)
    End Sub

    ' Job L3's contacts: the same through the producer's record screen; the default e-mail and the
    ' phone are the sender's when the user's producer sends a digital document.
    <Test>
    Public Sub L3_ProdutorGuardaEnderecosFonesEEmailsNaFicha()
        Dim vistas() As String = Nothing, remetente As String = "", fone As String = ""
        PeloInicial("lstVAuxGerais", "lstProdutores", "frmProdutores", Sub(f)
                                                                            Abre(f, "lstView", "lstProdutorNovo", "frmProdutoresFicha", Sub(d)
                                                                                                                                              M(d, "txtNome").Text = "PRODUTOR X"
                                                                                                                                              Contatos(d)
                                                                                                                                          End Sub)
                                                                            Foca(M(f, "GridView2"), "nome", "PRODUTOR X")
                                                                            vistas = Atalhos(f)
                                                                            Abre(f, "lstView", "lstFichaProdutor", "frmProdutoresFicha", AddressOf AlteraContatos)
                                                                            Foca(M(f, "GridView2"), "nome", "PRODUTOR X")
                                                                            Mensagens.Clear()
                                                                            Clica(f, "cmdEnviarEmail")
                                                                            Clica(f, "cmdVoltar")
                                                                        End Sub)
        ' The producer's key ties the contact rows, the user and the document below to the
        ' producer made above.
        Dim codprod As Object = Valor("select codprod from produtores where nome='PRODUTOR X'")
        ConfereContatos("produtor", "codprod", codprod, vistas)
        ' The brokerage's e-mail and phones (its preferences), the user's producer (read at login) and a
        ' document in the producer's digital archive.
        Valor("update parametros set email='corretora@teste.example', fone='', fax=''")
        Valor("update usuarios set codprodutor=" & codprod)
        ' Logs in again so that the user's producer, just stored, is read as login reads it.
        valida_usuario(1, "1234")
        ' One document row in the producer's digital archive, tied to it by codorigem, so that the
        ' archive's grid has a row 0 to send.
        Valor("insert into digital (chaveextensao,origem,codorigem,descricao,data,coddoc) values (5,4," & codprod & ",'CONTRATO','2024-01-02',0)")
        PeloInicial("lstVAuxGerais", "lstProdutores", "frmProdutores", Sub(f)
                                                                            Foca(M(f, "GridView2"), "nome", "PRODUTOR X")
                                                                            Abre(f, "lstView", "lstDigitalProdutor", "frmArqDigital", Sub(a)
                                                                                                                                          ' Queued inside the archive's action, before
                                                                                                                                          ' cmdEnviar, because the e-mail dialog opens from
                                                                                                                                          ' the archive screen. Its sender box and the private
                                                                                                                                          ' wc_Fone field are read after the producer option
                                                                                                                                          ' is checked, and then the dialog is cancelled
                                                                                                                                          ' without sending.
                                                                                                                                          AoAbrir("frmArqDigitalEmail", Sub(m)
                                                                                                                                                                            Dim em As frmArqDigitalEmail = CType(m, frmArqDigitalEmail)
                                                                                                                                                                            em.optProdutor.Checked = True
                                                                                                                                                                            remetente = em.txtDE.Text
                                                                                                                                                                            fone = CStr(GetType(frmArqDigitalEmail).GetField("wc_Fone", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m))
                                                                                                                                                                            em.cmdCancelar.PerformClick()
                                                                                                                                                                        End Sub)
                                                                                                                                          CType(M(a, "GridView1"), GridView).FocusedRowHandle = 0
                                                                                                                                          Clica(a, "cmdEnviar")
                                                                                                                                      End Sub)
                                                                            Clica(f, "cmdVoltar")
                                                                        End Sub)
        ' The default e-mail (the second) and the altered phone show that the producer's contacts,
        ' not the brokerage's, fill the sender.
        Assert.AreEqual({"segundo@teste.example", "Fone: (11) 3333-3333"}, {remetente, fone}, String.Join("|", Mensagens))
    End Sub

    ' The signature screen reads its two check boxes as 0 or 1 (frmProdutoresLogotipo's Load).
    <Test>
    Public Sub AssinaturaAbreParaProdutorNovo()
        ' A producer saved with only a name, so nothing is stored yet for the signature check
        ' boxes.
        Dim marcadas As Boolean() = Nothing
        PeloInicial("lstVAuxGerais", "lstProdutores", "frmProdutores", Sub(f)
                                                                            Abre(f, "lstView", "lstProdutorNovo", "frmProdutoresFicha", Sub(d) Caixa("txtNome", "cmdConfirma")(d, "PRODUTOR X"))
                                                                            Foca(M(f, "GridView2"), "nome", "PRODUTOR X")
                                                                            Abre(f, "lstView", "lstAssinatura", "frmProdutoresLogotipo", Sub(d) marcadas = {CType(d, frmProdutoresLogotipo).chkAssI.Checked, CType(d, frmProdutoresLogotipo).chkAssE.Checked})
                                                                            Clica(f, "cmdVoltar")
                                                                        End Sub)
        ' Ambiente.Falha puts an "(erro: ...)" line into Mensagens for an exception that escapes a
        ' form. An empty list means that Load neither threw nor showed a box.
        Assert.IsEmpty(Mensagens, "o Load lê chkassi e chkasse")
        Assert.AreEqual({False, False}, marcadas)
    End Sub

    <Test>
    Public Sub L4_CoberturasEClausulas()
        ' primeiro is True for both screens, so the cycle's deletion is never of the last row.
        PeloInicial("lstVAuxGerais", "lstCoberturas", "frmCoberturas", Sub(f)
                                                                                  Clica(f, "cmdOk")
                                                                                  Ciclo(f, "frmCoberturasManutencao", Caixa("txtDescricao", "cmdConfirma"), "coberturas", "descr", True)
                                                                              End Sub)
        PeloInicial("lstVAuxGerais", "lstClausulas", "frmClausulas", Sub(f)
                                                                                Clica(f, "cmdOk")
                                                                                Ciclo(f, "frmClausulasManutencao", Caixa("txtDescricao", "cmdConfirma"), "clausulas", "descr", True)
                                                                            End Sub)
    End Sub

    <Test>
    Public Sub L5_TiposDeEndossoECancelamento()
        PeloInicial("lstVAuxGerais", "lstTipoEndosso", "frmTipoEndosso", Sub(f) Ciclo(f, "frmTipoEndossoManutencao", Caixa("txtDescricao", "cmdConfirma"), "apoiotipoendosso", "descricaotipoendosso", True))
        ' The cancellation types open in the same frmTipoEndosso screen, starting empty.
        PeloInicial("lstVAuxGerais", "lstTipoCancelamento", "frmTipoEndosso", Sub(f)
                                                                                   Dim gv As GridView = M(f, "GridView1")
                                                                                   Assert.AreEqual(0, gv.RowCount, "o ramo 1 não tem tipos de cancelamento")
                                                                                   AoAbrir("frmTipoEndossoManutencao", Sub(d) Caixa("txtDescricao", "cmdConfirma")(d, "SINISTRO"))
                                                                                   Clica(f, "cmdIncluir")
                                                                                   gv.FocusedRowHandle = 0
                                                                                   ' No Yes is queued: SINISTRO is the only row, and
                                                                                   ' the last row's deletion must be refused. The row
                                                                                   ' stays saved with cancela S, and the refusal is the
                                                                                   ' last message.
                                                                                   Clica(f, "cmdExcluir")
                                                                               End Sub)
        Assert.AreEqual(1, Conta("select count(*) from apoiotipoendosso where descricaotipoendosso='SINISTRO' and cancela='S' and codramo=1"))
        StringAssert.StartsWith("Último registro não pode ser excluido.", Mensagens.Last())
    End Sub

    <Test>
    Public Sub L6_GradesDeComissaoDosRamosPessoais()
        ' The insurer is in place before the grade screens open.
        NovaSeguradora("SEGURADORA X", "")
        ' Queued before the grades open, so frmRamosPessoais is confirmed whenever it appears
        ' during the cycle below.
        AoAbrir("frmRamosPessoais", Sub(f) M(f, "cmdConfirma").PerformClick())
        PeloInicial("lstVAuxGerais", "lstGrades", "frmGrades", Sub(f) Ciclo(f, "frmGradesManutencao", Caixa("txtDescricao", "cmdConfirma"), "grades", "nomegrade"))
    End Sub

    <Test>
    Public Sub L7_NaturezaEStatusDoSinistro()
        PeloInicial("lstVAuxGerais", "lstNaturezaSinistro", "frmNaturezadoSinistro", Sub(f) Ciclo(f, "frmNaturezadoSinistroManutencao", Caixa("txtDescricao", "cmdConfirma"), "sinistro_natureza", "descricao"))
        PeloInicial("lstVAuxGerais", "lstStatusSinistro", "frmStatusSinistro", Sub(f) NaTela(f, "apoiostatussinistro", "descricao"))
    End Sub

    <Test>
    Public Sub L8_AcessoriosGruposEUsoDoVeiculo()
        PeloInicial("lstVAuxGerais", "lstGrupoAcessorios", "frmGrupoAcessorios", Sub(f) Ciclo(f, "frmGrupoAcessoriosManutencao", Caixa("txtDescricao", "cmdConfirma"), "apoiogrupoacessorio", "descr"))
        ' The group SOM stays in the table while the accessories cycle that follows runs.
        PeloInicial("lstVAuxGerais", "lstGrupoAcessorios", "frmGrupoAcessorios", Sub(f)
                                                                                      AoAbrir("frmGrupoAcessoriosManutencao", Sub(d) Caixa("txtDescricao", "cmdConfirma")(d, "SOM"))
                                                                                      Clica(f, "cmdIncluir")
                                                                                  End Sub)
        PeloInicial("lstVAuxGerais", "lstAcessorios", "frmAcessorios", Sub(f) Ciclo(f, "frmAcessoriosManutencao", Caixa("txtDescricao", "cmdConfirma"), "acessorios", "descr"))
        PeloInicial("lstVAuxGerais", "lstUsoVeiculo", "frmUsoVeiculos", Sub(f) Ciclo(f, "frmUsoVeiculoManutencao", Caixa("txtDescricao", "cmdConfirma"), "usoveiculo", "descruso"))
    End Sub

    <Test>
    Public Sub L9_BancosRecibosEGruposDeProposta()
        ' Every fill, both insertion and alteration, sets bank code 399 before the name is
        ' confirmed.
        PeloInicial("lstVAuxGerais", "lstBancos", "frmBancos", Sub(f) Ciclo(f, "frmBancosManutencao", Sub(d, t)
                                                                                                     CType(d, frmBancosManutencao).SpinEdit1.EditValue = 399
                                                                                                     Caixa("txtBanco", "cmdConfirma")(d, t)
                                                                                                 End Sub, "apoiobanco", "descricao"))
        ' The receipt dialog also gets a title on each fill, beside the name that the cycle
        ' checks.
        PeloInicial("lstVAuxGerais", "lstRecibos", "frmCadastrodeRecibos", Sub(f) Ciclo(f, "frmCadastrodeRecibosManutencao", Sub(d, t)
                                                                                                                             CType(d, frmCadastrodeRecibosManutencao).txtTitulo.Text = "TITULO"
                                                                                                                             Caixa("txtNome", "cmdConfirma")(d, t)
                                                                                                                         End Sub, "recibos", "nomerecibo"))
        PeloInicial("lstVAuxGerais", "lstGruposProposta", "frmGruposProposta", Sub(f) NaTela(f, "gruposproposta", "descricaogrupo"))
    End Sub

    <Test>
    Public Sub L10_StatusETiposDoAtendimento()
        PeloInicial("lstVAuxGerais", "lstStatusTelemarketing", "frmStatusTelemarketing", Sub(f) NaTela(f, "apoiostatusprospect", "descricao"))
        PeloInicial("lstVAuxGerais", "lstStatusAtendimento", "frmStatusAtendimento", Sub(f) NaTela(f, "apoiostatusatendimento", "descricao"))
        PeloInicial("lstVAuxGerais", "lstTiposAtendimento", "frmTiposAtendimento", Sub(f) NaTela(f, "apoioatendimento", "descricao"))
    End Sub

    <Test>
    Public Sub L11_PerguntaComRespostasEntraNoQuestionario()
        ' The question is added on the form itself; the type index and the active box are set
        ' before cmdIncluir.
        PeloInicial("lstVAuxPerfil", "lstPerfil_Perguntas", "frmPerguntasRespostas", Sub(f)
                                                                                          Dim p As frmPerguntasRespostas = CType(f, frmPerguntasRespostas)
                                                                                          p.txtPergunta.Text = "POSSUI GARAGEM?"
                                                                                          p.cmbTipo.SelectedIndex = 2
                                                                                          p.chkAtivo.Checked = True
                                                                                          Clica(f, "cmdIncluir")
                                                                                          ' The focused question is the one that the answers
                                                                                          ' added through frmIncluirResposta attach to, one
                                                                                          ' dialog per answer.
                                                                                          Foca(p.GridView1, "pergunta", "POSSUI GARAGEM?")
                                                                                          For Each r As String In {"SIM", "NAO"}
                                                                                              AoAbrir("frmIncluirResposta", Sub(d) Caixa("txtResposta", "cmdConfirma")(d, r))
                                                                                              Clica(f, "cmdIncluirResposta")
                                                                                          Next
                                                                                      End Sub)
        Assert.AreEqual(2, Conta("select count(*) from perfil_resposta r, perfil_pergunta p where r.chavepergunta=p.chavepergunta and p.pergunta='POSSUI GARAGEM?'"))
        ' The questionnaire AUTO is added, and the question focused in its second grid is linked
        ' to it with cmdMarcar.
        PeloInicial("lstVAuxPerfil", "lstPerfil_Quest", "frmQuestionarios", Sub(f)
                                                                                 Dim q As frmQuestionarios = CType(f, frmQuestionarios)
                                                                                 q.txtNome.Text = "AUTO"
                                                                                 Clica(f, "cmdIncluir")
                                                                                 Foca(q.GridView2, "pergunta", "POSSUI GARAGEM?")
                                                                                 Clica(f, "cmdMarcar")
                                                                             End Sub)
        ' The whole table is counted, which holds because every test starts from a fresh folder
        ' with no such link.
        Assert.AreEqual(1, Conta("select count(*) from perfil_questpergunta"))
    End Sub

    <Test>
    Public Sub L15_FormaDePagamentoRelacionadaParaImportacao()
        Dim codigo As Integer = 0
        PeloInicial("lstImportacao", "lstRelacionarPagto", "frmRelacionarPagto", Sub(f)
                                                                                      Dim r As frmRelacionarPagto = CType(f, frmRelacionarPagto)
                                                                                      ' codigo is read from the row that wn_linhadev gives
                                                                                      ' for the focused handle 0, so the assertion checks
                                                                                      ' the row just related.
                                                                                      r.GridView1.FocusedRowHandle = 0
                                                                                      codigo = r.DsetApoio.apoioformapag.Rows(wn_linhadev(r.GridView1))("codigo")
                                                                                      ' With no import payment chosen, cmdRelacionar must
                                                                                      ' refuse. With 3 chosen, the second click stores it
                                                                                      ' in id_importacao.
                                                                                      r.LookUpEdit2.EditValue = Nothing
                                                                                      Clica(f, "cmdRelacionar")
                                                                                      r.LookUpEdit2.EditValue = 3
                                                                                      Clica(f, "cmdRelacionar")
                                                                                  End Sub)
        ' Entrar cleared Mensagens, so Single requires that the refusal was the only box in the
        ' whole test.
        Assert.AreEqual("Selecione a forma de pagamento da importação.", Mensagens.Single())
        Assert.AreEqual(3, Conta("select id_importacao from apoioformapag where codigo=" & codigo))
    End Sub

    <Test>
    Public Sub L12_TabelasDeApoioIncluiAlteraExclui()
        ' Each tag maps to the list screen, its maintenance screen and its table. All of them use
        ' txtDescricao, cmdConfirma and the column descricao.
        Dim itens As New Dictionary(Of String, String()) From {
            {"lstTipoEndereco", {"frmApoioEndereco", "frmApoioManutencao", "apoioendereco"}}, {"lstTipoTelefone", {"frmApoioFone", "frmApoioManutencao", "apoiofone"}},
            {"lstTipoInternet", {"frmApoioInternet", "frmApoioManutencao", "apoiointernet"}}, {"lstTipoDoc", {"frmApoioTipoDocumento", "frmApoioManutencao", "apoiotipodocumento"}},
            {"lstStatusCliente", {"frmApoioStatusCliente", "frmApoioManutencao", "apoiostatuscliente"}}, {"lstNaoRenova", {"frmApoioNaoRenova", "frmApoioManutencao", "apoionaorenova"}},
            {"lstRelacaoSegurado", {"frmApoioRelacao", "frmApoioRelacaoManutencao", "apoiorelacao"}}}
        For Each i In itens
            ' PeloInicial runs to its end before the next item, so the lambda's i is always the
            ' current entry.
            PeloInicial("lstVAuxApoio", i.Key, i.Value(0), Sub(f) Ciclo(f, i.Value(1), Caixa("txtDescricao", "cmdConfirma"), i.Value(2), "descricao"))
        Next
    End Sub

    <Test>
    Public Sub L13_CamposExtrasDoClienteEDoSeguro()
        PeloInicial("lstVAuxApoio", "lstCamposCliente", "frmCamposCliente", Sub(f) Ciclo(f, "frmCamposClienteManutencao", Caixa("txtDescricao", "cmdConfirma"), "apoiocamposcliente", "descricao"))
        ' Queued before frmCamposSeguro opens, so the line is chosen when that screen asks for
        ' one. The final count expects the chosen RESIDENCIAL line stored as codramo 2.
        AoAbrir("frmRamosSelecionar", Sub(f)
                                          Dim r As frmRamosSelecionar = CType(f, frmRamosSelecionar)
                                          Foca(r.GridView1, "nomeramo", "RESIDENCIAL")
                                          r.cmdConfirma.PerformClick()
                                      End Sub)
        PeloInicial("lstVAuxApoio", "lstCamposSeguro", "frmCamposSeguro", Sub(f)
                                                                               Dim gv As GridView = M(f, "GridView1")
                                                                               AoAbrir("frmCamposSeguroManutencao", Sub(d) Caixa("txtDescricao", "cmdConfirma")(d, "NOVO TESTE"))
                                                                               Clica(f, "cmdIncluir")
                                                                               Foca(gv, "descricao", "NOVO TESTE")
                                                                               ' The alteration opens frmCamposSeguroAlterar, a
                                                                               ' different dialog from the one used to add the
                                                                               ' field.
                                                                               AoAbrir("frmCamposSeguroAlterar", Sub(d) Caixa("txtDescricao", "cmdConfirma")(d, "ALTERADO"))
                                                                               Clica(f, "cmdAlterar")
                                                                           End Sub)
        Assert.AreEqual(1, Conta("select count(*) from apoiocampossegurocapa where descricao='ALTERADO' and codramo=2"), "campo da capa no ramo escolhido")
    End Sub

    ' A description of spaces alone is refused as an empty one is, not saved trimmed and empty.
    <Test>
    Public Sub L14_ProfissaoSoDeEspacosRecusada()
        PeloInicial("lstVAuxApoio", "lstProfissoes", "frmProfissao", Sub(f)
                                                                       ' Counted inside the list, just before the attempt,
                                                                       ' so only the refused insertion could change the
                                                                       ' number.
                                                                       Dim n As Integer = Conta("select count(*) from apoioprofissao")
                                                                       AoAbrir("frmProfissaoManutencao", Sub(d)
                                                                                                             Caixa("txtDescricao", "cmdConfirma")(d, "   ")
                                                                                                             ' The refusal leaves the dialog open, and Cancela
                                                                                                             ' closes it so that the list's modal call returns.
                                                                                                             If Not d.IsDisposed Then M(d, "cmdCancela").PerformClick()
                                                                                                         End Sub)
                                                                       Clica(f, "cmdIncluir")
                                                                       Assert.AreEqual(n, Conta("select count(*) from apoioprofissao"), String.Join("|", Mensagens))
                                                                       Assert.Contains("Informe a descrição.", Mensagens)
                                                                   End Sub)
    End Sub

    <Test>
    Public Sub L14_DocumentosDigitaisBandeirasProfissoesAtividades()
        ' Each register is cycled on its own screen. The payment forms are added on the form
        ' itself, with a data type, and checked below by description and type together.
        PeloInicial("lstVAuxApoio", "lstDigital31", "frmTipoDocumentoDigital", Sub(f) Ciclo(f, "frmDocDigitalManutencao", Caixa("txtNome", "cmdSalvar"), "digital_doc", "descricao"))
        PeloInicial("lstVAuxApoio", "lstBandeirasCartao", "frmBandeiras", Sub(f) Ciclo(f, "frmBandeirasManutencao", Caixa("txtDescricao", "cmdConfirma"), "apoiobandeiracartao", "descricao"))
        PeloInicial("lstVAuxApoio", "lstProfissoes", "frmProfissao", Sub(f) Ciclo(f, "frmProfissaoManutencao", Caixa("txtDescricao", "cmdConfirma"), "apoioprofissao", "descricao"))
        PeloInicial("lstVAuxApoio", "lstAtividade", "frmAtividade", Sub(f) Ciclo(f, "frmAtividadeManutencao", Caixa("txtDescricao", "cmdConfirma"), "apoioatividade", "descricao"))
        PeloInicial("lstVAuxApoio", "lstFormasPagamento", "frmPagtoSeguro", Sub(f)
                                                                                 Dim p As frmPagtoSeguro = CType(f, frmPagtoSeguro)
                                                                                 p.txtDescricao.Text = "PIX"
                                                                                 p.cmbTipoDado.EditValue = "B"
                                                                                 Clica(f, "cmdIncluir")
                                                                             End Sub)
        Assert.AreEqual(1, Conta("select count(*) from apoioformapag where descricao='PIX' and tipodedado='B'"))
    End Sub

    ' Rules the registers rest on.

    <Test>
    Public Sub CampoObrigatorioRecusadoComAMensagemDoPrograma()
        PeloInicial("lstVAuxGerais", "lstRamos", "frmRamos", Sub(f)
                                                                  AoAbrir("frmRamosManutencao", Sub(d)
                                                                                                    ' After the refused confirmation the dialog is still
                                                                                                    ' open and is left with Voltar; the bank dialog uses
                                                                                                    ' Cancela instead.
                                                                                                    Caixa("txtRamo", "cmdSalvar")(d, "")
                                                                                                    M(d, "cmdVoltar").PerformClick()
                                                                                                End Sub)
                                                                  Clica(f, "cmdIncluir")
                                                              End Sub)
        PeloInicial("lstVAuxGerais", "lstBancos", "frmBancos", Sub(f)
                                                                    AoAbrir("frmBancosManutencao", Sub(d)
                                                                                                       CType(d, frmBancosManutencao).SpinEdit1.EditValue = 399
                                                                                                       Caixa("txtBanco", "cmdConfirma")(d, "")
                                                                                                       M(d, "cmdCancela").PerformClick()
                                                                                                   End Sub)
                                                                    Clica(f, "cmdIncluir")
                                                                End Sub)
        Assert.Contains("Ramo deve ser informado.", Mensagens)
        Assert.Contains("Nome do Banco deve ser informado.", Mensagens)
        ' A CNPJ that the program refuses, so NovaSeguradora cancels the record screen and neither
        ' the insurer nor the bank with code 399 is saved.
        NovaSeguradora("SEGURADORA Y", "11.111.111/1111-11")
        Assert.Contains("CNPJ inválido.", Mensagens)
        Assert.AreEqual(0, Conta("select count(*) from seguradoras where descricao='SEGURADORA Y'"))
        Assert.AreEqual(0, Conta("select count(*) from apoiobanco where codigo=399"))
    End Sub

    <Test>
    Public Sub RegistroPadraoOuEmUsoNaoEExcluido()
        Dim ramos As Integer = Conta("select count(*) from ramos")
        PeloInicial("lstVAuxGerais", "lstRamos", "frmRamos", Sub(f)
                                                                  ' Row 0 of the lines is a default line of the
                                                                  ' system, and its deletion is refused before any
                                                                  ' confirmation, so no answer is queued.
                                                                  CType(M(f, "GridView1"), GridView).FocusedRowHandle = 0
                                                                  Clica(f, "cmdExcluir")
                                                              End Sub)
        Assert.Contains("Ramo padrão do sistema. Não pode ser excluído.", Mensagens)
        Assert.AreEqual(ramos, Conta("select count(*) from ramos"))
        PeloInicial("lstVAuxApoio", "lstTipoEndereco", "frmApoioEndereco", Sub(f)
                                                                                CType(M(f, "GridView1"), GridView).FocusedRowHandle = 0
                                                                                Clica(f, "cmdExcluir")
                                                                            End Sub)
        Assert.Contains("Registro padrão do sistema. Não pode ser excluído.", Mensagens)
        ' The maintenance screen's name is tela & "Manutencao", as for the groups and the
        ' accessories.
        Dim inclui = Sub(tag As String, tela As String, texto As String)
                         PeloInicial("lstVAuxGerais", tag, tela, Sub(f)
                                                                     AoAbrir(tela & "Manutencao", Sub(d) Caixa("txtDescricao", "cmdConfirma")(d, texto))
                                                                     Clica(f, "cmdIncluir")
                                                                 End Sub)
                     End Sub
        ' Once an accessory exists, deleting the group SOM is refused as in use, and the group
        ' stays in its table.
        inclui("lstGrupoAcessorios", "frmGrupoAcessorios", "SOM")
        inclui("lstAcessorios", "frmAcessorios", "RADIO")
        PeloInicial("lstVAuxGerais", "lstGrupoAcessorios", "frmGrupoAcessorios", Sub(f)
                                                                                      Foca(M(f, "GridView1"), "descr", "SOM")
                                                                                      Clica(f, "cmdExcluir")
                                                                                  End Sub)
        Assert.AreEqual("Grupo está sendo utilizado. Não pode ser excluído.", Mensagens.Last())
        Assert.AreEqual(1, Conta("select count(*) from apoiogrupoacessorio where descr='SOM'"))
    End Sub

    <Test>
    Public Sub TabelaDeApoioVaziaRecebeOPrimeiroRegistro()
        ' The command belongs to cn while it is still closed; abrir_cn opens the connection before
        ' it runs. The empty table checks that the first insertion works with no row to start
        ' from.
        Dim c = cn.CreateCommand()
        c.CommandText = "delete from apoionaorenova"
        abrir_cn()
        c.ExecuteNonQuery()
        cn.Close()
        PeloInicial("lstVAuxApoio", "lstNaoRenova", "frmApoioNaoRenova", Sub(f)
                                                                              AoAbrir("frmApoioManutencao", Sub(d) Caixa("txtDescricao", "cmdConfirma")(d, "PRIMEIRO"))
                                                                              Clica(f, "cmdIncluir")
                                                                              ' Read inside the screen, after the insertion, while
                                                                              ' its grid still shows the table.
                                                                              Assert.AreEqual(1, CType(M(f, "GridView1"), GridView).RowCount, String.Join("|", Mensagens))
                                                                          End Sub)
        Assert.AreEqual(1, Conta("select count(*) from apoionaorenova where descricao='PRIMEIRO'"))
    End Sub

    <Test>
    Public Sub TabelaDeApoioRecusaDescricaoSoDeEspacos()
        ' Counted before the screen opens; the refused insertion must leave the count as it was.
        Dim n As Integer = Conta("select count(*) from apoioendereco")
        PeloInicial("lstVAuxApoio", "lstTipoEndereco", "frmApoioEndereco", Sub(f)
                                                                                AoAbrir("frmApoioManutencao", Sub(d)
                                                                                                                  Caixa("txtDescricao", "cmdConfirma")(d, "   ")
                                                                                                                  If Not d.IsDisposed Then M(d, "cmdCancela").PerformClick()
                                                                                                              End Sub)
                                                                                Clica(f, "cmdIncluir")
                                                                            End Sub)
        Assert.Contains("Descrição deve ser informada.", Mensagens)
        Assert.AreEqual(n, Conta("select count(*) from apoioendereco"))
    End Sub

    <Test>
    Public Sub LiberaAcessoRecusaSemPreferenciasSemDireitoOuComVersaoDiferente()
        ' Clears Mensagens and clicks with no AoAbrir action queued. If the screen did open
        ' modally, Ambiente's timer closes it after three seconds and adds its name to Mensagens,
        ' so the Single checks below would fail as well.
        Dim abre = Function() As Boolean
                       Mensagens.Clear()
                       Clique(Telas.frmInicial, "lstVAuxGerais", "lstRamos")
                       Return Application.OpenForms.OfType(Of frmRamos)().Any()
                   End Function
        ' An empty brokerage name sends the user to the preferences, and no screen opens.
        dsParametros.Tables("parametros").Rows(0)("nome") = ""
        Assert.IsFalse(abre())
        StringAssert.Contains("'PREFERÊNCIAS'", Mensagens.Single())
        dsParametros.Tables("parametros").Rows(0)("nome") = "CORRETORA TESTE"
        ' Differs from the 4.70 that Conectar set, so the program reports an incompatible version.
        wc_versao = "4.69"
        Assert.IsFalse(abre())
        StringAssert.StartsWith("A versão de seu sistema está incompatível", Mensagens.Single())
        wc_versao = "4.70"
        ' A user type that is not the administrator's needs a right in acesso_usuarios, and none
        ' is stored yet.
        stUsuario.TIPOUSUARIO = 2
        Assert.IsFalse(abre())
        StringAssert.EndsWith("não tem acesso a esta opção.", Mensagens.Single())
        Dim c = cn.CreateCommand()
        ' Stores right 40/10 for the current user. After this PeloInicial opens frmRamos, and
        ' aberta records that its action ran.
        c.CommandText = "insert into acesso_usuarios (codusuario,chaveguia,chaveopcao) values (" & stUsuario.CODUSUARIO & ",40,10)"
        abrir_cn()
        c.ExecuteNonQuery()
        cn.Close()
        Dim aberta As Boolean = False
        PeloInicial("lstVAuxGerais", "lstRamos", "frmRamos", Sub(f) aberta = True)
        Assert.IsTrue(aberta, "com o direito 40/10 o usuário abre os ramos")
    End Sub

End Class
