' The start: login, the entry procedures and the licence and registration checks (issue 9), and the
' upgrade of the database through the program's chain (issue 7).
<TestFixture>
Public Class InicioTests

    <Test>
    Public Sub CadeiaDeAtualizacaoLevaABaseDe300A470()
        ' The new folder's base starts at version 3.00. atualiza_versao must return True, which
        ' shows it did run the chain. Trim removes any padding around the stored version text
        ' before the comparison.
        Conectar(PastaNova())
        Assert.AreEqual("3.00", Trim(dsParametros.Tables("parametros").Rows(0)("versao")))
        Assert.IsTrue(Telas.frmAtualizacao.atualiza_versao())
        ' After reconnecting, dsParametros is read from the base again, so the version checked
        ' next is the one the upgrade wrote.
        Conectar(CurDir())
        Assert.AreEqual("4.70", Trim(dsParametros.Tables("parametros").Rows(0)("versao")))
        ' A second call on the base that was just upgraded returns False, so running the chain
        ' twice changes nothing.
        Assert.IsFalse(Telas.frmAtualizacao.atualiza_versao(), "a base já atualizada não é atualizada de novo")
    End Sub

    ''' <summary>
    ''' The wrong password is tried first, then the right one. The frmRegistro handler enters a
    ''' number that fails, confirms it, and then cancels. The flag it sets proves that the first
    ''' login reached the registration step.
    ''' </summary>
    <Test>
    Public Sub LoginRecusaSenhaErradaEABaseNovaParaNoRegistro()
        Dim pasta As String = PastaNova()
        Directory.SetCurrentDirectory(pasta)
        Mensagens.Clear()
        Dim registro As Boolean = False
        ' Both handlers are registered before login.Show(), so they run when the login flow opens
        ' frmLocal and frmRegistro.
        AoAbrir("frmLocal", Sub(f) CType(f, frmLocal).cmdServidor.PerformClick())
        AoAbrir("frmRegistro", Sub(f)
                                   Dim r As frmRegistro = CType(f, frmRegistro)
                                   r.txtRegistro.Text = "1234567890"
                                   r.cmdConfirma.PerformClick()
                                   registro = True
                                   ' Cancelling after the rejected number is the path that must
                                   ' leave frmInicial closed, as the last assertion checks.
                                   r.cmdCancela.PerformClick()
                               End Sub)
        Dim login As frmLogin = Telas.frmLogin
        login.Show()
        Ocioso()
        ' wc_curdir must follow the folder that was just made the current directory.
        Assert.AreEqual(pasta, wc_curdir)
        login.txtSenha.Text = "errada"
        login.cmdConfirma.PerformClick()
        Assert.Contains("Senha incorreta.", Mensagens)
        login.txtSenha.Text = "1234"
        login.cmdConfirma.PerformClick()
        Ocioso()
        Assert.IsTrue(registro, "a primeira entrada abre o registro")
        Assert.Contains("Numero de Registro Inválido.", Mensagens)
        Assert.IsFalse(Application.OpenForms.OfType(Of frmInicial)().Any(), "sem registro o sistema não abre")
    End Sub

    <Test>
    Public Sub RegistroValidoNaoPassaALicenca()
        ' Only the first code passes. The messages mark a changed last digit and a different first
        ' pair as failures, and a code of all zeros after the first pair fails too.
        Assert.IsTrue(validaRegistro("1300000170"))
        Assert.IsFalse(validaRegistro("1300000171"), "dígito errado")
        Assert.IsFalse(validaRegistro("1400000170"), "não começa com 13")
        Assert.IsFalse(validaRegistro("1300000000"))
        Dim pasta As String = PastaNova()
        Directory.SetCurrentDirectory(pasta)
        Mensagens.Clear()
        Dim atualizacao As Boolean = False
        AoAbrir("frmLocal", Sub(f) CType(f, frmLocal).cmdServidor.PerformClick())
        AoAbrir("frmRegistro", Sub(f)
                                   CType(f, frmRegistro).txtRegistro.Text = "1300000170"
                                   CType(f, frmRegistro).cmdConfirma.PerformClick()
                               End Sub)
        ' A 3.00 base opens frmAtualizacao at login. Confirming it goes on to the licence check,
        ' which fails with the "Falha na validade do sistema" message and keeps frmInicial closed.
        AoAbrir("frmAtualizacao", Sub(f)
                                      atualizacao = True
                                      CType(f, frmAtualizacao).cmdConfirma.PerformClick()
                                  End Sub)
        Dim login As frmLogin = Telas.frmLogin
        login.Show()
        Ocioso()
        login.txtSenha.Text = "1234"
        login.cmdConfirma.PerformClick()
        Ocioso()
        Assert.IsTrue(atualizacao, "a base 3.00 pede a atualização")
        Assert.IsTrue(Mensagens.Any(Function(m) m.StartsWith("Falha na validade do sistema")), String.Join(" | ", Mensagens))
        Assert.IsFalse(Application.OpenForms.OfType(Of frmInicial)().Any())
        ' The test reconnects to read what the login flow left in the base. The version must still
        ' be 3.00 and the registration number must be stored in controle.
        Conectar(pasta)
        Assert.AreEqual("3.00", Trim(dsParametros.Tables("parametros").Rows(0)("versao")), "sem licença a base não é atualizada")
        Assert.AreEqual("1300000170", dsParametros.Tables("controle").Rows(0)("registro"))
    End Sub

    ' The login's last step (frmLogin.abre_inicial) shows the backup reminder when the last backup is
    ' older than today; its box turns option 70 off, and the next start shows nothing.
    <Test>
    Public Sub AvisoDeBackupNaEntradaAteSerDesligado()
        Entrar()
        ' Putting the last backup date in the past makes abre_inicial show frmAvisoBackup. The
        ' handler reads the text and ticks chkDesabilitar before closing.
        ComissoesTests.Sql("update parametros set databackup='2026-01-10 00:00:00'")
        Dim aviso As String = Nothing
        AoAbrir("frmAvisoBackup", Sub(f)
                                      aviso = CType(f, frmAvisoBackup).lblAviso.Text
                                      CType(f, frmAvisoBackup).chkDesabilitar.Checked = True
                                      CType(f, frmAvisoBackup).cmdFechar.PerformClick()
                                  End Sub)
        Telas.frmLogin.abre_inicial()
        Assert.AreEqual("Não foi feita nenhuma cópia de segurança do sistema desde 10/01/2026.", aviso)
        Assert.AreEqual("N", Valor("select valor from parametros_opcoes where codigo=70"))
        ' frmInicial is disposed between the two starts, so the second abre_inicial builds it
        ' again from scratch.
        Telas.frmInicial.Dispose()
        ' The test reconnects so that option 70, now set to N, is read from the base.
        Conectar(CurDir())
        aviso = Nothing
        ' This handler only records that the box opened. The Nothing left afterwards proves it
        ' stayed shut.
        AoAbrir("frmAvisoBackup", Sub(f) aviso = "aberto")
        Telas.frmLogin.abre_inicial()
        Assert.IsNull(aviso, "com a opção 70 em N o aviso não aparece")
        Telas.frmInicial.Dispose()
    End Sub

End Class
