' Fills a fresh typed report dataset from the proposal data already loaded on the form, then
' prints either the standard or the invoice variant of the property-risk proposal report. The path
' runs top to bottom: cover page, client details, contacts, installments and premiums or
' commissions, extra fields and notes, insured items with their coverages, clauses, item extras
' and notes, and finally the signature block. Each section is filled only when its checkbox or
' option is set on the form. Whether DsetOutros.impressao_proposta_fatura holds any rows decides
' both which financial data is loaded and which report class prints. The code reads shared form
' state (ds, DsetOutros, wn_chavefatura, wn_comissaototal, wc_ordempadrao, logo_relatorio) and
' expects the single-row tables such as seg_proposta, clientes and parametros to already hold a
' row 0.
Imports System.data
Imports DevExpress.XtraEditors
Imports System.Math

Partial Public Class frmFichaTodas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds and prints the report in one pass and returns True when it finishes; any exception
    ''' raised while reading ds or printing propagates to the caller.
    ''' </summary>
    Function imprime_ficha_R()

        ' Every table of this dataset is filled below and bound as a whole as the report
        ' DataSource at the end.
        Dim dsRel As New dsSeguro
        Dim lt, sTmp As String
        Dim sPasta As String = ""
        ' i is the row index in every section. lt and sTmp are scratch strings that each section
        ' resets or reassigns before use, so their values never carry from one section to the
        ' next.
        Dim i, J, nSinistros, y As Integer
        ' Empties every table so that the sections below that write to Rows(0) right after a
        ' single Rows.Add() address the row they just added.
        For i = 0 To dsRel.Tables.Count - 1
            dsRel.Tables(i).Rows.Clear()
        Next
        '-------------------------------------------------- Carga para relatorio CAPA ------------------------
        '------------------------------------------------------------------------------------------------------


        dsRel.capa.Rows.Add()
        ' The cover is a single row, so every header field is written to row 0.
        With dsRel.capa.Rows(0)
            ' An "S" in automatica means the coverage has no end date printed, so only the start
            ' date appears, after the words "A PARTIR DE". Any other value prints the start and
            ' end dates on two lines.
            If ds.Tables("seg_proposta").Rows(0).Item("automatica") = "S" Then
                .Item("vigencia") = "A PARTIR DE" & vbCrLf & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig"))
            Else
                .Item("vigencia") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtiniciovig")) & vbCrLf & formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtfinalvig"))
            End If
            .Item("emissao") = formatdate(ds.Tables("seg_proposta").Rows(0).Item("dtemissao"))
            ' sPasta stays "" when numeropasta is null or blank. In that case the folder-number label
            ' is cleared before printing.
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) Then
                ' Trim runs before the check, so a folder number made only of spaces also leaves
                ' sPasta empty.
                If Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta")) <> "" Then sPasta = Trim(ds.Tables("seg_proposta").Rows(0).Item("numeropasta"))
            End If
            ' A tipoendosso of 0 prints only the proposal type. Any other value adds the
            ' endorsement type on a new line, plus cmpendosso on a third line when that text is
            ' not empty.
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
            ' When the default ordering setting is "C", the client code is shown before the name,
            ' as in "123 - NAME". Any other setting shows only the name.
            If wc_ordempadrao = "C" Then
                .Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("codigocliente") & " - " & ds.Tables("clientes").Rows(0).Item("nome")
            Else
                .Item("nomecliente") = ds.Tables("clientes").Rows(0).Item("nome")
            End If

            ' "F" selects the CPF column and every other value selects CNPJ. The same test later
            ' picks the client detail table and the column label on the report.
            If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cpf")
            Else
                .Item("cpfcnpj") = ds.Tables("clientes").Rows(0).Item("cnpj")
            End If
            .Item("descricaogrupo") = ds.Tables("gruposproposta").Rows(0).Item("descricaogrupo")
        End With
        '------------------------------------------------------------------------------------------------------
        '-------------------------------------------------- Carga para relatorio CLIENTES ------------------------
        '------------------------------------------------------------------------------------------------------------
        If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
            ' The individual-client block is filled only when the client is a person ("F") and its
            ' checkbox is ticked. Lookup tables such as apoiotipodocumento and apoioecivil are
            ' read at row 0, so they must already hold the client's matching description.
            If chkClientePF.Checked Then
                Dim drCliente As DataRow
                dsRel.clientepf.Rows.Add()
                drCliente = dsRel.clientepf.Rows(0)
                With drCliente
                    .Item("nascimento") = formatdatenull(ds.Tables("clientes").Rows(0).Item("nascimento"))
                    .Item("documento") = ds.Tables("clientes").Rows(0).Item("numdoc")
                    .Item("tipodoc") = ds.Tables("apoiotipodocumento").Rows(0).Item("descricao")
                    .Item("emissao") = formatdatenull(ds.Tables("clientes").Rows(0).Item("datadoc"))
                    .Item("orgao") = ds.Tables("clientes").Rows(0).Item("orgaodoc")
                    ' Only "M" prints MASCULINO. Every other value, including empty, prints
                    ' FEMININO.
                    .Item("sexo") = IIf(ds.Tables("clientes").Rows(0).Item("sexo") = "M", "MASCULINO", "FEMININO")
                    .Item("ecivil") = ds.Tables("apoioecivil").Rows(0).Item("descricao")
                    .Item("cnh") = ds.Tables("clientes").Rows(0).Item("numerocnh")
                    .Item("validade") = formatdatenull(ds.Tables("clientes").Rows(0).Item("validadecnh"))
                    .Item("categoria") = ds.Tables("clientes").Rows(0).Item("categoriacnh")
                    .Item("profissao") = ds.Tables("apoioprofissao").Rows(0).Item("descricao")
                    .Item("renda") = ds.Tables("apoiorenda").Rows(0).Item("descricao")

                End With
            End If
        Else
            ' For a company client, only the contact name goes to the detail table.
            If chkClientePJ.Checked Then
                Dim drCliente As DataRow
                dsRel.clientepj.Rows.Add()
                drCliente = dsRel.clientepj.Rows(0)
                With drCliente
                    .Item("contato") = ds.Tables("clientes").Rows(0).Item("contato")
                End With
            End If
        End If
        '------------------------------------------------------------------------------------------------------
        '-------------------------------------------------- Carga para relatorio contatos ------------------------
        '------------------------------------------------------------------------------------------------------
        If Not optEnderecoNao.Checked Then
            For i = 0 To ds.Tables("enderecos").Rows.Count - 1
                ' In VB, And binds tighter than Or, so this reads as (default-only option And
                ' padrao = "S") Or all option. Neither operator short-circuits, so padrao is
                ' compared even when the all option is selected.
                If optEnderecoPadrao.Checked And ds.Tables("enderecos").Rows(i).Item("padrao") = "S" Or optEnderecoTodos.Checked Then
                    dsRel.contatos.Rows.Add()
                    Dim drContatos As DataRow
                    ' Each new row is taken as the last row of contatos, because address, phone
                    ' and internet rows all share that table.
                    drContatos = dsRel.contatos.Rows(dsRel.contatos.Rows.Count - 1)
                    With drContatos
                        ' Each address becomes one contact line, captioned with "END. " and the
                        ' address description.
                        .Item("literal") = "END. " & Trim(ds.Tables("enderecos").Rows(i).Item("descricao"))
                        lt = Trim(ds.Tables("enderecos").Rows(i).Item("tipologradouro"))
                        lt = lt & " " & Trim(ds.Tables("enderecos").Rows(i).Item("logradouro"))
                        lt = lt & " " & Trim(ds.Tables("enderecos").Rows(i).Item("numero"))
                        lt = lt & " " & Trim(ds.Tables("enderecos").Rows(i).Item("complemento"))
                        lt = lt & " " & Trim(ds.Tables("enderecos").Rows(i).Item("bairro"))
                        lt = lt & " " & Trim(ds.Tables("enderecos").Rows(i).Item("cidade"))
                        lt = lt & " " & Trim(ds.Tables("enderecos").Rows(i).Item("estado"))
                        lt = lt & " " & Trim(ds.Tables("enderecos").Rows(i).Item("cep"))
                        ' The address parts are joined with single spaces in a fixed order (type,
                        ' street, number, complement, district, city, state, postal code). Only
                        ' the outer spaces are trimmed, so an empty part in the middle leaves two
                        ' spaces in its place.
                        .Item("descricao") = Trim(lt)
                    End With
                End If
            Next
        End If
        If chkTelefones.Checked Then
            lt = ""
            ' All phones are joined into one line with two spaces after each entry. For example,
            ' rows ("RES", "1111") and ("CEL", "2222") give "RES: 1111  CEL: 2222" after the final
            ' Trim.
            For i = 0 To ds.Tables("fones").Rows.Count - 1
                lt = lt & ds.Tables("fones").Rows(i).Item("descricao") & ": " & ds.Tables("fones").Rows(i).Item("telefone") & "  "
            Next
            ' A TELEFONES row is added only when there was at least one phone row.
            If lt <> "" Then
                dsRel.contatos.Rows.Add()
                Dim drContatos As DataRow
                drContatos = dsRel.contatos.Rows(dsRel.contatos.Rows.Count - 1)
                With drContatos
                    .Item("literal") = "TELEFONES"
                    .Item("descricao") = Trim(lt)
                End With
            End If
        End If
        If Not optInternetNao.Checked Then
            For i = 0 To ds.Tables("internet").Rows.Count - 1
                ' This uses the same precedence as the address filter: default entries only, or
                ' every entry when the all option is selected.
                If optInternetPadrao.Checked And ds.Tables("internet").Rows(i).Item("padrao") = "S" Or optInternetTodos.Checked Then
                    dsRel.contatos.Rows.Add()
                    Dim drContatos As DataRow
                    drContatos = dsRel.contatos.Rows(dsRel.contatos.Rows.Count - 1)
                    With drContatos
                        .Item("literal") = ds.Tables("internet").Rows(i).Item("descricao")
                        .Item("descricao") = ds.Tables("internet").Rows(i).Item("internet")
                    End With
                End If
            Next
        End If

        '------------------------------------------------------------------------------------------------------
        '-------------------------------------------------- Carga para relatorio PARCELAS ------------------------
        '------------------------------------------------------------------------------------------------------
        If DsetOutros.impressao_proposta_fatura.Rows.Count = 0 Then
            If chkParcelas.Checked Then

                For i = 0 To ds.Tables("parcelas").Rows.Count - 1
                    dsRel.parcelas.Rows.Add()
                    Dim drParcelas As DataRow
                    drParcelas = dsRel.parcelas.Rows(dsRel.parcelas.Rows.Count - 1)
                    With drParcelas
                        .Item("parcela") = ds.Tables("parcelas").Rows(i).Item("nparcela")
                        .Item("vencimento") = formatdatenull(ds.Tables("parcelas").Rows(i).Item("vencimento"))
                        ' The "###,###,##0.00" pattern always shows two decimals and at least one
                        ' integer digit, using the current culture's separators, for example
                        ' 1234.5 becomes "1,234.50" in an en-US culture.
                        .Item("valor") = Format(ds.Tables("parcelas").Rows(i).Item("valor"), "###,###,##0.00")

                        ' With the default "N", neither the bank nor the card branch of the Select
                        ' matches, so a parcel with formapag 0 gets an empty payment form and
                        ' empty details.
                        Dim wTipoDado As String = "N"

                        .Item("forma") = ""
                        If ds.Tables("parcelas").Rows(i).Item("formapag") <> 0 Then
                            ' The payment method's code is looked up twice in apoioformapag: once
                            ' for its description and once for its data type, which chooses the
                            ' detail block below.
                            .Item("forma") = find_dataset(ds.Tables("apoioformapag"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("formapag"))
                            wTipoDado = find_dataset(ds.Tables("apoioformapag"), "codigo", "tipodedado", ds.Tables("parcelas").Rows(i).Item("formapag"))
                        End If
                        ' sTmp is cleared for each parcel so details from one parcel never reach
                        ' the next.
                        sTmp = ""

                        Select Case wTipoDado


                            ' Type "B" builds bank details. Each non-empty part is added with " -
                            ' " only when something comes before it. For example, with no bank,
                            ' agency "0123" and account "4567", the result is "Agência: 0123 -
                            ' Conta: 4567".
                            Case "B"
                                ' A bank code of 0 means no bank name, and the later parts then
                                ' start the text without a leading separator.
                                If ds.Tables("parcelas").Rows(i).Item("codbanco") <> 0 Then
                                    sTmp = "Banco: " & Trim(find_dataset(ds.Tables("apoiobanco"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("codbanco")))
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("agencia")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("agencia")) <> "" Then
                                        If Trim(sTmp) <> "" Then
                                            sTmp = sTmp & " - Agência: " & Trim(ds.Tables("parcelas").Rows(i).Item("agencia"))
                                        Else
                                            sTmp = "Agência: " & Trim(ds.Tables("parcelas").Rows(i).Item("agencia"))
                                        End If
                                    End If
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("conta")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("conta")) <> "" Then
                                        If Trim(sTmp) <> "" Then
                                            sTmp = sTmp & " - Conta: " & Trim(ds.Tables("parcelas").Rows(i).Item("conta"))
                                        Else
                                            sTmp = "Conta: " & Trim(ds.Tables("parcelas").Rows(i).Item("conta"))
                                        End If
                                    End If

                                End If
                                ' The payer's CPF/CNPJ is the last bank detail. The IsDBNull check
                                ' runs first because Trim is in a nested If, so a null value is
                                ' never trimmed.
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("cpfcnpj")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj")) <> "" Then
                                        If Trim(sTmp) <> "" Then
                                            sTmp = sTmp & " - CPF/CNPJ: " & Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj"))
                                        Else
                                            sTmp = "CPF/CNPJ: " & Trim(ds.Tables("parcelas").Rows(i).Item("cpfcnpj"))
                                        End If
                                    End If

                                End If
                            ' Type "C" builds card details the same way: brand, card number,
                            ' expiry date and notes, joined by " - " in that order.
                            Case "C"
                                If ds.Tables("parcelas").Rows(i).Item("codbandeira") <> 0 Then
                                    sTmp = "Bandeira: " & Trim(find_dataset(ds.Tables("apoiobandeiracartao"), "codigo", "descricao", ds.Tables("parcelas").Rows(i).Item("codbandeira")))
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("ncartao")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("ncartao")) <> "" Then
                                        If Trim(sTmp) <> "" Then
                                            sTmp = sTmp & " - Nº Cartão: " & Trim(ds.Tables("parcelas").Rows(i).Item("ncartao"))
                                        Else
                                            sTmp = "Nº Cartão: " & Trim(ds.Tables("parcelas").Rows(i).Item("ncartao"))
                                        End If
                                    End If
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("validadecartao")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao")) <> "" Then
                                        If Trim(sTmp) <> "" Then
                                            sTmp = sTmp & " - Validade: " & Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao"))
                                        Else
                                            sTmp = "Validade: " & Trim(ds.Tables("parcelas").Rows(i).Item("validadecartao"))
                                        End If
                                    End If
                                End If
                                If Not IsDBNull(ds.Tables("parcelas").Rows(i).Item("obscartao")) Then
                                    If Trim(ds.Tables("parcelas").Rows(i).Item("obscartao")) <> "" Then
                                        If Trim(sTmp) <> "" Then
                                            sTmp = sTmp & " - Obs: " & Trim(ds.Tables("parcelas").Rows(i).Item("obscartao"))
                                        Else
                                            sTmp = "Obs: " & Trim(ds.Tables("parcelas").Rows(i).Item("obscartao"))
                                        End If
                                    End If
                                End If

                        End Select
                        ' The finished detail text goes into the banco column for both bank and
                        ' card payments, and stays empty for other types.
                        .Item("banco") = sTmp
                    End With
                Next
            End If

            ' Premium and commission blocks are skipped for movement types 3 and 4.
            If ds.Tables("seg_proposta").Rows(0).Item("tipomovimento") <> 3 And ds.Tables("seg_proposta").Rows(0).Item("tipomovimento") <> 4 Then
                If chkPremios.Checked Then
                    Dim drPremio As DataRow
                    dsRel.premios.Rows.Add()
                    drPremio = dsRel.premios.Rows(0)
                    With drPremio
                        .Item("premioliquido") = Format(ds.Tables("seg_proposta").Rows(0).Item("premioliquido"), "###,###,##0.00")
                        .Item("ca") = Format(ds.Tables("seg_proposta").Rows(0).Item("ca"), "###,###,##0.00")
                        .Item("adicional") = Format(ds.Tables("seg_proposta").Rows(0).Item("adicional"), "###,###,##0.00")
                        .Item("iof") = Format(ds.Tables("seg_proposta").Rows(0).Item("iof"), "###,###,##0.00")
                        Dim totPremio As Double = 0
                        ' The total adds the four components as Doubles before formatting. For
                        ' example, 1000 + 20 + 5 + 75.38 gives 1100.38, shown as "1,100.38".
                        totPremio = totPremio + ds.Tables("seg_proposta").Rows(0).Item("premioliquido")
                        totPremio = totPremio + ds.Tables("seg_proposta").Rows(0).Item("ca")
                        totPremio = totPremio + ds.Tables("seg_proposta").Rows(0).Item("adicional")
                        totPremio = totPremio + ds.Tables("seg_proposta").Rows(0).Item("iof")
                        .Item("premiototal") = Format(totPremio, "###,###,##0.00")
                    End With
                End If
                If chkComissoes.Checked Then
                    Dim drComissao As DataRow
                    dsRel.comissoes.Rows.Add()
                    drComissao = dsRel.comissoes.Rows(0)
                    With drComissao
                        .Item("desccorretor") = Format(ds.Tables("seg_proposta").Rows(0).Item("desccorretor"), "###,###,##0.00")
                        .Item("comissaotrab") = Format(ds.Tables("seg_proposta").Rows(0).Item("comissaotrab"), "###,###,##0.00")
                        .Item("impostoretido") = Format(ds.Tables("seg_proposta").Rows(0).Item("impostoretido"), "###,###,##0.00")
                        ' The installment count is copied unformatted, and every other commission
                        ' field is formatted as currency.
                        .Item("qtdparccomissao") = ds.Tables("seg_proposta").Rows(0).Item("qtdparccomissao")
                        ' The total commission comes from the form-level wn_comissaototal and is
                        ' not computed in this method.
                        .Item("comissaototal") = Format(wn_comissaototal, "###,###,##0.00")
                    End With
                End If
            End If
        Else
            If chkParcelas.Checked Then
                For i = 0 To ds.Tables("parcelas").Rows.Count - 1
                    ' In the invoice branch, only parcels of the current invoice are listed.
                    If ds.Tables("parcelas").Rows(i).Item("chavefatura") = wn_chavefatura Then
                        dsRel.parcelas.Rows.Add()
                        Dim drParcelas As DataRow
                        drParcelas = dsRel.parcelas.Rows(dsRel.parcelas.Rows.Count - 1)
                        With drParcelas
                            .Item("parcela") = ds.Tables("parcelas").Rows(i).Item("nparcela")
                            .Item("vencimento") = formatdatenull(ds.Tables("parcelas").Rows(i).Item("vencimento"))
                            .Item("valor") = Format(ds.Tables("parcelas").Rows(i).Item("valor"), "###,###,##0.00")
                            If ds.Tables("parcelas").Rows(i).Item("formapag") <> 0 Then
                                ' A linear search over apoioformapag stops at the first code that
                                ' matches. If no code matches, forma is not set for that row.
                                For J = 0 To ds.Tables("apoioformapag").Rows.Count - 1
                                    If ds.Tables("apoioformapag").Rows(J).Item("codigo") = ds.Tables("parcelas").Rows(i).Item("formapag") Then
                                        .Item("forma") = ds.Tables("apoioformapag").Rows(J).Item("descricao")
                                        Exit For
                                    End If
                                Next
                            Else
                                ' Unlike the non-invoice branch, where forma is left empty, a
                                ' formapag of 0 here prints "INDEFINIDO".
                                .Item("forma") = "INDEFINIDO"
                            End If

                        End With
                    End If
                Next

            End If
            ' A Decimal accumulator holds the sum of the invoice's commission values for the TOTAL
            ' row below.
            Dim wn_total As Decimal = 0
            If chkComissoes.Checked Then


                For i = 0 To ds.Tables("comissoes").Rows.Count - 1
                    ' Only commissions of the current invoice are listed. The data column goes to
                    ' the report's vencimento column.
                    If ds.Tables("comissoes").Rows(i).Item("chavefatura") = wn_chavefatura Then
                        dsRel.comissoespessoas.Rows.Add()
                        Dim drComissao As DataRow
                        drComissao = dsRel.comissoespessoas.Rows(dsRel.comissoespessoas.Rows.Count - 1)
                        With drComissao
                            .Item("parcela") = ds.Tables("comissoes").Rows(i).Item("nparcela")
                            .Item("vencimento") = formatdatenull(ds.Tables("comissoes").Rows(i).Item("data"))
                            .Item("valor") = Format(ds.Tables("comissoes").Rows(i).Item("valor"), "###,###,##0.00")
                            wn_total = wn_total + ds.Tables("comissoes").Rows(i).Item("valor")
                        End With
                    End If
                Next
                ' The total row is added only when the sum is above zero. No matching commissions
                ' or a sum of zero or less prints no TOTAL line. "TOTAL" goes in the
                ' vencimento column and parcela stays empty.
                If wn_total > 0 Then
                    dsRel.comissoespessoas.Rows.Add()
                    Dim drComissao As DataRow
                    drComissao = dsRel.comissoespessoas.Rows(dsRel.comissoespessoas.Rows.Count - 1)
                    With drComissao
                        .Item("vencimento") = "TOTAL"
                        .Item("valor") = Format(wn_total, "###,###,##0.00")
                    End With
                End If

            End If

        End If


        '-------------------------------------------------- Carga para relatorio EXTRA PROPOSTA----------------------------
        '------------------------------------------------------------------------------------------------------

        If chkExtraProposta.Checked Then

            ' Each extra cover field becomes one row. A tipodado of "T" prints the text, and any
            ' other type prints the date field through formatdatenull.
            For i = 0 To ds.Tables("camposcapa").Rows.Count - 1
                dsRel.extraproposta.Rows.Add()
                Dim drExtraProposta As DataRow
                drExtraProposta = dsRel.extraproposta.Rows(dsRel.extraproposta.Rows.Count - 1)
                With drExtraProposta
                    .Item("literal") = ds.Tables("camposcapa").Rows(i).Item("literal")
                    If ds.Tables("camposcapa").Rows(i).Item("tipodado") = "T" Then
                        .Item("descricao") = ds.Tables("camposcapa").Rows(i).Item("descricao")
                    Else
                        .Item("descricao") = formatdatenull(ds.Tables("camposcapa").Rows(i).Item("data"))
                    End If

                End With
            Next

        End If
        '-------------------------------------------------- Carga para relatorio OBSERVAÇÕES------------------------------
        '------------------------------------------------------------------------------------------------------

        If chkObsProposta.Checked Then
            ' AndAlso stops before Trim when obs is null. Notes that are blank after trimming add
            ' no row, so the notes section is left empty.
            If Not IsDBNull(ds.Tables("seg_proposta").Rows(0).Item("obs")) AndAlso Trim(ds.Tables("seg_proposta").Rows(0).Item("obs")) <> "" Then
                Dim drObs As DataRow
                dsRel.obsproposta.Rows.Add()
                drObs = dsRel.obsproposta.Rows(0)
                drObs.Item("descricao") = ds.Tables("seg_proposta").Rows(0).Item("obs")
            End If
        End If


        '-------------------------------------------------- Carga para relatorio itens    ------------------------------
        '------------------------------------------------------------------------------------------------------

        For i = 0 To ds.Tables("itens").Rows.Count - 1
            ' The print flag is read from DsetOutros.impressao_proposta at the same index i as the
            ' item, so that table must list the items in the same order, with at least as many
            ' rows as itens.
            If DsetOutros.impressao_proposta.Rows(i).Item("imprimir") = True Then
                Dim drItem As DataRow
                dsRel.itensre.Rows.Add()
                drItem = dsRel.itensre.Rows(dsRel.itensre.Rows.Count - 1)
                With drItem
                    .Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                    ' Each item's heading is "ITEM Nº " followed by its number, and chaveitem
                    ' links the item to its coverage, clause, extra-field and note rows.
                    .Item("nitem") = "ITEM Nº " & ds.Tables("itens").Rows(i).Item("nitem")
                    ' numero and complement go through ToString, so a null there adds an empty
                    ' part. Street type and street name are passed to Trim directly.
                    .Item("descricao") = Trim(Trim(ds.Tables("itens").Rows(i).Item("tipologradouro")) & " " & Trim(ds.Tables("itens").Rows(i).Item("logradouro")) & " " & _
                                        Trim(ds.Tables("itens").Rows(i).Item("numero").ToString()) & " " & Trim(ds.Tables("itens").Rows(i).Item("complemento").ToString()))
                    If chkSinistro.Checked Then
                        nSinistros = 0
                        ' Claims are counted by going through every itens_sinistro row and
                        ' matching chaveitem. For example, two matching rows append a new line
                        ' "Qtd.Sinistros: 2", and zero matches appends nothing.
                        For y = 0 To ds.Tables("itens_sinistro").Rows.Count - 1
                            If ds.Tables("itens_sinistro").Rows(y).Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem") Then
                                nSinistros = nSinistros + 1

                            End If
                        Next
                        If nSinistros <> 0 Then
                            .Item("descricao") = .Item("descricao") & vbCrLf & "Qtd.Sinistros: " & nSinistros
                        End If
                    End If
                    .Item("ci") = ds.Tables("itens").Rows(i).Item("ci")

                End With
            End If


        Next

        '-------------------------------------------------- Carga para relatorio - COBERTURAS------------------------------
        '------------------------------------------------------------------------------------------------------
        If chkCoberturas.Checked Then
            ' Every coverage row is copied with its chaveitem so the report can place it under the
            ' matching item.
            For i = 0 To ds.Tables("coberturas").Rows.Count - 1
                Dim drCoberturas As DataRow
                dsRel.coberturasr.Rows.Add()
                drCoberturas = dsRel.coberturasr.Rows(dsRel.coberturasr.Rows.Count - 1)
                With drCoberturas
                    .Item("chaveitem") = ds.Tables("coberturas").Rows(i).Item("chaveitem")
                    .Item("descricao") = ds.Tables("coberturas").Rows(i).Item("descr")
                    .Item("valorsegurado") = Format(ds.Tables("coberturas").Rows(i).Item("valorsegurado"), "###,###,##0.00")
                    ' A null standard deductible prints as a formatted zero ("0.00") instead of
                    ' empty.
                    If IsDBNull(ds.Tables("coberturas").Rows(i).Item("franquiapadrao")) Then
                        .Item("franquiapadrao") = Format(0, "###,###,##0.00")
                    Else
                        .Item("franquiapadrao") = Format(ds.Tables("coberturas").Rows(i).Item("franquiapadrao"), "###,###,##0.00")
                    End If
                End With
            Next
        End If
        '-------------------------------------------------- Carga para relatorio - CLAUSULAS------------------------------
        '------------------------------------------------------------------------------------------------------
        If chkClausulas.Checked Then
            lt = ""
            Dim wItem As Double = 0
            ' With no clauses, the jump goes straight past this section to the extra-item section.
            If ds.Tables("clausulas").Rows.Count = 0 Then GoTo SAI_CLAUSULAS

            ' Clauses are grouped by consecutive chaveitem values, so the rows are expected to
            ' arrive sorted by item. A key that appears again after a different one starts a
            ' second row for that item.
            wItem = ds.Tables("clausulas").Rows(0).Item("chaveitem")
            lt = ""
            For i = 0 To ds.Tables("clausulas").Rows.Count - 1
                ' Clauses with the same key are added to one text, each followed by "; ". For
                ' example, keys 1, 1, 2 with texts A, B, C give (1, "A; B;") and (2, "C;") after
                ' Trim.
                If wItem = ds.Tables("clausulas").Rows(i).Item("chaveitem") Then
                    lt = lt & ds.Tables("clausulas").Rows(i).Item("descr") & "; "
                Else
                    Dim drClausulas As DataRow
                    ' When the key changes, the group collected for the previous key is written
                    ' out before the new group starts.
                    dsRel.clausulasr.Rows.Add()
                    drClausulas = dsRel.clausulasr.Rows(dsRel.clausulasr.Rows.Count - 1)
                    With drClausulas
                        .Item("chaveitem") = wItem
                        .Item("descricao") = Trim(lt)
                    End With

                    ' The new group starts with the current clause, so no clause is lost when the
                    ' key changes.
                    wItem = ds.Tables("clausulas").Rows(i).Item("chaveitem")
                    lt = ""
                    lt = lt & ds.Tables("clausulas").Rows(i).Item("descr") & "; "

                End If


            Next
            ' The last group is written out after the loop, because no key change follows it.
            If lt <> "" Then
                Dim drClausulas As DataRow
                dsRel.clausulasr.Rows.Add()
                drClausulas = dsRel.clausulasr.Rows(dsRel.clausulasr.Rows.Count - 1)
                With drClausulas
                    .Item("chaveitem") = wItem
                    .Item("descricao") = Trim(lt)
                End With
            End If
        End If
' The jump target for the case with no clauses. Every section after it still runs.
SAI_CLAUSULAS:
        '-------------------------------------------------- Carga para itens  - EXTRA ITENS------------------------------
        '------------------------------------------------------------------------------------------------------
        If chkExtraItem.Checked Then

            ' Item-level extra fields follow the same "T" text or date rule as the cover extras,
            ' with chaveitem added.
            For i = 0 To ds.Tables("campositem").Rows.Count - 1
                Dim drExtraItem As DataRow
                dsRel.extraitemr.Rows.Add()
                drExtraItem = dsRel.extraitemr.Rows(dsRel.extraitemr.Rows.Count - 1)
                With drExtraItem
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
        '-------------------------------------------------- Carga para relatorio  - OBS itens------------------------------
        '------------------------------------------------------------------------------------------------------
        If chkObsItem.Checked Then

            For i = 0 To ds.Tables("itens").Rows.Count - 1
                ' Only items with a non-blank note get a row. AndAlso keeps Trim from being called
                ' on a null note.
                If Not IsDBNull(ds.Tables("itens").Rows(i).Item("obsitem")) AndAlso Trim(ds.Tables("itens").Rows(i).Item("obsitem")) <> "" Then

                    Dim drOItem As DataRow
                    dsRel.obsitemr.Rows.Add()
                    drOItem = dsRel.obsitemr.Rows(dsRel.obsitemr.Rows.Count - 1)
                    With drOItem
                        .Item("chaveitem") = ds.Tables("itens").Rows(i).Item("chaveitem")
                        .Item("descricao") = ds.Tables("itens").Rows(i).Item("obsitem")
                    End With
                End If
            Next

        End If
        '-------------------------------------------------- Carga para relatorio  - ASSINATURA------------------------------
        '------------------------------------------------------------------------------------------------------
        Dim drAssina As DataRow
        ' The signature row is always filled. Whether it prints depends on the footer check in the
        ' print step.
        dsRel.assina.Rows.Add()
        drAssina = dsRel.assina.Rows(dsRel.assina.Rows.Count - 1)

        With drAssina

            ' The place is the city from the parametros table, and the date is the current day.
            .Item("local") = ds.Tables("parametros").Rows(0).Item("cidade")
            .Item("data") = formatdate(Today)
            ' The insured's name is printed under the signature line, or a generic caption when
            ' that option is not selected.
            If optAssinaSegurado.Checked Then
                .Item("cliente") = ds.Tables("clientes").Rows(0).Item("nome")
            Else
                .Item("cliente") = "Assinatura do Segurado/Representante Legal"
            End If
        End With
        '-------------------------------------------------- iniciar relatorio ------------------------------
        '----------------------------------------------------------------------------------------------------
        If DsetOutros.impressao_proposta_fatura.Rows.Count = 0 Then
            Dim rpt As New rptPropostaRE
            Try
                ' A logo that can't be loaded is ignored, and the report prints without an image.
                rpt.pctLogo.Image = New Bitmap(logo_relatorio)
            Catch ex As Exception

            End Try

            rpt.lblTitulo.Text = Trim(txtTitulo.Text)
            rpt.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")
            If chkCor.Checked Then
                ' With the colour checkbox ticked, the shaded rows and cells named here are set to
                ' transparent.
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
                rpt.XrTableRow33.BackColor = Color.Transparent
                rpt.XrTableRow35.BackColor = Color.Transparent
                rpt.XrTableRow29.BackColor = Color.Transparent
                rpt.XrTableRow42.BackColor = Color.Transparent
                rpt.XrTableRow26.BackColor = Color.Transparent
                rpt.XrTableCell28.BackColor = Color.Transparent
                rpt.XrTableCell84.BackColor = Color.Transparent
                rpt.XrTableCell109.BackColor = Color.Transparent


            End If
            ' The document column label matches the CPF/CNPJ value chosen for the cover.
            If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
                rpt.XrTableCell48.Text = "CPF"
            Else
                rpt.XrTableCell48.Text = "CNPJ"
            End If

            ' The folder-number label is shown only when numeropasta had text. Otherwise it is
            ' cleared.
            If sPasta <> "" Then
                rpt.XrLabel1.Text = "Número da Pasta: " & sPasta
            Else
                rpt.XrLabel1.Text = ""
            End If
            If Not chkAssina.Checked Then
                ' Disposing the report footer before printing removes the signature band from the
                ' output.
                rpt.ReportFooter.Dispose()
            End If

            ' The header text ends with "Página:".
            rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"

            ' The whole report dataset is bound at once, so every table filled above is available
            ' to the report bands.
            rpt.DataSource = dsRel

            ' Print sends the report straight to the printer, and the logo bitmap and the report
            ' are disposed only after it returns.
            rpt.Print()
            If rpt.pctLogo.Image IsNot Nothing Then rpt.pctLogo.Image.Dispose()
            rpt.Dispose()
        Else
            ' The invoice report repeats the same setup steps for the invoice layout.
            Dim rpt As New rptPropostaREFatura
            Try
                rpt.pctLogo.Image = New Bitmap(logo_relatorio)
            Catch ex As Exception

            End Try

            rpt.lblTitulo.Text = Trim(txtTitulo.Text)
            rpt.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")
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
                rpt.XrTableRow33.BackColor = Color.Transparent
                rpt.XrTableRow35.BackColor = Color.Transparent
                rpt.XrTableRow29.BackColor = Color.Transparent
                rpt.XrTableRow42.BackColor = Color.Transparent
                rpt.XrTableRow26.BackColor = Color.Transparent
                ' This layout has two more rows (XrTableRow50 and XrTableRow51) whose background
                ' is also cleared.
                rpt.XrTableRow50.BackColor = Color.Transparent
                rpt.XrTableRow51.BackColor = Color.Transparent
                rpt.XrTableCell28.BackColor = Color.Transparent
                rpt.XrTableCell84.BackColor = Color.Transparent
                rpt.XrTableCell109.BackColor = Color.Transparent


            End If
            If ds.Tables("clientes").Rows(0).Item("pessoa") = "F" Then
                rpt.XrTableCell48.Text = "CPF"
            Else
                rpt.XrTableCell48.Text = "CNPJ"
            End If

            If sPasta <> "" Then
                rpt.XrLabel1.Text = "Número da Pasta: " & sPasta
            Else
                rpt.XrLabel1.Text = ""
            End If
            If Not chkAssina.Checked Then
                rpt.ReportFooter.Dispose()
            End If

            rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"

            rpt.DataSource = dsRel

            rpt.Print()
            If rpt.pctLogo.Image IsNot Nothing Then rpt.pctLogo.Image.Dispose()
            rpt.Dispose()
        End If
        ' The only value returned is True. Failures surface as exceptions instead of a False
        ' result.
        Return True
    End Function


End Class
