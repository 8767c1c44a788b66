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

End Class
