' Builds a new dsSeguro report dataset from the tables in ds and from the form's check boxes,
' option buttons and the dbg grid, then binds it to a CydeVel.rptPropostaAuto report and opens its
' preview. imprime_ficha runs as one straight pass. It first fills single-row header tables such
' as capa, premios and assina. It then fills multi-row sections, some keyed by chaveitem so that
' their rows can be matched to the vehicle items. Most sections are added only when their control
' is checked, so an unchecked option leaves that dsrel table empty. Report controls are adjusted
' after the data is gathered.
Imports System.Data.OleDb
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI
Imports System.Drawing


Partial Public Class frmFichaAuto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects at least one row in seg_proposta, clientes, produtores, seguradoras, ramos,
    ''' gruposproposta, apoiotipoproposta and parametros, because those are read through Rows(0)
    ''' without a count check. The function has no declared return type, so it returns Object, and
    ''' the only value it ever sets is True after the preview has been shown.
    ''' </summary>
    Function imprime_ficha()

        ' A new dataset on every call, so each dsrel table starts empty and the fixed Rows(0)
        ' accesses below address the row that was just added.
        Dim dsrel As New dsSeguro
        Dim rpt As CydeVel.rptPropostaAuto
        Dim cnh As String
        Dim telefones As String
        Dim clausulas As String
        Dim wc_banco As String
        Dim tipofpag As String
        ' Set only when seg_proposta.numeropasta is non-null and non-blank after trimming. It is
        ' kept until the report labels are filled, where an empty value clears XrLabel1.
        Dim wc_numero_pasta As String = ""

        dsrel.capa.Rows.Add()
        With dsrel.capa.Rows(0)

            ' When automatica is "S", the validity period is shown as open-ended: "A PARTIR DE", a
            ' line break, and the start date. Any other value shows the start date and the end
            ' date on two lines.
            If ds.Tables("seg_proposta").Rows(0).Item("automatica") = "S" Then
                .Item("vigencia") = "A PARTIR DE" & vbNewLine & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig"))
            Else
                .Item("vigencia") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig")) & vbNewLine & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtfinalvig"))
            End If
            .Item("emissao") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtemissao"))
            ' The null test comes first because Trim is called on the field only after IsDBNull
            ' has ruled out a database null.
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) Then
                If Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) <> "" Then
                    wc_numero_pasta = Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta"))
                End If
            End If
            ' When tipoendosso is 0, only the proposal type description is shown. Any other value
            ' appends the endorsement type description on a new line, and then cmpendosso on a
            ' further line when it is not empty.
            If ds.Tables("seg_proposta").Rows(0).Item("tipoendosso") = 0 Then
                .Item("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta")
            Else
                .Item("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta") & vbNewLine & ds.Tables("apoiotipoendosso").Rows(0).Item("descricaotipoendosso")
                If ds.Tables("seg_proposta").Rows(0).Item("cmpendosso") <> "" Then
                    .Item("tipoproposta") = .Item("tipoproposta") & vbNewLine & ds.Tables("seg_proposta").Rows(0).Item("cmpendosso")
                End If
            End If

            .Item("produtor") = ds.Tables("produtores").Rows(0).Item("nome")
            .Item("seguradora") = ds.Tables("seguradoras").Rows(0).Item("descricao")
            .Item("ramo") = ds.Tables("ramos").Rows(0).Item("nomeramo")
            .Item("nproposta") = ds.Tables("seg_proposta").Rows(0).Item("nproposta")

            .Item("napolice") = ds.Tables("seg_proposta").Rows(0).Item("napolice")
            .Item("nendosso") = ds.Tables("seg_proposta").Rows(0).Item("nendosso")

            ' When wc_ordempadrao is "C", the client code is prefixed to the name, so code 123 and
            ' name "ANA" give "123 - ANA". Any other value shows only the name.
            If wc_ordempadrao = "C" Then
                .Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("codigocliente") & " - " & ds.Tables("clientes").Rows(0).Item("nome")
            Else
                .Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("nome")
            End If
            ' The cpfcnpj field takes cpf for pessoa "F" and cnpj otherwise. The same test later
            ' sets the XrTableCell48 caption to "CPF" or "CNPJ", so the caption and the value stay
            ' paired.
            If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cpf")
            Else
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cnpj")
            End If
            .Item("descricaogrupo") = ds.Tables("gruposproposta").Rows(0).Item("descricaogrupo")

        End With

        ' Only one client detail table can receive a row. Which one depends on pessoa, and the
        ' matching checkbox still has to be ticked: a person client with chkClientePF unchecked
        ' adds nothing, even if chkClientePJ is checked.
        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            If chkClientePF.Checked Then
                dsrel.clientepf.Rows.Add()
                With dsrel.clientepf.Rows(0)

                    .Item("nascimento") = formatdatenull(ds.Tables("clientes").Rows(0).Item("nascimento"))
                    .Item("documento") = ds.Tables("clientes").Rows(0).Item("numdoc")
                    .Item("tipodoc") = ds.Tables("apoiotipodocumento").Rows(0).Item("descricao")
                    .Item("emissao") = formatdatenull(ds.Tables("clientes").Rows(0).Item("datadoc"))
                    .Item("orgao") = ds.Tables("clientes").Rows(0).Item("orgaodoc")
                    ' Only "M" maps to MASCULINO. Every other value, blank included, prints
                    ' FEMININO.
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
            If chkClientePJ.Checked Then
                dsrel.clientepj.Rows.Add()
                With dsrel.clientepj.Rows(0)
                    .Item("contato") = ds.Tables("clientes").Rows(0).Item("contato")
                End With
            End If
        End If

        ' optEnderecoNao suppresses addresses entirely. Otherwise each enderecos row is tested
        ' against the remaining options.
        If optEnderecoNao.Checked = False Then
            For i = 0 To ds.Tables("enderecos").Rows.Count - 1
                ' With optEnderecoPadrao, only rows whose padrao is "S" pass. With
                ' optEnderecoTodos, every row passes. The And/Or operators do not short-circuit,
                ' so padrao is read on every row whatever option is selected.
                If (optEnderecoPadrao.Checked = True And ds.Tables("enderecos").Rows(i).Item("padrao") = "S") Or optEnderecoTodos.Checked = True Then
                    Dim wc_endereco As String

                    dsrel.contatos.Rows.Add()
                    With dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                        ' Each address becomes its own contatos row, labelled "END. " plus the
                        ' trimmed address description.
                        .Item("literal") = "END. " & Trim(ds.Tables("enderecos").Rows(i).Item("descricao"))
                        ' The parts are joined with single spaces, in this order: street type,
                        ' street, number, complement, district, city, state, postal code. The Trim
                        ' on the final result removes only outer spaces, so an empty complement
                        ' leaves a double space inside the text.
                        wc_endereco = Trim(ds.Tables("enderecos").Rows(i).Item("tipologradouro"))
                        wc_endereco = wc_endereco & " " & Trim(ds.Tables("enderecos").Rows(i).Item("logradouro"))
                        wc_endereco = wc_endereco & " " & Trim(ds.Tables("enderecos").Rows(i).Item("numero"))
                        wc_endereco = wc_endereco & " " & Trim(ds.Tables("enderecos").Rows(i).Item("complemento"))
                        wc_endereco = wc_endereco & " " & Trim(ds.Tables("enderecos").Rows(i).Item("bairro"))
                        wc_endereco = wc_endereco & " " & Trim(ds.Tables("enderecos").Rows(i).Item("cidade"))
                        wc_endereco = wc_endereco & " " & Trim(ds.Tables("enderecos").Rows(i).Item("estado"))
                        wc_endereco = wc_endereco & " " & Trim(ds.Tables("enderecos").Rows(i).Item("cep"))
                        .Item("descricao") = Trim(wc_endereco)
                    End With

                End If
            Next
        End If

        ' All phones are merged into one contatos row labelled TELEFONES. For example, the rows
        ' Casa/1111 and Celular/2222 give "Casa: 1111  Celular: 2222" after the trailing two
        ' spaces are trimmed.
        If chkTelefones.Checked Then
            telefones = ""
            For i = 0 To ds.Tables("fones").Rows.Count - 1
                telefones = telefones & ds.Tables("fones").Rows(i).Item("descricao") & ": " & ds.Tables("fones").Rows(i).Item("telefone") & "  "
            Next
            ' Checked before adding the row, so a client with no fones rows adds no empty
            ' TELEFONES line.
            If telefones <> "" Then
                dsrel.contatos.Rows.Add()
                With dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                    .Item("literal") = "TELEFONES"
                    .Item("descricao") = Trim(telefones)
                End With
            End If
        End If
        If optInternetNao.Checked = False Then
            For i = 0 To ds.Tables("internet").Rows.Count - 1
                If (optInternetPadrao.Checked = True And ds.Tables("internet").Rows(i).Item("padrao") = "S") Or optInternetTodos.Checked = True Then
                    dsrel.contatos.Rows.Add()
                    With dsrel.contatos.Rows(dsrel.contatos.Rows.Count - 1)
                        .Item("literal") = ds.Tables("internet").Rows(i).Item("descricao")
                        .Item("descricao") = ds.Tables("internet").Rows(i).Item("internet")
                    End With
                End If
            Next
        End If

        ' One parcelas row is added per installment. The banco column carries either bank or card
        ' details, depending on the payment form's tipodedado.
        If chkParcelas.Checked Then
            wc_banco = ""
            For i = 0 To ds.Tables("parcelas").Rows.Count - 1
                dsrel.parcelas.Rows.Add()
                With dsrel.parcelas.Rows(dsrel.parcelas.Rows.Count - 1)
                    .Item("parcela") = ds.Tables("parcelas").Rows(i).Item("nparcela")
                    .Item("vencimento") = formatdatenull(ds.Tables("parcelas").Rows(i).Item("vencimento"))
                    ' The "###,###,##0.00" pattern always gives two decimals with grouped
                    ' thousands. The separators follow the current culture, so 1234.5 prints as
                    ' 1,234.50 or 1.234,50.
                    .Item("valor") = Format(ds.Tables("parcelas").Rows(i).Item("valor"), "###,###,##0.00")
                    ' The default "N" matches neither Case below, so an installment whose formapag
                    ' is 0 gets an empty forma and an empty banco.
                    tipofpag = "N"
                    .Item("forma") = ""
                    ' Both the description and the tipodedado are looked up with find_dataset in
                    ' apoioformapag by codigo. The tipodedado selects the branch of the Select
                    ' Case that follows.
                    If ds.Tables("parcelas").Rows(i).Item("formapag") <> 0 Then
                        .Item("forma") = find_dataset(ds.Tables("apoioformapag"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("formapag"))
                        tipofpag = find_dataset(ds.Tables("apoioformapag"), "codigo", "tipodedado", ds.Tables("parcelas").Rows(i).Item("formapag"))
                    End If
                    ' Reset for every installment so that details from the previous installment
                    ' never carry over.
                    wc_banco = ""

                    ' "B" builds bank details and "C" builds card details. Any other type leaves
                    ' wc_banco empty.
                    Select Case tipofpag
                        Case "B"
                            If ds.Tables("parcelas").Rows(i).Item("codbanco") <> 0 Then
                                wc_banco = "Banco: " & Trim(find_dataset(ds.Tables("apoiobanco"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("codbanco")))
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("agencia")) Then
                                If Trim(ds.Tables("parcelas").Rows(i).Item("agencia")) <> "" Then
                                    ' Each part is preceded by " - " only when something is
                                    ' already in wc_banco. Bank "X", agency "0001" and no account
                                    ' give "Banco: X - Agência: 0001". Agency "0001" alone gives
                                    ' "Agência: 0001".
                                    If Trim(wc_banco) <> "" Then
                                        wc_banco = wc_banco & " - Agência: " & Trim(ds.Tables("parcelas").Rows(i).Item("agencia"))
                                    Else
                                        wc_banco = "Agência: " & Trim(ds.Tables("parcelas").Rows(i).Item("agencia"))
                                    End If
                                End If
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("conta")) Then
                                If Trim(ds.Tables("parcelas").Rows(i).Item("conta")) <> "" Then
                                    If Trim(wc_banco) <> "" Then
                                        wc_banco = wc_banco & " - Conta: " & Trim(ds.Tables("parcelas").Rows(i).Item("conta"))
                                    Else
                                        wc_banco = "Conta: " & Trim(ds.Tables("parcelas").Rows(i).Item("conta"))
                                    End If
                                End If
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("cpfcnpj")) Then
                                If Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj")) <> "" Then
                                    If Trim(wc_banco) <> "" Then
                                        wc_banco = wc_banco & " - CPF/CNPJ: " & Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj"))
                                    Else
                                        wc_banco = "CPF/CNPJ: " & Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj"))
                                    End If
                                End If
                            End If
                        ' The card details follow the same joining rule: the brand comes from
                        ' apoiobandeiracartao when codbandeira is not 0, followed by the card
                        ' number, the validity and the notes, each only when non-null and
                        ' non-blank.
                        Case "C"
                            If ds.Tables("parcelas").Rows(i).Item("codbandeira") <> 0 Then
                                wc_banco = "Bandeira: " & Trim(find_dataset(ds.Tables("apoiobandeiracartao"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("codbandeira")))
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("ncartao")) Then
                                If Trim(ds.Tables("parcelas").Rows(i).Item("ncartao")) <> "" Then
                                    If Trim(wc_banco) <> "" Then
                                        wc_banco = wc_banco & " - Nº Cartão: " & Trim(ds.Tables("parcelas").Rows(i).Item("ncartao"))
                                    Else
                                        wc_banco = "Nº Cartão: " & Trim(ds.Tables("parcelas").Rows(i).Item("ncartao"))
                                    End If
                                End If
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("validadecartao")) Then
                                If Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao")) <> "" Then
                                    If Trim(wc_banco) <> "" Then
                                        wc_banco = wc_banco & " - Validade: " & Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao"))
                                    Else
                                        wc_banco = "Validade: " & Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao"))
                                    End If
                                End If
                            End If
                            If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("obscartao")) Then
                                If Trim(ds.Tables("parcelas").Rows(i).Item("obscartao")) <> "" Then
                                    If Trim(wc_banco) <> "" Then
                                        wc_banco = wc_banco & " - Obs: " & Trim(ds.Tables("parcelas").Rows(i).Item("obscartao"))
                                    Else
                                        wc_banco = "Obs: " & Trim(ds.Tables("parcelas").Rows(i).Item("obscartao"))
                                    End If
                                End If
                            End If
                    End Select
                    ' Assigned after the Select Case so that every installment row gets a banco
                    ' value, even if it is empty.
                    .Item("banco") = wc_banco
                End With
            Next
        End If

        ' When tipomovimento is 3 or 4, both the premium and the commission sections are skipped,
        ' whatever chkPremios and chkComissoes say.
        If ds.Tables("seg_proposta").Rows(0).Item("tipomovimento") <> 3 And ds.Tables("seg_proposta").Rows(0).Item("tipomovimento") <> 4 Then
            If chkPremios.Checked Then
                Dim vltotal As Double
                dsrel.premios.Rows.Add()
                ' Rows(0) is safe because dsrel is new and this is the first row added to premios.
                ' The same applies to capa, clientepf, clientepj, comissoes and obsproposta.
                With dsrel.premios.Rows(0)
                    .Item("premioliquido") = Format(ds.Tables("seg_proposta").Rows(0).Item("premioliquido"), "###,###,##0.00")
                    .Item("ca") = Format(ds.Tables("seg_proposta").Rows(0).Item("ca"), "###,###,##0.00")
                    .Item("adicional") = Format(ds.Tables("seg_proposta").Rows(0).Item("adicional"), "###,###,##0.00")
                    .Item("iof") = Format(ds.Tables("seg_proposta").Rows(0).Item("iof"), "###,###,##0.00")
                    ' The total is summed from the raw seg_proposta values, not from the formatted
                    ' strings above. For example, 1000 + 50 + 20 + 77.16 gives 1147.16.
                    vltotal = 0
                    vltotal = vltotal + ds.Tables("seg_proposta").Rows(0).Item("premioliquido")
                    vltotal = vltotal + ds.Tables("seg_proposta").Rows(0).Item("ca")
                    vltotal = vltotal + ds.Tables("seg_proposta").Rows(0).Item("adicional")
                    vltotal = vltotal + ds.Tables("seg_proposta").Rows(0).Item("iof")


                    ' Only the total is derived here. The other premium fields are copies of
                    ' seg_proposta values formatted with the same pattern.
                    .Item("premiototal") = Format(vltotal, "###,###,##0.00")
                End With
            End If

            If chkComissoes.Checked Then
                dsrel.comissoes.Rows.Add()
                With dsrel.comissoes.Rows(0)

                    .Item("desccorretor") = Format(ds.Tables("seg_proposta").Rows(0).Item("desccorretor"), "###,###,##0.00")
                    .Item("comissaotrab") = Format(ds.Tables("seg_proposta").Rows(0).Item("comissaotrab"), "###,###,##0.00")
                    .Item("impostoretido") = Format(ds.Tables("seg_proposta").Rows(0).Item("impostoretido"), "###,###,##0.00")
                    .Item("qtdparccomissao") = ds.Tables("seg_proposta").Rows(0).Item("qtdparccomissao")
                    ' Unlike the other commission fields, the total is read from wn_comissaototal,
                    ' which this method does not assign, instead of from seg_proposta.
                    .Item("comissaototal") = Format(wn_comissaototal, "###,###,##0.00")
                End With
            End If
        End If

        ' One extraproposta row is added per camposcapa row, in table order.
        If chkExtraProposta.Checked Then
            For i = 0 To ds.Tables("camposcapa").Rows.Count - 1
                dsrel.extraproposta.Rows.Add()
                With dsrel.extraproposta.Rows(dsrel.extraproposta.Rows.Count - 1)
                    .Item("literal") = ds.Tables("camposcapa").Rows(i).Item("literal")
                    ' A tipodado of "T" prints the text column descricao. Any other tipodado
                    ' prints the data column through formatdatenull.
                    If ds.Tables("camposcapa").Rows(i).Item("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("camposcapa").Rows(i).Item("descricao")
                    Else
                        .Item("descricao") = formatdatenull(ds.Tables("camposcapa").Rows(i).Item("data"))
                    End If
                End With
            Next
        End If

        If chkObsProposta.Checked Then
            ' AndAlso makes sure Trim runs only on a non-null obs, so a null or whitespace-only
            ' note adds no obsproposta row.
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("obs")) AndAlso Trim(ds.Tables("seg_proposta").Rows(0).Item("obs")) <> "" Then
                dsrel.obsproposta.Rows.Add()
                With dsrel.obsproposta.Rows(0)
                    .Item("descricao") = ds.Tables("seg_proposta").Rows(0).Item("obs")
                End With
            End If
        End If


        ' Vehicle rows are added for every itens row flagged for printing. Each one carries its
        ' chaveitem, the key used by the coverage, clause, driver, profile, accessory, extra field
        ' and note rows below.
        For i = 0 To ds.Tables("itens").Rows.Count - 1
            ' Reads the flag from DsetOutros.impressao_proposta at the same index i as itens, so
            ' that table must hold at least as many rows, in the same order. The later item-keyed
            ' sections do not check this flag.
            If DsetOutros.impressao_proposta.Rows(i).Item("imprimir") = True Then

                dsrel.itens.Rows.Add()

                With dsrel.itens.Rows(dsrel.itens.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                    .Item("nitem") = "ITEM Nº " & ds.Tables("itens").Rows(i).Item("nitem")
                    .Item("anofab") = ds.Tables("itens").Rows(i).Item("anofab")
                    .Item("anomod") = ds.Tables("itens").Rows(i).Item("anomod")
                    .Item("descr") = Trim(ds.Tables("itens").Rows(i).Item("descr"))

                    ' The door count is appended as, for example, " 4P" only when portas is not 0.
                    ' Then " fab/mod" is always added, so "X" with 4 doors, anofab A and anomod B
                    ' gives "X 4P A/B". When zerovf is True, " ZERO KM" follows.
                    If ds.Tables("itens").Rows(i).Item("portas") <> 0 Then
                        .Item("descr") = .Item("descr") & " " & ds.Tables("itens").Rows(i).Item("portas") & "P"
                    End If

                    .Item("descr") = .Item("descr") & " " & ds.Tables("itens").Rows(i).Item("anofab") & "/" & ds.Tables("itens").Rows(i).Item("anomod")
                    If ds.Tables("itens").Rows(i).Item("zerovf") = True Then
                        .Item("descr") = .Item("descr") & " ZERO KM"
                    End If

                    ' Counts the itens_sinistro rows whose chaveitem equals this item's chaveitem.
                    ' Two matches add a line break and "Qtd.Sinistros: 2" to descr. A count of
                    ' zero adds nothing.
                    If chkSinistro.Checked Then
                        Dim wn_sinistros As Integer = 0
                        For x = 0 To ds.Tables("itens_sinistro").Rows.Count - 1
                            If ds.Tables("itens_sinistro").Rows(x).Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem") Then
                                wn_sinistros = wn_sinistros + 1
                            End If
                        Next
                        If wn_sinistros <> 0 Then
                            .Item("descr") = .Item("descr") & vbNewLine & "Qtd.Sinistros: " & wn_sinistros
                        End If
                    End If

                    .Item("placa") = ds.Tables("itens").Rows(i).Item("placa")
                    .Item("chassi") = ds.Tables("itens").Rows(i).Item("chassi")
                    .Item("renavam") = ds.Tables("itens").Rows(i).Item("renavam")
                    .Item("ci") = ds.Tables("itens").Rows(i).Item("ci")
                    .Item("bonus") = ds.Tables("itens").Rows(i).Item("bonus")

                    ' Stops at the first combustivel row whose codcomb matches. If no row matches,
                    ' the combustivel field is left unset.
                    For k = 0 To ds.Tables("combustivel").Rows.Count - 1
                        If ds.Tables("combustivel").Rows(k).Item("codcomb") = ds.Tables("itens").Rows(i).Item("combustivel") Then
                            .Item("combustivel") = ds.Tables("combustivel").Rows(k).Item("descomb")
                            Exit For
                        End If
                    Next


                    .Item("cor") = ds.Tables("itens").Rows(i).Item("nomecor")
                    .Item("passageiros") = ds.Tables("itens").Rows(i).Item("passageiros")
                    .Item("uso") = ds.Tables("itens").Rows(i).Item("descruso")
                    .Item("tipofranquia") = ds.Tables("itens").Rows(i).Item("descrfranquia")
                    .Item("vlfranquia") = Format(ds.Tables("itens").Rows(i).Item("vlfranquia"), "###,###,##0.00")
                    .Item("kitgas") = ds.Tables("itens").Rows(i).Item("descrkit")
                    .Item("rastreador") = ds.Tables("itens").Rows(i).Item("descrrastreador")
                    ' A licenciamento of 1 prints AUTOMÓVEL and any other value prints CAMINHÃO. A
                    ' blindadovf of True prints SIM and anything else prints NÃO.
                    .Item("licenciamento") = IIf(ds.Tables("itens").Rows(i).Item("licenciamento") = 1, "AUTOMÓVEL", "CAMINHÃO")
                    .Item("blindado") = IIf(ds.Tables("itens").Rows(i).Item("blindadovf") = True, "SIM", "NÃO")
                    .Item("codigofipe") = ds.Tables("itens").Rows(i).Item("codigofipe")

                End With
            End If
        Next

        ' Coverage rows are copied for every chaveitem in coberturas, with valorsegurado formatted
        ' with the same two-decimal pattern.
        If chkCoberturas.Checked Then
            For i = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsrel.coberturas.Rows.Add()
                With dsrel.coberturas.Rows(dsrel.coberturas.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(i).Item("chaveitem")
                    .Item("descricao") = ds.Tables("coberturas").Rows(i).Item("descr")
                    .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(i).Item("valorsegurado"), "###,###,##0.00")
                End With
            Next
        End If

        ' Joins the clause descriptions into one clausulas row per chaveitem. The grouping
        ' compares each row only with the previous key, so ds clausulas must already be ordered by
        ' chaveitem. Otherwise the same key produces several rows.
        If chkClausulas.Checked Then
            Dim chave As Double
            clausulas = ""
            chave = 0
            ' Without this check, Rows(0) would throw on an empty clausulas table. In that case no
            ' clause rows are added.
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                chave = ds.Tables("clausulas").Rows(0).Item("chaveitem")
                clausulas = ""
                For i = 0 To ds.Tables("clausulas").Rows.Count - 1
                    ' While the key stays the same, descriptions accumulate as "A; B; ". A key
                    ' change writes the finished group and starts a new one from the current row.
                    If chave = ds.Tables("clausulas").Rows(i).Item("chaveitem") Then
                        clausulas = clausulas & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                    Else
                        dsrel.clausulas.Rows.Add()
                        With dsrel.clausulas.Rows(dsrel.clausulas.Rows.Count - 1)
                            .Item("chaveitem") = chave
                            .Item("descricao") = Trim(clausulas)
                        End With
                        chave = ds.Tables("clausulas").Rows(i).Item("chaveitem")
                        clausulas = ""
                        clausulas = clausulas & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                    End If
                Next
                ' Writes the last group, which the loop never flushes. For example, keys 1,1,2
                ' with descriptions A,B,C give the rows (1,"A; B;") and (2,"C;").
                If clausulas <> "" Then
                    dsrel.clausulas.Rows.Add()
                    With dsrel.clausulas.Rows(dsrel.clausulas.Rows.Count - 1)
                        .Item("chaveitem") = chave
                        .Item("descricao") = Trim(clausulas)
                    End With
                End If
            End If
        End If

        If chkCondutores.Checked Then
            For i = 0 To ds.Tables("condutores").Rows.Count - 1
                dsrel.condutores.Rows.Add()
                With dsrel.condutores.Rows(dsrel.condutores.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("condutores").Rows(i).Item("chaveitem")
                    ' A relacao of 0 prints "O PRÓPRIO". Any other code is looked up in
                    ' apoiorelacao by codigo, and the field stays unset when no row matches.
                    If ds.Tables("condutores").Rows(i).Item("relacao") = 0 Then
                        .Item("relacao") = "O PRÓPRIO"
                    Else
                        For j = 0 To ds.Tables("apoiorelacao").Rows.Count - 1
                            If ds.Tables("apoiorelacao").Rows(j).Item("codigo") = ds.Tables("condutores").Rows(i).Item("relacao") Then
                                .Item("relacao") = ds.Tables("apoiorelacao").Rows(j).Item("descricao")
                                Exit For
                            End If
                        Next
                    End If
                    .Item("nome") = ds.Tables("condutores").Rows(i).Item("nome")
                    .Item("cpf") = ds.Tables("condutores").Rows(i).Item("cpf")
                    .Item("rg") = ds.Tables("condutores").Rows(i).Item("rg")
                    .Item("nascimento") = formatdatenull(ds.Tables("condutores").Rows(i).Item("nascimento"))
                    .Item("sexo") = IIf(ds.Tables("condutores").Rows(i).Item("sexo") = "M", "MASCULINO", "FEMININO")
                    .Item("ecivil") = ds.Tables("condutores").Rows(i).Item("descrecivil")
                    ' The cnh variable is used here to build the CNH summary line, with the
                    ' pieces joined by " - ".
                    cnh = ""
                    .Item("cnh1") = ""
                    ' Each CNH part is appended only when present. Number and category must be
                    ' non-null and non-blank, while the two dates need only be non-null. A driver
                    ' with only a number and a category gets "Número CNH: N - Categoria CNH: C".
                    If Not IsDBNull(ds.Tables("condutores").Rows(i).Item("numerocnh")) Then
                        If Trim(ds.Tables("condutores").Rows(i).Item("numerocnh")) <> "" Then
                            If cnh = "" Then
                                cnh = "Número CNH: " & Trim(ds.Tables("condutores").Rows(i).Item("numerocnh"))
                            Else
                                cnh = cnh & " - Número CNH: " & Trim(ds.Tables("condutores").Rows(i).Item("numerocnh"))
                            End If
                        End If
                    End If
                    If Not IsDBNull(ds.Tables("condutores").Rows(i).Item("validadecnh")) Then
                        If cnh = "" Then
                            cnh = "Validade CNH: " & formatdate(ds.Tables("condutores").Rows(i).Item("validadecnh"))
                        Else
                            cnh = cnh & " - Validade CNH: " & formatdate(ds.Tables("condutores").Rows(i).Item("validadecnh"))
                        End If
                    End If
                    If Not IsDBNull(ds.Tables("condutores").Rows(i).Item("categoriacnh")) Then
                        If Trim(ds.Tables("condutores").Rows(i).Item("categoriacnh")) <> "" Then
                            If cnh = "" Then
                                cnh = "Categoria CNH: " & Trim(ds.Tables("condutores").Rows(i).Item("categoriacnh"))
                            Else
                                cnh = cnh & " - Categoria CNH: " & Trim(ds.Tables("condutores").Rows(i).Item("categoriacnh"))
                            End If
                        End If
                    End If
                    If Not IsDBNull(ds.Tables("condutores").Rows(i).Item("primeiracnh")) Then
                        If cnh = "" Then
                            cnh = "Primeira CNH: " & formatdate(ds.Tables("condutores").Rows(i).Item("primeiracnh"))
                        Else
                            cnh = cnh & " - Primeira CNH: " & formatdate(ds.Tables("condutores").Rows(i).Item("primeiracnh"))
                        End If
                    End If
                    ' Written after all four checks, so a driver without CNH data gets an empty
                    ' cnh1 rather than a missing value.
                    .Item("cnh1") = cnh
                    .Item("cnh2") = ""
                    ' Despite its column name, cnh2 holds the driver's email, prefixed "EMAIL: "
                    ' when the email is not null.
                    If Not IsDBNull(ds.Tables("condutores").Rows(i).Item("email")) Then
                        .Item("cnh2") = "EMAIL: " & Trim(ds.Tables("condutores").Rows(i).Item("email"))
                    End If
                End With
            Next
        End If

        ' The profile rows come from the cells of the dbg grid, not from a ds table, so they
        ' reflect whatever the grid currently shows, one perfil row per grid row.
        If chkPerfil.Checked Then
            For i = 0 To dbg.Rows.Count - 1
                dsrel.perfil.Rows.Add()
                With dsrel.perfil.Rows(dsrel.perfil.Rows.Count - 1)
                    ' CInt converts the grid cell value before it is stored. It fails if the cell
                    ' is empty or not numeric.
                    .Item("chaveitem") = CInt(dbg.Item("chaveitem", i).Value)
                    .Item("pergunta") = dbg.Item("pergunta", i).Value
                    .Item("resposta") = dbg.Item("resposta", i).Value
                End With
            Next
        End If

        ' Accessory rows are copied per chaveitem, with valorsegurado formatted with the usual
        ' two-decimal pattern.
        If chkAcessorios.Checked Then
            For i = 0 To ds.Tables("acessorios").Rows.Count - 1
                dsrel.acessorios.Rows.Add()
                With dsrel.acessorios.Rows(dsrel.acessorios.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("acessorios").Rows(i).Item("chaveitem")
                    .Item("grupo") = ds.Tables("acessorios").Rows(i).Item("descrgrupo")
                    .Item("acessorio") = ds.Tables("acessorios").Rows(i).Item("descracessorio")
                    .Item("valorsegurado") = Format(ds.Tables("acessorios").Rows(i).Item("valorsegurado"), "###,###,##0.00")
                End With
            Next
        End If

        ' Uses the same text-or-date rule as extraproposta, but each row also carries chaveitem so
        ' that it can be tied to an item.
        If chkExtraItem.Checked Then
            For i = 0 To ds.Tables("campositem").Rows.Count - 1
                dsrel.extraitem.Rows.Add()
                With dsrel.extraitem.Rows(dsrel.extraitem.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("campositem").Rows(i).Item("chaveitem")
                    .Item("literal") = ds.Tables("campositem").Rows(i).Item("literal")
                    If ds.Tables("campositem").Rows(i).Item("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("campositem").Rows(i).Item("descricao")
                    Else
                        .Item("descricao") = formatdatenull(ds.Tables("campositem").Rows(i).Item("data"))
                    End If
                End With
            Next
        End If

        ' Item notes are taken from itens.obsitem. Only non-null, non-blank notes produce rows,
        ' and this loop does not consult the imprimir flag.
        If chkObsItem.Checked Then
            For i = 0 To ds.Tables("itens").Rows.Count - 1
                If Not IsDBNull(ds.Tables("itens").Rows(i).Item("obsitem")) AndAlso Trim(ds.Tables("itens").Rows(i).Item("obsitem")) <> "" Then
                    dsrel.obsitem.Rows.Add()
                    With dsrel.obsitem.Rows(dsrel.obsitem.Rows.Count - 1)
                        .Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                        .Item("descricao") = ds.Tables("itens").Rows(i).Item("obsitem")
                    End With
                End If
            Next
        End If

        ' The signature row is always added. Disposing ReportFooter when chkAssina is unchecked
        ' hides that section.
        dsrel.assina.Rows.Add()
        With dsrel.assina.Rows(dsrel.assina.Rows.Count - 1)
            .Item("local") = ds.Tables("parametros").Rows(0).Item("cidade")
            .Item("data") = formatdate(Today)
            ' optAssinaSegurado prints the client's name on the signature line. Otherwise a
            ' generic caption is printed.
            If optAssinaSegurado.Checked Then
                .Item("cliente") = ds.Tables("clientes").Rows(0).Item("nome")
            Else
                .Item("cliente") = "Assinatura do Segurado/Representante Legal"
            End If
        End With

        ' The report object is created only after the dataset is complete. Control properties are
        ' then set on this instance before the preview.
        rpt = New CydeVel.rptPropostaAuto

        ' Any failure while loading logo_relatorio is swallowed, so the report still opens, only
        ' without a logo.
        Try
            rpt.pctLogo.Image = New Bitmap(logo_relatorio)
        Catch ex As Exception

        End Try

        rpt.lblTitulo.Text = Trim(txtTitulo.Text)
        rpt.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")

        ' A checked chkCor sets the listed table rows and cells to transparent, which removes
        ' their background color. Left unchecked, the designer's colors stay.
        If chkCor.Checked Then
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

        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            rpt.XrTableCell48.Text = "CPF"
        Else
            rpt.XrTableCell48.Text = "CNPJ"
        End If
        ' An empty wc_numero_pasta explicitly clears XrLabel1, so no folder caption text is left
        ' on the report.
        If wc_numero_pasta <> "" Then
            rpt.XrLabel1.Text = "Número da Pasta: " & wc_numero_pasta
        Else
            rpt.XrLabel1.Text = ""
        End If

        ' Disposing the footer band removes the signature area from this report instance, even
        ' though the assina row was filled above.
        If chkAssina.Checked = False Then
            rpt.ReportFooter.Dispose()
        End If

        ' The header stamp is the current date and hora_atual() joined by " - ", ending with the
        ' literal "Página:".
        rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"

        ' Assigned only after every dsrel table is filled, just before the preview.
        rpt.DataSource = dsrel

        rpt.ShowPreview()

        ' Reached only after ShowPreview returns, so the caller receives True only after the
        ' preview has been shown.
        imprime_ficha = True

    End Function

End Class
