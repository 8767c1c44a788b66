' Clients, the digital archive, pendências and agenda (jobs B, C and F of jobs.md), from frmInicial.
Imports System.Reflection

<TestFixture>
Public Class ClientesTests

    ' Clicks the menu item of that tag in any list of the form, as a user does.
    Friend Shared Sub Menu(ByVal tela As Control, ByVal tag As String)
        For Each c As Control In tela.Controls
            If TypeOf c Is ListView AndAlso CType(c, ListView).Items.Cast(Of ListViewItem)().Any(Function(i) CStr(i.Tag) = tag) Then
                For Each i As ListViewItem In CType(c, ListView).Items
                    i.Selected = (CStr(i.Tag) = tag)
                Next
                Clicar(c)
                Exit Sub
            End If
            Menu(c, tag)
        Next
    End Sub

    Friend Shared Sub Clicar(ByVal c As Control)
        Dim nome As String = If(TypeOf c Is ListView, "OnMouseClick", "OnClick")
        Dim arg As EventArgs = If(TypeOf c Is ListView, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0), EventArgs.Empty)
        GetType(Control).GetMethod(nome, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {arg})
        Ocioso()
    End Sub

    ' Types into a field and leaves it (its bindings take the value, as on leaving the field).
    Friend Shared Sub Digitar(ByVal c As Control, ByVal texto As Object)
        Dim pai As Control = c
        Do While pai IsNot Nothing
            If TypeOf pai Is TabPage Then CType(pai.Parent, TabControl).SelectedTab = CType(pai, TabPage)
            pai = pai.Parent
        Loop
        If TypeOf c Is DevExpress.XtraEditors.LookUpEdit Then
            CType(c, DevExpress.XtraEditors.LookUpEdit).ItemIndex = texto
        ElseIf TypeOf texto Is Date Then
            CType(c, DevExpress.XtraEditors.DateEdit).DateTime = texto
        Else
            c.Text = texto
        End If
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    Friend Shared Function Valor(ByVal sql As String) As Object
        Dim c As Common.DbCommand = CType(cn, Common.DbConnection).CreateCommand()
        c.CommandText = sql
        Dim aberta As Boolean = cn.State = ConnectionState.Open
        If Not aberta Then cn.Open()
        Try
            Return c.ExecuteScalar()
        Finally
            If Not aberta Then cn.Close()
        End Try
    End Function

    ' frmInicial with the brokerage's name in the preferences, as the options ask for it
    ' (frmPreferencias itself stops under Mono at its WebBrowser logo previews).
    Friend Shared Function Abrir() As frmInicial
        Dim ini As frmInicial = AbrirInicial()
        Valor("update parametros set nome='CORRETORA MODELO'")
        dsParametros.Tables("parametros").Rows(0)("nome") = "CORRETORA MODELO"
        AoAbrir("frmProdutores", Sub(f)
                                     AoAbrir("frmProdutoresFicha", Sub(d)
                                                                       CType(d, frmProdutoresFicha).txtNome.Text = "PRODUTOR UM"
                                                                       CType(d, frmProdutoresFicha).cmdConfirma.PerformClick()
                                                                   End Sub)
                                     Menu(f, "lstProdutorNovo")
                                     CType(f, frmProdutores).cmdVoltar.PerformClick()
                                 End Sub)
        Menu(ini, "lstProdutores")
        AoAbrir("frmTipoPendencia", Sub(f)
                                        CType(f, frmTipoPendencia).txtDescricao.Text = "RETORNO"
                                        CType(f, frmTipoPendencia).cmdIncluir.PerformClick()
                                        CType(f, frmTipoPendencia).cmdVoltar.PerformClick()
                                    End Sub)
        Menu(ini, "lstTipoPendencia")
        Mensagens.Clear()
        Return ini
    End Function

    ' A client entered through frmFichaCliente from "Cliente Novo", with the phone, e-mail and the
    ' address that the CEP fills in.
    Friend Shared Sub NovoCliente(ByVal ini As frmInicial, ByVal nome As String, Optional ByVal codigo As String = "101")
        AoAbrir("frmFichaCliente", Sub(f)
                                       Dim fc As frmFichaCliente = CType(f, frmFichaCliente)
                                       Digitar(fc.TextEdit1, nome)
                                       Digitar(fc.txtCodigo, codigo)
                                       fc.optMasculino.Checked = True
                                       Digitar(fc.LookUpEdit4, 1)
                                       AoAbrir("frmEnderecoDev", Sub(d)
                                                                     Dim en As frmEnderecoDev = CType(d, frmEnderecoDev)
                                                                     en.txtCEP.Text = "01310-100"
                                                                     Clicar(en.cmdCompletarCEP)
                                                                     en.txtNumero.Text = "900"
                                                                     en.SimpleButton1.PerformClick()
                                                                 End Sub)
                                       fc.XtraTabControl1.SelectedTabPage = fc.XtraTabPage2
                                       fc.cmdIncluirEndereco.PerformClick()
                                       AoAbrir("frmTelefone", Sub(d)
                                                                  CType(d, frmTelefone).txtFones.Text = "(11) 5555-1234"
                                                                  CType(d, frmTelefone).SimpleButton1.PerformClick()
                                                              End Sub)
                                       fc.XtraTabControl2.SelectedTabPage = fc.XtraTabPage4
                                       Clicar(fc.cmdIncluirTelefone)
                                       AoAbrir("frmInternet", Sub(d)
                                                                  CType(d, frmInternet).txtInternet.Text = "cliente@exemplo.com"
                                                                  CType(d, frmInternet).SimpleButton1.PerformClick()
                                                              End Sub)
                                       fc.XtraTabControl2.SelectedTabPage = fc.XtraTabPage5
                                       Clicar(fc.cmdIncluirInternet)
                                       Respostas.Enqueue(DialogResult.Yes)
                                       fc.cmdSalvar.PerformClick()
                                   End Sub)
        Menu(ini, "lstClienteNovo")
    End Sub

    <Test>
    Public Sub ClienteNovoComEnderecoPorCEPFoneEEmailApareceNaLista()
        Dim ini As frmInicial = Abrir()
        NovoCliente(ini, "FULANO DE TAL")
        Assert.AreEqual("FULANO DE TAL", Valor("select nome from clientes"), String.Join("|", Mensagens))
        Dim codcli As Object = Valor("select codcli from clientes")
        Assert.AreEqual("PAULISTA", Valor("select logradouro from enderecoscliente where codcli=" & codcli))
        Assert.AreEqual("01310-100", Valor("select cep from enderecoscliente where codcli=" & codcli))
        Assert.AreEqual("(11) 5555-1234", Valor("select telefone from fonescliente where codcli=" & codcli))
        Assert.AreEqual("cliente@exemplo.com", Valor("select internet from internetcliente where codcli=" & codcli))
        Assert.AreEqual(1, ini.GridView1.RowCount)
    End Sub

    <Test>
    Public Sub PendenciaEnviadaApareceParaODestinatarioERecebeHistorico()
        Dim ini As frmInicial = Abrir()
        AoAbrir("frmIncluirPendencia", Sub(f)
                                           Dim p As frmIncluirPendencia = CType(f, frmIncluirPendencia)
                                           p.cmdConfirma.PerformClick()
                                           p.cmbCheck.Properties.Items(0).CheckState = CheckState.Checked
                                           p.txtDescricao.Text = "Ligar para o cliente"
                                           p.cmdConfirma.PerformClick()
                                       End Sub)
        ini.tcmdNovo.PerformClick()
        Assert.Contains("Selecione pelo menos um destinatário.", Mensagens)
        Assert.AreEqual(1, CInt(Valor("select count(*) from pen_pedido where status=1")), String.Join("|", Mensagens))
        StringAssert.Contains("1", ini.tcmdResolver.Text)
        Dim historico As Integer = -1
        AoAbrir("frmConsultaPendencia", Sub(f)
                                            Dim c As frmConsultaPendencia = CType(f, frmConsultaPendencia)
                                            Assert.AreEqual(1, c.GridView1.RowCount)
                                            AoAbrir("frmIncluirHistorico", Sub(h)
                                                                               CType(h, frmIncluirHistorico).txtHistorico.Text = "Cliente avisado"
                                                                               CType(h, frmIncluirHistorico).cmdConfirma.PerformClick()
                                                                           End Sub)
                                            c.cmdHistorico.PerformClick()
                                            historico = c.DsetPendencia.pen_historico.Rows.Count
                                            c.cmdVoltar.PerformClick()
                                        End Sub)
        ini.tcmdResolver.PerformClick()
        Assert.AreEqual(1, historico, String.Join("|", Mensagens))
        Assert.AreEqual("Cliente avisado", Valor("select descricao from pen_historico"))
    End Sub

    <Test>
    Public Sub AgendaTelefonicaGuardaContatoEFone()
        Dim ini As frmInicial = Abrir()
        ini.cmdAgendaTelefone.PerformClick()
        Dim ag As frmAgendaTelefone = Telas.frmAgendaTelefone
        AoAbrir("frmContatoManutencao", Sub(f)
                                            CType(f, frmContatoManutencao).txtNome.Text = "OFICINA BOA"
                                            CType(f, frmContatoManutencao).cmdConfirma.PerformClick()
                                        End Sub)
        ag.cmdIncluir.PerformClick()
        AoAbrir("frmIncluirTelefoneAgenda", Sub(f)
                                                CType(f, frmIncluirTelefoneAgenda).txtFones.Text = "(11) 4444-0000"
                                                CType(f, frmIncluirTelefoneAgenda).cmdConfirma.PerformClick()
                                            End Sub)
        ag.GridView1.FocusedRowHandle = 0
        Clicar(ag.cmdIncluirFone)
        Assert.AreEqual(1, ag.GridView1.RowCount)
        Assert.AreEqual(1, ag.SfdbDataSet.tel_det.Rows.Count, String.Join("|", Mensagens))
        Assert.AreEqual("(11) 4444-0000", Valor("select fone from tel_det"))
        ag.Dispose()
    End Sub

End Class
