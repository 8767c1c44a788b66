' Start and maintenance (jobs A2-A10, M1-M8): preferences, licence, help, station connection,
' backup and restore, compaction, remote support and migration, reached from frmInicial.
Imports DevExpress.XtraGrid.Views.Grid

<TestFixture>
Public Class ManutencaoTests

    ''' <summary>
    ''' Counts go through CadastrosTests.Conta, so SQL checks here share that fixture's way of
    ''' reading the base; the result is also used as a plain scalar, as in the codcli lookup of the
    ''' migration test.
    ''' </summary>
    Private Shared Function Conta(ByVal sql As String) As Integer
        Return CadastrosTests.Conta(sql)
    End Function

    ''' <summary>
    ''' Fixes the list to lstManutencao, so each maintenance test names only the item tag and the
    ''' screen it expects. acao receives that screen once it opens.
    ''' </summary>
    Private Shared Sub Manutencao(ByVal tag As String, ByVal tela As String, ByVal acao As Action(Of Form))
        CadastrosTests.PeloInicial("lstManutencao", tag, tela, acao)
    End Sub

    ''' <summary>
    ''' Button clicks go through the CadastrosTests helper by control name, so tests need not cast
    ''' to the concrete form type just to press a button.
    ''' </summary>
    Private Shared Sub Clica(ByVal f As Form, ByVal botao As String)
        CadastrosTests.Clica(f, botao)
    End Sub

    <SetUp>
    Public Sub Preparar()
        ' Each test starts from a freshly opened start screen, because TearDown disposes the
        ' previous one.
        AbrirInicial()
        ' Sets a known company name in the in-memory parameters row 0, so tests that read or
        ' change the name start from the same value.
        dsParametros.Tables("parametros").Rows(0)("nome") = "CORRETORA TESTE"
    End Sub

    <TearDown>
    Public Sub Fechar()
        ' Disposing frmInicial here lets the next SetUp open a new start screen. A9 disposes it
        ' itself through its exit button.
        Telas.frmInicial.Dispose()
    End Sub

    <Test>
    Public Sub A6_PreferenciasGravamONomeDaCorretora()
        CadastrosTests.PeloInicial("lstView", "lstPaineldeControle", "frmPreferencias", Sub(f)
                                                                                         Dim p As frmPreferencias = CType(f, frmPreferencias)
                                                                                         ' Three saves in a row test the checks in order. A
                                                                                         ' blank name gives the first message, and a name
                                                                                         ' without SMTP gives the second. Only the third
                                                                                         ' save, with server, user, password and port filled
                                                                                         ' in, is expected to write to parametros.
                                                                                         p.txtNome.Text = ""
                                                                                         Clica(f, "cmdSalvar")
                                                                                         p.txtNome.Text = "CORRETORA NOVA"
                                                                                         Clica(f, "cmdSalvar")
                                                                                         p.txtSMTP.Text = "127.0.0.1"
                                                                                         p.txtUsuario.Text = "corretora"
                                                                                         p.txtSenha.Text = "senha"
                                                                                         p.txtPorta.Text = "2525"
                                                                                         Clica(f, "cmdSalvar")
                                                                                     End Sub)
        ' Mensagens(0) and Mensagens(1) depend on the two rejected saves happening before the
        ' successful one, so reordering the clicks above changes these indices.
        Assert.AreEqual("Informe o nome da corretora.", Mensagens(0))
        Assert.AreEqual("Informe o Servidor de SMTP da corretora.", Mensagens(1))
        ' The port is asserted as the number 2525 after being typed as text. The message list is
        ' passed as the failure text, so a rejected save shows why.
        Assert.AreEqual(1, Conta("select count(*) from parametros where nome='CORRETORA NOVA' and esmtp='127.0.0.1' and porta=2525"), String.Join("|", Mensagens))
        ' The start screen's label must reflect the saved name without reopening, so the save also
        ' refreshes frmInicial.
        Assert.AreEqual("CORRETORA NOVA", Telas.frmInicial.lblNomeCorretora.Text)
    End Sub

    ' Runs acao on screen tela when it opens, after the click; fails on a fault inside acao.
    Private Shared Sub Abrir(ByVal tela As String, ByVal clique As Action, ByVal acao As Action(Of Form))
        ' A fault inside acao happens inside the screen's own handling, so it is captured here and
        ' rethrown after the click instead of being lost inside the form.
        Dim erro As Exception = Nothing
        ' The handler is registered before the click because the screen opens during clique, and
        ' acao must run while it is showing.
        AoAbrir(tela, Sub(f)
                          Try
                              acao(f)
                          Catch ex As Exception
                              erro = ex
                          End Try
                          ' Closes the screen if acao left it visible, so a screen opened by the
                          ' click does not stay open and hold the test.
                          If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                      End Sub)
        ' The click that opens tela. Any nested AoAbrir registrations made inside acao take effect
        ' only while this screen is open.
        clique()
        ' Ocioso runs between the click and the error check, so a fault captured by the handler is
        ' seen before this method returns.
        Ocioso()
        ' Wraps the captured fault with the screen name as its message, so a failing test names
        ' which screen broke; the original stays as the inner exception.
        If erro IsNot Nothing Then Throw New Exception(tela, erro)
    End Sub

    <Test>
    Public Sub A7_A8_UsuarioNovoEntraPelaTrocaDeUsuario()
        Dim ini As frmInicial = Telas.frmInicial
        ' Nested opening: frmUsuarios opens from the menu. Inside it, the handler for
        ' frmManutencaoUsuarios is registered before cmdIncluir is clicked, because that click
        ' opens the editing screen.
        Abrir("frmUsuarios", Sub() ini.strCadastroUsuarios.PerformClick(), Sub(f)
                                                                             AoAbrir("frmManutencaoUsuarios", Sub(d)
                                                                                                                  Dim m As frmManutencaoUsuarios = CType(d, frmManutencaoUsuarios)
                                                                                                                  m.txtNome.Text = "ANA"
                                                                                                                  ' A password containing a letter is rejected first.
                                                                                                                  ' The second attempt uses digits with a matching
                                                                                                                  ' confirmation and is expected to be saved.
                                                                                                                  m.txtSenha.Text = "12a"
                                                                                                                  m.cmdConfirma.PerformClick()
                                                                                                                  m.txtSenha.Text = "4321"
                                                                                                                  m.txtConfirma.Text = "4321"
                                                                                                                  m.cmdConfirma.PerformClick()
                                                                                                              End Sub)
                                                                             Clica(f, "cmdIncluir")
                                                                         End Sub)
        Assert.AreEqual("A senha deve ser formada somente por números.", Mensagens(0))
        ' A user created here is expected with tipousuario 2, and the check at the end reads the
        ' same value back from stUsuario after the switch.
        Assert.AreEqual(1, Conta("select count(*) from usuarios where nomeusuario='ANA' and tipousuario=2"))
        Abrir("frmTrocaUsuario", Sub() ini.strTrocaUsuario.PerformClick(), Sub(f)
                                                                               Dim t As frmTrocaUsuario = CType(f, frmTrocaUsuario)
                                                                               ' First a wrong password, then the right one.
                                                                               ' Mensagens.Last() below holds the wrong-password
                                                                               ' message only if the correct login adds no further
                                                                               ' message.
                                                                               t.cmbUsuario.SelectedItem = "ANA"
                                                                               t.txtSenha.Text = "9999"
                                                                               Clica(f, "cmdConfirma")
                                                                               t.txtSenha.Text = "4321"
                                                                               t.cmdConfirma.PerformClick()
                                                                           End Sub)
        Assert.AreEqual("Senha incorreta.", Mensagens.Last())
        ' After a successful switch the start screen's status strip shows the new user, and the
        ' session's user type comes from that user's row.
        Assert.AreEqual("Usuário: ANA", ini.strUsuario.Text)
        Assert.AreEqual(2, stUsuario.TIPOUSUARIO)
    End Sub

    <Test>
    Public Sub A9_CalculadoraAusenteAvisaESairFechaATelaInicial()
        Dim ini As frmInicial = Telas.frmInicial
        ' The calculator cannot be started in the test environment, so exactly one warning is
        ' expected.
        ini.cmdCalculadora.PerformClick()
        Assert.AreEqual("Não foi possível abrir a Calculadora do Windows.", Mensagens.Single())
        ' The exit button disposes the start screen itself, which the assertion below checks
        ' directly.
        ini.tcmdSair.PerformClick()
        Assert.IsTrue(ini.IsDisposed)
    End Sub

    <Test>
    Public Sub A5_LicencaMostraOVencimentoENaoRevalidaSemOServico()
        ' Sets an expiry date on the in-memory parameters so frmLicenca has a known value to show.
        dsParametros.Tables("parametros").Rows(0)("dtlicenca") = New Date(2027, 3, 31)
        Dim texto As String = ""
        CadastrosTests.PeloInicial("lstView", "lstLicenca", "frmLicenca", Sub(f)
                                                                           Dim l As frmLicenca = CType(f, frmLicenca)
                                                                           ' Refresh and Ocioso let the screen fill lblLicenca
                                                                           ' before its text is read; reading it earlier could
                                                                           ' give the label's initial text.
                                                                           l.Refresh()
                                                                           Ocioso()
                                                                           texto = l.lblLicenca.Text
                                                                           ' The update request is made after the label is
                                                                           ' read, so texto keeps the value shown before any
                                                                           ' attempt to revalidate.
                                                                           Clica(f, "cmdAtualizar")
                                                                       End Sub)
        StringAssert.EndsWith("31/03/2027", texto)
        ' Either message is accepted: the licence may be reported as still valid, or as impossible
        ' to update when the licence service cannot be reached.
        Assert.IsTrue(Mensagens.Any(Function(m) m.EndsWith("31/03/2027") OrElse m.EndsWith("não pode ser atualizada.")), String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub A10_AjudaAbreAPaginaDaTela()
        ' Cleared so the empty check below refers only to opening help.
        Mensagens.Clear()
        CadastrosTests.Clique(Telas.frmInicial, "lstView", "lstHelp")
        ' The help screen stays open after the click returns, so it is found among the open forms.
        ' Single also fails if more than one copy was opened.
        Dim h As frmHelp = Application.OpenForms.OfType(Of frmHelp)().Single()
        Assert.IsEmpty(Mensagens)
        ' The help target is the screen help was asked from, and the help table is expected to map
        ' that form to a page name.
        Assert.AreEqual("frmInicial", wc_formhelp)
        Assert.AreEqual("0000", Valor("select nomehtm from help where nomeformulario='frmInicial'"))
        ' Disposed here because nothing else closes this non-modal screen before TearDown.
        h.Dispose()
    End Sub

    <Test>
    Public Sub A2_ConexaoPorIPRecusaSemEnderecoEFalhaSemServidor()
        Manutencao("lstIP", "frmIP", Sub(f)
                                         Dim ip As frmIP = CType(f, frmIP)
                                         ' First click with no address gives the missing-address
                                         ' message. The second, with a local address and no server
                                         ' listening, gives the connection failure.
                                         Clica(f, "cmdIP")
                                         ip.txtIP.Text = "127.0.0.1"
                                         Clica(f, "cmdIP")
                                         Clica(f, "cmdCancelar")
                                     End Sub)
        Assert.AreEqual("Informe o Endereço IP de seu Servidor.", Mensagens(0))
        StringAssert.StartsWith("Não foi possível", Mensagens(1))
        ' After a failed connection nothing is confirmed, and the machine type stays server.
        Assert.IsFalse(wl_confirma)
        Assert.AreEqual("S", wc_tipodemaquina, "a máquina continua servidor")
    End Sub

    <Test>
    Public Sub M1_BackupCopiaABaseParaAPastaEscolhida()
        ' A unique folder per run, for example "bak-" plus the first 8 of the 32 hex digits of a
        ' "N"-formatted Guid, so runs do not reuse each other's backups.
        Dim destino As String = Path.Combine(Path.GetTempPath(), "bak-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(destino)
        Dim nome As String = ""
        Manutencao("lstBackup", "frmBackup", Sub(f)
                                                 Dim b As frmBackup = CType(f, frmBackup)
                                                 ' The first click has no folder chosen and must be
                                                 ' refused, which is Mensagens(0).
                                                 Clica(f, "cmdBackup")
                                                 ' Sets the destination directly instead of through a
                                                 ' folder dialog. lblArquivo then holds the name of
                                                 ' the subfolder the backup is written into.
                                                 b.nome_da_pasta_backup(destino)
                                                 nome = b.lblArquivo.Text
                                                 ' Yes is queued before the click, so the
                                                 ' confirmation the backup asks for is answered
                                                 ' without a person.
                                                 Respostas.Enqueue(DialogResult.Yes)
                                                 Clica(f, "cmdBackup")
                                             End Sub)
        Assert.AreEqual("Você deve selecionar uma pasta onde será feito o Backup !", Mensagens(0))
        Assert.AreEqual("Operação concluída sem erros.", Mensagens.Last())
        ' The backup layout is destino, then the backup name, then DB, then sfdb.mdb. The restore
        ' test relies on that layout to accept a folder.
        Assert.IsTrue(File.Exists(Path.Combine(destino, nome, "DB", "sfdb.mdb")))
        ' The backup also records today's date in parametros.
        Assert.AreEqual(Today, CDate(Valor("select databackup from parametros")))
    End Sub

    <Test>
    Public Sub M2_RestauraUmBackupFeitoAntes()
        Dim destino As String = Path.Combine(Path.GetTempPath(), "bak-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(destino)
        Dim nome As String = ""
        Manutencao("lstBackup", "frmBackup", Sub(f)
                                                 CType(f, frmBackup).nome_da_pasta_backup(destino)
                                                 nome = CType(f, frmBackup).lblArquivo.Text
                                                 Respostas.Enqueue(DialogResult.Yes)
                                                 Clica(f, "cmdBackup")
                                             End Sub)
        ' A row inserted after the backup. If the restore really brings back the backed-up base,
        ' this row disappears.
        Dim c = cn.CreateCommand()
        c.CommandText = "insert into apoiobanco (codigo,descricao) values (998,'DEPOIS DO BACKUP')"
        ' abrir_cn is called before executing and cn is closed afterwards, so the command does not
        ' leave cn open when the restore starts.
        abrir_cn()
        c.ExecuteNonQuery()
        cn.Close()
        ' Cleared so Mensagens(0) below is the restore's first message and not one from the
        ' backup.
        Mensagens.Clear()
        Manutencao("lstRestore", "frmRestore", Sub(f)
                                                   Dim r As frmRestore = CType(f, frmRestore)
                                                   ' The temp folder lacks the backup layout and is
                                                   ' refused first. The backup's own subfolder is then
                                                   ' accepted.
                                                   r.nome_da_pasta_backup(Path.GetTempPath())
                                                   r.nome_da_pasta_backup(Path.Combine(destino, nome))
                                                   Respostas.Enqueue(DialogResult.Yes)
                                                   Clica(f, "cmdRestore")
                                               End Sub)
        Assert.AreEqual("A pasta escolhida não contem a estrutura correta de Backup. Faça a seleção novamente.", Mensagens(0))
        StringAssert.StartsWith("Operação concluída sem erros.", Mensagens.Last())
        ' Zero rows with code 998 shows the base was replaced by the backed-up copy.
        Assert.AreEqual(0, Conta("select count(*) from apoiobanco where codigo=998"), "a base volta ao estado do backup")
        ' After a restore the system closes, so no start screen remains open. TearDown disposing
        ' it again is still expected to work.
        Assert.IsFalse(Application.OpenForms.OfType(Of frmInicial)().Any(), "o sistema é fechado")
    End Sub

    <Test>
    Public Sub BackupERestauroPulamSubpastaDaPastaDeDocumentos()
        Dim destino As String = Path.Combine(Path.GetTempPath(), "bak-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(destino)
        ' Creates a subfolder and a file in the working Documentos folder, so the backup has both
        ' to deal with.
        Directory.CreateDirectory(Path.Combine(CurDir(), "Documentos", "ANTIGOS"))
        File.WriteAllText(Path.Combine(CurDir(), "Documentos", "apolice.pdf"), "APOLICE")
        Dim nome As String = ""
        Manutencao("lstBackup", "frmBackup", Sub(f)
                                                 CType(f, frmBackup).nome_da_pasta_backup(destino)
                                                 nome = CType(f, frmBackup).lblArquivo.Text
                                                 Respostas.Enqueue(DialogResult.Yes)
                                                 Clica(f, "cmdBackup")
                                             End Sub)
        Assert.AreEqual("Operação concluída sem erros.", Mensagens.Last())
        ' The file is expected in the backup's Documentos folder. The subfolder is not asserted
        ' here.
        Assert.IsTrue(File.Exists(Path.Combine(destino, nome, "Documentos", "apolice.pdf")))
        ' The subfolder is created in the backup before restoring, so the restore meets a
        ' subfolder in Documentos and must still finish without errors.
        Directory.CreateDirectory(Path.Combine(destino, nome, "Documentos", "ANTIGOS"))
        Mensagens.Clear()
        Manutencao("lstRestore", "frmRestore", Sub(f)
                                                   CType(f, frmRestore).nome_da_pasta_backup(Path.Combine(destino, nome))
                                                   Respostas.Enqueue(DialogResult.Yes)
                                                   Clica(f, "cmdRestore")
                                               End Sub)
        StringAssert.StartsWith("Operação concluída sem erros.", Mensagens.Last())
    End Sub

    <Test>
    Public Sub M3_CompactaABase()
        Dim base As String = Path.Combine(CurDir(), "db", "sfdb.mdb")
        ' Deleting all help rows leaves unused space in the file, so compaction has something to
        ' reclaim and the size check below can pass.
        ComissoesTests.Sql("delete from help")
        Dim antes As Long = New FileInfo(base).Length
        Respostas.Enqueue(DialogResult.Yes)
        ' Yes answers the compaction confirmation. The extra argument names the mouse-click
        ' handler the list item is driven through.
        CadastrosTests.Clique(Telas.frmInicial, "lstManutencao", "lstCompactar", "lstCompactar_MouseClick")
        StringAssert.StartsWith("Banco de dados compactado. Tamanho: de ", Mensagens.Last())
        ' A smaller file after compaction shows the deleted rows' space was given back.
        Assert.Less(New FileInfo(base).Length, antes, "o espaço dos registros excluídos é devolvido")
        ' No leftover compacted file means the compacted copy replaced the base rather than
        ' sitting beside it.
        Assert.IsFalse(File.Exists(Path.Combine(CurDir(), "db", "compactado.mdb")), "o arquivo compactado substitui a base")
        ' A row that existed before is still found, so the replaced base keeps the data.
        Assert.AreEqual(1, Conta("select count(*) from usuarios where nomeusuario='ADMINISTRADOR'"))
    End Sub

    <Test>
    Public Sub M4_DesconectarRecusadoNoServidor()
        ' The fixture machine is the server, and this option is meant only for workstations, so it
        ' is refused with a message.
        CadastrosTests.Clique(Telas.frmInicial, "lstManutencao", "lstDesconectar")
        Assert.AreEqual("Este computador é o Servidor. Esta opção é utilizada somente nas Estações.", Mensagens.Last())
    End Sub

    <Test>
    Public Sub M6_SenhaDoSuporteRemotoVemDoRegistro()
        ' Aberto runs the action and reports whether the executable named after it was started.
        ' The assertions read Nothing as not started.
        Dim iniciado As String = Aberto(Sub() Manutencao("lstRemoto", "frmSenhaRemoto", Sub(f)
                                                                                            ' This value is refused with the wrong-password
                                                                                            ' message. Cancel then closes the screen without
                                                                                            ' starting anything.
                                                                                            CType(f, frmSenhaRemoto).txtRegistro.Text = "23527"
                                                                                            Clica(f, "cmdConfirma")
                                                                                            Clica(f, "cmdCancela")
                                                                                        End Sub), "TeamViewer.exe")
        Assert.IsNull(iniciado, "a senha errada não inicia o suporte remoto")
        iniciado = Aberto(Sub() Manutencao("lstRemoto", "frmSenhaRemoto", Sub(f)
                                                                              Dim s As frmSenhaRemoto = CType(f, frmSenhaRemoto)
                                                                              ' A value too short gives the incomplete-password
                                                                              ' message. The next value is accepted and starts the
                                                                              ' executable, per the assertion message below.
                                                                              s.txtRegistro.Text = "235"
                                                                              Clica(f, "cmdConfirma")
                                                                              s.txtRegistro.Text = "23526"
                                                                              s.cmdConfirma.PerformClick()
                                                                          End Sub), "TeamViewer.exe")
        ' Both runs add to Mensagens without clearing it, so the array holds the message from the
        ' first run followed by the one from the second.
        Assert.AreEqual({"Senha incorreta.", "Senha incompleta."}, Mensagens.ToArray())
        Assert.AreEqual("", iniciado, "a senha tirada dos dígitos 6 a 10 do registro inicia o TeamViewer")
    End Sub

    ' A folder of the other program with its dados.mdb: the tables and columns the migration reads,
    ' one client and one home insurance with an insurer unknown here.
    Private Shared Function PastaDoOutroPrograma() As String
        ' A unique temp folder per call, so the two migration tests each read their own copy of
        ' the other program's data.
        Dim pasta As String = Path.Combine(Path.GetTempPath(), "winseg-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(pasta)
        ' Runs the sqlite3 tool without the shell and with standard input redirected, so the SQL
        ' script below is piped straight into it.
        Using pr As Process = Process.Start(New ProcessStartInfo("sqlite3", """" & Path.Combine(pasta, "dados.mdb") & """") With {.UseShellExecute = False, .RedirectStandardInput = True})
            ' The seguros row points to client 1 and insurer 7, the same codes as the inserted
            ' client and insurer. Ramo is 2, the branch the migration test looks for in seg_pasta.
            pr.StandardInput.Write("CREATE TABLE parametros (nome TEXT(50), endereco TEXT(50), bairro TEXT(30), cidade TEXT(30), estado TEXT(2), cep TEXT(9), fone TEXT(20), fax TEXT(20), website TEXT(50), email TEXT(50), versao TEXT(10));
CREATE TABLE produtores (codigo LONG, nome TEXT(30), nomecompleto TEXT(50), pessoa TEXT(1), cpf TEXT(14), cnpj TEXT(18));
CREATE TABLE seguradoras (codigo LONG, nome TEXT(30));
CREATE TABLE clientes (codigo LONG, nome TEXT(60), cpf TEXT(14), cnpj TEXT(18), pessoa TEXT(1), tipodoc LONG, numdoc TEXT(15), datadoc DATETIME, orgaodoc TEXT(10), nascimento DATETIME, fones TEXT(50), cnh TEXT(20), exame DATETIME, primeira DATETIME, profissao TEXT(30), obs LONGTEXT, email TEXT(50), sexo TEXT(1), ecivil LONG, endereco TEXT(60), bairro TEXT(30), cidade TEXT(30), estado TEXT(2), cep TEXT(9), oendereco TEXT(60), obairro TEXT(30), ocidade TEXT(30), oestado TEXT(2), ocep TEXT(9));
CREATE TABLE seguros (codigo LONG, cliente LONG, ramo LONG, seguradora LONG, produtor LONG, naorenova LONG, inicio DATETIME, final DATETIME, proposta TEXT(20), apolice TEXT(20), ativo LONG, sucursal TEXT(10), ci TEXT(20), cr TEXT(20), obs LONGTEXT, item TEXT(5), modelo TEXT(50));
INSERT INTO parametros (nome, cidade, versao) VALUES ('CORRETORA ANTIGA', 'SANTOS', '2.16');
INSERT INTO seguradoras VALUES (7, 'ZETA SEGUROS');
INSERT INTO clientes (codigo, nome, cpf, pessoa, email, endereco, cidade, estado) VALUES (1, 'MARIA MIGRADA', '123.456.789-09', 'F', 'Maria@Exemplo.com', 'AV. BRASIL 100', 'SANTOS', 'SP');
INSERT INTO seguros VALUES (1, 1, 2, 7, 1, 0, '2026-01-10 00:00:00', '2027-01-10 00:00:00', 'P-100', 'AP-200', 1, NULL, NULL, NULL, NULL, '1', 'CASA DA PRAIA');")
            ' Closing standard input ends the script, and waiting for exit ensures the file is
            ' fully written before the migration screen reads it.
            pr.StandardInput.Close()
            pr.WaitForExit()
        End Using
        Return pasta
    End Function

    ' Picks the folder in the folder dialog (Mono's has no name) and presses its OK.
    Private Shared Sub EscolherPasta(ByVal f As Form, ByVal pasta As String)
        AoAbrir("", Sub(d)
                        ' The path is set on the migration screen's folder dialog while that
                        ' dialog is open. Pressing OK then closes it and returns that path.
                        CType(f, frmMigrarWinseg).FolderBrowserDialog1.SelectedPath = pasta
                        d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                    End Sub)
        ' The handler is registered before this click because the dialog opens during the click
        ' and blocks until it is closed.
        Clica(f, "cmdWinSeg")
    End Sub

    ' Clicks the insurer's row and, in frmCompatibilidadeSeguradora, marks it as a new insurer.
    Private Shared Sub SeguradoraNova(ByVal m As frmMigrarWinseg)
        ' The compatibility screen opens during the grid click below, so its handler must already
        ' be registered. Marking the insurer as new and confirming resolves the unmatched insurer.
        AoAbrir("frmCompatibilidadeSeguradora", Sub(d)
                                                    CType(d, frmCompatibilidadeSeguradora).chkNova.Checked = True
                                                    CType(d, frmCompatibilidadeSeguradora).cmdConfirma.PerformClick()
                                                End Sub)
        ' Selects the first row's WINSEG cell before the click, so the click acts on the only
        ' insurer in the other program's data.
        m.dbg.CurrentCell = m.dbg.Rows(0).Cells("WINSEG")
        ClientesTests.Clicar(m.dbg)
    End Sub

    <Test>
    Public Sub M5_MigracaoTrazClienteESeguroDoOutroPrograma()
        Dim pasta As String = PastaDoOutroPrograma()
        Manutencao("lstImportarWinSeg", "frmMigrarWinseg", Sub(f)
                                                               Dim m As frmMigrarWinseg = CType(f, frmMigrarWinseg)
                                                               EscolherPasta(f, pasta)
                                                               ' The label counts what the chosen folder holds, one
                                                               ' client and one insurance, before anything is
                                                               ' migrated.
                                                               Assert.AreEqual("Serão migrados 1 cliente(s) e 1 seguro(s).", m.lblClientes.Text)
                                                               SeguradoraNova(m)
                                                               ' Marking the check as verified is required before
                                                               ' cmdMigrar proceeds. The refusal test shows the
                                                               ' message given without it.
                                                               m.chkVerificado.Checked = True
                                                               Respostas.Enqueue(DialogResult.Yes)
                                                               Clica(f, "cmdMigrar")
                                                           End Sub)
        ' The message list is the failure text, so a stopped migration shows its reason.
        Assert.AreEqual("Processo de migração realizado com sucesso!", Mensagens.Last(), String.Join("|", Mensagens))
        ' The client's new code is looked up by name and CPF, then used to find the rows the
        ' migration should have created in the related tables.
        Dim codcli As Integer = Conta("select codcli from clientes where nome='MARIA MIGRADA' and cpf='123.456.789-09'")
        ' The street field is expected to be split into its leading abbreviation and the rest. The
        ' city is carried over unchanged.
        Assert.AreEqual(1, Conta("select count(*) from enderecoscliente where codcli=" & codcli & " and tipologradouro='AV' and logradouro='BRASIL 100' and cidade='SANTOS'"))
        ' The email is expected lowercased in internetcliente.
        Assert.AreEqual("maria@exemplo.com", Valor("select internet from internetcliente where codcli=" & codcli))
        ' The insurance must arrive as a proposal in a folder of that client with branch 2, the
        ' same policy number, and an insurer named as in the source.
        Assert.AreEqual(1, Conta("select count(*) from seg_proposta p inner join seg_pasta s on p.chavepasta=s.chavepasta inner join seguradoras g on p.codseg=g.codseg where s.codcli=" & codcli & " and s.codramo=2 and p.napolice='AP-200' and g.descricao='ZETA SEGUROS'"))
        Assert.AreEqual(1, Conta("select count(*) from seg_itensre where logradouro='BRASIL 100'"))
        ' The migration records in controle that it has run. The second opening below depends on
        ' this.
        Assert.AreEqual(1, Conta("select migrouwinseg from controle"))
        Dim aviso As String = ""
        ' On the second opening cmdMigrar must be disabled. If it is enabled, aviso stays empty
        ' and the assertion below fails.
        Manutencao("lstImportarWinSeg", "frmMigrarWinseg", Sub(f) aviso = If(CType(f, frmMigrarWinseg).cmdMigrar.Enabled, "", CType(f, frmMigrarWinseg).lblAviso.Text))
        Assert.AreEqual("ATENÇÃO! VOCÊ JÁ FEZ A MIGRAÇÃO 1 VEZ. NÃO É POSSÍVEL FAZER NOVAMENTE.", aviso)
    End Sub

    <Test>
    Public Sub M5_MigracaoRecusadaSemPastaSemSeguradoraDefinidaESemVerificacao()
        Dim pasta As String = PastaDoOutroPrograma()
        Manutencao("lstImportarWinSeg", "frmMigrarWinseg", Sub(f)
                                                               ' Three clicks, each missing a different condition:
                                                               ' no folder, then a folder but no insurer decided,
                                                               ' then the insurer decided but the compatibility not
                                                               ' marked as verified.
                                                               Clica(f, "cmdMigrar")
                                                               EscolherPasta(f, pasta)
                                                               Clica(f, "cmdMigrar")
                                                               SeguradoraNova(CType(f, frmMigrarWinseg))
                                                               Clica(f, "cmdMigrar")
                                                           End Sub)
        ' Exactly three messages, one per refused click, in that order.
        Assert.AreEqual(3, Mensagens.Count, String.Join("|", Mensagens))
        StringAssert.StartsWith("Selecione a pasta", Mensagens(0))
        StringAssert.StartsWith("Não foi determinada a seguradora", Mensagens(1))
        ' The undecided-insurer message names the insurer from the source data.
        StringAssert.EndsWith("for ZETA SEGUROS.", Mensagens(1))
        StringAssert.StartsWith("Se você já verificou a compatibilidade", Mensagens(2))
        ' Every attempt is refused, so no client reaches the base.
        Assert.AreEqual(0, Conta("select count(*) from clientes"))
    End Sub

    <Test>
    Public Sub M7_CopiaLocalAtualizadaELimpa()
        ' Before any local update there is no local base to delete, which is reported, not treated
        ' as an error.
        CadastrosTests.Clique(Telas.frmInicial, "lstManutencao", "lstLimpar")
        Assert.AreEqual("Não existe base local neste computador.", Mensagens.Last())
        Manutencao("lstAtualizar", "frmAtualizaLocal", Sub(f)
                                                           Dim a As frmAtualizaLocal = CType(f, frmAtualizaLocal)
                                                           ' The first click is expected to warn that this
                                                           ' station never made a local update. That warning is
                                                           ' Mensagens(1), after the one from the delete
                                                           ' attempt.
                                                           Clica(f, "cmdAtualizar")
                                                           ' A partial update with a confirmed Yes is expected
                                                           ' to finish and create a copy of the base under the
                                                           ' off folder.
                                                           a.optParcial.Checked = True
                                                           Respostas.Enqueue(DialogResult.Yes)
                                                           Clica(f, "cmdAtualizar")
                                                       End Sub)
        StringAssert.StartsWith("Está estação nunca fez atualização local.", Mensagens(1))
        Assert.AreEqual("Operação concluída sem erros.", Mensagens.Last())
        Assert.IsTrue(File.Exists(Path.Combine(CurDir(), "off", "DB", "sfdb.mdb")))
        ' Yes answers the delete confirmation. Deleting removes the whole off folder, not just the
        ' base file.
        Respostas.Enqueue(DialogResult.Yes)
        CadastrosTests.Clique(Telas.frmInicial, "lstManutencao", "lstLimpar")
        Assert.AreEqual("Base local excluída.", Mensagens.Last())
        Assert.IsFalse(Directory.Exists(Path.Combine(CurDir(), "off")))
    End Sub

    <Test>
    Public Sub M8_ErroDoBancoAbreAOrientacaoDoSuporte()
        ' Dropping the table makes any query on it fail, so opening its screen triggers the error
        ' path.
        Dim c = cn.CreateCommand()
        c.CommandText = "drop table apoiofone"
        abrir_cn()
        c.ExecuteNonQuery()
        cn.Close()
        Dim aviso As String = ""
        ' The error screen opens while frmApoioFone is loading, so its handler is registered
        ' first. It records the notice and closes the error screen so loading can continue.
        AoAbrir("frmInstalaRed", Sub(f)
                                     aviso = CType(f, frmInstalaRed).lblAviso.Text
                                     CType(f, frmInstalaRed).cmdFechar.PerformClick()
                                 End Sub)
        ' After the failed query the phone-type screen still opens, with an empty grid.
        CadastrosTests.PeloInicial("lstVAuxApoio", "lstTipoTelefone", "frmApoioFone", Sub(f) Assert.AreEqual(0, CType(CadastrosTests.M(f, "GridView1"), GridView).RowCount))
        ' The notice starts with the generic failure text and includes the database error, which
        ' names the missing table.
        StringAssert.StartsWith("Não foi possível executar a operação. O erro gerado foi:", aviso)
        StringAssert.Contains("apoiofone", aviso)
    End Sub

End Class
