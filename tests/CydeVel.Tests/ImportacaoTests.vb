' Importing an insurer's proposal text (job D4 of jobs.md), from a new client's form of frmInicial.
<TestFixture>
Public Class ImportacaoTests

    ' An HDI proposal (made-up data; no accents, which Mono's X clipboard loses) copied to the clipboard
    ' and loaded into frmImportacaoProposta, opened by "Importar Proposta" of a new client's form, is
    ' read into the client's fields.
    <Test>
    Public Sub PropostaHDICopiadaELidaNosCamposDoCliente()
        Dim ini As frmInicial = ClientesTests.Abrir()
        Dim texto As String = String.Join(vbCrLf, {"HDI SEGUROS S.A. - PROPOSTA DE SEGURO AUTOMOVEL", "Nova",
            "Segurado : JOAO EXEMPLO DA SILVA CPF : 123.456.789-09", "RG : 12345678 Emissor: SSP",
            "Condutor : JOAO EXEMPLO DA SILVA Data de Nasc.: 10/05/1980", "Faixa Etaria : 26 a 35 anos",
            "Sexo : Masculino", "Estado Civil : Casado", "Modelo : 123 - GOL 1.0 FLEX"})
        Dim lido As String = Nothing
        AoAbrir("frmFichaCliente", Sub(f)
                                       AoAbrir("frmImportacaoProposta", Sub(d)
                                                                            Dim ip As frmImportacaoProposta = CType(d, frmImportacaoProposta)
                                                                            Clipboard.SetText(texto)
                                                                            ip.cmdCarregar.PerformClick()
                                                                            lido = ip.TextBox1.Text
                                                                            ip.cmdImportar.PerformClick()
                                                                        End Sub)
                                       ' Filling the form then stops at the DevExpress stand-in, which refuses
                                       ' the transparent colour the form gives its fields; its error box is closed.
                                       AoAbrir("frmInstalaRed", Sub(d) d.Close())
                                       CType(f, frmFichaCliente).cmdImportarProposta.PerformClick()
                                       f.Dispose()
                                   End Sub)
        ClientesTests.Menu(ini, "lstClienteNovo")
        Assert.AreEqual(texto, lido)
        Assert.AreEqual("06572", stImporta.susepseguradora)
        Assert.AreEqual("GOL 1.0 FLEX", stImporta.descricaoseguro)
        With dsImportaMemoria.cliente.Rows(0)
            Assert.AreEqual("JOAO EXEMPLO DA SILVA", .Item("nome"))
            Assert.AreEqual("123.456.789-09", .Item("cpf"))
            Assert.AreEqual("12345678", .Item("numerodoc"))
            Assert.AreEqual(#5/10/1980#, .Item("nascimento"))
            Assert.AreEqual(2, .Item("ecivil"))
        End With
    End Sub

    ' An HDI proposal whose client left the RG blank ("RG :" with nothing after it) is still read:
    ' the client's CPF and the phone listed below the RG reach the client's fields.
    <Test>
    Public Sub PropostaHDISemNumeroDoRGLidaNosCamposDoCliente()
        Dim ini As frmInicial = ClientesTests.Abrir()
        Dim texto As String = String.Join(vbCrLf, {"HDI SEGUROS S.A. - PROPOSTA DE SEGURO AUTOMOVEL", "Nova",
            "Segurado : MARIA EXEMPLO CPF : 987.654.321-00", "RG :",
            "Condutor : MARIA EXEMPLO Data de Nasc.: 02/03/1975", "Faixa Etaria : 46 a 55 anos",
            "Sexo : Feminino", "Estado Civil : Solteiro", "Telefone : (11) 5555-1234", "Modelo : 123 - GOL 1.0 FLEX"})
        AoAbrir("frmFichaCliente", Sub(f)
                                       AoAbrir("frmImportacaoProposta", Sub(d)
                                                                            Clipboard.SetText(texto)
                                                                            CType(d, frmImportacaoProposta).cmdCarregar.PerformClick()
                                                                            CType(d, frmImportacaoProposta).cmdImportar.PerformClick()
                                                                            d.Dispose()
                                                                        End Sub)
                                       AoAbrir("frmInstalaRed", Sub(d) d.Close())
                                       CType(f, frmFichaCliente).cmdImportarProposta.PerformClick()
                                       f.Dispose()
                                   End Sub)
        ClientesTests.Menu(ini, "lstClienteNovo")
        CollectionAssert.DoesNotContain(Mensagens, "Não foi possível importar documento.")
        Assert.AreEqual("987.654.321-00", dsImportaMemoria.cliente.Rows(0).Item("cpf"))
        Assert.AreEqual("(11) 5555-1234", dsImportaMemoria.fones.Rows(0).Item("numero"))
    End Sub

    ' An Itau proposal without accents for a company: the client is the company under "Razao
    ' Social :", not the driver named further down.
    <Test>
    Public Sub PropostaItauSemAcentoDeEmpresaLeARazaoSocial()
        Dim ini As frmInicial = ClientesTests.Abrir()
        Dim texto As String = String.Join(vbCrLf, {"ITAU SEGUROS DE AUTO E RESIDENCIA S.A.", "Comprovante do Cliente",
            "Dados da Empresa", "Razao Social : EMPRESA EXEMPLO LTDA Tipo Pessoa : Juridica",
            "Dados do Condutor", "Nome : JOSE CONDUTOR Tipo Pessoa : Fisica"})
        AoAbrir("frmFichaCliente", Sub(f)
                                       AoAbrir("frmImportacaoProposta", Sub(d)
                                                                            Clipboard.SetText(texto)
                                                                            CType(d, frmImportacaoProposta).cmdCarregar.PerformClick()
                                                                            d.Dispose()
                                                                        End Sub)
                                       CType(f, frmFichaCliente).cmdImportarProposta.PerformClick()
                                       f.Dispose()
                                   End Sub)
        ClientesTests.Menu(ini, "lstClienteNovo")
        Assert.AreEqual("J", stImporta.pessoa)
        Assert.AreEqual("EMPRESA EXEMPLO LTDA", stImporta.nomecliente)
    End Sub

    ' A new-or-renewal proposal of the 2016 layout (06190) whose line three below "Órgão Exp" holds
    ' only the document's issue date: the date is the issue date, not the issuing body. The text is
    ' put in the form's box as "Carregar" does, since the X clipboard loses the accents.
    <Test>
    Public Sub PropostaNRComDataDeEmissaoNaoAPoeNoOrgaoEmissor()
        Dim ip As frmImportacaoProposta = Telas.frmImportacaoProposta
        ip.TextBox1.Text = String.Join(vbCrLf, {"CARTEIRA DE IDENTIDADE", "12345678", "Órgão Exp", "RG", "Data de Emissão", "10/05/2000"})
        stImporta.pessoa = "F"
        stImporta.tipoproposta = "NR"
        stImporta.nomecliente = "JOAO EXEMPLO"
        dsImportaMemoria.Clear()
        Assert.IsTrue(ip.carregar_cliente_06190_todas_2016())
        ip.Dispose()
        With dsImportaMemoria.cliente.Rows(0)
            Assert.AreEqual("12345678", .Item("numerodoc"))
            Assert.IsFalse(IsDBNull(.Item("emissaodoc")))
            Assert.AreEqual("", .Item("orgaodoc"))
        End With
    End Sub

End Class
