' Builds a fresh dsSeguro dataset from the tables of ds and the form's check boxes and option
' buttons, then binds it to an rptPropostaAuto report and prints it. The work runs top to bottom
' in one pass: cover data, client details, contacts, instalments, premiums and commissions,
' proposal extras and notes, then the per-item sections (items, coverages, clauses, drivers,
' profile, accessories, item extras, item notes) and the signature row. Per-item rows carry the
' same chaveitem value written into itens. Check boxes only decide whether a section gets rows.
' The report is then configured (logo, title, colours, labels, footer), printed, and disposed in a
' Finally block.
Partial Public Class frmFichaTodas
    Inherits Form


    ''' <summary>
    ''' Reads row 0 of seg_proposta, clientes, produtores, seguradoras, ramos, apoiotipoproposta,
    ''' gruposproposta and parametros without checking row counts, so each of those tables must hold
    ''' at least one row before the call or an index exception is thrown. There is no Catch around
    ''' the data work or the Print call, so any failure propagates to the caller; True is returned
    ''' only after printing completes.
    ''' </summary>
    Public Function imprime_ficha_A()

        ' A new instance on every call, so the report never sees rows left over from an earlier
        ' print.
        Dim dst As New dsSeguro
        Dim rpt As rptPropostaAuto

        Dim ender As String
        Dim banco As String


        ' Stays empty unless seg_proposta holds a non-null, non-blank numeropasta; an empty value
        ' later clears XrLabel1 instead of showing a folder line.
        Dim num_pasta As String = ""
        Dim x As Integer

        Dim tipodado As String
        ' Accumulated from the raw numeric columns, not from the formatted strings, so formatting
        ' cannot distort the sum.
        Dim totpremiototal As Double

        ' Empties every table of dst before filling. Several sections below write through Rows(0)
        ' right after one Rows.Add, which addresses the new row only while the table started
        ' empty.
        For x = 0 To dst.Tables.Count - 1
            dst.Tables(x).Rows.Clear()
        Next

        ' capa receives exactly one row; every cover field below is written into it.
        dst.capa.Rows.Add()
        With dst.capa.Rows(0)

            'Vigência
            If ds.Tables("seg_proposta").Rows(0).Item("automatica") = "S" Then
                ' automatica "S" prints an open-ended term: the words A PARTIR DE, a line break,
                ' then the start date. Any other value prints the start date and end date on two
                ' lines.
                .Item("vigencia") = "A PARTIR DE" & vbCrLf & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig"))
            Else
                .Item("vigencia") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig")) & vbCrLf & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtfinalvig"))
            End If


            'Emissão
            .Item("emissao") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtemissao"))

            'Número da Pasta
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) Then
                ' Null and whitespace-only values are both skipped; the IsDBNull test runs first
                ' because converting DBNull to a string for Trim would throw.
                If Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) <> "" Then
                    num_pasta = Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta"))
                End If
            End If


            ' tipoendosso 0 shows only the proposal-type description. Any other value appends the
            ' endorsement-type description on a second line and, when cmpendosso is not empty,
            ' that text on a third line.
            If ds.Tables("seg_proposta").Rows(0).Item("tipoendosso") = 0 Then
                'Proposta
                .Item("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta")
            Else
                'Endosso
                .Item("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta") & vbCrLf & _
                                        ds.Tables("apoiotipoendosso").Rows(0).Item("descricaotipoendosso")

                If ds.Tables("seg_proposta").Rows(0).Item("cmpendosso") <> "" Then
                    .Item("tipoproposta") = .Item("tipoproposta") & vbCrLf & ds.Tables("seg_proposta").Rows(0).Item("cmpendosso")
                End If
            End If

            ' Only row 0 of each of these tables is read, whatever else the table holds.
            .Item("produtor") = ds.Tables("produtores").Rows(0).Item("nome")
            .Item("seguradora") = ds.Tables("seguradoras").Rows(0).Item("descricao")
            .Item("ramo") = ds.Tables("ramos").Rows(0).Item("nomeramo")
            .Item("nproposta") = ds.Tables("seg_proposta").Rows(0).Item("nproposta")
            .Item("napolice") = ds.Tables("seg_proposta").Rows(0).Item("napolice")
            .Item("nendosso") = ds.Tables("seg_proposta").Rows(0).Item("nendosso")

            ' With wc_ordempadrao "C" the client code is prefixed, e.g. code 15 and name MARIA
            ' give "15 - MARIA"; any other setting prints the name alone.
            If wc_ordempadrao = "C" Then
                .Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("codigocliente") & " - " & ds.Tables("clientes").Rows(0).Item("nome")
            Else
                .Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("nome")
            End If


            ' pessoa "F" takes cpf; every other value takes cnpj. The same test chooses the
            ' personal or company block below and the CPF/CNPJ heading near the end.
            If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cpf")
            Else
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cnpj")
            End If

            .Item("descricaogrupo") = ds.Tables("gruposproposta").Rows(0).Item("descricaogrupo")

        End With

        ' The personal block is filled only for pessoa "F" with chkClientePF checked, and the
        ' company block only for other values with chkClientePJ checked; otherwise the matching
        ' table stays empty.
        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            If chkClientePF.Checked = True Then
                dst.clientepf.Rows.Add()
                With dst.clientepf.Rows(0)
                    ' Dates that may be null go through formatdatenull, while the cover dates
                    ' above use formatdate.
                    .Item("nascimento") = formatdatenull(ds.Tables("clientes").Rows(0).Item("nascimento"))
                    .Item("documento") = ds.Tables("clientes").Rows(0).Item("numdoc")
                    .Item("tipodoc") = ds.Tables("apoiotipodocumento").Rows(0).Item("descricao")
                    .Item("emissao") = formatdatenull(ds.Tables("clientes").Rows(0).Item("datadoc"))
                    .Item("orgao") = ds.Tables("clientes").Rows(0).Item("orgaodoc")
                    ' sexo "M" gives MASCULINO; any other value, including blank, gives FEMININO.
                    .Item("sexo") = IIf(ds.Tables("clientes").Rows(0).Item("sexo") = "M", "MASCULINO", "FEMININO")
                    .Item("ecivil") = ds.Tables("apoioecivil").Rows(0).Item("descricao")
                    .Item("cnh") = ds.Tables("clientes").Rows(0).Item("numerocnh")
                    .Item("validade") = formatdatenull(ds.Tables("clientes").Rows(0).Item("validadecnh"))
                    .Item("categoria") = ds.Tables("clientes").Rows(0).Item("categoriacnh")
                    .Item("primeiracnh") = formatdatenull(ds.Tables("clientes").Rows(0).Item("primeiracnh"))
                    .Item("profissao") = ds.Tables("apoioprofissao").Rows(0).Item("descricao")
                    .Item("renda") = ds.Tables("apoiorenda").Rows(0).Item("descricao")
                End With
            End If
        Else
            If chkClientePJ.Checked = True Then
                dst.clientepj.Rows.Add()
                With dst.clientepj.Rows(0)
                    .Item("contato") = ds.Tables("clientes").Rows(0).Item("contato")
                End With
            End If
        End If

        'ENDEREÇOS
        If optEnderecoNao.Checked = False Then


            ' With optEnderecoNao unchecked, an address prints when optEnderecoTodos is checked,
            ' or when optEnderecoPadrao is checked and the row's padrao is "S". If neither is
            ' checked, nothing prints. Each printed address becomes its own contatos row labelled
            ' "END. " plus its description.
            For x = 0 To ds.Tables("enderecos").Rows.Count - 1
                If ((optEnderecoPadrao.Checked = True) And (ds.Tables("enderecos").Rows(x).Item("padrao") = "S")) Or _
                   optEnderecoTodos.Checked Then
                    dst.contatos.Rows.Add()
                    With dst.contatos.Rows(dst.contatos.Rows.Count - 1)
                        .Item("literal") = "END. " & Trim(ds.Tables("enderecos").Rows(x).Item("descricao"))
                        ' Each part is trimmed separately and joined with a single space. Only the
                        ' final Trim removes outer spaces, so an empty middle part such as
                        ' complemento leaves a double space inside the line.
                        ender = Trim(ds.Tables("enderecos").Rows(x).Item("tipologradouro"))
                        ender = ender & " " & Trim(ds.Tables("enderecos").Rows(x).Item("logradouro"))
                        ender = ender & " " & Trim(ds.Tables("enderecos").Rows(x).Item("numero"))
                        ender = ender & " " & Trim(ds.Tables("enderecos").Rows(x).Item("complemento"))
                        ender = ender & " " & Trim(ds.Tables("enderecos").Rows(x).Item("bairro"))
                        ender = ender & " " & Trim(ds.Tables("enderecos").Rows(x).Item("cidade"))
                        ender = ender & " " & Trim(ds.Tables("enderecos").Rows(x).Item("estado"))
                        ender = ender & " " & Trim(ds.Tables("enderecos").Rows(x).Item("cep"))
                        .Item("descricao") = Trim(ender)
                    End With
                End If
            Next x
        End If

        'TELEFONES
        If chkTelefones.Checked = True Then
            ' ender is reused here as a scratch buffer; it is reset before every section that uses
            ' it.
            ender = ""
            For x = 0 To ds.Tables("fones").Rows.Count - 1
                ' Each phone is appended as descricao, a colon and telefone, then two spaces. For
                ' example, two rows give "Res: 1111  Cel: 2222  ", and the Trim below drops the
                ' trailing spaces.
                ender = ender & ds.Tables("fones").Rows(x).Item("descricao") & ": " & _
                        ds.Tables("fones").Rows(x).Item("telefone") & "  "
            Next x
            ' All phones share one TELEFONES row; an empty fones table adds none.
            If ender <> "" Then
                dst.contatos.Rows.Add()
                With dst.contatos.Rows(dst.contatos.Rows.Count - 1)
                    .Item("literal") = "TELEFONES"
                    .Item("descricao") = Trim(ender)
                End With
            End If
        End If

        'INTERNETS
        If optInternetNao.Checked = False Then
            For x = 0 To ds.Tables("internet").Rows.Count - 1
                ' Uses the same selection rule as addresses. Each chosen entry is its own contatos
                ' row, labelled with the internet row's descricao rather than a fixed caption.
                If ((optInternetPadrao.Checked = True) And (ds.Tables("internet").Rows(x).Item("padrao") = "S")) Or _
                   optInternetTodos.Checked = True Then
                    dst.contatos.Rows.Add()
                    With dst.contatos.Rows(dst.contatos.Rows.Count - 1)
                        .Item("literal") = (ds.Tables("internet").Rows(x).Item("descricao"))
                        .Item("descricao") = (ds.Tables("internet").Rows(x).Item("internet"))
                    End With
                End If
            Next
        End If

        'PARCELAS
        If chkParcelas.Checked = True Then
            ' Adds one parcelas row per instalment, in source order, with no filter.
            For x = 0 To ds.Tables("parcelas").Rows.Count - 1
                dst.parcelas.Rows.Add()
                With dst.parcelas.Rows(dst.parcelas.Rows.Count - 1)
                    .Item("parcela") = ds.Tables("parcelas").Rows(x).Item("nparcela")
                    .Item("vencimento") = formatdatenull(ds.Tables("parcelas").Rows(x).Item("vencimento"))
                    ' The pattern groups thousands and keeps two decimals, e.g. 1234.5 becomes
                    ' 1,234.50 with en-US separators; the actual separators follow the current
                    ' culture.
                    .Item("valor") = Format(ds.Tables("parcelas").Rows(x).Item("valor"), "###,###,##0.00")

                    ' tipodado starts as "N" so that formapag 0 matches no Case below and banco
                    ' stays empty.
                    tipodado = "N"
                    .Item("forma") = ""
                    If ds.Tables("parcelas").Rows(x).Item("formapag") <> 0 Then
                        ' find_dataset is called twice with the same formapag code: once for the
                        ' payment description and once for its tipodedado, which picks the detail
                        ' block below.
                        .Item("forma") = find_dataset(ds.Tables("apoioformapag"), "codigo", "descricao", ds.Tables("parcelas").Rows(x).Item("formapag"))
                        tipodado = find_dataset(ds.Tables("apoioformapag"), "codigo", "tipodedado", ds.Tables("parcelas").Rows(x).Item("formapag"))
                    End If


                    'banco
                    banco = ""
                    ' "B" builds bank details and "C" builds card details; any other tipodedado
                    ' leaves banco empty. Each part is added only when present. Parts are joined
                    ' by " - ", and the first present part has no separator, e.g. bank X, blank
                    ' agency and conta 123 give "Banco: X - Conta: 123".
                    Select Case tipodado
                        Case "B"
                            ' codbanco 0 omits the bank name; agency, account and CPF/CNPJ can
                            ' still appear, and then the first of them carries no leading
                            ' separator.
                            If ds.Tables("parcelas").Rows(x).Item("codbanco") <> 0 Then
                                banco = "Banco: " & Trim(find_dataset(ds.Tables("apoiobanco"), "codigo", "descricao", ds.Tables("parcelas").Rows(x).Item("codbanco")))
                            End If
                            ' Each optional column uses the same pattern: skip DBNull, skip blank,
                            ' then choose prefix-only or " - " joining depending on whether banco
                            ' already holds text.
                            If Not IsDBNull(ds.Tables("parcelas").Rows(x).Item("agencia")) Then
                                If Trim(ds.Tables("parcelas").Rows(x).Item("agencia")) <> "" Then
                                    If Trim(banco) <> "" Then
                                        banco = banco & " - Agência: " & Trim(ds.Tables("parcelas").Rows(x).Item("agencia"))
                                    Else
                                        banco = "Agência: " & Trim(ds.Tables("parcelas").Rows(x).Item("agencia"))
                                    End If
                                End If
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(x).Item("conta")) Then
                                If Trim(ds.Tables("parcelas").Rows(x).Item("conta")) <> "" Then
                                    If Trim(banco) <> "" Then
                                        banco = banco & " - Conta: " & Trim(ds.Tables("parcelas").Rows(x).Item("conta"))
                                    Else
                                        banco = "Conta: " & Trim(ds.Tables("parcelas").Rows(x).Item("conta"))
                                    End If
                                End If
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(x).Item("cpfcnpj")) Then
                                If Trim(ds.Tables("parcelas").Rows(x).Item("cpfcnpj")) <> "" Then
                                    If Trim(banco) <> "" Then
                                        banco = banco & " - CPF/CNPJ: " & Trim(ds.Tables("parcelas").Rows(x).Item("cpfcnpj"))
                                    Else
                                        banco = "CPF/CNPJ: " & Trim(ds.Tables("parcelas").Rows(x).Item("cpfcnpj"))
                                    End If
                                End If
                            End If


                        Case "C"
                            ' The card block mirrors the bank block: codbandeira 0 omits the
                            ' brand, then card number, expiry and notes are each added only when
                            ' non-null and non-blank.
                            If ds.Tables("parcelas").Rows(x).Item("codbandeira") <> 0 Then
                                banco = "Bandeira: " & Trim(find_dataset(ds.Tables("apoiobandeiracartao"), "codigo", "descricao", ds.Tables("parcelas").Rows(x).Item("codbandeira")))
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(x).Item("ncartao")) Then
                                If Trim(ds.Tables("parcelas").Rows(x).Item("ncartao")) <> "" Then
                                    If Trim(banco) <> "" Then
                                        banco = banco & " - Nº Cartão: " & Trim(ds.Tables("parcelas").Rows(x).Item("ncartao"))
                                    Else
                                        banco = "Nº Cartão: " & Trim(ds.Tables("parcelas").Rows(x).Item("ncartao"))
                                    End If
                                End If
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(x).Item("validadecartao")) Then
                                If Trim(ds.Tables("parcelas").Rows(x).Item("validadecartao")) <> "" Then
                                    If Trim(banco) <> "" Then
                                        banco = banco & " - Validade: " & Trim(ds.Tables("parcelas").Rows(x).Item("validadecartao"))
                                    Else
                                        banco = "Validade: " & Trim(ds.Tables("parcelas").Rows(x).Item("validadecartao"))
                                    End If
                                End If
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(x).Item("obscartao")) Then
                                If Trim(ds.Tables("parcelas").Rows(x).Item("obscartao")) <> "" Then
                                    If Trim(banco) <> "" Then
                                        banco = banco & " - Obs: " & Trim(ds.Tables("parcelas").Rows(x).Item("obscartao"))
                                    Else
                                        banco = "Obs: " & Trim(ds.Tables("parcelas").Rows(x).Item("obscartao"))
                                    End If
                                End If
                            End If
                    End Select

                    ' Written even when empty, so every instalment row has a banco value.
                    .Item("banco") = banco
                End With
            Next
        End If

        'PRÊMIOS/COMISSÕES
        If ds.Tables("seg_proposta").Rows(0).Item("tipomovimento") <> 3 _
        And ds.Tables("seg_proposta").Rows(0).Item("tipomovimento") <> 4 Then
            'PRÊMIOS
            If chkPremios.Checked = True Then
                ' Premiums and commissions are filled only when tipomovimento is neither 3 nor 4;
                ' for those two values, premios and comissoes stay empty whatever the check boxes
                ' say.
                dst.premios.Rows.Add()
                With dst.premios.Rows(0)

                    ' Each component is formatted on its own; the total below is summed separately
                    ' from the raw values.
                    .Item("premioliquido") = Format(ds.Tables("seg_proposta").Rows(0).Item("premioliquido"), "###,###,##0.00")
                    .Item("ca") = Format(ds.Tables("seg_proposta").Rows(0).Item("ca"), "###,###,##0.00")
                    .Item("adicional") = Format(ds.Tables("seg_proposta").Rows(0).Item("adicional"), "###,###,##0.00")
                    .Item("iof") = Format(ds.Tables("seg_proposta").Rows(0).Item("iof"), "###,###,##0.00")

                    ' Sums the four raw values, e.g. 1000 + 50 + 20 + 78.92 = 1148.92, printed as
                    ' 1,148.92. All four columns must be numeric and non-null for the additions to
                    ' succeed.
                    totpremiototal = 0
                    totpremiototal = totpremiototal + ds.Tables("seg_proposta").Rows(0).Item("premioliquido")
                    totpremiototal = totpremiototal + ds.Tables("seg_proposta").Rows(0).Item("ca")
                    totpremiototal = totpremiototal + ds.Tables("seg_proposta").Rows(0).Item("adicional")
                    totpremiototal = totpremiototal + ds.Tables("seg_proposta").Rows(0).Item("iof")

                    .Item("premiototal") = Format(totpremiototal, "###,###,##0.00")

                End With
            End If

            'COMISSÕES
            If chkComissoes.Checked = True Then
                dst.comissoes.Rows.Add()
                With dst.comissoes.Rows(0)
                    .Item("desccorretor") = Format(ds.Tables("seg_proposta").Rows(0).Item("desccorretor"), "###,###,##0.00")
                    .Item("comissaotrab") = Format(ds.Tables("seg_proposta").Rows(0).Item("comissaotrab"), "###,###,##0.00")
                    .Item("impostoretido") = Format(ds.Tables("seg_proposta").Rows(0).Item("impostoretido"), "###,###,##0.00")
                    .Item("qtdparccomissao") = ds.Tables("seg_proposta").Rows(0).Item("qtdparccomissao")

                    ' Prints whatever wn_comissaototal holds at call time; nothing here derives it
                    ' from the three values above.
                    .Item("comissaototal") = Format(wn_comissaototal, "###,###,##0.00")
                End With
            End If
        End If

        'EXTRAS PROPOSTA
        If chkExtraProposta.Checked = True Then
            ' Proposal extra fields: tipodado "T" prints the text in descricao; any other type
            ' prints the data column through formatdatenull.
            For x = 0 To ds.Tables("camposcapa").Rows.Count - 1
                dst.extraproposta.Rows.Add()
                With dst.extraproposta.Rows(dst.extraproposta.Rows.Count - 1)
                    .Item("literal") = ds.Tables("camposcapa").Rows(x).Item("literal")
                    If ds.Tables("camposcapa").Rows(x).Item("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("camposcapa").Rows(x).Item("descricao")
                    Else
                        .Item("descricao") = formatdatenull(ds.Tables("camposcapa").Rows(x).Item("data"))
                    End If
                End With
            Next
        End If

        'OBSERVAÇÕES PROPOSTA
        If chkObsProposta.Checked = True Then
            ' AndAlso keeps Trim from running on a DBNull obs; a null or blank note adds no row.
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("obs")) AndAlso Trim(ds.Tables("seg_proposta").Rows(0).Item("obs")) <> "" Then
                dst.obsproposta.Rows.Add()
                With dst.obsproposta.Rows(0)
                    .Item("descricao") = ds.Tables("seg_proposta").Rows(0).Item("obs")
                End With
            End If
        End If

        'ITENS
        For x = 0 To ds.Tables("itens").Rows.Count - 1
            ' The x-th row of DsetOutros.impressao_proposta decides whether the x-th item prints,
            ' so both tables must list items in the same order and impressao_proposta needs at
            ' least as many rows as itens. The coverage, clause, driver, accessory, item-extra and
            ' item-note sections below are not filtered by this flag.
            If DsetOutros.impressao_proposta.Rows(x).Item("imprimir") = True Then
                dst.itens.Rows.Add()
                With dst.itens.Rows(dst.itens.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("itens").Rows(x).Item("chaveitem")
                    ' The item number is shown with an "ITEM Nº " prefix, e.g. item 2 prints as
                    ' ITEM Nº 2.
                    .Item("nitem") = "ITEM Nº " & ds.Tables("itens").Rows(x).Item("nitem")
                    .Item("anofab") = ds.Tables("itens").Rows(x).Item("anofab")
                    .Item("anomod") = ds.Tables("itens").Rows(x).Item("anomod")
                    ' Builds the vehicle line, e.g. descr GOL, portas 4, anofab 2010, anomod 2011
                    ' and zerovf True give "GOL 4P 2010/2011 ZERO KM". portas 0 omits the door
                    ' part.
                    .Item("descr") = Trim(ds.Tables("itens").Rows(x).Item("descr"))
                    If ds.Tables("itens").Rows(x).Item("portas") <> 0 Then
                        .Item("descr") = .Item("descr") & " " & ds.Tables("itens").Rows(x).Item("portas") & "P"
                    End If
                    .Item("descr") = .Item("descr") & " " & ds.Tables("itens").Rows(x).Item("anofab") & "/" & _
                                    ds.Tables("itens").Rows(x).Item("anomod")
                    If ds.Tables("itens").Rows(x).Item("zerovf") = True Then
                        .Item("descr") = .Item("descr") & " ZERO KM"
                    End If


                    'SINISTROS
                    If chkSinistro.Checked = True Then
                        ' Counts every itens_sinistro row whose chaveitem equals this item's. A
                        ' count of 0 leaves descr unchanged; otherwise a new line "Qtd.Sinistros:
                        ' n" is appended.
                        Dim sinistro As Integer
                        sinistro = 0
                        For a = 0 To ds.Tables("itens_sinistro").Rows.Count - 1
                            If ds.Tables("itens_sinistro").Rows(a).Item("chaveitem") = _
                               ds.Tables("itens").Rows(x).Item("chaveitem") Then
                                sinistro = sinistro + 1
                            End If
                        Next
                        If sinistro <> 0 Then
                            .Item("descr") = .Item("descr") & vbCrLf & "Qtd.Sinistros: " & sinistro
                        End If
                    End If

                    .Item("placa") = ds.Tables("itens").Rows(x).Item("placa")
                    .Item("chassi") = ds.Tables("itens").Rows(x).Item("chassi")
                    .Item("renavam") = ds.Tables("itens").Rows(x).Item("renavam")
                    .Item("ci") = ds.Tables("itens").Rows(x).Item("ci")
                    .Item("bonus") = ds.Tables("itens").Rows(x).Item("bonus")

                    ' Takes the description of the first combustivel row whose codcomb matches;
                    ' with no match the combustivel column is left unset.
                    For y = 0 To ds.Tables("combustivel").Rows.Count - 1
                        If ds.Tables("combustivel").Rows(y).Item("codcomb") = ds.Tables("itens").Rows(x).Item("combustivel") Then
                            .Item("combustivel") = ds.Tables("combustivel").Rows(y).Item("descomb")
                            Exit For
                        End If
                    Next

                    .Item("cor") = ds.Tables("itens").Rows(x).Item("nomecor")
                    .Item("passageiros") = ds.Tables("itens").Rows(x).Item("passageiros")
                    .Item("uso") = ds.Tables("itens").Rows(x).Item("descruso")
                    .Item("tipofranquia") = ds.Tables("itens").Rows(x).Item("descrfranquia")
                    .Item("vlfranquia") = Format(ds.Tables("itens").Rows(x).Item("vlfranquia"), "###,###,##0.00")

                    .Item("kitgas") = ds.Tables("itens").Rows(x).Item("descrkit")
                    .Item("rastreador") = ds.Tables("itens").Rows(x).Item("descrrastreador")

                    ' licenciamento 1 prints AUTOMÓVEL; any other value prints CAMINHÃO.
                    .Item("licenciamento") = IIf(ds.Tables("itens").Rows(x).Item("licenciamento") = 1, "AUTOMÓVEL", "CAMINHÃO")

                    ' blindadovf True prints SIM; anything else prints NÃO.
                    .Item("blindado") = IIf(ds.Tables("itens").Rows(x).Item("blindadovf") = True, "SIM", "NÃO")

                    .Item("codigofipe") = ds.Tables("itens").Rows(x).Item("codigofipe")
                End With
            End If
        Next

        'COBERTURAS
        If chkCoberturas.Checked = True Then
            ' Every coverage row is copied with its chaveitem, whether or not its item was chosen
            ' for printing above.
            For x = 0 To ds.Tables("coberturas").Rows.Count - 1
                dst.coberturas.Rows.Add()
                With dst.coberturas.Rows(dst.coberturas.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(x).Item("chaveitem")
                    .Item("descricao") = ds.Tables("coberturas").Rows(x).Item("descr")
                    .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(x).Item("valorsegurado"), "###,###,##0.00")
                End With
            Next
        End If

        'CLÁUSULAS
        If chkClausulas.Checked = True Then
            ' Joins clauses into one clausulas row per run of consecutive rows sharing a
            ' chaveitem. A group is written when the key changes, and the last group after the
            ' loop. For example, keys 1,1,2 with descr A,B,C give (1, "A; B;") and (2, "C;"). Rows
            ' with the same key that are not adjacent become separate rows, so the result depends
            ' on source order.
            Dim keyclausula As Double
            ender = ""
            keyclausula = 0
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                ' Seeds the key from the first row so the first iteration appends instead of
                ' writing an empty group.
                keyclausula = ds.Tables("clausulas").Rows(0).Item("chaveitem")
                ender = ""
                For x = 0 To ds.Tables("clausulas").Rows.Count - 1
                    If keyclausula = ds.Tables("clausulas").Rows(x).Item("chaveitem") Then
                        ender = ender & ds.Tables("clausulas").Rows(x).Item("descr") & "; "
                    Else
                        dst.clausulas.Rows.Add()
                        With dst.clausulas.Rows(dst.clausulas.Rows.Count - 1)
                            .Item("chaveitem") = keyclausula
                            .Item("descricao") = Trim(ender)
                        End With
                        keyclausula = ds.Tables("clausulas").Rows(x).Item("chaveitem")
                        ender = ""
                        ender = ender & ds.Tables("clausulas").Rows(x).Item("descr") & "; "
                    End If
                Next

                ' Writes the final group, which the loop itself never writes because it only
                ' writes when the key changes.
                If ender <> "" Then
                    dst.clausulas.Rows.Add()
                    With dst.clausulas.Rows(dst.clausulas.Rows.Count - 1)
                        .Item("chaveitem") = keyclausula
                        .Item("descricao") = Trim(ender)
                    End With
                End If
            End If



        End If

        'CONDUTORES
        If chkCondutores.Checked = True Then
            ' Adds one condutores row per driver, with its chaveitem, with no item filter.
            For x = 0 To ds.Tables("condutores").Rows.Count - 1
                dst.condutores.Rows.Add()
                With dst.condutores.Rows(dst.condutores.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("condutores").Rows(x).Item("chaveitem")
                    ' relacao 0 prints O PRÓPRIO. Otherwise apoiorelacao is searched linearly for
                    ' a matching codigo; with no match the relacao column is left unset.
                    If ds.Tables("condutores").Rows(x).Item("relacao") = 0 Then
                        .Item("relacao") = "O PRÓPRIO"
                    Else
                        For a = 0 To ds.Tables("apoiorelacao").Rows.Count - 1
                            If ds.Tables("apoiorelacao").Rows(a).Item("codigo") = ds.Tables("condutores").Rows(x).Item("relacao") Then
                                .Item("relacao") = ds.Tables("apoiorelacao").Rows(a).Item("descricao")
                                Exit For
                            End If
                        Next
                    End If
                    .Item("nome") = ds.Tables("condutores").Rows(x).Item("nome")
                    .Item("cpf") = ds.Tables("condutores").Rows(x).Item("cpf")
                    .Item("rg") = ds.Tables("condutores").Rows(x).Item("rg")
                    .Item("nascimento") = formatdatenull(ds.Tables("condutores").Rows(x).Item("nascimento"))
                    .Item("sexo") = IIf(ds.Tables("condutores").Rows(x).Item("sexo") = "M", "MASCULINO", "FEMININO")
                    .Item("ecivil") = ds.Tables("condutores").Rows(x).Item("descrecivil")
                    ' cnh1 combines licence number, expiry, category and first-licence date,
                    ' joined by " - " with no separator before the first part present. Number and
                    ' category are skipped when null or blank, the two dates only when null. For
                    ' example, number 123 and category B alone give "Número CNH: 123 - Categoria
                    ' CNH: B".
                    ender = ""
                    .Item("cnh1") = ""
                    If Not IsDBNull(ds.Tables("condutores").Rows(x).Item("numerocnh")) Then
                        If Trim(ds.Tables("condutores").Rows(x).Item("numerocnh")) <> "" Then
                            If ender = "" Then
                                ender = "Número CNH: " & Trim(ds.Tables("condutores").Rows(x).Item("numerocnh"))
                            Else
                                ender = ender & " - Número CNH: " & Trim(ds.Tables("condutores").Rows(x).Item("numerocnh"))
                            End If
                        End If
                    End If
                    If Not IsDBNull(ds.Tables("condutores").Rows(x).Item("validadecnh")) Then
                        If ender = "" Then
                            ender = "Validade CNH: " & formatdate(ds.Tables("condutores").Rows(x).Item("validadecnh"))
                        Else
                            ender = ender & " - Validade CNH: " & formatdate(ds.Tables("condutores").Rows(x).Item("validadecnh"))
                        End If
                    End If
                    If Not IsDBNull(ds.Tables("condutores").Rows(x).Item("categoriacnh")) Then
                        If Trim(ds.Tables("condutores").Rows(x).Item("categoriacnh")) <> "" Then
                            If ender = "" Then
                                ender = "Categoria CNH: " & Trim(ds.Tables("condutores").Rows(x).Item("categoriacnh"))
                            Else
                                ender = ender & " - Categoria CNH: " & Trim(ds.Tables("condutores").Rows(x).Item("categoriacnh"))
                            End If
                        End If
                    End If
                    If Not IsDBNull(ds.Tables("condutores").Rows(x).Item("primeiracnh")) Then
                        If ender = "" Then
                            ender = "Primeira CNH: " & formatdate(ds.Tables("condutores").Rows(x).Item("primeiracnh"))
                        Else
                            ender = ender & " - Primeira CNH: " & formatdate(ds.Tables("condutores").Rows(x).Item("primeiracnh"))
                        End If
                    End If
                    .Item("cnh1") = ender

                    ' cnh2 holds the e-mail with an "EMAIL: " prefix; a non-null but blank e-mail
                    ' still prints the bare prefix.
                    .Item("cnh2") = ""
                    If Not IsDBNull(ds.Tables("condutores").Rows(x).Item("email")) Then
                        .Item("cnh2") = "EMAIL: " & Trim(ds.Tables("condutores").Rows(x).Item("email"))
                    End If
                End With
            Next
        End If

        'PERFIL
        If chkPerfil.Checked = True Then
            ' Profile rows come from dbg, read by column name and row index rather than from a
            ' table in ds. chaveitem goes through CInt, so a value that cannot convert to an
            ' integer throws.
            For x = 0 To dbg.Rows.Count - 1
                dst.perfil.Rows.Add()
                With dst.perfil.Rows(dst.perfil.Rows.Count - 1)
                    .Item("chaveitem") = CInt(dbg("chaveitem", x).Value)
                    .Item("pergunta") = dbg("pergunta", x).Value
                    .Item("resposta") = dbg("resposta", x).Value
                End With
            Next
        End If

        'ACESSÓRIOS
        If chkAcessorios.Checked = True Then
            ' Adds one acessorios row per accessory, with group, name and formatted insured value.
            For x = 0 To ds.Tables("acessorios").Rows.Count - 1
                dst.acessorios.Rows.Add()
                With dst.acessorios.Rows(dst.acessorios.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("acessorios").Rows(x).Item("chaveitem")
                    .Item("grupo") = ds.Tables("acessorios").Rows(x).Item("descrgrupo")
                    .Item("acessorio") = ds.Tables("acessorios").Rows(x).Item("descracessorio")
                    .Item("valorsegurado") = Format(ds.Tables("acessorios").Rows(x).Item("valorsegurado"), "###,###,##0.00")
                End With
            Next
        End If

        'EXTRAS ITENS
        If chkExtraItem.Checked = True Then
            ' Item extra fields follow the same rule as proposal extras: "T" prints text, any
            ' other type prints the formatted date.
            For x = 0 To ds.Tables("campositem").Rows.Count - 1
                dst.extraitem.Rows.Add()
                With dst.extraitem.Rows(dst.extraitem.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("campositem").Rows(x).Item("chaveitem")
                    .Item("literal") = ds.Tables("campositem").Rows(x).Item("literal")
                    If ds.Tables("campositem").Rows(x).Item("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("campositem").Rows(x).Item("descricao")
                    Else
                        .Item("descricao") = formatdatenull(ds.Tables("campositem").Rows(x).Item("data"))
                    End If
                End With
            Next
        End If

        'OBSERVAÇÕES DO ITEM
        If chkObsItem.Checked = True Then
            ' Loops itens again without the imprimir flag, adding a note row only for non-null,
            ' non-blank obsitem.
            For x = 0 To ds.Tables("itens").Rows.Count - 1
                If Not IsDBNull(ds.Tables("itens").Rows(x).Item("obsitem")) AndAlso Trim(ds.Tables("itens").Rows(x).Item("obsitem")) <> "" Then
                    dst.obsitem.Rows.Add()
                    With dst.obsitem.Rows(dst.obsitem.Rows.Count - 1)
                        .Item("chaveitem") = ds.Tables("itens").Rows(x).Item("chaveitem")
                        .Item("descricao") = ds.Tables("itens").Rows(x).Item("obsitem")
                    End With
                End If
            Next
        End If

        'ASSINATURAS
        dst.assina.Rows.Add()
        ' One assina row is always added, even when chkAssina is unchecked. The place is the
        ' cidade of parametros and the date is today. optAssinaSegurado prints the client's name;
        ' otherwise a generic caption prints.
        With dst.assina.Rows(dst.assina.Rows.Count - 1)
            .Item("local") = ds.Tables("parametros").Rows(0).Item("cidade")
            .Item("data") = formatdate(Today)
            If optAssinaSegurado.Checked = True Then
                .Item("cliente") = ds.Tables("clientes").Rows(0).Item("nome")
            Else
                .Item("cliente") = "Assinatura do Segurado/Representante Legal"
            End If
        End With


        ' The report is created only after every table of dst has been filled.
        rpt = New rptPropostaAuto

        ' If logo_relatorio cannot be loaded as a Bitmap, the exception is discarded and the
        ' report prints without a logo.
        Try
            rpt.pctLogo.Image = New Bitmap(logo_relatorio)
        Catch ex As Exception

        End Try


        ' The title comes from txtTitulo with outer spaces removed; the brokerage name comes from
        ' row 0 of parametros.
        rpt.lblTitulo.Text = Trim(txtTitulo.Text)
        rpt.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")

        ' With chkCor checked, the listed rows and cells get a transparent background in place of
        ' the colours set in the report layout; unchecked, the layout colours remain.
        If chkCor.Checked = True Then
            rpt.XrTableRow11.BackColor = Color.Transparent
            rpt.XrTableRow13.BackColor = Color.Transparent

            rpt.XrTableRow7.BackColor = Color.Transparent

            rpt.XrTableRow3.BackColor = Color.Transparent
            rpt.XrTableRow5.BackColor = Color.Transparent
            rpt.XrTableRow10.BackColor = Color.Transparent
            rpt.XrTableRow2.BackColor = Color.Transparent
            rpt.XrTableRow1.BackColor = Color.Transparent

            rpt.XrTableRow16.BackColor = Color.Transparent
            rpt.XrTableRow19.BackColor = Color.Transparent
            rpt.XrTableRow18.BackColor = Color.Transparent

            rpt.XrTableRow45.BackColor = Color.Transparent

            rpt.XrTableRow40.BackColor = Color.Transparent

            rpt.XrTableRow43.BackColor = Color.Transparent

            rpt.XrTableRow33.BackColor = Color.Transparent
            rpt.XrTableRow35.BackColor = Color.Transparent
            rpt.XrTableRow21.BackColor = Color.Transparent
            rpt.XrTableRow32.BackColor = Color.Transparent
            rpt.XrTableRow37.BackColor = Color.Transparent

            rpt.XrTableRow23.BackColor = Color.Transparent
            rpt.XrTableRow27.BackColor = Color.Transparent
            rpt.XrTableRow28.BackColor = Color.Transparent
            rpt.XrTableRow29.BackColor = Color.Transparent
            rpt.XrTableRow42.BackColor = Color.Transparent
            rpt.XrTableRow26.BackColor = Color.Transparent

            rpt.XrTableCell28.BackColor = Color.Transparent

            rpt.XrTableCell84.BackColor = Color.Transparent

            rpt.XrTableCell109.BackColor = Color.Transparent

        End If

        ' The heading text follows the same pessoa test that chose cpf or cnpj for the cover
        ' value.
        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            rpt.XrTableCell48.Text = "CPF"
        Else
            rpt.XrTableCell48.Text = "CNPJ"
        End If


        ' Shows the folder line only when num_pasta was found above; otherwise the label is
        ' cleared.
        If num_pasta <> "" Then
            rpt.XrLabel1.Text = "Número da Pasta: " & num_pasta
        Else
            rpt.XrLabel1.Text = ""
        End If

        ' With chkAssina unchecked, the report footer band is disposed before printing; the assina
        ' row built above is filled either way.
        If chkAssina.Checked = False Then
            rpt.ReportFooter.Dispose()
        End If

        ' The header line combines today's date, the time from hora_atual and the text "Página:".
        rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"

        ' Binds dst only after all sections are filled and the report is configured, so Print sees
        ' the complete data.
        rpt.DataSource = dst
        ' The Finally block disposes the logo image and the report even when Print throws; the
        ' image is null-checked because the logo may have failed to load.
        Try
            rpt.Print()
        Finally
            If rpt.pctLogo.Image IsNot Nothing Then rpt.pctLogo.Image.Dispose()
            rpt.Dispose()
        End Try

        ' True is reached only when printing finished without an exception.
        Return True

    End Function

End Class
