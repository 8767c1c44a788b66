' The start: login, the entry procedures and the licence and registration checks (issue 9), and the
' upgrade of the database through the program's chain (issue 7).
<TestFixture>
Public Class InicioTests

    <Test>
    Public Sub CadeiaDeAtualizacaoLevaABaseDe300A470()
        Conectar(PastaNova())
        Assert.AreEqual("3.00", Trim(dsParametros.Tables("parametros").Rows(0)("versao")))
        Assert.IsTrue(Telas.frmAtualizacao.altualiza_versao())
        Conectar(CurDir())
        Assert.AreEqual("4.70", Trim(dsParametros.Tables("parametros").Rows(0)("versao")))
        Assert.IsFalse(Telas.frmAtualizacao.altualiza_versao(), "a base já atualizada não é atualizada de novo")
    End Sub

    <Test>
    Public Sub LoginRecusaSenhaErradaEABaseNovaParaNoRegistro()
        Dim pasta As String = PastaNova()
        Directory.SetCurrentDirectory(pasta)
        Mensagens.Clear()
        Dim registro As Boolean = False
        AoAbrir("frmLocal", Sub(f) CType(f, frmLocal).cmdServidor.PerformClick())
        AoAbrir("frmRegistro", Sub(f)
                                   Dim r As frmRegistro = CType(f, frmRegistro)
                                   r.txtRegistro.Text = "1234567890"
                                   r.cmdConfirma.PerformClick()
                                   registro = True
                                   r.cmdCancela.PerformClick()
                               End Sub)
        Dim login As frmLogin = Telas.frmLogin
        login.Show()
        Ocioso()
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
        Conectar(pasta)
        Assert.AreEqual("3.00", Trim(dsParametros.Tables("parametros").Rows(0)("versao")), "sem licença a base não é atualizada")
        Assert.AreEqual("1300000170", dsParametros.Tables("controle").Rows(0)("registro"))
    End Sub

End Class
