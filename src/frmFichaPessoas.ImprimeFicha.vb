' Builds the printed record of a people-insurance proposal and shows it in a print preview.
' imprime_ficha reads the proposal already loaded in the form's dataset ds. It copies the chosen
' parts into a new dsSeguro dataset and binds that dataset to a new rptPropostaPessoas report.
' Form checkboxes and option buttons decide which sections get rows, and a section left out just
' has no rows in dsrel. Single-row sections such as the cover, the client and the signature read
' row 0 of their source tables, so those tables need at least one row before the call. Per-item
' sections carry chaveitem, which ties them to the item they belong to.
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
    ''' Returns True once the preview is shown. A missing table or row throws an exception instead
    ''' of returning False. Each call builds a new dsrel and a new report, so calling it again never
    ''' adds to an earlier printout.
    ''' </summary>
    Public Function imprime_ficha()

        Dim dsrel As New dsSeguro
        Dim i, qtdsinistros, i2 As Integer
        Dim contato, clausulas As String
        Dim drcliente, drcapa, dralteracao, drcontato, dritem, drdependente, drbeneficiario, drcobertura, drclausula, drextraitem, drobsitem, drassina As System.Data.DataRow
        Dim drparcela, drcomissao, drextraproposta, drobsproposta As System.Data.DataRow
        Dim rptapp As rptPropostaPessoas
        Dim totalcomissao As Decimal
        Dim chave As Double
        Dim pasta As String = ""

        ' The cover row is always added. Rows(0) is the row just added, because dsrel was created
        ' empty a few lines above.
        dsrel.capa.Rows.Add()
        drcapa = dsrel.capa.Rows(0)

        ' When automatica is "S", only the start date is printed, under the words "A PARTIR DE" on
        ' their own line. Otherwise the start and end dates are stacked on two lines, joined by a
        ' carriage return and line feed.
        If ds.Tables("seg_proposta").Rows(0).Item("automatica") = "S" Then
            drcapa("vigencia") = "A PARTIR DE" & Chr(13) & Chr(10) & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig"))
        Else
            drcapa("vigencia") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig")) & Chr(13) & Chr(10) & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtfinalvig"))
        End If
        drcapa("emissao") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtemissao"))
        ' The DBNull test comes before Trim so a null column is never trimmed. A null or blank
        ' folder number leaves pasta empty, and that later blanks XrLabel1.
        If IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) = False Then
            If Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) <> "" Then
                pasta = Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta"))
            End If
        End If

        ' A tipoendosso of 0 prints only the proposal type. Any other value adds the endorsement
        ' description on a new line, then cmpendosso on a further line when it is not empty. With
        ' all three present, the cell holds three lines.
        If ds.Tables("seg_proposta").Rows(0).Item("tipoendosso") = 0 Then
            drcapa("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta")
        Else
            drcapa("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta") & Chr(13) & Chr(10) & ds.Tables("apoiotipoendosso").Rows(0).Item("descricaotipoendosso")
            If ds.Tables("seg_proposta").Rows(0).Item("cmpendosso") <> "" Then
                drcapa("tipoproposta") = drcapa("tipoproposta") & Chr(13) & Chr(10) & ds.Tables("seg_proposta").Rows(0).Item("cmpendosso")
            End If
        End If

        drcapa("produtor") = ds.Tables("produtores").Rows(0).Item("nome")
        drcapa("seguradora") = ds.Tables("seguradoras").Rows(0).Item("descricao")
        drcapa("ramo") = ds.Tables("ramos").Rows(0).Item("nomeramo")
        drcapa("nproposta") = ds.Tables("seg_proposta").Rows(0).Item("nproposta")
        drcapa("napolice") = ds.Tables("seg_proposta").Rows(0).Item("napolice")
        drcapa("nendosso") = ds.Tables("seg_proposta").Rows(0).Item("nendosso")
        ' A wc_ordempadrao of "C" puts the client code in front of the name. For example, code 120
        ' gives "120 - " followed by the name.
        If wc_ordempadrao = "C" Then
            drcapa("nomecliente") = ds.Tables("clientes").Rows(0).Item("codigocliente") & " - " & ds.Tables("clientes").Rows(0).Item("nome")
        Else
            drcapa("nomecliente") = ds.Tables("clientes").Rows(0).Item("nome")
        End If
        ' A pessoa of "F" takes cpf, and any other value takes cnpj. The same test near the end
        ' sets the column caption to CPF or CNPJ, so the value and its label always come from one
        ' condition.
        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            drcapa("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cpf")
        Else
            drcapa("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cnpj")
        End If
        drcapa("descricaogrupo") = ds.Tables("gruposproposta").Rows(0).Item("descricaogrupo")
        drcapa = Nothing

        ' Only one client-detail table is filled: the PF table for pessoa "F", the PJ table
        ' otherwise. Each is filled only when its own checkbox is ticked, so the other table stays
        ' empty.
        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            If chkClientePF.Checked = True Then
                dsrel.clientepf.Rows.Add()
                drcliente = dsrel.clientepf.Rows(0)

                drcliente("nascimento") = formatdatenull(ds.Tables("clientes").Rows(0).Item("nascimento"))
                drcliente("documento") = ds.Tables("clientes").Rows(0).Item("numdoc")
                drcliente("tipodoc") = ds.Tables("apoiotipodocumento").Rows(0).Item("descricao")
                drcliente("emissao") = formatdatenull(ds.Tables("clientes").Rows(0).Item("datadoc"))
                drcliente("orgao") = ds.Tables("clientes").Rows(0).Item("orgaodoc")
                ' Any sexo other than "M" prints FEMININO, blank included.
                drcliente("sexo") = IIf(ds.Tables("clientes").Rows(0).Item("sexo") = "M", "MASCULINO", "FEMININO")
                drcliente("ecivil") = ds.Tables("apoioecivil").Rows(0).Item("descricao")
                drcliente("cnh") = ds.Tables("clientes").Rows(0).Item("numerocnh")
                drcliente("validade") = formatdatenull(ds.Tables("clientes").Rows(0).Item("validadecnh"))
                drcliente("categoria") = ds.Tables("clientes").Rows(0).Item("categoriacnh")
                drcliente("profissao") = ds.Tables("apoioprofissao").Rows(0).Item("descricao")
                drcliente("renda") = ds.Tables("apoiorenda").Rows(0).Item("descricao")
                drcliente = Nothing
            End If
        Else
            If chkClientePJ.Checked = True Then
                dsrel.clientepj.Rows.Add()
                drcliente = dsrel.clientepj.Rows(0)
                drcliente("contato") = ds.Tables("clientes").Rows(0).Item("contato")
                drcliente = Nothing
            End If
        End If

        If optEnderecoNao.Checked = False Then
            For i = 0 To ds.Tables("enderecos").Rows.Count - 1
                If (optEnderecoPadrao.Checked = True And ds.Tables("enderecos").Rows(i).Item("padrao") = "S") Or optEnderecoTodos.Checked = True Then
                    dsrel.contatos.Rows.Add()
                    drcontato = dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                    drcontato("literal") = "END. " & Trim(ds.Tables("enderecos").Rows(i).Item("descricao"))
                    ' The address parts are joined with single spaces, and only the final Trim
                    ' removes spaces at the ends. An empty middle part leaves a double space
                    ' inside. For example, RUA, A, 10 with an empty complemento and bairro X gives
                    ' "RUA A 10  X …".
                    contato = Trim(ds.Tables("enderecos").Rows(i).Item("tipologradouro"))
                    contato = contato & " " & Trim(ds.Tables("enderecos").Rows(i).Item("logradouro"))
                    contato = contato & " " & Trim(ds.Tables("enderecos").Rows(i).Item("numero"))
                    contato = contato & " " & Trim(ds.Tables("enderecos").Rows(i).Item("complemento"))
                    contato = contato & " " & Trim(ds.Tables("enderecos").Rows(i).Item("bairro"))
                    contato = contato & " " & Trim(ds.Tables("enderecos").Rows(i).Item("cidade"))
                    contato = contato & " " & Trim(ds.Tables("enderecos").Rows(i).Item("estado"))
                    contato = contato & " " & Trim(ds.Tables("enderecos").Rows(i).Item("cep"))
                    drcontato("descricao") = Trim(contato)
                    drcontato = Nothing
                End If
            Next
        End If

        ' All phones go into one contatos row, each written as "descricao: telefone" and followed
        ' by two spaces. Two phones give "CEL: 1111  RES: 2222" once Trim drops the trailing
        ' spaces. With no phones, contato stays empty and no row is added.
        If chkTelefones.Checked = True Then
            contato = ""
            For i = 0 To ds.Tables("fones").Rows.Count - 1
                contato = contato & ds.Tables("fones").Rows(i).Item("descricao") & ": " & ds.Tables("fones").Rows(i).Item("telefone") & "  "
            Next
            If contato <> "" Then
                dsrel.contatos.Rows.Add()
                drcontato = dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                drcontato("literal") = "TELEFONES"
                drcontato("descricao") = Trim(contato)
                drcontato = Nothing
            End If
        End If

        If optInternetNao.Checked = False Then
            For i = 0 To ds.Tables("internet").Rows.Count - 1
                If (optInternetPadrao.Checked = True And ds.Tables("internet").Rows(i).Item("padrao") = "S") Or optInternetTodos.Checked = True Then
                    dsrel.contatos.Rows.Add()
                    drcontato = dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                    drcontato("literal") = ds.Tables("internet").Rows(i).Item("descricao")
                    drcontato("descricao") = ds.Tables("internet").Rows(i).Item("internet")
                    drcontato = Nothing
                End If
            Next
        End If

        ' A tipodado of "T" copies the text column. Any other type prints the data column through
        ' formatdatenull instead.
        If chkExtraProposta.Checked = True Then
            For i = 0 To ds.Tables("camposcapa").Rows.Count - 1
                dsrel.extraproposta.Rows.Add()
                drextraproposta = dsrel.extraproposta.Rows(dsrel.extraproposta.Rows.Count - 1)
                drextraproposta("literal") = ds.Tables("camposcapa").Rows(i).Item("literal")
                If ds.Tables("camposcapa").Rows(i).Item("tipodado") = "T" Then
                    drextraproposta("descricao") = ds.Tables("camposcapa").Rows(i).Item("descricao")
                Else
                    drextraproposta("descricao") = formatdatenull(ds.Tables("camposcapa").Rows(i).Item("data"))
                End If
                drextraproposta = Nothing
            Next
        End If

        If chkObsProposta.Checked = True Then
            ' AndAlso stops Trim from running on a DBNull value. An observation that is only
            ' spaces adds no row.
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("obs")) AndAlso Trim(ds.Tables("seg_proposta").Rows(0).Item("obs")) <> "" Then
                dsrel.obsproposta.Rows.Add()
                drobsproposta = dsrel.obsproposta.Rows(0)
                drobsproposta("descricao") = ds.Tables("seg_proposta").Rows(0).Item("obs")
                drobsproposta = Nothing
            End If
        End If

        ' Only installments whose chavefatura equals wn_chavefatura are printed, so installments
        ' of other invoices in the table are skipped.
        If chkParcelas.Checked = True Then
            For i = 0 To ds.Tables("parcelas").Rows.Count - 1
                If ds.Tables("parcelas").Rows(i).Item("chavefatura") = wn_chavefatura Then
                    dsrel.parcelas.Rows.Add()
                    drparcela = dsrel.parcelas.Rows(dsrel.parcelas.Rows.Count - 1)
                    drparcela("parcela") = ds.Tables("parcelas").Rows(i).Item("nparcela")
                    drparcela("vencimento") = formatdatenull(ds.Tables("parcelas").Rows(i).Item("vencimento"))
                    ' The pattern gives digit grouping and two decimals. For example, 1234.5
                    ' prints as 1,234.50, with the separators of the current culture.
                    drparcela("valor") = Format(ds.Tables("parcelas").Rows(i).Item("valor"), "###,###,##0.00")
                    ' A formapag of 0 prints INDEFINIDO. A nonzero code is looked up row by row in
                    ' apoioformapag, and the search stops at the first match. A code with no match
                    ' leaves forma unset.
                    If ds.Tables("parcelas").Rows(i).Item("formapag") <> 0 Then
                        For i2 = 0 To ds.Tables("apoioformapag").Rows.Count - 1
                            If ds.Tables("apoioformapag").Rows(i2).Item("codigo") = ds.Tables("parcelas").Rows(i).Item("formapag") Then
                                drparcela("forma") = ds.Tables("apoioformapag").Rows(i2).Item("descricao")
                                Exit For
                            End If
                        Next
                    Else
                        drparcela("forma") = "INDEFINIDO"
                    End If
                    drparcela = Nothing
                End If
            Next
        End If

        ' The total is reset before the checkbox test. It adds the raw valor from the source rows,
        ' not the formatted text.
        totalcomissao = 0
        If chkComissoes.Checked = True Then
            For i = 0 To ds.Tables("comissoes").Rows.Count - 1
                If ds.Tables("comissoes").Rows(i).Item("chavefatura") = wn_chavefatura Then
                    dsrel.comissoespessoas.Rows.Add()
                    drcomissao = dsrel.comissoespessoas.Rows(dsrel.comissoespessoas.Rows.Count - 1)
                    drcomissao("parcela") = ds.Tables("comissoes").Rows(i).Item("nparcela")
                    drcomissao("vencimento") = formatdatenull(ds.Tables("comissoes").Rows(i).Item("data"))
                    drcomissao("valor") = Format(ds.Tables("comissoes").Rows(i).Item("valor"), "###,###,##0.00")
                    totalcomissao = totalcomissao + ds.Tables("comissoes").Rows(i).Item("valor")
                    drcomissao = Nothing
                End If
            Next
            ' The TOTAL row is added only when the sum is above zero. A total of zero or less, or no
            ' matching commissions, prints no total. Example: 150.25 + 150.25 gives TOTAL 300.50.
            If totalcomissao > 0 Then
                dsrel.comissoespessoas.Rows.Add()
                drcomissao = dsrel.comissoespessoas.Rows(dsrel.comissoespessoas.Rows.Count - 1)
                drcomissao("vencimento") = "TOTAL"
                drcomissao("valor") = Format(totalcomissao, "###,###,##0.00")
                drcomissao = Nothing
            End If
        End If

        ' The loop walks itens but reads the print flag from DsetOutros.impressao_proposta at the
        ' same index i. That table must therefore hold one row per item, in the same order. The
        ' later per-item sections do not check this flag and copy rows for every item.
        For i = 0 To ds.Tables("itens").Rows.Count - 1
            If DsetOutros.impressao_proposta.Rows(i).Item("imprimir") = True Then
                dsrel.itenspessoas.Rows.Add()
                dritem = dsrel.itenspessoas.Rows(dsrel.itenspessoas.Rows.Count - 1)
                dritem("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                dritem("titular") = ds.Tables("itens").Rows(i).Item("titular")
                ' Claims are counted by scanning all of itens_sinistro for this item's chaveitem.
                ' A nonzero count is added on a new line under the name. For example, two matching
                ' rows give the name followed by "Qtd.Sinistros: 2".
                If chkSinistro.Checked = True Then
                    qtdsinistros = 0
                    For i2 = 0 To ds.Tables("itens_sinistro").Rows.Count - 1
                        If ds.Tables("itens_sinistro").Rows(i2).Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem") Then
                            qtdsinistros = qtdsinistros + 1
                        End If
                    Next
                    If qtdsinistros <> 0 Then
                        dritem("titular") = dritem("titular") & Chr(13) & Chr(10) & "Qtd.Sinistros: " & qtdsinistros
                    End If
                End If
                ' ToString turns DBNull into an empty string, so a missing sex prints FEMININO
                ' instead of failing the comparison.
                dritem("sexo") = IIf(ds.Tables("itens").Rows(i).Item("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                dritem("nascimento") = formatdatenull(ds.Tables("itens").Rows(i).Item("nascimento"))
                dritem("ecivil") = ds.Tables("itens").Rows(i).Item("descrecivil")
                dritem("dtinclusao") = formatdatenull(ds.Tables("itens").Rows(i).Item("dtinclusao"))
                dritem("dtinicio") = formatdatenull(ds.Tables("itens").Rows(i).Item("dtiniciovig"))
                dritem("ci") = ds.Tables("itens").Rows(i).Item("ci")
                dritem("mae") = ds.Tables("itens").Rows(i).Item("nomemae")
                dritem = Nothing
            End If
        Next

        If chkCoberturas.Checked = True Then
            For i = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsrel.coberturasp.Rows.Add()
                drcobertura = dsrel.coberturasp.Rows(dsrel.coberturasp.Rows.Count - 1)
                drcobertura("chaveitem") = ds.Tables("coberturas").Rows(i).Item("chaveitem")
                drcobertura("descricao") = ds.Tables("coberturas").Rows(i).Item("descr")
                drcobertura("valorsegurado") = Format(ds.Tables("coberturas").Rows(i).Item("valorsegurado"), "###,###,##0.00")
                ' A null contribuicao prints as 0.00, so the cell is never left empty.
                If IsDBNull(ds.Tables("coberturas").Rows(i).Item("contribuicao")) Then
                    drcobertura("contribuicao") = Format(0, "###,###,##0.00")
                Else
                    drcobertura("contribuicao") = Format(ds.Tables("coberturas").Rows(i).Item("contribuicao"), "###,###,##0.00")
                End If
                drcobertura = Nothing
            Next
        End If

        ' Clauses are grouped by runs of consecutive rows that share a chaveitem, and each run
        ' becomes one row joined with "; ". The grouping therefore expects the rows sorted by
        ' chaveitem. A key that shows up in two separate runs gives two rows. For example, keys 1,
        ' 1, 2 with texts A, B, C give "A; B;" for item 1 and "C;" for item 2. Trim keeps the last
        ' semicolon.
        If chkClausulas.Checked = True Then
            clausulas = ""
            chave = 0
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                ' Starting chave at the first row's key means the first comparison always matches.
                ' The first group is then never flushed while it is still empty.
                chave = ds.Tables("clausulas").Rows(0).Item("chaveitem")
                clausulas = ""
                For i = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If chave = ds.Tables("clausulas").Rows(i).Item("chaveitem") Then
                        clausulas = clausulas & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                    Else
                        dsrel.clausulasp.Rows.Add()
                        drclausula = dsrel.clausulasp.Rows(dsrel.clausulasp.Rows.Count - 1)
                        drclausula("chaveitem") = chave
                        drclausula("descricao") = Trim(clausulas)
                        drclausula = Nothing
                        chave = ds.Tables("clausulas").Rows(i).Item("chaveitem")
                        clausulas = ""
                        clausulas = clausulas & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                    End If
                Next
                ' Closes the last group, which the loop never writes out. When the table has rows,
                ' clausulas is never empty here.
                If clausulas <> "" Then
                    dsrel.clausulasp.Rows.Add()
                    drclausula = dsrel.clausulasp.Rows(dsrel.clausulasp.Rows.Count - 1)
                    drclausula("chaveitem") = chave
                    drclausula("descricao") = Trim(clausulas)
                    drclausula = Nothing
                End If
            End If
        End If

        ' Dependents, changes and beneficiaries each copy every source row along with its
        ' chaveitem. They are not filtered by the item print flag.
        If chkDependentes.Checked = True Then
            For i = 0 To ds.Tables("dependentes").Rows.Count - 1
                dsrel.dependentes.Rows.Add()
                drdependente = dsrel.dependentes.Rows(dsrel.dependentes.Rows.Count - 1)
                drdependente("chaveitem") = ds.Tables("dependentes").Rows(i).Item("chaveitem")
                drdependente("relacao") = ds.Tables("dependentes").Rows(i).Item("descrrelacao")
                drdependente("dependente") = ds.Tables("dependentes").Rows(i).Item("dependente")
                drdependente("nascimento") = formatdatenull(ds.Tables("dependentes").Rows(i).Item("nascimento"))
                drdependente("sexo") = IIf(ds.Tables("dependentes").Rows(i).Item("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                drdependente("ecivil") = ds.Tables("dependentes").Rows(i).Item("descrecivil")
                drdependente("dtinclusao") = formatdatenull(ds.Tables("dependentes").Rows(i).Item("dtinclusao"))
                drdependente("dtiniciovig") = formatdatenull(ds.Tables("dependentes").Rows(i).Item("dtiniciovig"))
                drdependente = Nothing
            Next
        End If

        If chkAlteracoes.Checked = True Then
            For i = 0 To ds.Tables("alteracoes").Rows.Count - 1
                dsrel.alteracoes.Rows.Add()
                dralteracao = dsrel.alteracoes.Rows(dsrel.alteracoes.Rows.Count - 1)
                dralteracao("chaveitem") = ds.Tables("alteracoes").Rows(i).Item("chaveitem")
                dralteracao("datamovimento") = formatdatenull(ds.Tables("alteracoes").Rows(i).Item("datamovimento"))
                dralteracao("descricaomovimento") = ds.Tables("alteracoes").Rows(i).Item("descricaomovimento")
                dralteracao = Nothing
            Next
        End If

        If chkBeneficiarios.Checked = True Then
            For i = 0 To ds.Tables("beneficiarios").Rows.Count - 1
                dsrel.beneficiarios.Rows.Add()
                drbeneficiario = dsrel.beneficiarios.Rows(dsrel.beneficiarios.Rows.Count - 1)
                drbeneficiario("chaveitem") = ds.Tables("beneficiarios").Rows(i).Item("chaveitem")
                drbeneficiario("relacao") = ds.Tables("beneficiarios").Rows(i).Item("descrrelacao")
                drbeneficiario("beneficiario") = ds.Tables("beneficiarios").Rows(i).Item("beneficiario")
                drbeneficiario("nascimento") = formatdatenull(ds.Tables("beneficiarios").Rows(i).Item("nascimento"))
                ' The percentage gets two decimals and no grouping. For example, 50 prints as
                ' 50.00.
                drbeneficiario("percentual") = Format(ds.Tables("beneficiarios").Rows(i).Item("percentual"), "##0.00")
                drbeneficiario = Nothing
            Next
        End If

        If chkExtraItem.Checked = True Then
            For i = 0 To ds.Tables("campositem").Rows.Count - 1
                dsrel.extraitemp.Rows.Add()
                drextraitem = dsrel.extraitemp.Rows(dsrel.extraitemp.Rows.Count - 1)
                drextraitem("chaveitem") = ds.Tables("campositem").Rows(i).Item("chaveitem")
                drextraitem("literal") = ds.Tables("campositem").Rows(i).Item("literal")
                ' Uses the same text-or-date choice on tipodado as the proposal's extra fields,
                ' but keeps chaveitem so each value stays with its item.
                If ds.Tables("campositem").Rows(i).Item("tipodado") = "T" Then
                    drextraitem("descricao") = ds.Tables("campositem").Rows(i).Item("descricao")
                Else
                    drextraitem("descricao") = formatdatenull(ds.Tables("campositem").Rows(i).Item("data"))
                End If
                drextraitem = Nothing
            Next
        End If

        If chkObsItem.Checked = True Then
            ' Item observations come straight from itens. Null or blank obsitem values are
            ' skipped, and AndAlso stops Trim from running on DBNull.
            For i = 0 To ds.Tables("itens").Rows.Count - 1
                If Not IsDBNull(ds.Tables("itens").Rows(i).Item("obsitem")) AndAlso Trim(ds.Tables("itens").Rows(i).Item("obsitem")) <> "" Then
                    dsrel.obsitemp.Rows.Add()
                    drobsitem = dsrel.obsitemp.Rows(dsrel.obsitemp.Rows.Count - 1)
                    drobsitem("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                    drobsitem("descricao") = ds.Tables("itens").Rows(i).Item("obsitem")
                    drobsitem = Nothing
                End If
            Next
        End If

        ' The signature row is always filled. Whether it prints depends on the footer being kept
        ' further down.
        dsrel.assina.Rows.Add()
        drassina = dsrel.assina.Rows(dsrel.assina.Rows.Count - 1)
        drassina("local") = ds.Tables("parametros").Rows(0).Item("cidade")
        drassina("data") = formatdate(Today())
        ' With optAssinaSegurado checked, the client's name prints on the signature line.
        ' Otherwise a generic caption for the insured or their legal representative is printed.
        If optAssinaSegurado.Checked = True Then
            drassina("cliente") = ds.Tables("clientes").Rows(0).Item("nome")
        Else
            drassina("cliente") = "Assinatura do Segurado/Representante Legal"
        End If
        drassina = Nothing

        rptapp = New rptPropostaPessoas
        ' Any failure to load the logo is caught and ignored. The report then prints with an empty
        ' picture box.
        Try
            rptapp.pctLogo.Image = New Bitmap(logo_relatorio())
        Catch ex As Exception

        End Try

        rptapp.lblTitulo.Text = Trim(txtTitulo.Text)
        rptapp.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")

        ' Ticking chkCor clears the background of the listed rows and cells. Left unticked, they
        ' keep the colours set in the report's design.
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

        ' Prints the folder number only when one was found on the proposal. Otherwise the label is
        ' set to empty text so it shows nothing.
        If pasta <> "" Then
            rptapp.XrLabel1.Text = "Número da Pasta: " & pasta
        Else
            rptapp.XrLabel1.Text = ""
        End If

        ' Disposing ReportFooter removes the signature band from this report instance only.
        ' Because every call creates a new report, the next printout starts with the footer again.
        If chkAssina.Checked = False Then
            rptapp.ReportFooter.Dispose()
        End If

        rptapp.lblDataHora.Text = formatdate(Today()) & " - " & hora_atual() & " - Página:"

        ' The data source is set after every dsrel table has been filled. ShowPreview then renders
        ' the report from the rows built above.
        rptapp.DataSource = dsrel
        rptapp.ShowPreview()

        Return True

    End Function

End Class
