' Loads an insurance claim form for one vehicle item from an OLE DB database into datasets and
' on-screen controls. carrega_combos opens the shared connection, fills the "cabec" header row,
' the lookup lists and, when editing an existing claim, the claim and loss records, then closes
' the connection and copies loss values onto the coverage rows. carrega_cabec and carrega_processo
' then read row 0 of "cabec" and "sinistro", so they depend on carrega_combos having run first.
' The cancel handler closes the form, asking for confirmation unless the form was opened for
' consultation.
Imports System.Data.OleDb
Partial Public Class frmAberturaSinistro
    Inherits System.Windows.Forms.Form

    Function carrega_combos()

        ' Column list for the header query, keyed by item; it carries the policy, vehicle, insurer
        ' and client fields that carrega_cabec and the phone lookup read back by these names.
        Dim wc_auxselect As String = "seg_pasta.codramo as ramosinistro,seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta,seg_proposta.napolice,seg_proposta.nendosso," & _
                        "seg_itensauto.nitem,seg_itensauto.bonus,seg_itensauto.vlfranquia,seg_itensauto.descr,seg_itensauto.anofab,seg_itensauto.anomod,seg_itensauto.portas," & _
                        "seg_itensauto.placa,seg_itensauto.chassi,seg_itensauto.zerovf,seguradoras.descricao,clientes.nome,clientes.codcli,clientes.nascimento,clientes.ecivil,clientes.sexo," & _
                        "clientes.numerocnh,clientes.validadecnh,clientes.categoriacnh,clientes.pessoa,clientes.numdoc,clientes.datadoc,clientes.orgaodoc,clientes.cpf"
        Dim cmdCabec As New OleDbCommand
        cmdCabec.Connection = cn
        cmdCabec.CommandText = "select " & wc_auxselect & " " & _
                        "from (((seg_itensauto inner join seg_proposta on seg_itensauto.chaveproposta=seg_proposta.chaveproposta) " & _
                        "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes " & _
                        "on seg_pasta.codcli=clientes.codcli) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg " & _
                        "where seg_itensauto.chaveitem=@pchaveitem"
        ' OleDb binds parameters by position, so this single parameter feeds @pchaveitem.
        cmdCabec.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmdCabec.Parameters.Item("pchaveitem").Value = wn_chaveitemsinistro

        Dim cmdFones As New OleDbCommand
        Dim daux As OleDbDataAdapter

        cmdFones.Connection = cn
        cmdFones.CommandText = "select apoiofone.descricao,fonescliente.telefone from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where codcli=@pcodcli"
        ' The client code is set only after the header row is loaded, because it comes from that
        ' row.
        cmdFones.Parameters.Add("pcodcli", OleDbType.Integer)

        ' All adapters below run on this one connection, which is closed after the phone list
        ' is loaded or when any step fails.
        Dim i As Integer
        abrir_cn()
        Try
        daux = New OleDbDataAdapter(cmdCabec)
        ' If the item key matches no row, the Rows(0) reads below throw, and the Finally block
        ' still closes the connection.
        daux.Fill(ds.Tables("cabec"))

        'carrega coberturas
        Me.CoberturasTableAdapter.Connection = cn
        ' Coverages are filtered by the header's ramo code and the claim item key.
        Me.CoberturasTableAdapter.Fill(Me.DsSinistro.coberturas, ds.Tables("cabec").Rows(0).Item("ramosinistro"), wn_chaveitemsinistro)
        'carrega status sinistro
        Me.ApoiostatussinistroTableAdapter.Connection = cn
        Me.ApoiostatussinistroTableAdapter.Fill(Me.DsSinistro.apoiostatussinistro)
        ' Status and nature start on their first list entry; carrega_processo overrides both when
        ' an existing claim is loaded.
        Me.cmbStatus.ItemIndex = 0

        Me.Sinistro_naturezaTableAdapter.Connection = cn
        Me.Sinistro_naturezaTableAdapter.Fill_tiporamo(Me.DsSinistro.sinistro_natureza, stRamo.tiporamo)
        Me.cmbNatureza.ItemIndex = 0

        Me.ApoiorelacaoTableAdapter.Connection = cn
        Me.ApoiorelacaoTableAdapter.Fill(Me.DsetApoio.apoiorelacao)
        ' A sentinel row with code 0 is appended so that EditValue 0 selects "O PRÓPRIO" as the
        ' default relation.
        Me.DsetApoio.apoiorelacao.Rows.Add()
        Me.DsetApoio.apoiorelacao.Rows(Me.DsetApoio.apoiorelacao.Rows.Count - 1).Item("codigo") = 0
        Me.DsetApoio.apoiorelacao.Rows(Me.DsetApoio.apoiorelacao.Rows.Count - 1).Item("descricao") = "O PRÓPRIO"
        Me.cmbRelacao.EditValue = 0

        Me.ApoioecivilTableAdapter.Connection = cn
        Me.ApoioecivilTableAdapter.Fill(Me.DsetApoio.apoioecivil)
        ' Marital status defaults to the first loaded row's code, which requires the table to have
        ' at least one row.
        Me.cmbEcivil.EditValue = Me.DsetApoio.apoioecivil.Rows(0).Item("codigo")

        Me.ApoioenderecoTableAdapter.Connection = cn
        Me.ApoioenderecoTableAdapter.Fill(Me.DsetApoio.apoioendereco)

        Me.Oficinas_sinistroTableAdapter.Connection = cn
        Me.Oficinas_sinistroTableAdapter.Fill(Me.DsSinistro.oficinas_sinistro)
        ' Same sentinel pattern: workshop key 0 means "NÃO INFORMADO" and is preselected.
        Me.DsSinistro.oficinas_sinistro.Rows.Add()
        Me.DsSinistro.oficinas_sinistro.Rows(Me.DsSinistro.oficinas_sinistro.Rows.Count - 1).Item("chaveoficina") = 0
        Me.DsSinistro.oficinas_sinistro.Rows(Me.DsSinistro.oficinas_sinistro.Rows.Count - 1).Item("nomeoficina") = "NÃO INFORMADO"
        Me.cmbOficinas.EditValue = 0

        ' Only operation "A" loads an existing claim, its third parties and its per-coverage
        ' losses by wn_chavesinistro, filling the "sinistro" and "prejuizo" tables that later code
        ' reads.
        If wc_auxoperacao = "A" Then
            carrega_tabela_pint("sinistro", "sinistro_processo", "chavesinistro", ds, "chavesinistro", wn_chavesinistro)
            Me.Sinistro_terceiros1TableAdapter.Connection = cn
            Me.Sinistro_terceiros1TableAdapter.Fill(Me.DsSinistro.sinistro_terceiros1, wn_chavesinistro)
            carrega_tabela_pint("prejuizo", "sinistro_prejuizo", "chavesinistro", ds, "chavesinistro", wn_chavesinistro)
        End If

        'carrega fones do cliente
        wc_fones = ""
        ' Phones are collected only for person type "F"; for any other type wc_fones stays empty.
        If ds.Tables("cabec").Rows(0).Item("pessoa") = "F" Then
            cmdFones.Parameters.Item("pcodcli").Value = ds.Tables("cabec").Rows(0).Item("codcli")
            ' The table is cleared first so repeated loads do not pile up rows from earlier calls.
            ds.Tables("fones").Clear()
            daux = New OleDbDataAdapter(cmdFones)
            daux.Fill(ds.Tables("fones"))

            For i = 0 To ds.Tables("fones").Rows.Count - 1
                ' Each phone adds "description number" plus two spaces, e.g. "CEL 9999  RES 8888
                ' ", and Trim drops the trailing spaces.
                wc_fones = wc_fones & ds.Tables("fones").Rows(i).Item("descricao") & " " & ds.Tables("fones").Rows(i).Item("telefone") & "  "
            Next
            wc_fones = Trim(wc_fones)
            ' The joined phone text is cut to at most 100 characters.
            wc_fones = Mid(wc_fones, 1, 100)
        End If

        Finally
            cn.Close()
        End Try

        Dim y As Integer

        With Me.DsSinistro.coberturas

            ' Every coverage starts unaffected with zero deductible and loss, so coverages with no
            ' matching loss row keep these defaults.
            For i = 0 To .Rows.Count - 1
                Dim wdr As DataRow
                wdr = .Rows(i)
                wdr.Item("afetada") = False
                wdr.Item("franquia") = 0
                wdr.Item("prejuizo") = 0

                For y = 0 To ds.Tables("prejuizo").Rows.Count - 1
                    ' A loss row matches only when ramo, item and coverage keys all agree; if
                    ' several match, the last one wins.
                    If wdr.Item("codramo") = ds.Tables("prejuizo").Rows(y).Item("codramo") And wdr.Item("chaveitem") = ds.Tables("prejuizo").Rows(y).Item("chaveitem") And _
                    wdr.Item("chavecobertura") = ds.Tables("prejuizo").Rows(y).Item("chavecobertura") Then
                        ' The right-hand "=" is a comparison, so afetada becomes True only when
                        ' the loss row's sinistro flag equals 1.
                        wdr.Item("afetada") = ds.Tables("prejuizo").Rows(y).Item("sinistro") = 1
                        wdr.Item("franquia") = ds.Tables("prejuizo").Rows(y).Item("franquia")
                        wdr.Item("prejuizo") = ds.Tables("prejuizo").Rows(y).Item("prejuizo")
                    End If
                Next
                wdr = Nothing
            Next
        End With
        ' Always returns True; failures surface as exceptions instead.
        Return True
    End Function

    ''' <summary>
    ''' Copies header row 0 into the item frame and labels; it assumes carrega_combos has already
    ''' filled "cabec".
    ''' </summary>
    Function carrega_cabec()
        Dim wdr As DataRow
        wdr = ds.Tables("cabec").Rows(0)

        Me.fraItem.Text = wdr.Item("nome")
        Me.lblVigencia.Text = formatdate(wdr.Item("dtiniciovig")) & " a " & formatdate(wdr.Item("dtfinalvig"))
        Me.lblProposta.Text = wdr.Item("nproposta")
        Me.lblApolice.Text = wdr.Item("napolice")
        Me.lblEndosso.Text = wdr.Item("nendosso")
        Me.lblItem.Text = wdr.Item("nitem")
        Me.lblBonus.Text = "CL." & wdr.Item("bonus")
        Me.lblSeguradora.Text = wdr.Item("descricao")
        ' Two decimals with digit grouping, e.g. 1234.5 shows as 1,234.50 with the grouping and
        ' decimal separators of the current culture.
        Me.lblFranquia.Text = Format(wdr.Item("vlfranquia"), "###,##0.00")
        Me.lblVeiculo.Text = Trim(wdr.Item("descr")) & " " & wdr.Item("anofab") & " " & wdr.Item("anomod")
        ' Zero-kilometre vehicles get " 0 KM" appended to the description, model year and
        ' fabrication year.
        If wdr.Item("zerovf") = True Then
            Me.lblVeiculo.Text = Trim(Me.lblVeiculo.Text) & " 0 KM"
        End If
        Me.lblPlaca.Text = wdr.Item("placa")
        Me.lblChassi.Text = wdr.Item("chassi")
        wdr = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Fills the claim editors from row 0 of "sinistro", which exists only after an "A" load; only
    ''' the columns checked with IsDBNull are allowed to be null here.
    ''' </summary>
    Function carrega_processo()
        Dim wdr_aux As DataRow
        Dim wdr As DataRow
        wdr = ds.Tables("sinistro").Rows(0)
        Me.dteAviso.DateTime = wdr.Item("dtaviso")
        Me.txtAviso.Text = wdr.Item("avisosinistro")
        Me.txtVistoria.Text = wdr.Item("vistoriasinistro")
        Me.cmbNatureza.EditValue = wdr.Item("naturezasinistro")
        Me.cmbStatus.EditValue = wdr.Item("status")
        Me.dteData.DateTime = wdr.Item("dtsinistro")
        If IsDBNull(wdr.Item("horasinistro")) = False Then
            Me.timeSinistro.EditValue = wdr.Item("horasinistro")
        End If
        Me.txtNumeroBO.Text = wdr.Item("numerobo")
        Me.txtLocalBO.Text = wdr.Item("localbo")

        ' The single-letter codes map to option buttons; an unlisted value leaves every button in
        ' the group as it was.
        Select Case wdr.Item("optculpado")
            Case "S"
                Me.optCulpadoSegurado.Checked = True
            Case "T"
                Me.optCulpadoTerceiro.Checked = True
            Case "I"
                Me.optCulpadoIndefinido.Checked = True
        End Select

        Select Case wdr.Item("optguincho")
            Case "N"
                Me.optGuinchoNao.Checked = True
            Case "C"
                Me.optGuinchoCia.Checked = True
            Case "P"
                Me.optGuinchoParticular.Checked = True
        End Select

        ' The bonus impact is stored as 0, 1 or 2 and chooses one of three option buttons.
        Select Case wdr.Item("impactobonus")
            Case 0
                Me.optAPSegurado.Checked = True
            Case 1
                Me.optAPTerceiro.Checked = True
            Case 2
                Me.optSemIndenizacao.Checked = True
        End Select

        Me.txtLocalSinistro.Text = wdr.Item("localsinistro")
        Me.txtDescricaoSinistro.Text = wdr.Item("descrsinistro")
        Me.txtDanosSinistro.Text = wdr.Item("danossinistro")

        ' Relation code 0 selects the "O PRÓPRIO" sentinel row that carrega_combos added.
        Me.cmbRelacao.EditValue = wdr.Item("co_codrelacao")
        Me.txtCondutor.Text = wdr.Item("co_nome")
        Me.txtCNH.Text = wdr.Item("co_cnh")
        If IsDBNull(wdr.Item("co_validade")) = False Then
            Me.dteCNH.EditValue = wdr.Item("co_validade")
        End If
        Me.txtCategoria.Text = wdr.Item("co_categoria")
        If IsDBNull(wdr.Item("co_nascimento")) = False Then
            Me.dteNascimento.EditValue = wdr.Item("co_nascimento")
        End If
        Me.cmbEcivil.EditValue = wdr.Item("co_ecivil")
        ' Any value other than "M", including an empty one, checks the feminine option.
        If wdr.Item("co_sexo") = "M" Then
            Me.optMasculino.Checked = True
        Else
            Me.optFeminino.Checked = True
        End If
        Me.txtFonesCondutor.Text = wdr.Item("co_fones")

        ' Workshop code 0 selects the "NÃO INFORMADO" sentinel row.
        Me.cmbOficinas.EditValue = wdr.Item("codoficina")
        Me.txtContatoOficina.Text = wdr.Item("contatooficina")
        Me.txtObs.Text = wdr.Item("obssinistro")
        If IsDBNull(wdr.Item("numdoc")) = False Then
            Me.txtNumdoc.Text = wdr.Item("numdoc")
        End If
        If IsDBNull(wdr.Item("emissaorg")) = False Then
            Me.dteEmissaoRG.DateTime = wdr.Item("emissaorg")
        End If
        If IsDBNull(wdr.Item("orgaorg")) = False Then
            Me.txtOrgaodoc.Text = wdr.Item("orgaorg")
        End If
        If IsDBNull(wdr.Item("mskcpf")) = False Then
            Me.mskCPF.Text = wdr.Item("mskcpf").ToString
        End If

        ' A nonzero address type means the claim holds an address, which is rebuilt as one row in
        ' the client address table.
        If wdr.Item("codtipoendereco") <> 0 Then
            wdr_aux = Me.DsetCliente.enderecoscliente.NewRow
            ' The type description comes from the apoioendereco table filled in carrega_combos.
            wdr_aux.Item("tipoendereco") = find_dataset(Me.DsetApoio.apoioendereco, "codigo", "descricao", wdr.Item("codtipoendereco"))
            wdr_aux.Item("codtipoendereco") = wdr.Item("codtipoendereco")
            wdr_aux.Item("cep") = wdr.Item("cep")
            wdr_aux.Item("tipologradouro") = wdr.Item("tipologradouro")
            wdr_aux.Item("logradouro") = wdr.Item("logradouro")
            wdr_aux.Item("numero") = wdr.Item("numero")
            wdr_aux.Item("complemento") = wdr.Item("complemento")
            wdr_aux.Item("bairro") = wdr.Item("bairro")
            wdr_aux.Item("cidade") = wdr.Item("cidade")
            wdr_aux.Item("estado") = wdr.Item("estado")
            ' Parts are joined with single spaces, so an empty complement leaves a double space in
            ' the full address.
            wdr_aux.Item("endereco_completo") = wdr.Item("tipologradouro") & " " & wdr.Item("logradouro") & " " & wdr.Item("numero") & " " & wdr.Item("complemento") & " " & wdr.Item("bairro") & " " & wdr.Item("cidade") & " " & wdr.Item("estado") & " " & wdr.Item("cep")
            Me.DsetCliente.enderecoscliente.Rows.Add(wdr_aux)
        End If

        wdr = Nothing
        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Consultation mode has nothing to save and closes the form at once; otherwise the user
        ' must confirm leaving without saving.
        If wc_consultaproposta = "S" Then
            Me.Dispose()
        Else
            If MsgBox("Pode sair sem salvar ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
                Me.Dispose()
            End If
        End If
    End Sub


End Class
