' Outside parts (issue 19): the CEP web service (the webdne stand-in), the scanner, e-mail to the
' SMTP server on this machine, the help screen, backup and restore of the data folder.
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text

<TestFixture>
Public Class ExternosTests

    ''' <summary>
    ''' The program is started with its output redirected. Each output line is appended to saida
    ''' under a lock, because OutputDataReceived is raised on another thread. The method returns
    ''' once a TCP connection to the port succeeds; if none does, it kills the process and throws.
    ''' </summary>
    Private Function Iniciar(ByVal programa As String, ByVal args As String, ByVal porta As Integer, ByVal saida As StringBuilder) As Process
        Dim p As New ProcessStartInfo(programa, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim pr As Process = Process.Start(p)
        AddHandler pr.OutputDataReceived, Sub(s, e)
                                              SyncLock saida
                                                  saida.AppendLine(e.Data)
                                              End SyncLock
                                          End Sub
        pr.BeginOutputReadLine()
        ' 100 tries with 100 ms sleeps give the program roughly ten seconds, plus the connect
        ' attempts, to open its port.
        For i As Integer = 1 To 100
            Try
                ' The test connection only proves the port is open. Returning inside Using still
                ' disposes it.
                Using c As New TcpClient("127.0.0.1", porta)
                    Return pr
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        pr.Kill()
        Throw New Exception(programa & " não abriu a porta " & porta)
    End Function

    Private Function Webdne() As Process
        ' The stub runs under mono on port 8089. Its output is collected in a buffer nobody reads.
        Return Iniciar("mono", """" & Path.Combine(Raiz, "stubs", "webdne", "bin", "Debug", "net48", "webdne.exe") & """", 8089, New StringBuilder())
    End Function

    Private Sub Parar(ByVal p As Process)
        ' Kill is called only while the process still runs. WaitForExit then blocks until it has
        ' ended, so the next step finds the service gone.
        If Not p.HasExited Then p.Kill()
        p.WaitForExit()
    End Sub

    ' Adds a row through a register screen of the menu: its cmdIncluir opens the maintenance form,
    ' which preencher fills and confirms.
    Private Sub Cadastrar(ByVal lista As ListView, ByVal tag As String, ByVal tela As String, ByVal manutencao As String, ByVal preencher As Action(Of Form))
        ' The register screen's handler first lets the screen settle with Ocioso, then registers
        ' the maintenance handler, then clicks cmdIncluir. Controls.Find searches nested
        ' containers, and (0) throws if a button is missing.
        AoAbrir(tela, Sub(t)
                          Ocioso()
                          AoAbrir(manutencao, preencher)
                          CType(t.Controls.Find("cmdIncluir", True)(0), Button).PerformClick()
                          Ocioso()
                          CType(t.Controls.Find("cmdVoltar", True)(0), Button).PerformClick()
                      End Sub)
        Escolher(lista, tag)
    End Sub

    ' Opens the preferences from the menu, runs acao on them, and saves.
    Private Sub Preferencias(ByVal f As frmInicial, ByVal acao As Action(Of frmPreferencias))
        ' Every call saves a company name and the optSmtpVelmerex choice. acao may be Nothing; it
        ' runs before cmdSalvar, so it can override those settings.
        AoAbrir("frmPreferencias", Sub(p)
                                       Dim pr As frmPreferencias = CType(p, frmPreferencias)
                                       pr.txtNome.Text = "CORRETORA TESTE"
                                       pr.optSmtpVelmerex.Checked = True
                                       If acao IsNot Nothing Then acao(pr)
                                       pr.cmdSalvar.PerformClick()
                                   End Sub)
        Escolher(f.lstView, "lstPaineldeControle")
    End Sub

    ''' <summary>
    ''' ExecuteScalar returns the first column of the first parametros row. The connection is opened
    ''' just for this read and closed again.
    ''' </summary>
    Private Function Parametro(ByVal coluna As String) As Object
        Dim cmd As Common.DbCommand = cn.CreateCommand()
        cmd.CommandText = "select " & coluna & " from parametros"
        abrir_cn()
        Dim v As Object = cmd.ExecuteScalar()
        cn.Close()
        Return v
    End Function

    <Test>
    Public Sub CepOnlineVemDoServicoEFaltandoEleVemDaBaseLocal()
        Dim f As frmInicial = AbrirInicial()
        Dim servico As Process = Nothing
        Try
            Preferencias(f, Sub(p)
                                p.tabPreferencias.SelectedTabPage = p.XtraTabPage6
                                ' The first check runs before the stub is started and the second
                                ' after, so the offline message must come before the online one.
                                p.cmdVerificaCEP.PerformClick()
                                servico = Webdne()
                                p.cmdVerificaCEP.PerformClick()
                                p.optOnline.Checked = True
                            End Sub)
            Assert.AreEqual({"Seu sistema está utilizando a base de CEPs offline e pode estar desatualizada.",
                             "Seu sistema está buscando a base de CEPs online, 100% atualizada."}, Mensagens.Take(2).ToArray())
            ' Choosing optOnline and saving leaves ceponline 'S'.
            Assert.AreEqual("S", Parametro("ceponline"))
            ' A fresh installation has no producer; the client card needs one.
            AoAbrir("frmProdutores", Sub(p)
                                         AoAbrir("frmProdutoresFicha", Sub(pf)
                                                                           CType(pf, frmProdutoresFicha).txtNome.Text = "PRODUTOR"
                                                                           CType(pf, frmProdutoresFicha).cmdConfirma.PerformClick()
                                                                       End Sub)
                                         Escolher(CType(p, frmProdutores).lstView, "lstProdutorNovo")
                                         Ocioso()
                                         CType(p, frmProdutores).cmdVoltar.PerformClick()
                                     End Sub)
            Escolher(f.lstVAuxGerais, "lstProdutores")
            Dim enderecos As New List(Of String)
            ' The first pass runs with the service up. Parar at the end of that pass stops it, so
            ' the second pass falls back to the local base. Parar does nothing on an exited
            ' process, so the Finally below can call it again.
            For i As Integer = 1 To 2
                AoAbrir("frmFichaCliente", Sub(c)
                                               AoAbrir("frmEnderecoDev", Sub(d)
                                                                             Dim e As frmEnderecoDev = CType(d, frmEnderecoDev)
                                                                             ' The same CEP is used in both passes. Only the
                                                                             ' service knows it: the local base returns empty
                                                                             ' fields and "CEP não encotrado.".
                                                                             e.txtCEP.Text = "02402-400"
                                                                             ClientesTests.Clicar(e.cmdCompletarCEP)
                                                                             enderecos.Add(e.txtLogradouro.Text & "/" & e.txtBairro.Text & "/" & e.txtCidade.Text)
                                                                             e.SimpleButton2.PerformClick()
                                                                         End Sub)
                                               Dim ficha As frmFichaCliente = CType(c, frmFichaCliente)
                                               ficha.XtraTabControl1.SelectedTabPage = ficha.XtraTabPage2
                                               ficha.cmdIncluirEndereco.PerformClick()
                                               ' The Yes answers the prompt raised when the card is
                                               ' left through cmdVoltar.
                                               Respostas.Enqueue(DialogResult.Yes)
                                               ficha.cmdVoltar.PerformClick()
                                           End Sub)
                Escolher(f.lstView, "lstClienteNovo")
                Parar(servico)
            Next
            Assert.AreEqual("VOLUNTARIOS DA PATRIA/SANTANA/SAO PAULO", enderecos(0))
            Assert.AreEqual("//", enderecos(1), "sem o serviço, a base local (que não tem o CEP)")
            Assert.Contains("CEP não encotrado.", Mensagens)
        Finally
            If servico IsNot Nothing Then Parar(servico)
        End Try
    End Sub

    <Test>
    Public Sub DocumentoEscaneadoEEnviadoPorEmailAoServidorSMTP()
        Dim f As frmInicial = AbrirInicial()
        Directory.CreateDirectory(Path.Combine(CurDir(), "scanner"))
        Using b As New Drawing.Bitmap(60, 40)
            b.Save(Path.Combine(CurDir(), "scanner", "pagina1.png"), Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim saida As New StringBuilder()
        ' Port 0 lets the system choose a free port. The listener is stopped at once so the SMTP
        ' server can bind that port.
        Dim livre As New TcpListener(Net.IPAddress.Loopback, 0)
        livre.Start()
        Dim porta As Integer = CType(livre.LocalEndpoint, Net.IPEndPoint).Port
        livre.Stop()
        ' -u keeps the server's output unbuffered and -n keeps it from changing user. The server
        ' prints the mail it receives, and Iniciar collects that text in saida.
        Dim smtp As Process = Iniciar("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:" & porta, porta, saida)
        Try
            Preferencias(f, Sub(p)
                                p.txtEmail.Text = "corretora@teste.example"
                                p.tabPreferencias.SelectedTabPage = p.XtraTabPage5
                                p.optSmtpCorretora.Checked = True
                                p.txtSMTP.Text = "127.0.0.1"
                                p.txtUsuario.Text = "corretora"
                                p.txtSenha.Text = "senha"
                                p.txtPorta.Text = CStr(porta)
                                p.txtRemeteTeste.Text = "corretora@teste.example"
                                p.txtTeste.Text = "teste@teste.example"
                                ' SimpleButton1 sends the test message through the SMTP settings
                                ' above. Its success message is checked right after.
                                p.SimpleButton1.PerformClick()
                            End Sub)
            Assert.Contains("Email enviado com sucesso! Verifique se o destinatário recebeu a mensagem.", Mensagens)
            ' What the job needs that a fresh installation lacks: a document type and a letter colour.
            Cadastrar(f.lstVAuxApoio, "lstDigital1", "frmTipoDocumentoDigital", "frmDocDigitalManutencao", Sub(m)
                                                                                                       CType(m, frmDocDigitalManutencao).txtNome.Text = "APOLICE"
                                                                                                       CType(m, frmDocDigitalManutencao).cmdSalvar.PerformClick()
                                                                                                   End Sub)
            Cadastrar(f.lstMalaDireta, "lstCoresdaCarta", "frmCartaCores", "frmCartaCoresManutencao", Sub(m)
                                                                                                      CType(m, frmCartaCoresManutencao).txtCor.Text = "PADRAO"
                                                                                                      CType(m, frmCartaCoresManutencao).cmdConfirma.PerformClick()
                                                                                                  End Sub)
            ' The 60×40 bitmap written to the scanner folder before the server was started is the
            ' page present when cmdScanner runs.
            AoAbrir("frmArqDigital", Sub(a)
                                         Ocioso()
                                         AoAbrir("frmScanner", Sub(sc)
                                                                   CType(sc, frmScanner).cmdScanner.PerformClick()
                                                                   CType(sc, frmScanner).txtDescricao.Text = "APOLICE ESCANEADA"
                                                                   CType(sc, frmScanner).cmdSalvar.PerformClick()
                                                               End Sub)
                                         ' The scanner dialog's handler is already registered when
                                         ' this click opens it, so scanning, description and save
                                         ' all happen inside the click.
                                         CType(a, frmArqDigital).cmdScanner.PerformClick()
                                         Ocioso()
                                         CType(a, frmArqDigital).cmdCancelar.PerformClick()
                                     End Sub)
            Escolher(f.lstView, "lstDigitalCorretora")
            ' The second session sends the stored file by e-mail. The Yes answers the confirmation
            ' raised by cmdEnviar.
            AoAbrir("frmArqDigital", Sub(a)
                                         Ocioso()
                                         AoAbrir("frmArqDigitalEmail", Sub(m)
                                                                           CType(m, frmArqDigitalEmail).txtPara.Text = "cliente@teste.example"
                                                                           Respostas.Enqueue(DialogResult.Yes)
                                                                           CType(m, frmArqDigitalEmail).cmdEnviar.PerformClick()
                                                                       End Sub)
                                         CType(a, frmArqDigital).cmdEnviar.PerformClick()
                                         Ocioso()
                                         CType(a, frmArqDigital).cmdCancelar.PerformClick()
                                     End Sub)
            Escolher(f.lstView, "lstDigitalCorretora")
            ' The scan is stored in imagens under a name starting with G and ending .GIF. Exactly
            ' one must exist.
            Dim arquivos() As String = Directory.GetFiles(Path.Combine(CurDir(), "imagens"), "G*.GIF")
            Assert.AreEqual(1, arquivos.Length, String.Join(" | ", Mensagens))
            Assert.Contains("Arquivo(s) enviado(s) com sucesso!", Mensagens)
            Dim nome As String = Path.GetFileName(arquivos(0))
            ' Delivery output arrives asynchronously, so the test waits up to 50 × 100 ms for the
            ' file name to show up. A timeout falls through to the assertions, which then fail
            ' with the server output in view.
            For i As Integer = 1 To 50
                If saida.ToString().Contains(nome) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            StringAssert.Contains("Subject: Teste de Envio RensaRa", saida.ToString())
            StringAssert.Contains("To: cliente@teste.example", saida.ToString())
            StringAssert.Contains(nome, saida.ToString())
        Finally
            ' The server is stopped in Finally, so a failing assertion does not leave it holding
            ' the port.
            Parar(smtp)
        End Try
    End Sub

    ' A page scanned with the type "Documentos" chosen is saved as a .JPG file that holds a JPEG.
    <Test>
    Public Sub PaginaEscaneadaComoDocumentoGravadaEmJpeg()
        Dim f As frmInicial = AbrirInicial()
        ' Passing Nothing only saves the company name and the default SMTP choice.
        Preferencias(f, Nothing)
        Directory.CreateDirectory(Path.Combine(CurDir(), "scanner"))
        Using b As New Drawing.Bitmap(60, 40)
            b.Save(Path.Combine(CurDir(), "scanner", "pagina1.png"), Drawing.Imaging.ImageFormat.Png)
        End Using
        Cadastrar(f.lstVAuxApoio, "lstDigital1", "frmTipoDocumentoDigital", "frmDocDigitalManutencao", Sub(m)
                                                                                                   CType(m, frmDocDigitalManutencao).txtNome.Text = "RG"
                                                                                                   CType(m, frmDocDigitalManutencao).cmdSalvar.PerformClick()
                                                                                               End Sub)
        AoAbrir("frmArqDigital", Sub(a)
                                     Ocioso()
                                     AoAbrir("frmScanner", Sub(sc)
                                                               ' Index 1 of cmbTipoImagem is the "Documentos" type
                                                               ' from the test's heading comment.
                                                               CType(sc, frmScanner).cmbTipoImagem.SelectedIndex = 1
                                                               CType(sc, frmScanner).cmdScanner.PerformClick()
                                                               CType(sc, frmScanner).txtDescricao.Text = "RG ESCANEADO"
                                                               CType(sc, frmScanner).cmdSalvar.PerformClick()
                                                           End Sub)
                                     CType(a, frmArqDigital).cmdScanner.PerformClick()
                                     Ocioso()
                                     CType(a, frmArqDigital).cmdCancelar.PerformClick()
                                 End Sub)
        Escolher(f.lstView, "lstDigitalCorretora")
        Dim arquivos() As String = Directory.GetFiles(Path.Combine(CurDir(), "imagens"), "G*.JPG")
        Assert.AreEqual(1, arquivos.Length, String.Join(" | ", Mensagens))
        ' A JPEG stream starts with the marker FF D8, so this checks the content and not just the
        ' .JPG name.
        Assert.AreEqual(New Byte() {&HFF, &HD8}, File.ReadAllBytes(arquivos(0)).Take(2).ToArray(), "JPEG")
    End Sub

    <Test>
    Public Sub ArquivoDigitalListaEExcluiPdfEmMinusculasEExtensaoDesconhecida()
        Dim f As frmInicial = AbrirInicial()
        Preferencias(f, Nothing)
        Cadastrar(f.lstVAuxApoio, "lstDigital1", "frmTipoDocumentoDigital", "frmDocDigitalManutencao", Sub(m)
                                                                                                   CType(m, frmDocDigitalManutencao).txtNome.Text = "APOLICE"
                                                                                                   CType(m, frmDocDigitalManutencao).cmdSalvar.PerformClick()
                                                                                               End Sub)
        ' One lower-case .pdf and one extension the program does not know are each added through a
        ' separate session.
        For Each nome As String In {"scan.pdf", "notas.xyz"}
            stImporta.caminhoproposta = Path.Combine(CurDir(), nome) ' the file the description dialog offers
            ' Each file holds its own name as text, so the two files are never empty.
            File.WriteAllText(stImporta.caminhoproposta, nome)
            AoAbrir("frmArqDigital", Sub(a)
                                         AoAbrir("frmDescricaoArquivoDigital", Sub(d)
                                                                                   CType(d, frmDescricaoArquivoDigital).CheckEdit1.Checked = True
                                                                                   CType(d, frmDescricaoArquivoDigital).cmdIncluir.PerformClick()
                                                                               End Sub)
                                         CType(a, frmArqDigital).cmdIncluir.PerformClick()
                                         CType(a, frmArqDigital).cmdCancelar.PerformClick()
                                     End Sub)
            Escolher(f.lstView, "lstDigitalCorretora")
        Next
        ' Both files are copied into documentos.
        Assert.AreEqual(2, Directory.GetFiles(Path.Combine(CurDir(), "documentos")).Length, String.Join(" | ", Mensagens))
        AoAbrir("frmArqDigital", Sub(a)
                                     Dim ad As frmArqDigital = CType(a, frmArqDigital)
                                     Assert.AreEqual(2, ad.GridView1.RowCount)
                                     ' Row 0 is deleted twice, each time with its own Yes. After
                                     ' the first delete, the other row moves up to handle 0.
                                     For i As Integer = 1 To 2
                                         ad.GridView1.FocusedRowHandle = 0
                                         Respostas.Enqueue(DialogResult.Yes)
                                         ad.cmdExcluir.PerformClick()
                                     Next
                                     ad.cmdCancelar.PerformClick()
                                 End Sub)
        Escolher(f.lstView, "lstDigitalCorretora")
        ' The deletions remove both the copied files and the digital rows.
        Assert.IsEmpty(Directory.GetFiles(Path.Combine(CurDir(), "documentos")), String.Join(" | ", Mensagens))
        Assert.AreEqual(0, CInt(Valor("select count(*) from digital")))
    End Sub

    <Test>
    Public Sub BackupDaPastaDeDadosERestauracao()
        Dim f As frmInicial = AbrirInicial()
        Preferencias(f, Nothing)
        Dim pasta As String = CurDir()
        Dim doc As String = Path.Combine(pasta, "Documentos", "C00000001.TXT")
        File.WriteAllText(doc, "original")
        Dim destino As String = Path.Combine(pasta, "bak")
        Directory.CreateDirectory(destino)
        ' The same action serves both backup attempts. The form is closed with cmdCancela only if
        ' it is still visible after cmdBackup, so the action works whether the backup closes the
        ' form or leaves it open.
        Dim backup As Action(Of Form) = Sub(b)
                                            CType(b, frmBackup).nome_da_pasta_backup(destino) ' the folder chosen in cmdPasta's dialog
                                            Respostas.Enqueue(DialogResult.Yes)
                                            CType(b, frmBackup).cmdBackup.PerformClick()
                                            If b.Visible Then CType(b, frmBackup).cmdCancela.PerformClick()
                                        End Sub
        ' An empty sfdb.ldb in db makes the backup refuse with the "banco de dados aberto" message
        ' and create no RENSARA_BAK folder.
        File.WriteAllText(Path.Combine(pasta, "db", "sfdb.ldb"), "")
        AoAbrir("frmBackup", backup)
        Escolher(f.lstManutencao, "lstBackup")
        Assert.Contains("O banco de dados do RensaRa está aberto. Feche o sistema em todas as estações antes de utilizar esta rotina.", Mensagens)
        Assert.IsFalse(Directory.Exists(Path.Combine(destino, "RENSARA_BAK")))
        ' With the .ldb gone, the second attempt copies Documentos and DB/sfdb.mdb into
        ' RENSARA_BAK and records today as databackup.
        File.Delete(Path.Combine(pasta, "db", "sfdb.ldb"))
        AoAbrir("frmBackup", backup)
        Escolher(f.lstManutencao, "lstBackup")
        Assert.Contains("Operação concluída sem erros.", Mensagens)
        Assert.AreEqual("original", File.ReadAllText(Path.Combine(destino, "RENSARA_BAK", "Documentos", "C00000001.TXT")))
        Assert.IsTrue(File.Exists(Path.Combine(destino, "RENSARA_BAK", "DB", "sfdb.mdb")))
        Assert.AreEqual(Today, CDate(Parametro("databackup")))
        ' The document is changed after the backup. The restore must bring back "original", and
        ' must leave no TEMP folder in the data folder.
        File.WriteAllText(doc, "alterado")
        AoAbrir("frmRestore", Sub(r)
                                  CType(r, frmRestore).nome_da_pasta_backup(Path.Combine(destino, "RENSARA_BAK"))
                                  Respostas.Enqueue(DialogResult.Yes)
                                  CType(r, frmRestore).cmdRestore.PerformClick()
                              End Sub)
        Escolher(f.lstManutencao, "lstRestore")
        Assert.Contains("Operação concluída sem erros. O sistema será fechado para carregar as informações restauradas.", Mensagens)
        Assert.AreEqual("original", File.ReadAllText(doc))
        Assert.IsFalse(Directory.Exists(Path.Combine(pasta, "TEMP")))
    End Sub

    <Test>
    Public Sub MapearServidorPorIPSemNetUseMostraAFalha()
        Dim f As frmInicial = AbrirInicial()
        Preferencias(f, Nothing)
        ' Messages from the earlier steps are cleared, so the count below covers only the mapping
        ' attempt.
        Mensagens.Clear()
        AoAbrir("frmIP", Sub(i)
                             CType(i, frmIP).txtIP.Text = "127.0.0.1"
                             CType(i, frmIP).cmdIP.PerformClick()
                             CType(i, frmIP).cmdCancelar.PerformClick()
                         End Sub)
        Escolher(f.lstManutencao, "lstIP")
        Assert.AreEqual(1, Mensagens.Count)
        StringAssert.StartsWith("Não foi possível fazer a conexão com o Servidor", Mensagens(0))
        Assert.IsFalse(wl_confirma)
    End Sub

    <Test>
    Public Sub TelaDeAjudaAbre()
        Dim f As frmInicial = AbrirInicial()
        ' Opening help must show frmHelp and raise no message. The form is closed by hand at the
        ' end.
        Escolher(f.lstView, "lstHelp")
        Assert.IsTrue(Telas.frmHelp.Visible)
        Assert.IsEmpty(Mensagens)
        Telas.frmHelp.Close()
    End Sub

End Class
