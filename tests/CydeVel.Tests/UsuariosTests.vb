' Users and access (jobs A7, A8): a user is added with access to some options only, switches in,
' and is refused an option he lacks; maintenance: the database is compacted.
<TestFixture>
Public Class UsuariosTests
    Inherits Cenario

    <Test>
    Public Sub UsuarioComAcessoParcialERecusado()
        Dim ini As frmInicial = Cena()
        AoAbrir("frmUsuarios", Sub(f)
                                   AoAbrir("frmManutencaoUsuarios", Sub(m)
                                                                        Dim u As frmManutencaoUsuarios = CType(m, frmManutencaoUsuarios)
                                                                        u.txtNome.Text = "JOAO" : u.cmbTipo.SelectedIndex = 1
                                                                        u.txtSenha.Text = "4321" : u.txtConfirma.Text = "432"
                                                                        u.cmdConfirma.PerformClick()
                                                                        u.txtConfirma.Text = "4321"
                                                                        u.cmdConfirma.PerformClick()
                                                                    End Sub)
                                   CType(f, frmUsuarios).cmdIncluir.PerformClick() : Ocioso()
                                   ' Two grid rows means the new user is listed next to the single
                                   ' user the scenario already holds.
                                   Assert.AreEqual(2, CType(f, frmUsuarios).dbgApoio.Rows.Count)
                                   f.Close()
                               End Sub)
        ini.strCadastroUsuarios.PerformClick()
        Assert.Contains("A confirmação não confere com a senha.", Mensagens)
        ' The stored password depends on the user's code as well as the plain text, so the code is
        ' read first and passed to Criptografa_Senha for the comparison.
        Dim cod As Integer = CInt(Valor("select codusuario from usuarios where nomeusuario='JOAO'"))
        Assert.AreEqual(Criptografa_Senha("4321", cod), Valor("select senhausuario from usuarios where codusuario=" & cod))

        AoAbrir("frmAcessoOpcoes", Sub(f)
                                       Dim a As frmAcessoOpcoes = CType(f, frmAcessoOpcoes)
                                       a.cmbUsuario.SelectedIndex = a.cmbUsuario.Items.IndexOf("JOAO")
                                       ' Every option is cleared first, so after the loop only the
                                       ' row described as "DATAS DE LICENCIAMENTO" is marked for
                                       ' JOAO.
                                       a.cmdDesmarcar.PerformClick()
                                       For i As Integer = 0 To a.dbgOpcoes.Rows.Count - 1
                                           If CStr(a.dbgOpcoes.Item("DESCRICAO", i).Value) = "DATAS DE LICENCIAMENTO" Then a.dbgOpcoes.Item("MARCA", i).Value = True
                                       Next
                                       a.cmdGravar.PerformClick()
                                       f.Close()
                                   End Sub)
        ini.strControleAcesso.PerformClick()
        ' A count of 1 shows that saving the single marked option wrote exactly one access row for
        ' JOAO, under chaveguia 30 and chaveopcao 150.
        Assert.AreEqual(1, CInt(Valor("select count(*) from acesso_usuarios where codusuario=" & cod & " and chaveguia=30 and chaveopcao=150")))

        AoAbrir("frmTrocaUsuario", Sub(f)
                                       Dim t As frmTrocaUsuario = CType(f, frmTrocaUsuario)
                                       t.cmbUsuario.SelectedIndex = t.cmbUsuario.Items.IndexOf("JOAO")
                                       ' A wrong password is tried first to produce "Senha
                                       ' incorreta." Only the second attempt, with the right
                                       ' password, should switch the user.
                                       t.txtSenha.Text = "1111"
                                       t.cmdConfirma.PerformClick()
                                       t.txtSenha.Text = "4321"
                                       t.cmdConfirma.PerformClick()
                                   End Sub)
        ini.strTrocaUsuario.PerformClick() : Ocioso()
        Assert.Contains("Senha incorreta.", Mensagens)
        ' The switch has to update both the shared stUsuario and the label on the initial form.
        Assert.AreEqual("JOAO", stUsuario.NOMEUSUARIO)
        Assert.AreEqual("Usuário: JOAO", ini.strUsuario.Text)

        ' The option JOAO was granted opens normally, and its grid shows 10 rows.
        Menu(Of frmDatasLicenciamento)(ini.lstMalaDireta, "lstPlacasLicenciamento", Sub(f) Assert.AreEqual(10, f.dbgApoio.Rows.Count))
        ' Messages are cleared here, so the assertion below can only be satisfied by the refusal
        ' of lstTiposdeCarta.
        Mensagens.Clear()
        Escolher(ini.lstMalaDireta, "lstTiposdeCarta")
        Assert.Contains("Usuário JOAO não tem acesso a esta opção.", Mensagens)
        ' When access is refused, the form for that option must not be opened at all.
        Assert.IsFalse(Application.OpenForms.OfType(Of frmTipoCarta)().Any())
    End Sub

    <Test>
    Public Sub TrocaDeSenhaECompactacao()
        Dim ini As frmInicial = Cena()
        AoAbrir("frmTrocaUsuario", Sub(f)
                                       AoAbrir("frmTrocarSenhaUsuario", Sub(s)
                                                                            Dim t As frmTrocarSenhaUsuario = CType(s, frmTrocarSenhaUsuario)
                                                                            ' "98a" contains a letter and is expected to fail
                                                                            ' the numbers-only rule. The second attempt uses
                                                                            ' "987".
                                                                            t.txtSenhaAtual.Text = "1234" : t.txtNovaSenha.Text = "98a" : t.txtConfirma.Text = "98a"
                                                                            t.cmdConfirma.PerformClick()
                                                                            t.txtNovaSenha.Text = "987" : t.txtConfirma.Text = "987"
                                                                            t.cmdConfirma.PerformClick()
                                                                        End Sub)
                                       CType(f, frmTrocaUsuario).cmdTrocarSenha.PerformClick() : Ocioso()
                                       f.Close()
                                   End Sub)
        ini.strTrocaUsuario.PerformClick() : Ocioso()
        Assert.Contains("A senha deve ser formada somente por números.", Mensagens)
        ' After the change, "987" must validate for user 1 and the old "1234" must not.
        Assert.IsTrue(valida_usuario(1, "987"))
        Assert.IsFalse(valida_usuario(1, "1234"))

        Sql("create table lixo (x text)")
        Sql("insert into lixo (x) values ('" & New String("x"c, 200000) & "')")
        Sql("drop table lixo")
        Dim antes As Long = New FileInfo(Path.Combine(wc_curdir, "db", "sfdb.mdb")).Length
        ' The queued Yes answers the confirmation the compact option asks for.
        Respostas.Enqueue(DialogResult.Yes)
        Escolher(ini.lstManutencao, "lstCompactar")
        ' StartsWith allows extra text after the message, and the joined messages are shown if the
        ' assertion fails.
        Assert.IsTrue(Mensagens.Any(Function(m) m.StartsWith("Banco de dados compactado.")), String.Join("|", Mensagens))
        Assert.Less(New FileInfo(Path.Combine(wc_curdir, "db", "sfdb.mdb")).Length, antes)
    End Sub

End Class
