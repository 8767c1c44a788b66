' Builds and previews the printed sheet of an insurance proposal. imprime_ficha copies data from
' the form's dataset ds into a fresh dsSeguro, one table per report section, and then binds that
' copy to a report. Check boxes and option buttons on the form decide which sections get rows, so
' an unchecked option leaves its table empty rather than removed. Whether
' DsetOutros.impressao_proposta_fatura holds any rows picks the path. With none, all installments
' plus premium and commission totals go to rptPropostaRE; otherwise only the installments and
' commissions whose chavefatura equals wn_chavefatura are copied, and rptPropostaREFatura is
' shown. The tables of ds must be loaded before the call, since the header lookups read row 0 of
' each.
Imports System.Data.OleDb
Imports System.Math

Partial Public Class frmFichaRE
    Inherits System.Windows.Forms.Form

#Region " Rotinas "

#Region " Imprime_ficha "
    ''' <summary>
    ''' Fills the sections of ds_fatura in a fixed order and then opens a preview. The only Return
    ''' gives True, so a caller cannot use the result to learn whether any section ended up empty.
    ''' </summary>
    Function imprime_ficha()
        ' Claim counter for one item. It is reset to zero inside the items loop, so a count never
        ' carries over from the previous item.
        Dim wn_sinistros As Integer

        ' Created new on each call, so every table starts empty. That is why the single-row
        ' sections can add a row and then reach it as Rows(0).
        Dim ds_fatura As New dsSeguro() 'DATASET DA FATURA com as adições de clientes/endereços/telefones...
        Dim wf_endereco, wf_banco As String
        Dim wf_clidesc As String, wf_tipodado As String, wc_numeropasta As String
        ' wn_vlrtotal sums the four premium parts as Double, and wn_comissaofatura sums the
        ' invoice's commission rows as Decimal for the TOTAL line.
        Dim wn_vlrtotal As Double, wn_chaveitem As Double, wn_comissaofatura As Decimal
        ' Stays blank unless the proposal has a non-blank folder number. A blank value later
        ' clears the folder label on the report.
        wc_numeropasta = ""

        ds_fatura.capa.Rows.Add()
        ' The header reads row 0 of seg_proposta, apoiotipoproposta, produtores, seguradoras,
        ' ramos, clientes and gruposproposta, so each of them must hold at least one row or the
        ' indexer throws.
        With ds_fatura.capa.Rows(0)
            '------Insere os campos do cabeçalho
            If ds.Tables("seg_proposta").Rows(0).Item("automatica") = "S" Then
                ' For open-ended validity (automatica = "S"), the caption is printed with only the
                ' start date on the next line, and dtfinalvig is not read.
                .Item("vigencia") = "A PARTIR DE" + vbCrLf + Rotinas.formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig"))
            Else
                ' For fixed validity, the start date is printed above the end date, split by
                ' vbCrLf.
                .Item("vigencia") = Rotinas.formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig")) + vbCrLf + Rotinas.formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtfinalvig"))
            End If
            .Item("emissao") = Rotinas.formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtemissao"))
            'numero da pasta
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) Then
                ' DBNull is tested first because converting DBNull to a string for Trim would
                ' throw. A whitespace-only value counts as no folder.
                If Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) <> "" Then
                    wc_numeropasta = Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta"))
                End If
            End If
            ' When tipoendosso is 0, only the proposal type is printed. Any other value stacks the
            ' endorsement type below it, and adds cmpendosso on a third line when that text is
            ' non-empty.
            If ds.Tables("seg_proposta").Rows(0).Item("tipoendosso") = 0 Then
                .Item("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta")
            Else
                .Item("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0).Item("descricaotipoproposta") & vbCrLf & ds.Tables("apoiotipoendosso").Rows(0).Item("descricaotipoendosso")
                If ds.Tables("seg_proposta").Rows(0).Item("cmpendosso") <> "" Then
                    .Item("tipoproposta") = .Item("tipoproposta") & vbCrLf & ds.Tables("seg_proposta").Rows(0).Item("cmpendosso")
                End If
            End If
            .Item("produtor") = ds.Tables("produtores").Rows(0).Item("nome")
            .Item("seguradora") = ds.Tables("seguradoras").Rows(0).Item("descricao")
            .Item("ramo") = ds.Tables("ramos").Rows(0).Item("nomeramo")
            .Item("nproposta") = ds.Tables("seg_proposta").Rows(0).Item("nproposta")
            .Item("napolice") = ds.Tables("seg_proposta").Rows(0).Item("napolice")
            .Item("nendosso") = ds.Tables("seg_proposta").Rows(0).Item("nendosso")
            ' wc_ordempadrao is set outside this method. With "C", the client code prefixes the
            ' name: code 15 and name X give "15 - X".
            If wc_ordempadrao = "C" Then
                .Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("codigocliente") & " - " & ds.Tables("clientes").Rows(0).Item("nome")
            Else
                .Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("nome")
            End If
            ' pessoa = "F" chooses the cpf column, and any other value falls to cnpj. The same
            ' test later picks the PF or PJ block and the CPF/CNPJ caption on the report.
            If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cpf")
            Else
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cnpj")
            End If
            .Item("descricaogrupo") = ds.Tables("gruposproposta").Rows(0).Item("descricaogrupo")
        End With

        'Insere dados pessoais do cliente, caso seja SEGURADO e seja informado na tela de opções
        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            ' Personal details go into clientepf only when the PF box is checked.
            ' apoiotipodocumento, apoioecivil, apoioprofissao and apoiorenda are read at row 0, so
            ' each must hold at least one row.
            If chkClientePF.Checked = True Then
                ds_fatura.clientepf.Rows.Add()
                With ds_fatura.clientepf.Rows(0)
                    .Item("nascimento") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0).Item("nascimento")) 'formatado para dd/mm/aaaa
                    .Item("documento") = ds.Tables("clientes").Rows(0).Item("numdoc") 'RG
                    .Item("tipodoc") = ds.Tables("apoiotipodocumento").Rows(0).Item("descricao")
                    .Item("emissao") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0).Item("datadoc")) 'formatado para dd/mm/aaaa
                    .Item("orgao") = ds.Tables("clientes").Rows(0).Item("orgaodoc")
                    ' Any sexo value other than "M" prints FEMININO.
                    .Item("sexo") = IIf(ds.Tables("clientes").Rows(0).Item("sexo") = "M", "MASCULINO", "FEMININO") 'transformar em FEMININO ou MASCULINO
                    .Item("ecivil") = ds.Tables("apoioecivil").Rows(0).Item("descricao")
                    .Item("cnh") = ds.Tables("clientes").Rows(0).Item("numerocnh")
                    .Item("validade") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0).Item("validadecnh"))  'formatado para dd/mm/aaaa
                    .Item("categoria") = ds.Tables("clientes").Rows(0).Item("categoriacnh")
                    .Item("profissao") = ds.Tables("apoioprofissao").Rows(0).Item("descricao")
                    .Item("renda") = ds.Tables("apoiorenda").Rows(0).Item("descricao")
                End With
            End If
        Else
            ' For a company, only the contact name is copied, and only when the PJ box is checked.
            If chkClientePJ.Checked = True Then
                ds_fatura.clientepj.Rows.Add()
                With ds_fatura.clientepj.Rows(0)
                    .Item("contato") = ds.Tables("clientes").Rows(0).Item("contato")
                End With
            End If
        End If

        If optEnderecoNao.Checked = False Then
            For i = 0 To ds.Tables("enderecos").Rows.Count - 1
                ' Se a cópia for todos os endereços ficam cadastrados, senão vai só o padrão
                If (optEnderecoPadrao.Checked = True And ds.Tables("enderecos").Rows(i).Item("padrao") = "S") Or optEnderecoTodos.Checked = True Then
                    ' contatos is shared by addresses, phones and e-mails, so new rows are reached
                    ' with Rows.Count - 1 instead of Rows(0). Rows are appended in that order:
                    ' addresses, then phones, then e-mails.
                    ds_fatura.contatos.Rows.Add()
                    With ds_fatura.contatos.Rows(ds_fatura.contatos.Rows.Count - 1)
                        .Item("literal") = "END. " + Trim(ds.Tables("enderecos").Rows(i).Item("descricao"))
                        ' Joins the eight address fields with single spaces. The final Trim
                        ' removes only the outer spaces, so a blank field in the middle leaves two
                        ' spaces in a row, as in "RUA X 10  CENTRO".
                        wf_endereco = Trim(ds.Tables("enderecos").Rows(i).Item("tipologradouro"))
                        wf_endereco = wf_endereco + " " + Trim(ds.Tables("enderecos").Rows(i).Item("logradouro"))
                        wf_endereco = wf_endereco + " " + Trim(ds.Tables("enderecos").Rows(i).Item("numero"))
                        wf_endereco = wf_endereco + " " + Trim(ds.Tables("enderecos").Rows(i).Item("complemento"))
                        wf_endereco = wf_endereco + " " + Trim(ds.Tables("enderecos").Rows(i).Item("bairro"))
                        wf_endereco = wf_endereco + " " + Trim(ds.Tables("enderecos").Rows(i).Item("cidade"))
                        wf_endereco = wf_endereco + " " + Trim(ds.Tables("enderecos").Rows(i).Item("estado"))
                        wf_endereco = wf_endereco + " " + Trim(ds.Tables("enderecos").Rows(i).Item("cep"))
                        .Item("descricao") = Trim(wf_endereco)
                    End With
                End If
            Next
        End If

        If chkTelefones.Checked = True Then
            wf_clidesc = ""
            ' All phones are joined into one contatos row, each as "descricao: telefone" followed
            ' by two spaces. For two phones, the trimmed result looks like "Casa: 1111  Cel:
            ' 2222".
            For i = 0 To ds.Tables("fones").Rows.Count - 1
                wf_clidesc = wf_clidesc & ds.Tables("fones").Rows(i).Item("descricao") & ": " & ds.Tables("fones").Rows(i).Item("telefone") & "  "
            Next
            ' No TELEFONES row is added when fones has no rows, since the string then stays blank.
            If wf_clidesc <> "" Then
                ds_fatura.contatos.Rows.Add()
                With ds_fatura.contatos.Rows(ds_fatura.contatos.Rows.Count - 1)
                    .Item("literal") = "TELEFONES"
                    .Item("descricao") = Trim(wf_clidesc)
                End With
            End If
        End If

        ' Insere os e-mail's na DataTable
        If optInternetNao.Checked = False Then
            For i = 0 To ds.Tables("internet").Rows.Count - 1
                ' Se a cópia for todos os e-mail's ficam cadastrados, senão vai só o padrão
                If (optInternetPadrao.Checked = True And ds.Tables("internet").Rows(i).Item("padrao") = "S") Or optInternetTodos.Checked = True Then
                    ds_fatura.contatos.Rows.Add()
                    With ds_fatura.contatos.Rows(ds_fatura.contatos.Rows.Count - 1)
                        ' The e-mail's own description becomes the literal, unlike addresses,
                        ' which get the "END. " prefix.
                        .Item("literal") = ds.Tables("internet").Rows(i).Item("descricao")
                        .Item("descricao") = ds.Tables("internet").Rows(i).Item("internet")
                    End With
                End If
            Next
        End If

        ' Zero rows in impressao_proposta_fatura means a whole-proposal print; any row means an
        ' invoice print limited to wn_chavefatura. The same test near the end picks the report
        ' class, so the two tests must stay in step.
        If DsetOutros.impressao_proposta_fatura.Rows.Count = 0 Then
            ' Parcelas
            If chkParcelas.Checked = True Then
                ' Whole-proposal print: every installment is copied, with no invoice filter.
                For i = 0 To ds.Tables("parcelas").Rows.Count - 1
                    ds_fatura.parcelas.Rows.Add()
                    With ds_fatura.parcelas.Rows(ds_fatura.parcelas.Rows.Count - 1)
                        .Item("parcela") = ds.Tables("parcelas").Rows(i).Item("nparcela")
                        .Item("vencimento") = Rotinas.formatdatenull(ds.Tables("parcelas").Rows(i).Item("vencimento"))
                        ' The "###,###,##0.00" pattern always shows two decimals and at least one
                        ' integer digit. Group and decimal separators follow the current culture,
                        ' so 1234.5 prints as 1,234.50 or 1.234,50.
                        .Item("valor") = Format(ds.Tables("parcelas").Rows(i).Item("valor"), "###,###,##0.00")


                        ' The default "N" means an installment with formapag 0 gets a blank forma
                        ' and no bank or card line.
                        wf_tipodado = "N"
                        .Item("forma") = ""
                        If ds.Tables("parcelas").Rows(i).Item("formapag") <> 0 Then
                            ' find_dataset is called twice with the same code: once for the
                            ' payment method's description and once for its tipodedado, which
                            ' chooses the detail block below.
                            .Item("forma") = Rotinas.find_dataset(ds.Tables("apoioformapag"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("formapag"))
                            wf_tipodado = Rotinas.find_dataset(ds.Tables("apoioformapag"), "codigo", "tipodedado", ds.Tables("parcelas").Rows(i).Item("formapag"))
                        End If

                        wf_banco = ""
                        ' Only "B" (account data) and "C" (card data) build a detail line. Any
                        ' other type leaves banco blank.
                        Select Case wf_tipodado
                            Case "B"
                                'dados da conta
                                If ds.Tables("parcelas").Rows(i).Item("codbanco") <> 0 Then
                                    wf_banco = "Banco: " + Trim(Rotinas.find_dataset(ds.Tables("apoiobanco"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("codbanco")))
                                End If
                                ' IsDBNull is checked before Trim for each optional text field,
                                ' and blank values are skipped.
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("agencia")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("agencia")) <> "" Then
                                        If Trim(wf_banco) <> "" Then
                                            wf_banco = wf_banco + " - Agência: " + Trim(ds.Tables("parcelas").Rows(i).Item("agencia"))
                                        Else
                                            wf_banco = "Agência: " + Trim(ds.Tables("parcelas").Rows(i).Item("agencia"))
                                        End If
                                    End If
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("conta")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("conta")) <> "" Then
                                        If Trim(wf_banco) <> "" Then
                                            wf_banco = wf_banco + " - Conta: " + Trim(ds.Tables("parcelas").Rows(i).Item("conta"))
                                        Else
                                            wf_banco = "Conta: " + Trim(ds.Tables("parcelas").Rows(i).Item("conta"))
                                        End If
                                    End If
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("cpfcnpj")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj")) <> "" Then
                                        If Trim(wf_banco) <> "" Then
                                            wf_banco = wf_banco + " - CPF/CNPJ: " + Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj"))
                                        Else
                                            wf_banco = "CPF/CNPJ: " + Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj"))
                                        End If
                                    End If
                                End If

                            Case "C"
                                'dados do cartão
                                If ds.Tables("parcelas").Rows(i).Item("codbandeira") <> 0 Then
                                    wf_banco = "Bandeira: " + Trim(Rotinas.find_dataset(ds.Tables("apoiobandeiracartao"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("codbandeira")))
                                End If

                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("ncartao")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("ncartao")) <> "" Then
                                        If Trim(wf_banco) <> "" Then
                                            wf_banco = wf_banco + " - Nº Cartão: " + Trim(ds.Tables("parcelas").Rows(i).Item("ncartao"))
                                        Else
                                            wf_banco = "Nº Cartão: " + Trim(ds.Tables("parcelas").Rows(i).Item("ncartao"))
                                        End If
                                    End If
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("validadecartao")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao")) <> "" Then
                                        If Trim(wf_banco) <> "" Then
                                            wf_banco = wf_banco + " - Validade: " + Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao"))
                                        Else
                                            wf_banco = "Validade: " + Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao"))
                                        End If
                                    End If
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("obscartao")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("obscartao")) <> "" Then
                                        If Trim(wf_banco) <> "" Then
                                            wf_banco = wf_banco + " - Obs: " + Trim(ds.Tables("parcelas").Rows(i).Item("obscartao"))
                                        Else
                                            wf_banco = "Obs: " + Trim(ds.Tables("parcelas").Rows(i).Item("obscartao"))
                                        End If
                                    End If
                                End If

                        End Select
                        ' Written even when blank, so every installment row gets a banco value.
                        .Item("banco") = wf_banco
                    End With
                Next
            End If

            ' Movement types 3 and 4 get no premium or commission section in the whole-proposal
            ' print.
            If ds.Tables("seg_proposta").Rows(0).Item("tipomovimento") <> 3 And ds.Tables("seg_proposta").Rows(0).Item("tipomovimento") <> 4 Then
                ' Grava todos os prêmios de uma única vez na datatable "premios"
                If chkPremios.Checked = True Then
                    ' premios holds a single row, reached as Rows(0) because ds_fatura is new;
                    ' comissoes below works the same way.
                    ds_fatura.premios.Rows.Add()
                    With ds_fatura.premios.Rows(0)
                        .Item("premioliquido") = Format(ds.Tables("seg_proposta").Rows(0).Item("premioliquido"), "###,###,##0.00")
                        .Item("ca") = Format(ds.Tables("seg_proposta").Rows(0).Item("ca"), "###,###,##0.00")
                        .Item("adicional") = Format(ds.Tables("seg_proposta").Rows(0).Item("adicional"), "###,###,##0.00")
                        .Item("iof") = Format(ds.Tables("seg_proposta").Rows(0).Item("iof"), "###,###,##0.00")
                        ' The total premium is premioliquido + ca + adicional + iof, summed as
                        ' Double. For 1000 + 50 + 20 + 78.30, it prints 1,148.30 with the
                        ' culture's separators.
                        wn_vlrtotal = 0
                        wn_vlrtotal = wn_vlrtotal + ds.Tables("seg_proposta").Rows(0).Item("premioliquido")
                        wn_vlrtotal = wn_vlrtotal + ds.Tables("seg_proposta").Rows(0).Item("ca")
                        wn_vlrtotal = wn_vlrtotal + ds.Tables("seg_proposta").Rows(0).Item("adicional")
                        wn_vlrtotal = wn_vlrtotal + ds.Tables("seg_proposta").Rows(0).Item("iof")
                        .Item("premiototal") = Format(wn_vlrtotal, "###,###,##0.00")
                    End With
                End If
                ' Grava todos as comissoes de uma única vez na datatable "comissoes"
                If chkComissoes.Checked = True Then
                    ds_fatura.comissoes.Rows.Add()
                    With ds_fatura.comissoes.Rows(0)
                        .Item("desccorretor") = Format(ds.Tables("seg_proposta").Rows(0).Item("desccorretor"), "###,###,##0.00")
                        .Item("comissaotrab") = Format(ds.Tables("seg_proposta").Rows(0).Item("comissaotrab"), "###,###,##0.00")
                        .Item("impostoretido") = Format(ds.Tables("seg_proposta").Rows(0).Item("impostoretido"), "###,###,##0.00")
                        ' Copied unformatted, since it is a count rather than an amount.
                        .Item("qtdparccomissao") = ds.Tables("seg_proposta").Rows(0).Item("qtdparccomissao")
                        ' The total comes from wn_comissaototal, which this method reads but never
                        ' sets, so it must be computed before the call.
                        .Item("comissaototal") = Format(wn_comissaototal, "###,###,##0.00")

                    End With
                End If
            End If
        Else
            ' Parcelas
            If chkParcelas.Checked = True Then
                ' Invoice print: only installments whose chavefatura matches wn_chavefatura are
                ' copied, and no bank or card line is built.
                For i = 0 To ds.Tables("parcelas").Rows.Count - 1
                    If ds.Tables("parcelas").Rows(i).Item("chavefatura") = wn_chavefatura Then
                        ds_fatura.parcelas.Rows.Add()
                        With ds_fatura.parcelas.Rows(ds_fatura.parcelas.Rows.Count - 1)
                            .Item("parcela") = ds.Tables("parcelas").Rows(i).Item("nparcela")
                            .Item("vencimento") = Rotinas.formatdatenull(ds.Tables("parcelas").Rows(i).Item("vencimento"))
                            .Item("valor") = Format(ds.Tables("parcelas").Rows(i).Item("valor"), "###,###,##0.00")
                            ' The payment description comes from a linear search of apoioformapag.
                            ' formapag 0 prints "INDEFINIDO", while a code with no match leaves
                            ' forma unset.
                            If ds.Tables("parcelas").Rows(i).Item("formapag") <> 0 Then
                                For k = 0 To ds.Tables("apoioformapag").Rows.Count - 1
                                    If ds.Tables("apoioformapag").Rows(k).Item("codigo") = ds.Tables("parcelas").Rows(i).Item("formapag") Then
                                        .Item("forma") = ds.Tables("apoioformapag").Rows(k).Item("descricao")
                                        Exit For
                                    End If
                                Next
                            Else
                                .Item("forma") = "INDEFINIDO"
                            End If
                        End With
                    End If
                Next
            End If

            ' Grava todos as comissões de uma única vez na datatable "comissoes"
            wn_comissaofatura = 0
            ' Each matching commission row becomes one comissoespessoas line, with its date in the
            ' vencimento column. The single-row premios and comissoes tables stay empty on this
            ' path.
            If chkComissoes.Checked = True Then
                For i = 0 To ds.Tables("comissoes").Rows.Count - 1
                    If ds.Tables("comissoes").Rows(i).Item("chavefatura") = wn_chavefatura Then
                        ds_fatura.comissoespessoas.Rows.Add()
                        With ds_fatura.comissoespessoas.Rows(ds_fatura.comissoespessoas.Rows.Count - 1)
                            .Item("parcela") = ds.Tables("comissoes").Rows(i).Item("nparcela")
                            .Item("vencimento") = Rotinas.formatdatenull(ds.Tables("comissoes").Rows(i).Item("data"))
                            .Item("valor") = Format(ds.Tables("comissoes").Rows(i).Item("valor"), "###,###,##0.00")
                            ' Only rows of the current invoice add to the sum. For 150.00 and
                            ' 100.50, the TOTAL line shows 250.50.
                            wn_comissaofatura = wn_comissaofatura + ds.Tables("comissoes").Rows(i).Item("valor")
                        End With
                    End If
                Next
                ' The TOTAL row appears only when the sum is above zero, so a total of zero or less
                ' has no total line. The sum is a Decimal, and it only counts rows of the current
                ' invoice.
                If wn_comissaofatura > 0 Then
                    ds_fatura.comissoespessoas.Rows.Add()
                    With ds_fatura.comissoespessoas.Rows(ds_fatura.comissoespessoas.Rows.Count - 1)
                        .Item("vencimento") = "TOTAL"
                        .Item("valor") = Format(wn_comissaofatura, "###,###,##0.00")
                    End With
                End If
            End If
        End If

        ' Each camposcapa row becomes one extraproposta line. tipodado "T" copies the text, and
        ' any other value shows the formatted data date instead.
        If chkExtraProposta.Checked = True Then
            ' Grava todos as informações extras da capa para a proposta de uma única vez na datatable "extraproposta"
            For i = 0 To ds.Tables("camposcapa").Rows.Count - 1
                ds_fatura.extraproposta.Rows.Add()
                With ds_fatura.extraproposta.Rows(ds_fatura.extraproposta.Rows.Count - 1)
                    .Item("literal") = ds.Tables("camposcapa").Rows(i).Item("literal")
                    If ds.Tables("camposcapa").Rows(i).Item("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("camposcapa").Rows(i).Item("descricao")
                    Else
                        .Item("descricao") = Rotinas.formatdatenull(ds.Tables("camposcapa").Rows(i).Item("data"))
                    End If
                End With
            Next
        End If

        'Gravação das observações de uma única vez
        If chkObsProposta.Checked = True Then
            'Gravação das observações da proposta

            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("obs")) AndAlso Trim(ds.Tables("seg_proposta").Rows(0).Item("obs")) <> "" Then
                ' Only a non-null, non-blank note adds the single obsproposta row. AndAlso keeps
                ' Trim from ever receiving DBNull.
                ds_fatura.obsproposta.Rows.Add()
                With ds_fatura.obsproposta.Rows(0)
                    .Item("descricao") = ds.Tables("seg_proposta").Rows(0).Item("obs")
                End With
            End If
        End If

        'Gravação na datatable "itensre" de todos os endereços de itens do programa original.
        For i = 0 To ds.Tables("itens").Rows.Count - 1
            ' Reads DsetOutros.impressao_proposta with the same index i as itens, so the two
            ' tables must hold their rows in the same order, and impressao_proposta needs at least
            ' as many rows. imprimir = True marks an item for printing.
            If DsetOutros.impressao_proposta.Rows(i).Item("imprimir") = True Then
                ds_fatura.itensre.Rows.Add()
                With ds_fatura.itensre.Rows(ds_fatura.itensre.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                    ' The item number gets a prefix: 5 becomes "ITEM Nº 5".
                    .Item("nitem") = "ITEM Nº " & ds.Tables("itens").Rows(i).Item("nitem")
                    ' numero and complemento go through ToString, so a DBNull there becomes an
                    ' empty string. A blank inner field still leaves doubled spaces.
                    .Item("descricao") = Trim(Trim(ds.Tables("itens").Rows(i).Item("tipologradouro")) + " " + Trim(ds.Tables("itens").Rows(i).Item("logradouro")) + " " + Trim(ds.Tables("itens").Rows(i).Item("numero").ToString()) + " " + Trim(ds.Tables("itens").Rows(i).Item("complemento").ToString()))
                    ' Claims are counted by scanning all of itens_sinistro for this item's
                    ' chaveitem. A count of zero adds nothing; a count of 3 adds a new line
                    ' "Qtd.Sinistros: 3".
                    If chkSinistro.Checked = True Then
                        wn_sinistros = 0
                        For j = 0 To ds.Tables("itens_sinistro").Rows.Count - 1
                            If ds.Tables("itens_sinistro").Rows(j).Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem") Then
                                wn_sinistros = wn_sinistros + 1
                            End If
                        Next
                        If wn_sinistros <> 0 Then
                            .Item("descricao") = .Item("descricao") & vbCrLf & "Qtd.Sinistros: " & wn_sinistros
                        End If
                    End If
                    .Item("ci") = ds.Tables("itens").Rows(i).Item("ci")
                End With
            End If
        Next

        'Gravação de todas as coberturas por item de uma única vez na datatable chamada coberturasr
        If chkCoberturas.Checked = True Then
            ' Coverages are copied for all items, not only those marked for printing. chaveitem
            ' ties each row to its item in the report.
            For i = 0 To ds.Tables("coberturas").Rows.Count - 1
                ds_fatura.coberturasr.Rows.Add()
                With ds_fatura.coberturasr.Rows(ds_fatura.coberturasr.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(i).Item("chaveitem")
                    .Item("descricao") = ds.Tables("coberturas").Rows(i).Item("descr")
                    .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(i).Item("valorsegurado"), "###,###,##0.00")
                    ' A null deductible prints as 0.00 rather than blank.
                    If IsDBNull(ds.Tables("coberturas").Rows(i).Item("franquiapadrao")) Then
                        .Item("franquiapadrao") = Format(0, "###,###,##0.00")
                    Else
                        .Item("franquiapadrao") = Format(ds.Tables("coberturas").Rows(i).Item("franquiapadrao"), "###,###,##0.00")
                    End If
                End With
            Next
        End If

        'Gravação de todas de uma cláusula que está vinculada a vários itens em uma única linha
        If chkClausulas.Checked = True Then
            ' Groups clauses into one clausulasr row per chaveitem, joining the descriptions with
            ' "; ".
            wf_clidesc = ""
            wn_chaveitem = 0
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                ' Seeding the key from row 0 makes the first row match, so it starts the first
                ' group.
                wn_chaveitem = ds.Tables("clausulas").Rows(0).Item("chaveitem")
                wf_clidesc = ""
                For i = 0 To ds.Tables("clausulas").Rows.Count - 1
                    ' Only adjacent rows are grouped, so clausulas must be ordered by chaveitem.
                    ' Keys 1, 1, 2 with A, B, C give (1, "A; B;") and (2, "C;"), while keys 1, 2,
                    ' 1 would give three rows.
                    If wn_chaveitem = ds.Tables("clausulas").Rows(i).Item("chaveitem") Then
                        wf_clidesc = wf_clidesc & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                    Else
                        ' A key change writes out the finished group, and then the new key starts
                        ' its own description.
                        ds_fatura.clausulasr.Rows.Add()
                        With ds_fatura.clausulasr.Rows(ds_fatura.clausulasr.Rows.Count - 1)
                            .Item("chaveitem") = wn_chaveitem
                            .Item("descricao") = Trim(wf_clidesc)
                        End With
                        wn_chaveitem = ds.Tables("clausulas").Rows(i).Item("chaveitem")
                        wf_clidesc = ""
                        wf_clidesc = wf_clidesc & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                    End If
                Next
                ' Writes out the last group, which the loop never writes. Trim drops the trailing
                ' space but keeps the final semicolon.
                If wf_clidesc <> "" Then
                    ds_fatura.clausulasr.Rows.Add()
                    With ds_fatura.clausulasr.Rows(ds_fatura.clausulasr.Rows.Count - 1)
                        .Item("chaveitem") = wn_chaveitem
                        .Item("descricao") = Trim(wf_clidesc)
                    End With
                End If
            End If
        End If

        'Gravação dos campos extras dos itens em uma única linha
        ' Grava todos os campos extras da edição individual dos itens de uma única vez na datatable "extraitemr"
        If chkExtraItem.Checked = True Then
            ' Uses the same text-or-date rule as extraproposta, keyed by chaveitem so each field
            ' belongs to its item.
            For i = 0 To ds.Tables("campositem").Rows.Count - 1
                ds_fatura.extraitemr.Rows.Add()
                With ds_fatura.extraitemr.Rows(ds_fatura.extraitemr.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("campositem").Rows(i).Item("chaveitem")
                    .Item("literal") = ds.Tables("campositem").Rows(i).Item("literal")
                    If ds.Tables("campositem").Rows(i).Item("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("campositem").Rows(i).Item("descricao")
                    Else
                        .Item("descricao") = Rotinas.formatdatenull(ds.Tables("campositem").Rows(i).Item("data"))
                    End If
                End With
            Next
        End If

        ' Grava todas as observações da proposta por item em uma única vez nas datatables obsitemr 
        If chkObsItem.Checked = True Then
            For i = 0 To ds.Tables("itens").Rows.Count - 1
                ' Item notes are taken per item, skipping blank or null notes, and are not
                ' filtered by imprimir.
                If Not IsDBNull(ds.Tables("itens").Rows(i).Item("obsitem")) AndAlso Trim(ds.Tables("itens").Rows(i).Item("obsitem")) <> "" Then
                    ds_fatura.obsitemr.Rows.Add()
                    With ds_fatura.obsitemr.Rows(ds_fatura.obsitemr.Rows.Count - 1)
                        .Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                        .Item("descricao") = ds.Tables("itens").Rows(i).Item("obsitem")
                    End With
                End If
            Next
        End If

        ' Carrega o local e as opcões de assinatura
        ds_fatura.assina.Rows.Add()
        ' A signature row is always added, even when chkAssina is off; in that case the footer
        ' that shows it is removed later.
        With ds_fatura.assina.Rows(ds_fatura.assina.Rows.Count - 1)
            .Item("local") = ds.Tables("parametros").Rows(0).Item("cidade")
            ' The signature date is today's date, not the emission date.
            .Item("data") = Rotinas.formatdate(Today)
            ' With optAssinaSegurado, the client's name is printed for the signature; otherwise a
            ' generic caption is used.
            If optAssinaSegurado.Checked = True Then
                .Item("cliente") = ds.Tables("clientes").Rows(0).Item("nome")
            Else
                .Item("cliente") = "Assinatura do Segurado/Representante Legal"
            End If
        End With
        ' Same test as the section split above; the whole-proposal print uses rptPropostaRE.
        If DsetOutros.impressao_proposta_fatura.Rows.Count = 0 Then
            Dim relatorio As rptPropostaRE = New rptPropostaRE
            ' A logo that cannot be loaded is ignored, and the report prints without it.
            Try
                relatorio.pctLogo.Image = New System.Drawing.Bitmap(Rotinas.logo_relatorio) 'Carrega em tempo de execução
            Catch ex As Exception

            End Try
            relatorio.lblTitulo.Text = Trim(txtTitulo.Text)
            relatorio.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome") 'Corretor
            ' chkCor sets the listed report rows and cells to a transparent background.
            If chkCor.Checked = True Then
                relatorio.XrTableRow11.BackColor = Color.Transparent 'ITENS
                relatorio.XrTableRow13.BackColor = Color.Transparent 'ITENS
                relatorio.XrTableRow7.BackColor = Color.Transparent
                relatorio.XrTableRow3.BackColor = Color.Transparent
                relatorio.XrTableRow5.BackColor = Color.Transparent
                relatorio.XrTableRow10.BackColor = Color.Transparent
                relatorio.XrTableRow2.BackColor = Color.Transparent
                relatorio.XrTableRow1.BackColor = Color.Transparent
                relatorio.XrTableRow16.BackColor = Color.Transparent
                relatorio.XrTableRow19.BackColor = Color.Transparent
                relatorio.XrTableRow18.BackColor = Color.Transparent
                relatorio.XrTableRow45.BackColor = Color.Transparent
                relatorio.XrTableRow33.BackColor = Color.Transparent
                relatorio.XrTableRow35.BackColor = Color.Transparent
                relatorio.XrTableRow29.BackColor = Color.Transparent
                relatorio.XrTableRow42.BackColor = Color.Transparent
                relatorio.XrTableRow26.BackColor = Color.Transparent
                relatorio.XrTableCell28.BackColor = Color.Transparent
                relatorio.XrTableCell84.BackColor = Color.Transparent
                relatorio.XrTableCell109.BackColor = Color.Transparent
            End If
            ' The document-number caption matches the CPF/CNPJ choice made in the header.
            If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
                relatorio.XrTableCell48.Text = "CPF"
            Else
                relatorio.XrTableCell48.Text = "CNPJ"
            End If
            If wc_numeropasta <> "" Then
                relatorio.XrLabel1.Text = "Número da Pasta: " + wc_numeropasta
            Else
                relatorio.XrLabel1.Text = "" 'Não mostrar informação
            End If
            ' Disposing ReportFooter drops the signature band from this report instance.
            If chkAssina.Checked = False Then
                relatorio.ReportFooter.Dispose()
            End If

            relatorio.lblDataHora.Text = Rotinas.formatdate(Today) + " - " + Rotinas.hora_atual + " - Página:" 'coloca no rodapé
            ' ds_fatura is bound only after every table is filled, so the preview sees all
            ' sections.
            relatorio.DataSource = ds_fatura
            relatorio.ShowPreview()
        Else
            ' Invoice print: rptPropostaREFatura gets the same setup, except that chkCor also
            ' clears XrTableRow50 and XrTableRow51.
            Dim relatorio As rptPropostaREFatura = New rptPropostaREFatura
            Try
                relatorio.pctLogo.Image = New System.Drawing.Bitmap(Rotinas.logo_relatorio) 'Carrega em tempo de execução
            Catch ex As Exception

            End Try
            relatorio.lblTitulo.Text = Trim(txtTitulo.Text)
            relatorio.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome") 'Corretor
            If chkCor.Checked = True Then
                relatorio.XrTableRow11.BackColor = Color.Transparent 'ITENS
                relatorio.XrTableRow13.BackColor = Color.Transparent 'ITENS
                relatorio.XrTableRow7.BackColor = Color.Transparent
                relatorio.XrTableRow3.BackColor = Color.Transparent
                relatorio.XrTableRow5.BackColor = Color.Transparent
                relatorio.XrTableRow10.BackColor = Color.Transparent
                relatorio.XrTableRow2.BackColor = Color.Transparent
                relatorio.XrTableRow1.BackColor = Color.Transparent
                relatorio.XrTableRow16.BackColor = Color.Transparent
                relatorio.XrTableRow19.BackColor = Color.Transparent
                relatorio.XrTableRow18.BackColor = Color.Transparent
                relatorio.XrTableRow45.BackColor = Color.Transparent
                relatorio.XrTableRow33.BackColor = Color.Transparent
                relatorio.XrTableRow35.BackColor = Color.Transparent
                relatorio.XrTableRow29.BackColor = Color.Transparent
                relatorio.XrTableRow42.BackColor = Color.Transparent
                relatorio.XrTableRow26.BackColor = Color.Transparent
                relatorio.XrTableRow50.BackColor = Color.Transparent
                relatorio.XrTableRow51.BackColor = Color.Transparent
                relatorio.XrTableCell28.BackColor = Color.Transparent
                relatorio.XrTableCell84.BackColor = Color.Transparent
                relatorio.XrTableCell109.BackColor = Color.Transparent
            End If
            If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
                relatorio.XrTableCell48.Text = "CPF"
            Else
                relatorio.XrTableCell48.Text = "CNPJ"
            End If
            If wc_numeropasta <> "" Then
                relatorio.XrLabel1.Text = "Número da Pasta: " + wc_numeropasta
            Else
                relatorio.XrLabel1.Text = "" 'Não mostrar informação
            End If
            If chkAssina.Checked = False Then
                relatorio.ReportFooter.Dispose()
            End If

            relatorio.lblDataHora.Text = Rotinas.formatdate(Today) + " - " + Rotinas.hora_atual + " - Página:" 'coloca no rodapé
            relatorio.DataSource = ds_fatura
            relatorio.ShowPreview()
        End If

        ' True is returned whichever report was shown.
        Return True
    End Function

#End Region

#End Region

End Class
