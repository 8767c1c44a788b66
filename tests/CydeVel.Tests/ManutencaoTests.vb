' Start and maintenance (jobs A2-A10, M1-M8): preferences, licence, help, station connection,
' backup and restore, compaction, remote support and migration, reached from frmInicial.
Imports DevExpress.XtraGrid.Views.Grid

<TestFixture>
Public Class ManutencaoTests

    Private Shared Function Conta(ByVal sql As String) As Integer
        Return CadastrosTests.Conta(sql)
    End Function

    Private Shared Sub Manutencao(ByVal tag As String, ByVal tela As String, ByVal acao As Action(Of Form))
        CadastrosTests.PeloInicial("lstManutencao", tag, tela, acao)
    End Sub

    Private Shared Sub Clica(ByVal f As Form, ByVal botao As String)
        CadastrosTests.Clica(f, botao)
    End Sub

    <SetUp>
    Public Sub Preparar()
        AbrirInicial()
        dsParametros.Tables("parametros").Rows(0)("nome") = "CORRETORA TESTE"
    End Sub

    <TearDown>
    Public Sub Fechar()
        Telas.frmInicial.Dispose()
    End Sub

    <Test>
    Public Sub A6_PreferenciasGravamONomeDaCorretora()
        CadastrosTests.PeloInicial("lstView", "lstPaineldeControle", "frmPreferencias", Sub(f)
                                                                                         Dim p As frmPreferencias = CType(f, frmPreferencias)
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
        Assert.AreEqual("Informe o nome da corretora.", Mensagens(0))
        Assert.AreEqual("Informe o Servidor de SMTP da corretora.", Mensagens(1))
        Assert.AreEqual(1, Conta("select count(*) from parametros where nome='CORRETORA NOVA' and esmtp='127.0.0.1' and porta=2525"), String.Join("|", Mensagens))
        Assert.AreEqual("CORRETORA NOVA", Telas.frmInicial.lblNomeCorretora.Text)
    End Sub

    ' Runs acao on screen tela when it opens, after the click; fails on a fault inside acao.
    Private Shared Sub Abrir(ByVal tela As String, ByVal clique As Action, ByVal acao As Action(Of Form))
        Dim erro As Exception = Nothing
        AoAbrir(tela, Sub(f)
                          Try
                              acao(f)
                          Catch ex As Exception
                              erro = ex
                          End Try
                          If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                      End Sub)
        clique()
        Ocioso()
        If erro IsNot Nothing Then Throw New Exception(tela, erro)
    End Sub

    <Test>
    Public Sub A7_A8_UsuarioNovoEntraPelaTrocaDeUsuario()
        Dim ini As frmInicial = Telas.frmInicial
        Abrir("frmUsuarios", Sub() ini.strCadastroUsuarios.PerformClick(), Sub(f)
                                                                             AoAbrir("frmManutencaoUsuarios", Sub(d)
                                                                                                                  Dim m As frmManutencaoUsuarios = CType(d, frmManutencaoUsuarios)
                                                                                                                  m.txtNome.Text = "ANA"
                                                                                                                  m.txtSenha.Text = "12a"
                                                                                                                  m.cmdConfirma.PerformClick()
                                                                                                                  m.txtSenha.Text = "4321"
                                                                                                                  m.txtConfirma.Text = "4321"
                                                                                                                  m.cmdConfirma.PerformClick()
                                                                                                              End Sub)
                                                                             Clica(f, "cmdIncluir")
                                                                         End Sub)
        Assert.AreEqual("A senha deve ser formada somente por números.", Mensagens(0))
        Assert.AreEqual(1, Conta("select count(*) from usuarios where nomeusuario='ANA' and tipousuario=2"))
        Abrir("frmTrocaUsuario", Sub() ini.strTrocaUsuario.PerformClick(), Sub(f)
                                                                               Dim t As frmTrocaUsuario = CType(f, frmTrocaUsuario)
                                                                               t.cmbUsuario.SelectedItem = "ANA"
                                                                               t.txtSenha.Text = "9999"
                                                                               Clica(f, "cmdConfirma")
                                                                               t.txtSenha.Text = "4321"
                                                                               t.cmdConfirma.PerformClick()
                                                                           End Sub)
        Assert.AreEqual("Senha incorreta.", Mensagens.Last())
        Assert.AreEqual("Usuário: ANA", ini.strUsuario.Text)
        Assert.AreEqual(2, stUsuario.TIPOUSUARIO)
    End Sub

    <Test>
    Public Sub A9_CalculadoraAusenteAvisaESairFechaATelaInicial()
        Dim ini As frmInicial = Telas.frmInicial
        ini.cmdCalculadora.PerformClick()
        Assert.AreEqual("Não foi possível abrir a Calculadora do Windows.", Mensagens.Single())
        ini.tcmdSair.PerformClick()
        Assert.IsTrue(ini.IsDisposed)
    End Sub

    <Test>
    Public Sub A5_LicencaMostraOVencimentoENaoRevalidaSemOServico()
        dsParametros.Tables("parametros").Rows(0)("dtlicenca") = New Date(2027, 3, 31)
        Dim texto As String = ""
        CadastrosTests.PeloInicial("lstView", "lstLicenca", "frmLicenca", Sub(f)
                                                                           Dim l As frmLicenca = CType(f, frmLicenca)
                                                                           l.Refresh()
                                                                           Ocioso()
                                                                           texto = l.lblLicenca.Text
                                                                           Clica(f, "cmdAtualizar")
                                                                       End Sub)
        StringAssert.EndsWith("31/03/2027", texto)
        Assert.IsTrue(Mensagens.Any(Function(m) m.EndsWith("31/03/2027") OrElse m.EndsWith("não pode ser atualizada.")), String.Join("|", Mensagens))
    End Sub

    <Test>
    Public Sub A10_AjudaAbreAPaginaDaTela()
        Mensagens.Clear()
        CadastrosTests.Clique(Telas.frmInicial, "lstView", "lstHelp")
        Dim h As frmHelp = Application.OpenForms.OfType(Of frmHelp)().Single()
        Assert.IsEmpty(Mensagens)
        Assert.AreEqual("frmInicial", wc_formhelp)
        Assert.AreEqual("0000", CadastrosTests.Escalar("select nomehtm from help where nomeformulario='frmInicial'"))
        h.Dispose()
    End Sub

    <Test>
    Public Sub A2_ConexaoPorIPRecusaSemEnderecoEFalhaSemServidor()
        Manutencao("lstIP", "frmIP", Sub(f)
                                         Dim ip As frmIP = CType(f, frmIP)
                                         Clica(f, "cmdIP")
                                         ip.txtIP.Text = "127.0.0.1"
                                         Clica(f, "cmdIP")
                                         Clica(f, "cmdCancelar")
                                     End Sub)
        Assert.AreEqual("Informe o Endereço IP de seu Servidor.", Mensagens(0))
        StringAssert.StartsWith("Não foi possível", Mensagens(1))
        Assert.IsFalse(wl_confirma)
        Assert.AreEqual("S", wc_tipodemaquina, "a máquina continua servidor")
    End Sub

    <Test>
    Public Sub M1_BackupCopiaABaseParaAPastaEscolhida()
        Dim destino As String = Path.Combine(Path.GetTempPath(), "bak-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(destino)
        Dim nome As String = ""
        Manutencao("lstBackup", "frmBackup", Sub(f)
                                                 Dim b As frmBackup = CType(f, frmBackup)
                                                 Clica(f, "cmdBackup")
                                                 b.nome_da_pasta_backup(destino)
                                                 nome = b.lblArquivo.Text
                                                 Respostas.Enqueue(DialogResult.Yes)
                                                 Clica(f, "cmdBackup")
                                             End Sub)
        Assert.AreEqual("Você deve selecionar uma pasta onde será feito o Backup !", Mensagens(0))
        Assert.AreEqual("Operação concluída sem erros.", Mensagens.Last())
        Assert.IsTrue(File.Exists(Path.Combine(destino, nome, "DB", "sfdb.mdb")))
        Assert.AreEqual(Today, CDate(CadastrosTests.Escalar("select databackup from parametros")))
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
        Dim c = cn.CreateCommand()
        c.CommandText = "insert into apoiobanco (codigo,descricao) values (998,'DEPOIS DO BACKUP')"
        abrir_cn()
        c.ExecuteNonQuery()
        cn.Close()
        Mensagens.Clear()
        Manutencao("lstRestore", "frmRestore", Sub(f)
                                                   Dim r As frmRestore = CType(f, frmRestore)
                                                   r.nome_da_pasta_backup(Path.GetTempPath())
                                                   r.nome_da_pasta_backup(Path.Combine(destino, nome))
                                                   Respostas.Enqueue(DialogResult.Yes)
                                                   Clica(f, "cmdRestore")
                                               End Sub)
        Assert.AreEqual("A pasta escolhida não contem a estrutura correta de Backup. Faça a seleção novamente.", Mensagens(0))
        StringAssert.StartsWith("Operação concluída sem erros.", Mensagens.Last())
        Assert.AreEqual(0, Conta("select count(*) from apoiobanco where codigo=998"), "a base volta ao estado do backup")
    End Sub

    <Test>
    Public Sub M3_CompactaABase()
        Respostas.Enqueue(DialogResult.Yes)
        CadastrosTests.Clique(Telas.frmInicial, "lstManutencao", "lstCompactar", "lstCompactar_MouseClick")
        StringAssert.StartsWith("Banco de dados compactado.", Mensagens.Last())
    End Sub

    <Test>
    Public Sub M4_DesconectarRecusadoNoServidor()
        CadastrosTests.Clique(Telas.frmInicial, "lstManutencao", "lstDesconectar")
        Assert.AreEqual("Este computador é o Servidor. Esta opção é utilizada somente nas Estações.", Mensagens.Last())
    End Sub

    <Test>
    Public Sub M6_SenhaDoSuporteRemotoVemDoRegistro()
        wl_confirma = False
        Manutencao("lstRemoto", "frmSenhaRemoto", Sub(f)
                                                      Dim s As frmSenhaRemoto = CType(f, frmSenhaRemoto)
                                                      s.txtRegistro.Text = "235"
                                                      Clica(f, "cmdConfirma")
                                                      s.txtRegistro.Text = "23527"
                                                      Clica(f, "cmdConfirma")
                                                      s.txtRegistro.Text = "23526"
                                                      s.cmdConfirma.PerformClick()
                                                  End Sub)
        Assert.AreEqual({"Senha incompleta.", "Senha incorreta."}, Mensagens.ToArray())
        Assert.IsTrue(wl_confirma, "a senha tirada dos dígitos 6 a 10 do registro é aceita")
    End Sub

    <Test>
    Public Sub M5_MigracaoPedePastaEConfirmacao()
        Manutencao("lstImportarWinSeg", "frmMigrarWinseg", Sub(f) Clica(f, "cmdMigrar"))
        StringAssert.StartsWith("Selecione a pasta", Mensagens.Last())
    End Sub

    <Test>
    Public Sub M7_CopiaLocalAtualizadaELimpa()
        CadastrosTests.Clique(Telas.frmInicial, "lstManutencao", "lstLimpar")
        Assert.AreEqual("Não existe base local neste computador.", Mensagens.Last())
        Manutencao("lstAtualizar", "frmAtualizaLocal", Sub(f)
                                                           Dim a As frmAtualizaLocal = CType(f, frmAtualizaLocal)
                                                           Clica(f, "cmdAtualizar")
                                                           a.optParcial.Checked = True
                                                           Respostas.Enqueue(DialogResult.Yes)
                                                           Clica(f, "cmdAtualizar")
                                                       End Sub)
        StringAssert.StartsWith("Está estação nunca fez atualização local.", Mensagens(1))
        Assert.AreEqual("Operação concluída sem erros.", Mensagens.Last())
        Assert.IsTrue(File.Exists(Path.Combine(CurDir(), "off", "DB", "sfdb.mdb")))
        Respostas.Enqueue(DialogResult.Yes)
        CadastrosTests.Clique(Telas.frmInicial, "lstManutencao", "lstLimpar")
        Assert.AreEqual("Base local excluída.", Mensagens.Last())
        Assert.IsFalse(Directory.Exists(Path.Combine(CurDir(), "off")))
    End Sub

    <Test>
    Public Sub M8_ErroDoBancoAbreAOrientacaoDoSuporte()
        Dim c = cn.CreateCommand()
        c.CommandText = "drop table apoiofone"
        abrir_cn()
        c.ExecuteNonQuery()
        cn.Close()
        Dim aviso As String = ""
        AoAbrir("frmInstalaRed", Sub(f)
                                     aviso = CType(f, frmInstalaRed).lblAviso.Text
                                     CType(f, frmInstalaRed).cmdFechar.PerformClick()
                                 End Sub)
        CadastrosTests.PeloInicial("lstVAuxApoio", "lstTipoTelefone", "frmApoioFone", Sub(f) Assert.AreEqual(0, CType(CadastrosTests.M(f, "GridView1"), GridView).RowCount))
        StringAssert.StartsWith("Não foi possível executar a operação. O erro gerado foi:", aviso)
        StringAssert.Contains("apoiofone", aviso)
    End Sub

End Class
