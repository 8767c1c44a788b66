Imports System.Data.OleDb
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports System.Math
Partial Public Class frmFichaPessoas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills a dsSeguro dataset from the single-record tables in ds (always row 0) and from the
    ''' child tables. The user's section choices decide what goes in, then the preview opens.
    ''' Returns True on every path that completes.
    ''' </summary>
    Public Function imprime_ficha()

        Dim dsrel As New dsSeguro
        Dim i, r, i2 As Integer
        Dim c, con As String
        Dim dr7, dr6, dr39, dr8, dr13, dr2, dr4, dr14, dr15, dr29, dr5, dr16 As System.Data.DataRow
        Dim dr10, dr11, dr69, dr95 As System.Data.DataRow
        Dim rptapp As rptPropostaPessoas
        Dim clp As Decimal
        Dim e As Double
        Dim pasta As String = ""

        ' The cover table always gets exactly one row, and every field below writes to it.
        dsrel.capa.Rows.Add()
        dr6 = dsrel.capa.Rows(0)

        ' An open-ended policy ("S") shows only the start date after the caption. Otherwise start
        ' and end dates go on separate lines, joined by CR+LF.
        If ds.Tables("seg_proposta").Rows(0).Item("automatica") = "S" Then
            dr6("vigencia") = "A PARTIR DE" & Chr(13) & Chr(10) & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig"))
        Else
            dr6("vigencia") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig")) & Chr(13) & Chr(10) & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtfinalvig"))
        End If
        dr6("emissao") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtemissao"))
        ' pasta stays "" when numeropasta is null or blank, and the folder label is cleared later.
        If IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) = False Then
            If Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) <> "" Then
                pasta = Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta"))
            End If
        End If

        ' Type 0 shows only the proposal type. Any other value adds the endorsement type on a new
        ' line, plus cmpendosso when it is not empty.
        If ds.Tables("seg_proposta").Rows(0).Item("tipoendosso") = 0 Then
            dr6("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta")
        Else
            dr6("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta") & Chr(13) & Chr(10) & ds.Tables("apoiotipoendosso").Rows(0).Item("descricaotipoendosso")
            If ds.Tables("seg_proposta").Rows(0).Item("cmpendosso") <> "" Then
                dr6("tipoproposta") = dr6("tipoproposta") & Chr(13) & Chr(10) & ds.Tables("seg_proposta").Rows(0).Item("cmpendosso")
            End If
        End If

        dr6("produtor") = ds.Tables("produtores").Rows(0).Item("nome")
        dr6("seguradora") = ds.Tables("seguradoras").Rows(0).Item("descricao")
        dr6("ramo") = ds.Tables("ramos").Rows(0).Item("nomeramo")
        dr6("nproposta") = ds.Tables("seg_proposta").Rows(0).Item("nproposta")
        dr6("napolice") = ds.Tables("seg_proposta").Rows(0).Item("napolice")
        dr6("nendosso") = ds.Tables("seg_proposta").Rows(0).Item("nendosso")
        ' With order "C" the client code comes first, e.g. "123 - NAME".
        If wc_ordempadrao = "C" Then
            dr6("nomecliente") = ds.Tables("clientes").Rows(0).Item("codigocliente") & " - " & ds.Tables("clientes").Rows(0).Item("nome")
        Else
            dr6("nomecliente") = ds.Tables("clientes").Rows(0).Item("nome")
        End If
        ' "F" prints the CPF and anything else prints the CNPJ. The caption set near the end uses
        ' the same test, so change both together.
        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            dr6("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cpf")
        Else
            dr6("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cnpj")
        End If
        dr6("descricaogrupo") = ds.Tables("gruposproposta").Rows(0).Item("descricaogrupo")
        dr6 = Nothing

        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            If chkClientePF.Checked = True Then
                dsrel.clientepf.Rows.Add()
                dr7 = dsrel.clientepf.Rows(0)

                dr7("nascimento") = formatdatenull(ds.Tables("clientes").Rows(0).Item("nascimento"))
                dr7("documento") = ds.Tables("clientes").Rows(0).Item("numdoc")
                dr7("tipodoc") = ds.Tables("apoiotipodocumento").Rows(0).Item("descricao")
                dr7("emissao") = formatdatenull(ds.Tables("clientes").Rows(0).Item("datadoc"))
                dr7("orgao") = ds.Tables("clientes").Rows(0).Item("orgaodoc")
                ' Any value other than "M" prints FEMININO.
                dr7("sexo") = IIf(ds.Tables("clientes").Rows(0).Item("sexo") = "M", "MASCULINO", "FEMININO")
                dr7("ecivil") = ds.Tables("apoioecivil").Rows(0).Item("descricao")
                dr7("cnh") = ds.Tables("clientes").Rows(0).Item("numerocnh")
                dr7("validade") = formatdatenull(ds.Tables("clientes").Rows(0).Item("validadecnh"))
                dr7("categoria") = ds.Tables("clientes").Rows(0).Item("categoriacnh")
                dr7("profissao") = ds.Tables("apoioprofissao").Rows(0).Item("descricao")
                dr7("renda") = ds.Tables("apoiorenda").Rows(0).Item("descricao")
                dr7 = Nothing
            End If
        Else
            If chkClientePJ.Checked = True Then
                dsrel.clientepj.Rows.Add()
                dr7 = dsrel.clientepj.Rows(0)
                dr7("contato") = ds.Tables("clientes").Rows(0).Item("contato")
                dr7 = Nothing
            End If
        End If

        If optEnderecoNao.Checked = False Then
            For i = 0 To ds.Tables("enderecos").Rows.Count - 1
                If (optEnderecoPadrao.Checked = True And ds.Tables("enderecos").Rows(i).Item("padrao") = "S") Or optEnderecoTodos.Checked = True Then
                    dsrel.contatos.Rows.Add()
                    dr8 = dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                    dr8("literal") = "END. " & Trim(ds.Tables("enderecos").Rows(i).Item("descricao"))
                    ' The parts are joined with single spaces and only the ends are trimmed. A
                    ' blank part leaves two spaces inside the text.
                    c = Trim(ds.Tables("enderecos").Rows(i).Item("tipologradouro"))
                    c = c & " " & Trim(ds.Tables("enderecos").Rows(i).Item("logradouro"))
                    c = c & " " & Trim(ds.Tables("enderecos").Rows(i).Item("numero"))
                    c = c & " " & Trim(ds.Tables("enderecos").Rows(i).Item("complemento"))
                    c = c & " " & Trim(ds.Tables("enderecos").Rows(i).Item("bairro"))
                    c = c & " " & Trim(ds.Tables("enderecos").Rows(i).Item("cidade"))
                    c = c & " " & Trim(ds.Tables("enderecos").Rows(i).Item("estado"))
                    c = c & " " & Trim(ds.Tables("enderecos").Rows(i).Item("cep"))
                    dr8("descricao") = Trim(c)
                    dr8 = Nothing
                End If
            Next
        End If

        If chkTelefones.Checked = True Then
            c = ""
            ' All phones go into one contacts row, each as "DESC: NUMBER" followed by two spaces.
            ' The row is added only when at least one phone exists.
            For i = 0 To ds.Tables("fones").Rows.Count - 1
                c = c & ds.Tables("fones").Rows(i).Item("descricao") & ": " & ds.Tables("fones").Rows(i).Item("telefone") & "  "
            Next
            If c <> "" Then
                dsrel.contatos.Rows.Add()
                dr8 = dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                dr8("literal") = "TELEFONES"
                dr8("descricao") = Trim(c)
                dr8 = Nothing
            End If
        End If

        If optInternetNao.Checked = False Then
            For i = 0 To ds.Tables("internet").Rows.Count - 1
                If (optInternetPadrao.Checked = True And ds.Tables("internet").Rows(i).Item("padrao") = "S") Or optInternetTodos.Checked = True Then
                    dsrel.contatos.Rows.Add()
                    dr8 = dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                    dr8("literal") = ds.Tables("internet").Rows(i).Item("descricao")
                    dr8("descricao") = ds.Tables("internet").Rows(i).Item("internet")
                    dr8 = Nothing
                End If
            Next
        End If

        If chkExtraProposta.Checked = True Then
            For i = 0 To ds.Tables("camposcapa").Rows.Count - 1
                dsrel.extraproposta.Rows.Add()
                dr69 = dsrel.extraproposta.Rows(dsrel.extraproposta.Rows.Count - 1)
                dr69("literal") = ds.Tables("camposcapa").Rows(i).Item("literal")
                ' "T" is read from descricao. Any other type is taken as a date from data.
                If ds.Tables("camposcapa").Rows(i).Item("tipodado") = "T" Then
                    dr69("descricao") = ds.Tables("camposcapa").Rows(i).Item("descricao")
                Else
                    dr69("descricao") = formatdatenull(ds.Tables("camposcapa").Rows(i).Item("data"))
                End If
                dr69 = Nothing
            Next
        End If

        If chkObsProposta.Checked = True Then
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("obs")) AndAlso Trim(ds.Tables("seg_proposta").Rows(0).Item("obs")) <> "" Then
                dsrel.obsproposta.Rows.Add()
                dr95 = dsrel.obsproposta.Rows(0)
                dr95("descricao") = ds.Tables("seg_proposta").Rows(0).Item("obs")
                dr95 = Nothing
            End If
        End If

        If chkParcelas.Checked = True Then
            For i = 0 To ds.Tables("parcelas").Rows.Count - 1
                ' Only installments of the invoice in wn_chavefatura are printed. Rows of other
                ' invoices in the same table are skipped.
                If ds.Tables("parcelas").Rows(i).Item("chavefatura") = wn_chavefatura Then
                    dsrel.parcelas.Rows.Add()
                    dr10 = dsrel.parcelas.Rows(dsrel.parcelas.Rows.Count - 1)
                    dr10("parcela") = ds.Tables("parcelas").Rows(i).Item("nparcela")
                    dr10("vencimento") = formatdatenull(ds.Tables("parcelas").Rows(i).Item("vencimento"))
                    ' The format uses the current culture's separators, e.g. 1234.5 gives
                    ' "1,234.50" under en-US.
                    dr10("valor") = Format(ds.Tables("parcelas").Rows(i).Item("valor"), "###,###,##0.00")
                    ' Form code 0 prints INDEFINIDO. A nonzero code with no match in apoioformapag
                    ' leaves forma unset.
                    If ds.Tables("parcelas").Rows(i).Item("formapag") <> 0 Then
                        For i2 = 0 To ds.Tables("apoioformapag").Rows.Count - 1
                            If ds.Tables("apoioformapag").Rows(i2).Item("codigo") = ds.Tables("parcelas").Rows(i).Item("formapag") Then
                                dr10("forma") = ds.Tables("apoioformapag").Rows(i2).Item("descricao")
                                Exit For
                            End If
                        Next
                    Else
                        dr10("forma") = "INDEFINIDO"
                    End If
                    dr10 = Nothing
                End If
            Next
        End If

        ' Sums the commissions of the current invoice as they are listed.
        clp = 0
        If chkComissoes.Checked = True Then
            For i = 0 To ds.Tables("comissoes").Rows.Count - 1
                If ds.Tables("comissoes").Rows(i).Item("chavefatura") = wn_chavefatura Then
                    dsrel.comissoespessoas.Rows.Add()
                    dr11 = dsrel.comissoespessoas.Rows(dsrel.comissoespessoas.Rows.Count - 1)
                    dr11("parcela") = ds.Tables("comissoes").Rows(i).Item("nparcela")
                    dr11("vencimento") = formatdatenull(ds.Tables("comissoes").Rows(i).Item("data"))
                    dr11("valor") = Format(ds.Tables("comissoes").Rows(i).Item("valor"), "###,###,##0.00")
                    clp = clp + ds.Tables("comissoes").Rows(i).Item("valor")
                    dr11 = Nothing
                End If
            Next
            ' The TOTAL row is added only when the sum is above zero. A total of zero or less, or no
            ' matching commissions, prints no total. Example: 150.25 + 150.25 gives TOTAL 300.50.
            If clp > 0 Then
                dsrel.comissoespessoas.Rows.Add()
                dr11 = dsrel.comissoespessoas.Rows(dsrel.comissoespessoas.Rows.Count - 1)
                dr11("vencimento") = "TOTAL"
                dr11("valor") = Format(clp, "###,###,##0.00")
                dr11 = Nothing
            End If
        End If

        ' Steps through itens but reads the print flag from DsetOutros.impressao_proposta at the
        ' same index. Both tables must hold the same items in the same order, and
        ' impressao_proposta needs at least as many rows as itens.
        For i = 0 To ds.Tables("itens").Rows.Count - 1
            If DsetOutros.impressao_proposta.Rows(i).Item("imprimir") = True Then
                dsrel.itenspessoas.Rows.Add()
                dr13 = dsrel.itenspessoas.Rows(dsrel.itenspessoas.Rows.Count - 1)
                dr13("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                dr13("titular") = ds.Tables("itens").Rows(i).Item("titular")
                ' Counts the claims whose chaveitem matches this item and appends the count on a
                ' new line only when it is not zero.
                If chkSinistro.Checked = True Then
                    r = 0
                    For i2 = 0 To ds.Tables("itens_sinistro").Rows.Count - 1
                        If ds.Tables("itens_sinistro").Rows(i2).Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem") Then
                            r = r + 1
                        End If
                    Next
                    If r <> 0 Then
                        dr13("titular") = dr13("titular") & Chr(13) & Chr(10) & "Qtd.Sinistros: " & r
                    End If
                End If
                dr13("sexo") = IIf(ds.Tables("itens").Rows(i).Item("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                dr13("nascimento") = formatdatenull(ds.Tables("itens").Rows(i).Item("nascimento"))
                dr13("ecivil") = ds.Tables("itens").Rows(i).Item("descrecivil")
                dr13("dtinclusao") = formatdatenull(ds.Tables("itens").Rows(i).Item("dtinclusao"))
                dr13("dtinicio") = formatdatenull(ds.Tables("itens").Rows(i).Item("dtiniciovig"))
                dr13("ci") = ds.Tables("itens").Rows(i).Item("ci")
                dr13("mae") = ds.Tables("itens").Rows(i).Item("nomemae")
                dr13 = Nothing
            End If
        Next

        If chkCoberturas.Checked = True Then
            For i = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsrel.coberturasp.Rows.Add()
                dr14 = dsrel.coberturasp.Rows(dsrel.coberturasp.Rows.Count - 1)
                dr14("chaveitem") = ds.Tables("coberturas").Rows(i).Item("chaveitem")
                dr14("descricao") = ds.Tables("coberturas").Rows(i).Item("descr")
                dr14("valorsegurado") = Format(ds.Tables("coberturas").Rows(i).Item("valorsegurado"), "###,###,##0.00")
                ' A null contribution prints as a formatted zero.
                If IsDBNull(ds.Tables("coberturas").Rows(i).Item("contribuicao")) Then
                    dr14("contribuicao") = Format(0, "###,###,##0.00")
                Else
                    dr14("contribuicao") = Format(ds.Tables("coberturas").Rows(i).Item("contribuicao"), "###,###,##0.00")
                End If
                dr14 = Nothing
            Next
        End If

        ' Clauses are grouped by runs of equal chaveitem, so the rows must arrive sorted by item.
        ' A key that shows up again after another key starts a second row. Example: keys 1,1,2
        ' with texts A,B,C give (1,"A; B;") and (2,"C;").
        If chkClausulas.Checked = True Then
            con = ""
            e = 0
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                ' Starts the first group with the first row's key, so the first comparison in the
                ' loop always matches.
                e = ds.Tables("clausulas").Rows(0).Item("chaveitem")
                con = ""
                For i = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If e = ds.Tables("clausulas").Rows(i).Item("chaveitem") Then
                        con = con & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                    Else
                        dsrel.clausulasp.Rows.Add()
                        dr15 = dsrel.clausulasp.Rows(dsrel.clausulasp.Rows.Count - 1)
                        dr15("chaveitem") = e
                        ' Trim drops only the trailing space, so the final ";" stays.
                        dr15("descricao") = Trim(con)
                        dr15 = Nothing
                        e = ds.Tables("clausulas").Rows(i).Item("chaveitem")
                        con = ""
                        con = con & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                    End If
                Next
                ' Closes the last group, which the loop never writes out. When the table has rows,
                ' con is never empty here.
                If con <> "" Then
                    dsrel.clausulasp.Rows.Add()
                    dr15 = dsrel.clausulasp.Rows(dsrel.clausulasp.Rows.Count - 1)
                    dr15("chaveitem") = e
                    dr15("descricao") = Trim(con)
                    dr15 = Nothing
                End If
            End If
        End If

        If chkDependentes.Checked = True Then
            For i = 0 To ds.Tables("dependentes").Rows.Count - 1
                dsrel.dependentes.Rows.Add()
                dr2 = dsrel.dependentes.Rows(dsrel.dependentes.Rows.Count - 1)
                dr2("chaveitem") = ds.Tables("dependentes").Rows(i).Item("chaveitem")
                dr2("relacao") = ds.Tables("dependentes").Rows(i).Item("descrrelacao")
                dr2("dependente") = ds.Tables("dependentes").Rows(i).Item("dependente")
                dr2("nascimento") = formatdatenull(ds.Tables("dependentes").Rows(i).Item("nascimento"))
                dr2("sexo") = IIf(ds.Tables("dependentes").Rows(i).Item("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                dr2("ecivil") = ds.Tables("dependentes").Rows(i).Item("descrecivil")
                dr2("dtinclusao") = formatdatenull(ds.Tables("dependentes").Rows(i).Item("dtinclusao"))
                dr2("dtiniciovig") = formatdatenull(ds.Tables("dependentes").Rows(i).Item("dtiniciovig"))
                dr2 = Nothing
            Next
        End If

        If chkAlteracoes.Checked = True Then
            For i = 0 To ds.Tables("alteracoes").Rows.Count - 1
                dsrel.alteracoes.Rows.Add()
                dr39 = dsrel.alteracoes.Rows(dsrel.alteracoes.Rows.Count - 1)
                dr39("chaveitem") = ds.Tables("alteracoes").Rows(i).Item("chaveitem")
                dr39("datamovimento") = formatdatenull(ds.Tables("alteracoes").Rows(i).Item("datamovimento"))
                dr39("descricaomovimento") = ds.Tables("alteracoes").Rows(i).Item("descricaomovimento")
                dr39 = Nothing
            Next
        End If

        If chkBeneficiarios.Checked = True Then
            For i = 0 To ds.Tables("beneficiarios").Rows.Count - 1
                dsrel.beneficiarios.Rows.Add()
                dr4 = dsrel.beneficiarios.Rows(dsrel.beneficiarios.Rows.Count - 1)
                dr4("chaveitem") = ds.Tables("beneficiarios").Rows(i).Item("chaveitem")
                dr4("relacao") = ds.Tables("beneficiarios").Rows(i).Item("descrrelacao")
                dr4("beneficiario") = ds.Tables("beneficiarios").Rows(i).Item("beneficiario")
                dr4("nascimento") = formatdatenull(ds.Tables("beneficiarios").Rows(i).Item("nascimento"))
                ' The percentage keeps two decimals, e.g. 50 gives "50.00" under en-US.
                dr4("percentual") = Format(ds.Tables("beneficiarios").Rows(i).Item("percentual"), "##0.00")
                dr4 = Nothing
            Next
        End If

        If chkExtraItem.Checked = True Then
            For i = 0 To ds.Tables("campositem").Rows.Count - 1
                dsrel.extraitemp.Rows.Add()
                dr29 = dsrel.extraitemp.Rows(dsrel.extraitemp.Rows.Count - 1)
                dr29("chaveitem") = ds.Tables("campositem").Rows(i).Item("chaveitem")
                dr29("literal") = ds.Tables("campositem").Rows(i).Item("literal")
                If ds.Tables("campositem").Rows(i).Item("tipodado") = "T" Then
                    dr29("descricao") = ds.Tables("campositem").Rows(i).Item("descricao")
                Else
                    dr29("descricao") = formatdatenull(ds.Tables("campositem").Rows(i).Item("data"))
                End If
                dr29 = Nothing
            Next
        End If

        If chkObsItem.Checked = True Then
            For i = 0 To ds.Tables("itens").Rows.Count - 1
                ' Items with a blank note add no row.
                If Not IsDBNull(ds.Tables("itens").Rows(i).Item("obsitem")) AndAlso Trim(ds.Tables("itens").Rows(i).Item("obsitem")) <> "" Then
                    dsrel.obsitemp.Rows.Add()
                    dr5 = dsrel.obsitemp.Rows(dsrel.obsitemp.Rows.Count - 1)
                    dr5("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                    dr5("descricao") = ds.Tables("itens").Rows(i).Item("obsitem")
                    dr5 = Nothing
                End If
            Next
        End If

        ' The signature row is always filled. Turning off chkAssina removes the footer further
        ' down instead.
        dsrel.assina.Rows.Add()
        dr16 = dsrel.assina.Rows(dsrel.assina.Rows.Count - 1)
        dr16("local") = ds.Tables("parametros").Rows(0).Item("cidade")
        dr16("data") = formatdate(Today())
        ' Prints the client's name under the line. Otherwise it prints a generic caption.
        If optAssinaSegurado.Checked = True Then
            dr16("cliente") = ds.Tables("clientes").Rows(0).Item("nome")
        Else
            dr16("cliente") = "Assinatura do Segurado/Representante Legal"
        End If
        dr16 = Nothing

        rptapp = New rptPropostaPessoas
        ' If the logo fails to load, the error is ignored and the report prints without it.
        Try
            rptapp.pctLogo.Image = New Bitmap(logo_relatorio())
        Catch ex As Exception

        End Try

        rptapp.lblTitulo.Text = Trim(txtTitulo.Text)
        rptapp.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")

        ' With chkCor checked, these rows and cells lose their background fill.
        If chkCor.Checked = True Then
            rptapp.XrTableRow11.BackColor = Color.Transparent
            rptapp.XrTableRow13.BackColor = Color.Transparent
            rptapp.XrTableRow7.BackColor = Color.Transparent
            rptapp.XrTableRow3.BackColor = Color.Transparent
            rptapp.XrTableRow5.BackColor = Color.Transparent
            rptapp.XrTableRow10.BackColor = Color.Transparent
            rptapp.XrTableRow2.BackColor = Color.Transparent
            rptapp.XrTableRow18.BackColor = Color.Transparent
            rptapp.XrTableRow45.BackColor = Color.Transparent
            rptapp.XrTableRow40.BackColor = Color.Transparent
            rptapp.XrTableRow33.BackColor = Color.Transparent
            rptapp.XrTableRow35.BackColor = Color.Transparent
            rptapp.XrTableRow21.BackColor = Color.Transparent
            rptapp.XrTableRow32.BackColor = Color.Transparent
            rptapp.XrTableRow37.BackColor = Color.Transparent
            rptapp.XrTableRow23.BackColor = Color.Transparent
            rptapp.XrTableRow27.BackColor = Color.Transparent
            rptapp.XrTableRow28.BackColor = Color.Transparent
            rptapp.XrTableRow29.BackColor = Color.Transparent
            rptapp.XrTableRow42.BackColor = Color.Transparent
            rptapp.XrTableRow26.BackColor = Color.Transparent
            rptapp.XrTableRow50.BackColor = Color.Transparent
            rptapp.XrTableRow51.BackColor = Color.Transparent
            rptapp.XrTableCell28.BackColor = Color.Transparent
            rptapp.XrTableCell84.BackColor = Color.Transparent
            rptapp.XrTableCell109.BackColor = Color.Transparent
        End If

        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            rptapp.XrTableCell48.Text = "CPF"
        Else
            rptapp.XrTableCell48.Text = "CNPJ"
        End If

        ' Sets the label to empty when there is no folder number, so the layout never shows an
        ' empty caption.
        If pasta <> "" Then
            rptapp.XrLabel1.Text = "Número da Pasta: " & pasta
        Else
            rptapp.XrLabel1.Text = ""
        End If

        If chkAssina.Checked = False Then
            ' Disposing the footer takes the signature block out of the layout. The assina data
            ' stays in the dataset.
            rptapp.ReportFooter.Dispose()
        End If

        rptapp.lblDataHora.Text = formatdate(Today()) & " - " & hora_atual() & " - Página:"

        ' The data source is assigned only after every table is filled, right before the preview.
        rptapp.DataSource = dsrel
        rptapp.ShowPreview()

        Return True

    End Function

End Class
