' Fills a new dsSeguro dataset from the proposal already loaded into the form's ds dataset, then
' prints it through the rptPropostaPessoas report. imprime_ficha_P first copies a single header
' row, then goes section by section through client, contact, installment, commission, insured,
' coverage, clause, dependent, change, beneficiary, extra-field and note rows, each gated by a
' check box or option button on the form. Many source tables are read only at row 0, so ds must
' already hold the proposal, client, parameter and lookup rows before the call. Per-insured rows
' carry chaveitem, and the report groups on that key; after filling, the report's labels, colors
' and footer are adjusted, it is bound to the dataset, printed and disposed.
Partial Public Class frmFichaTodas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True whenever it reaches the end; an exception thrown by any step, such as a missing
    ''' row at index 0, propagates to the caller instead of producing a False result.
    ''' </summary>
    Function imprime_ficha_P()
        Dim dsp As New dsSeguro
        Dim relp As rptPropostaPessoas
        ' Reused as a text buffer by the address, phone and clause sections, so each section
        ' resets or overwrites it before use.
        Dim w_enderecos As String
        ' Stays empty unless the proposal has a non-blank folder number; the folder label near the
        ' end reads it.
        Dim w_pasta As String = ""
        Dim t As Integer = 0
        ' Empties every table of the output dataset so the report is built only from the rows
        ' added below.
        For t = 0 To dsp.Tables.Count - 1
            dsp.Tables(t).Rows.Clear()
        Next
      
        ' The header table holds exactly one row, so every field below is written to index 0.
        dsp.capa.Rows.Add()
        With dsp.capa.Rows(0)
            ' An automatic proposal prints "A PARTIR DE" and the start date on two lines (CR LF);
            ' otherwise the start and end dates are stacked on two lines.
            If ds.Tables("seg_proposta").Rows(0)("automatica") = "S" Then
                .Item("vigencia") = "A PARTIR DE" & Chr(13) & Chr(10) & Rotinas.formatdate(ds.Tables("seg_proposta").Rows(0)("dtiniciovig"))
            Else
                .Item("vigencia") = Rotinas.formatdate(ds.Tables("seg_proposta").Rows(0)("dtiniciovig")) & Chr(13) & Chr(10) & Rotinas.formatdate(ds.Tables("seg_proposta").Rows(0)("dtfinalvig"))
            End If
            .Item("emissao") = Rotinas.formatdate(ds.Tables("seg_proposta").Rows(0)("dtemissao"))

            ' The DBNull test must come first because Trim on a DBNull value would fail; a folder
            ' number of only spaces also leaves w_pasta empty.
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0)("numeropasta")) Then
                If Trim(ds.Tables("seg_proposta").Rows(0)("numeropasta")) <> "" Then w_pasta = Trim(ds.Tables("seg_proposta").Rows(0)("numeropasta"))
            End If

            ' Endorsement type 0 prints only the proposal type; any other value stacks the
            ' endorsement type and then, if present, the cmpendosso text, each on its own line.
            If ds.Tables("seg_proposta").Rows(0)("tipoendosso") = 0 Then
                .Item("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0)("descricaotipoproposta")
            Else
                .Item("tipoproposta") = ds.Tables("apoiotipoproposta").Rows(0)("descricaotipoproposta") & Chr(13) & Chr(10) & ds.Tables("apoiotipoendosso").Rows(0)("descricaotipoendosso")
                If ds.Tables("seg_proposta").Rows(0)("cmpendosso") <> "" Then .Item("tipoproposta") = .Item("tipoproposta") & Chr(13) & Chr(10) & ds.Tables("seg_proposta").Rows(0)("cmpendosso")
            End If
            .Item("produtor") = ds.Tables("produtores").Rows(0)("nome")
            .Item("seguradora") = ds.Tables("seguradoras").Rows(0)("descricao")
            .Item("ramo") = ds.Tables("ramos").Rows(0)("nomeramo")
            .Item("nproposta") = ds.Tables("seg_proposta").Rows(0)("nproposta")
            .Item("napolice") = ds.Tables("seg_proposta").Rows(0)("napolice")
            .Item("nendosso") = ds.Tables("seg_proposta").Rows(0)("nendosso")
            ' With the default ordering "C" the client name gets its code prefixed, for example
            ' code 123 and name ANA gives "123 - ANA".
            If VariaveisPublicas.wc_ordempadrao = "C" Then
                .Item("nomecliente") = ds.Tables("clientes").Rows(0)("codigocliente") & " - " & ds.Tables("clientes").Rows(0)("nome")
            Else
                .Item("nomecliente") = ds.Tables("clientes").Rows(0)("nome")
            End If

            ' Pessoa "F" takes the CPF column and any other value takes the CNPJ; the caption set
            ' near the end follows the same test so label and number agree.
            If ds.Tables("clientes").Rows(0)("pessoa") = "F" Then
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0)("cpf")
            Else
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0)("cnpj")
            End If

            .Item("descricaogrupo") = ds.Tables("gruposproposta").Rows(0)("descricaogrupo")
        End With
        ' t1 is the outer loop index of every section below, t2 the payment-method lookup and t3
        ' the claim count.
        Dim t1, t2, t3 As Integer

        ' Only the block matching the client type can be filled, and only if its check box is
        ' ticked, so at most one of clientepf and clientepj gets a row.
        If ds.Tables("clientes").Rows(0)("pessoa") = "F" Then
            If chkClientePF.Checked Then
                dsp.clientepf.Rows.Add()
                With dsp.clientepf.Rows(0)
                    .Item("nascimento") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0)("nascimento"))
                    .Item("documento") = ds.Tables("clientes").Rows(0)("numdoc")
                    .Item("tipodoc") = ds.Tables("apoiotipodocumento").Rows(0)("descricao")
                    .Item("emissao") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0)("datadoc"))
                    .Item("orgao") = ds.Tables("clientes").Rows(0)("orgaodoc")
                    ' Any value other than "M", including blank, prints FEMININO.
                    .Item("sexo") = IIf(ds.Tables("clientes").Rows(0)("sexo") = "M", "MASCULINO", "FEMININO")
                    .Item("ecivil") = ds.Tables("apoioecivil").Rows(0)("descricao")
                    .Item("cnh") = ds.Tables("clientes").Rows(0)("numerocnh")
                    .Item("validade") = Rotinas.formatdatenull(ds.Tables("clientes").Rows(0)("validadecnh"))
                    .Item("categoria") = ds.Tables("clientes").Rows(0)("categoriacnh")
                    .Item("profissao") = ds.Tables("apoioprofissao").Rows(0)("descricao")
                    .Item("renda") = ds.Tables("apoiorenda").Rows(0)("descricao")
                End With
            End If
        Else
            If chkClientePJ.Checked Then
                dsp.clientepj.Rows.Add()
                With dsp.clientepj.Rows(0)
                    .Item("contato") = ds.Tables("clientes").Rows(0)("contato")
                End With
            End If
        End If
        'Endereços
        If Not optEnderecoNao.Checked Then
            ' With the default-only option an address is kept only when padrao is "S"; with the
            ' all option every address is kept.
            For t1 = 0 To ds.Tables("enderecos").Rows.Count - 1
                If (optEnderecoPadrao.Checked And ds.Tables("enderecos").Rows(t1)("padrao") = "S") Or optEnderecoTodos.Checked Then
                    dsp.contatos.Rows.Add()
                    With dsp.contatos.Rows(dsp.contatos.Rows.Count - 1)
                        .Item("literal") = "END. " & Trim(ds.Tables("enderecos").Rows(t1)("descricao"))
                        ' Parts are trimmed one by one and joined by single spaces; an empty part
                        ' leaves a double space inside the text because the final Trim only strips
                        ' the ends, for example an empty complemento gives "RUA X 10  CENTRO ...".
                        w_enderecos = Trim(ds.Tables("enderecos").Rows(t1)("tipologradouro"))
                        w_enderecos = w_enderecos & " " & Trim(ds.Tables("enderecos").Rows(t1)("logradouro"))
                        w_enderecos = w_enderecos & " " & Trim(ds.Tables("enderecos").Rows(t1)("numero"))
                        w_enderecos = w_enderecos & " " & Trim(ds.Tables("enderecos").Rows(t1)("complemento"))
                        w_enderecos = w_enderecos & " " & Trim(ds.Tables("enderecos").Rows(t1)("bairro"))
                        w_enderecos = w_enderecos & " " & Trim(ds.Tables("enderecos").Rows(t1)("cidade"))
                        w_enderecos = w_enderecos & " " & Trim(ds.Tables("enderecos").Rows(t1)("estado"))
                        w_enderecos = w_enderecos & " " & Trim(ds.Tables("enderecos").Rows(t1)("cep"))
                        .Item("descricao") = Trim(w_enderecos)
                    End With
                End If
            Next
        End If

        If chkTelefones.Checked Then
            ' All phones are merged into one TELEFONES row as "descricao: telefone" pairs
            ' separated by two spaces, with the trailing spaces trimmed.
            w_enderecos = ""
            For t1 = 0 To ds.Tables("fones").Rows.Count - 1
                w_enderecos = w_enderecos & ds.Tables("fones").Rows(t1)("descricao") & ": " & ds.Tables("fones").Rows(t1)("telefone") & "  "
            Next
            ' No phone rows means an empty buffer, so no TELEFONES line is added.
            If w_enderecos <> "" Then
                dsp.contatos.Rows.Add()
                With dsp.contatos.Rows(dsp.contatos.Rows.Count - 1)
                    .Item("literal") = "TELEFONES"
                    .Item("descricao") = Trim(w_enderecos)
                End With
            End If
        End If

        If Not optInternetNao.Checked Then
            'Internet
            For t1 = 0 To ds.Tables("internet").Rows.Count - 1
                ' Same default-or-all rule as the addresses: the entry's description becomes the
                ' caption and the internet value becomes the text.
                If (optInternetPadrao.Checked And ds.Tables("internet").Rows(t1)("padrao") = "S") Or optInternetTodos.Checked Then
                    dsp.contatos.Rows.Add()
                    With dsp.contatos.Rows(dsp.contatos.Rows.Count - 1)
                        .Item("literal") = ds.Tables("internet").Rows(t1)("descricao")
                        .Item("descricao") = ds.Tables("internet").Rows(t1)("internet")
                    End With
                End If
            Next
        End If

        'Campos Extras da Proposta
        If chkExtraProposta.Checked Then
            For t1 = 0 To ds.Tables("camposcapa").Rows.Count - 1
                dsp.extraproposta.Rows.Add()
                With dsp.extraproposta.Rows(dsp.extraproposta.Rows.Count - 1)
                    .Item("literal") = ds.Tables("camposcapa").Rows(t1)("literal")
                    ' Type "T" shows the text column; any other type shows the date column
                    ' formatted by Rotinas.formatdatenull.
                    If ds.Tables("camposcapa").Rows(t1)("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("camposcapa").Rows(t1)("descricao")
                    Else
                        .Item("descricao") = Rotinas.formatdatenull(ds.Tables("camposcapa").Rows(t1)("data"))
                    End If
                End With
            Next
        End If

        If chkObsProposta.Checked Then
            ' AndAlso keeps Trim from running on a DBNull note; blank or missing notes add no row.
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0)("obs")) AndAlso Trim(ds.Tables("seg_proposta").Rows(0)("obs")) <> "" Then
                dsp.obsproposta.Rows.Add()
                With dsp.obsproposta.Rows(0)
                    .Item("descricao") = ds.Tables("seg_proposta").Rows(0)("obs")
                End With
            End If
        End If

        'Parcelas do Segurado
        If chkParcelas.Checked Then
            For t1 = 0 To ds.Tables("parcelas").Rows.Count - 1
                ' Only installments of the invoice held in wn_chavefatura are printed; rows of
                ' other invoices are skipped.
                If ds.Tables("parcelas").Rows(t1)("chavefatura") = wn_chavefatura Then
                    dsp.parcelas.Rows.Add()
                    With dsp.parcelas.Rows(dsp.parcelas.Rows.Count - 1)
                        .Item("parcela") = ds.Tables("parcelas").Rows(t1)("nparcela")
                        .Item("vencimento") = Rotinas.formatdatenull(ds.Tables("parcelas").Rows(t1)("vencimento"))
                        ' The pattern gives group separators and two decimals in the current
                        ' culture, for example 1234.5 prints as 1,234.50 under an English culture.
                        .Item("valor") = Format(ds.Tables("parcelas").Rows(t1)("valor"), "###,###,##0.00")
                        ' A nonzero payment code is looked up by linear search and the first match
                        ' wins via Exit For; if no code matches, the forma column is left unset.
                        If ds.Tables("parcelas").Rows(t1)("formapag") <> 0 Then
                            For t2 = 0 To ds.Tables("apoioformapag").Rows.Count - 1
                                If ds.Tables("apoioformapag").Rows(t2)("codigo") = ds.Tables("parcelas").Rows(t1)("formapag") Then
                                    .Item("forma") = ds.Tables("apoioformapag").Rows(t2)("descricao")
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

        'Aqui mostra as comissões do corretor
        Dim wTotalComissao As Decimal = 0
        If chkComissoes.Checked Then
            For t1 = 0 To ds.Tables("comissoes").Rows.Count - 1
                ' Uses the same invoice filter as the installments, and wTotalComissao sums only
                ' the commission rows that pass it, for example 100.00 and 50.50 give a total of
                ' 150.50.
                If ds.Tables("comissoes").Rows(t1)("chavefatura") = wn_chavefatura Then
                    dsp.comissoespessoas.Rows.Add()
                    With dsp.comissoespessoas.Rows(dsp.comissoespessoas.Rows.Count - 1)
                        .Item("parcela") = ds.Tables("comissoes").Rows(t1)("nparcela")
                        .Item("vencimento") = Rotinas.formatdatenull(ds.Tables("comissoes").Rows(t1)("data"))
                        .Item("valor") = Format(ds.Tables("comissoes").Rows(t1)("valor"), "###,###,##0.00")
                        wTotalComissao = wTotalComissao + ds.Tables("comissoes").Rows(t1)("valor")
                    End With
                End If
            Next
            ' The TOTAL row is added only when the sum exceeds zero, so totals of zero or
            ' negative print no total line.
            If wTotalComissao > 0 Then
                dsp.comissoespessoas.Rows.Add()
                With dsp.comissoespessoas.Rows(dsp.comissoespessoas.Rows.Count - 1)
                    ' The total row has no installment number; its "TOTAL" caption goes in the
                    ' due-date column beside the summed value.
                    .Item("vencimento") = "TOTAL"
                    .Item("valor") = Format(wTotalComissao, "###,###,##0.00")
                End With
            End If
        End If


        'Dados dos Segurados
        Dim wQtdSinistros As Integer
        For t1 = 0 To ds.Tables("itens").Rows.Count - 1
            ' Pairs each row of ds itens with the row at the same index in impressao_proposta, so
            ' both tables must list the insured in the same order and the selection table needs at
            ' least as many rows.
            If DsetOutros.impressao_proposta.Rows(t1).Item("imprimir") = True Then
                dsp.itenspessoas.Rows.Add()
                With dsp.itenspessoas.Rows(dsp.itenspessoas.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("itens").Rows(t1)("chaveitem")
                    .Item("titular") = ds.Tables("itens").Rows(t1)("titular")
                    If chkSinistro.Checked Then
                        ' Counted again for each insured by scanning every claim row whose
                        ' chaveitem matches this insured.
                        wQtdSinistros = 0
                        For t3 = 0 To ds.Tables("itens_sinistro").Rows.Count - 1
                            If ds.Tables("itens_sinistro").Rows(t3)("chaveitem") = ds.Tables("itens").Rows(t1)("chaveitem") Then
                                wQtdSinistros = wQtdSinistros + 1
                            End If
                        Next
                        ' A nonzero count is appended under the holder's name, for example two
                        ' matching claims give "NAME" CR LF "Qtd.Sinistros: 2".
                        If wQtdSinistros <> 0 Then
                            .Item("titular") = .Item("titular") & Chr(13) & Chr(10) & "Qtd.Sinistros: " & wQtdSinistros
                        End If
                    End If
                    .Item("sexo") = IIf(ds.Tables("itens").Rows(t1)("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                    .Item("nascimento") = Rotinas.formatdatenull(ds.Tables("itens").Rows(t1)("nascimento"))
                    .Item("ecivil") = ds.Tables("itens").Rows(t1)("descrecivil")
                    .Item("dtinclusao") = Rotinas.formatdatenull(ds.Tables("itens").Rows(t1)("dtinclusao"))
                    .Item("dtinicio") = Rotinas.formatdatenull(ds.Tables("itens").Rows(t1)("dtiniciovig"))
                    .Item("ci") = ds.Tables("itens").Rows(t1)("ci")
                    .Item("mae") = ds.Tables("itens").Rows(t1)("nomemae")
                End With
            End If
        Next

        'Coberturas e Características do Segurado
        If chkCoberturas.Checked Then
            ' Coverage rows are copied as they stand, and the report ties each one to its insured
            ' through chaveitem.
            For t1 = 0 To ds.Tables("coberturas").Rows.Count - 1
                dsp.coberturasp.Rows.Add()
                With dsp.coberturasp.Rows(dsp.coberturasp.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(t1)("chaveitem")
                    .Item("descricao") = ds.Tables("coberturas").Rows(t1)("descr")
                    .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(t1)("valorsegurado"), "###,###,##0.00")
                    ' A missing contribution prints as zero in the same money format rather than
                    ' as an empty cell.
                    If IsDBNull(ds.Tables("coberturas").Rows(t1)("contribuicao")) Then
                        .Item("contribuicao") = Format(0, "###,###,##0.00")
                    Else
                        .Item("contribuicao") = Format(ds.Tables("coberturas").Rows(t1)("contribuicao"), "###,###,##0.00")
                    End If
                End With
            Next
        End If

        'Aqui impressão das cláusulas
        If chkClausulas.Checked Then
            w_enderecos = ""
            Dim wItem As Double = 0
            ' With no clause rows the whole block is skipped, so the first row's key can be read
            ' safely as the starting group.
            If ds.Tables("clausulas").Rows.Count <> 0 Then
                wItem = ds.Tables("clausulas").Rows(0)("chaveitem")
                w_enderecos = ""
                For t1 = 0 To ds.Tables("clausulas").Rows.Count - 1
                    ' Groups consecutive rows with the same chaveitem into one line joined by ";
                    ' ", so rows must arrive sorted by item; for example keys 1, 1, 2 with texts
                    ' A, B, C give (1, "A; B;") and (2, "C;").
                    If wItem = ds.Tables("clausulas").Rows(t1)("chaveitem") Then
                        w_enderecos = w_enderecos & ds.Tables("clausulas").Rows(t1)("descr") & "; "
                    Else
                        ' A key change closes the group being built: its text is written under the
                        ' previous key, then the buffer restarts with the current row.
                        dsp.clausulasp.Rows.Add()
                        With dsp.clausulasp.Rows(dsp.clausulasp.Rows.Count - 1)
                            .Item("chaveitem") = wItem
                            .Item("descricao") = Trim(w_enderecos)
                        End With
                        wItem = ds.Tables("clausulas").Rows(t1)("chaveitem")
                        w_enderecos = ""
                        w_enderecos = w_enderecos & ds.Tables("clausulas").Rows(t1)("descr") & "; "
                    End If
                Next
                ' Writes the last group, which the loop never closes because no key change follows
                ' it.
                If w_enderecos <> "" Then
                    dsp.clausulasp.Rows.Add()
                    With dsp.clausulasp.Rows(dsp.clausulasp.Rows.Count - 1)
                        .Item("chaveitem") = wItem
                        .Item("descricao") = Trim(w_enderecos)
                    End With
                End If
            End If
        End If

        'Aqui os dependentes do segurado
        If chkDependentes.Checked Then
            ' Dependents are copied as they stand, each keyed by chaveitem to its insured; the sex
            ' rule is the same as for the client.
            For t1 = 0 To ds.Tables("dependentes").Rows.Count - 1
                dsp.dependentes.Rows.Add()
                With dsp.dependentes.Rows(dsp.dependentes.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("dependentes").Rows(t1)("chaveitem")
                    .Item("relacao") = ds.Tables("dependentes").Rows(t1)("descrrelacao")
                    .Item("dependente") = ds.Tables("dependentes").Rows(t1)("dependente")
                    .Item("nascimento") = Rotinas.formatdatenull(ds.Tables("dependentes").Rows(t1)("nascimento"))
                    .Item("sexo") = IIf(ds.Tables("dependentes").Rows(t1)("sexo").ToString() = "M", "MASCULINO", "FEMININO")
                    .Item("ecivil") = ds.Tables("dependentes").Rows(t1)("descrecivil")
                    .Item("dtinclusao") = Rotinas.formatdatenull(ds.Tables("dependentes").Rows(t1)("dtinclusao"))
                    .Item("dtiniciovig") = Rotinas.formatdatenull(ds.Tables("dependentes").Rows(t1)("dtiniciovig"))
                End With
            Next
        End If

        'Alterações do segurado
        If chkAlteracoes.Checked Then
            ' Each change row keeps its item key, movement date and description, and is copied as
            ' it stands.
            For t1 = 0 To ds.Tables("alteracoes").Rows.Count - 1
                dsp.alteracoes.Rows.Add()
                With dsp.alteracoes.Rows(dsp.alteracoes.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("alteracoes").Rows(t1)("chaveitem")
                    .Item("datamovimento") = Rotinas.formatdatenull(ds.Tables("alteracoes").Rows(t1)("datamovimento"))
                    .Item("descricaomovimento") = ds.Tables("alteracoes").Rows(t1)("descricaomovimento")
                End With
            Next
        End If


        'Beneficiários do Segurado
        If chkBeneficiarios.Checked Then
            For t1 = 0 To ds.Tables("beneficiarios").Rows.Count - 1
                dsp.beneficiarios.Rows.Add()
                With dsp.beneficiarios.Rows(dsp.beneficiarios.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("beneficiarios").Rows(t1)("chaveitem")
                    .Item("relacao") = ds.Tables("beneficiarios").Rows(t1)("descrrelacao")
                    .Item("beneficiario") = ds.Tables("beneficiarios").Rows(t1)("beneficiario")
                    .Item("nascimento") = Rotinas.formatdatenull(ds.Tables("beneficiarios").Rows(t1)("nascimento"))
                    ' Percentages use two decimals without grouping, for example 50 prints as
                    ' 50.00.
                    .Item("percentual") = Format(ds.Tables("beneficiarios").Rows(t1)("percentual"), "##0.00")
                End With
            Next
        End If


        'Campos Extras do Segurado
        If chkExtraItem.Checked Then
            For t1 = 0 To ds.Tables("campositem").Rows.Count - 1
                dsp.extraitemp.Rows.Add()
                With dsp.extraitemp.Rows(dsp.extraitemp.Rows.Count - 1)
                    .Item("chaveitem") = ds.Tables("campositem").Rows(t1)("chaveitem")
                    .Item("literal") = ds.Tables("campositem").Rows(t1)("literal")
                    ' Same text-or-date rule as the proposal's extra fields, but keyed per insured
                    ' through chaveitem.
                    If ds.Tables("campositem").Rows(t1)("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("campositem").Rows(t1)("descricao")
                    Else
                        .Item("descricao") = Rotinas.formatdatenull(ds.Tables("campositem").Rows(t1)("data"))
                    End If
                End With
            Next
        End If

        If chkObsItem.Checked Then
            For t1 = 0 To ds.Tables("itens").Rows.Count - 1
                ' Notes are read from the same itens rows as above; null or blank notes are
                ' skipped with the AndAlso guard.
                If Not IsDBNull(ds.Tables("itens").Rows(t1)("obsitem")) AndAlso Trim(ds.Tables("itens").Rows(t1)("obsitem")) <> "" Then
                    dsp.obsitemp.Rows.Add()
                    With dsp.obsitemp.Rows(dsp.obsitemp.Rows.Count - 1)
                        .Item("chaveitem") = ds.Tables("itens").Rows(t1)("chaveitem")
                        .Item("descricao") = ds.Tables("itens").Rows(t1)("obsitem")
                    End With
                End If
            Next
        End If


        ' The signature row is always filled; whether it shows is decided later by chkAssina.
        dsp.assina.Rows.Add()
        With dsp.assina.Rows(dsp.assina.Rows.Count - 1)
            .Item("local") = ds.Tables("parametros").Rows(0)("cidade")
            .Item("data") = Rotinas.formatdate(Today)
            ' With the insured-signature option the client's name is printed; otherwise a generic
            ' caption for the insured or legal representative is used.
            If optAssinaSegurado.Checked Then
                .Item("cliente") = ds.Tables("clientes").Rows(0)("nome")
            Else
                .Item("cliente") = "Assinatura do Segurado/Representante Legal"
            End If
        End With

        relp = New rptPropostaPessoas()
        Try
            ' A logo that cannot be loaded is ignored, and the report prints without an image.
            relp.pctLogo.Image = New Bitmap(Rotinas.logo_relatorio)
        Catch ex As Exception
        End Try
        relp.lblTitulo.Text = Trim(txtTitulo.Text)
        relp.lblCorretora.Text = ds.Tables("parametros").Rows(0)("nome")

        ' Clears the background color of the listed rows and cells so the sheet prints without
        ' shading.
        If chkCor.Checked Then
            relp.XrTableRow11.BackColor = Color.Transparent
            relp.XrTableRow13.BackColor = Color.Transparent
            relp.XrTableRow7.BackColor = Color.Transparent
            relp.XrTableRow3.BackColor = Color.Transparent
            relp.XrTableRow5.BackColor = Color.Transparent
            relp.XrTableRow10.BackColor = Color.Transparent
            relp.XrTableRow2.BackColor = Color.Transparent
            relp.XrTableRow18.BackColor = Color.Transparent
            relp.XrTableRow45.BackColor = Color.Transparent
            relp.XrTableRow40.BackColor = Color.Transparent
            relp.XrTableRow33.BackColor = Color.Transparent
            relp.XrTableRow35.BackColor = Color.Transparent
            relp.XrTableRow21.BackColor = Color.Transparent
            relp.XrTableRow32.BackColor = Color.Transparent
            relp.XrTableRow37.BackColor = Color.Transparent
            relp.XrTableRow23.BackColor = Color.Transparent
            relp.XrTableRow27.BackColor = Color.Transparent
            relp.XrTableRow28.BackColor = Color.Transparent
            relp.XrTableRow29.BackColor = Color.Transparent
            relp.XrTableRow42.BackColor = Color.Transparent
            relp.XrTableRow26.BackColor = Color.Transparent
            relp.XrTableRow50.BackColor = Color.Transparent
            relp.XrTableRow51.BackColor = Color.Transparent
            relp.XrTableCell28.BackColor = Color.Transparent
            relp.XrTableCell84.BackColor = Color.Transparent
            relp.XrTableCell109.BackColor = Color.Transparent
        End If

        ' Caption chosen by the same pessoa test that picked the CPF or CNPJ value for the header.
        If ds.Tables("clientes").Rows(0)("pessoa") = "F" Then
            relp.XrTableCell48.Text = "CPF"
        Else
            relp.XrTableCell48.Text = "CNPJ"
        End If

        ' Without a folder number the label is blanked instead of showing an empty caption.
        If w_pasta <> "" Then
            relp.XrLabel1.Text = "Número da Pasta: " & w_pasta
        Else
            relp.XrLabel1.Text = ""
        End If

        ' The footer band is disposed only when the signature option is off.
        If Not chkAssina.Checked Then relp.ReportFooter.Dispose()

        relp.lblDataHora.Text = Rotinas.formatdate(Today) & " - " & Rotinas.hora_atual & " - Página:"
        ' Binding must come after every table is filled, since Print renders the dataset as it
        ' stands at that moment.
        relp.DataSource = dsp
        relp.Print()
        ' The logo bitmap is disposed before the report, and the check skips the case where
        ' loading it failed.
        If relp.pctLogo.Image IsNot Nothing Then relp.pctLogo.Image.Dispose()
        relp.Dispose()
        Return True

    End Function

End Class
