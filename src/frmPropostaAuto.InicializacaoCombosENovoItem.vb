' Loads and prepares an auto insurance proposal form. On load, carrega_combos fills the lookup
' tables and the proposal's own rows from two connections. When the proposal key
' wn_auxchaveproposta is 0, it also creates a blank proposal, a first item and that item's default
' coverages and clauses. inicializacao_padrao then sets the dates, type and label for the
' operation chosen in wn_auxtipoproposta. The order matters: the blank proposal and item take
' their defaults from row 0 of lookup tables filled before them. inicializacao_padrao writes to
' proposal row 0, so it must run after that row exists.
Imports System.Data.OleDb

Partial Public Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

  Private Sub frmPropostaAuto_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

  End Sub

  ''' <summary>
  ''' wl_tabela_nova is set True here, but carrega_combos then overwrites it with the result of
  ''' verifica_tabela_FIPE. carrega_combos has to run first, because inicializacao_padrao reads and
  ''' writes proposal row 0, which it loads or creates.
  ''' </summary>
  Private Sub frmPropostaAuto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    wl_tabela_nova = True

    carrega_combos()

    inicializacao_padrao()

  End Sub

  ''' <summary>
  ''' Applies the operation mode to the label and to proposal row 0, which must already exist. The
  ''' label text set here replaces the description carrega_combos read from apoiooperacaoproposta.
  ''' The function always returns True.
  ''' </summary>
  Public Function inicializacao_padrao()
    GridView1.FocusedRowHandle = 0

    cmdSalvar.Enabled = True

    ' Modes 1 and 3 start a one-year term today with type 1. Mode 2 leaves the row untouched and,
    ' in consult mode "S", disables saving. Modes 4 to 6 prepare a renewal, an endorsement or a
    ' cancellation.
    Select Case wn_auxtipoproposta
      Case 1
        lblOperacao.Text = "Seguro Novo"

        With DsetPropostas.proposta.Rows(0)
          .Item("dtiniciovig") = Today
          ' The end date falls one year after today, on the same day and month.
          .Item("dtfinalvig") = Today.AddYears(1)
          .Item("dtemissao") = Today
          .Item("datacadastroproposta") = Today
          .Item("tipoproposta") = 1
        End With

      Case 2
        If wc_consultaproposta = "S" Then
          lblOperacao.Text = "Consulta"
          cmdSalvar.Enabled = False
        Else
          lblOperacao.Text = "Alteração"
        End If
      Case 3
        lblOperacao.Text = "Nova Proposta"
        With DsetPropostas.proposta.Rows(0)
          .Item("dtiniciovig") = Today
          .Item("dtfinalvig") = Today.AddYears(1)
          .Item("dtemissao") = Today
          .Item("datacadastroproposta") = Today
          .Item("tipoproposta") = 1
        End With
      Case 4
        lblOperacao.Text = "Renovação de Seguro"
        With DsetPropostas.proposta.Rows(0)
          ' The start is replaced before the end is computed, so the next line adds a year to the
          ' old end date. A term ending on day E becomes E to E plus one year. Swapping these two
          ' lines would leave the term unchanged.
          .Item("dtiniciovig") = .Item("dtfinalvig")
          .Item("dtfinalvig") = .Item("dtiniciovig").AddYears(1)
          .Item("dtemissao") = Today
          .Item("datacadastroproposta") = Today
          .Item("tipoproposta") = 2 'Renovação
          ' The proposal, policy and endorsement numbers are blanked so the renewal is not saved
          ' with the old policy's numbers.
          .Item("nproposta") = ""
          .Item("napolice") = ""
          .Item("nendosso") = ""
          .Item("cmpendosso") = ""
        End With
      Case 5
        lblOperacao.Text = "Endosso"
        With DsetPropostas.proposta.Rows(0)
          ' dtfinalvig is kept, so the endorsement runs from today to the existing end of the
          ' policy.
          .Item("dtiniciovig") = Today
          .Item("dtemissao") = Today
          .Item("datacadastroproposta") = Today
          .Item("tipoproposta") = 3 'Endoso tipo 03
          .Item("nproposta") = ""
          .Item("nendosso") = ""
        End With
      Case 6
        lblOperacao.Text = "Cancelamento"
        With DsetPropostas.proposta.Rows(0)
          ' As with an endorsement, only the start moves to today and the policy's end date stays.
          .Item("dtiniciovig") = Today
          .Item("dtemissao") = Today
          .Item("datacadastroproposta") = Today
          .Item("tipoproposta") = 4 'Endoso Cancelamento
          .Item("nproposta") = ""
          .Item("nendosso") = ""
        End With
    End Select

    lblNomeCliente.Text = stProposta.nomecliente

    ' The "d" format gives the short date pattern of the current culture.
    lblDataCadastro.Text = Format(DsetPropostas.proposta.Rows(0)("datacadastroproposta"), "d")

    Return True
  End Function

  ''' <summary>
  ''' Fuel types and the FIPE check use cnSuporte; everything else uses cn inside Try/Finally, so cn
  ''' is closed even when a fill throws. Each adapter is pointed at the shared open connection
  ''' before its Fill.
  ''' </summary>
  Public Function carrega_combos()
    cnSuporte.Open()

    Me.CombustivelTableAdapter.Connection = cnSuporte
    Me.CombustivelTableAdapter.Fill(DsetAuto.combustivel)

    'verifica se e necessario carregar a tabela FIPE, somente se for uma nova proposta
    wl_tabela_nova = verifica_tabela_FIPE()

    cnSuporte.Close()

    cn.Open()
    Try

    Me.ApoiooperacaopropostaTableAdapter.Connection = cn
    Me.ApoiooperacaopropostaTableAdapter.Fill(DsetApoio.apoiooperacaoproposta, wn_auxtipoproposta)

    ' Row 0 is read without a count check, so an operation code with no description row throws.
    ' The Finally still closes cn.
    lblOperacao.Text = DsetApoio.apoiooperacaoproposta.Rows(0)("descricao")

    Me.RamosTableAdapter.Connection = cn
    ' Only the branch in stRamo.codramo is loaded. Its row 0 codramo then filters capa fields,
    ' coverages, clauses and item fields below.
    Me.RamosTableAdapter.Fill(DsetCadastro.ramos, stRamo.codramo)

    lblRamo.Text = DsetCadastro.ramos.Rows(0)("nomeramo")

    'Carrega combo tipo de proposta com qualquer alternativa no valor atual da proposta
    Dim oCmd As New OleDb.OleDbCommand
    oCmd.Connection = cn
    oCmd.CommandText = "select tipoproposta from seg_proposta where chaveproposta=@pchaveproposta"
    oCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
    oCmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta
    ' For a new proposal with key 0 no row matches, and the Nothing result converts to 0.
    Dim nTipoProposta As Integer = oCmd.ExecuteScalar

    Me.ApoiotipopropostaTableAdapter.Connection = cn
    ' In alteration mode (2), the cancellation type list appears only when the stored proposal is
    ' already a cancellation (type 4). Mode 6 always uses it, and every other mode uses the list
    ' without cancellation. This fill must come before criar_nova_proposta, which takes row 0 as
    ' the default type.
    If wn_auxtipoproposta = 2 Then
      If nTipoProposta = 4 Then
        Me.ApoiotipopropostaTableAdapter.Fill_Cancelamento(DsetApoio.apoiotipoproposta)
      Else
        Me.ApoiotipopropostaTableAdapter.Fill_SemCancelamento(DsetApoio.apoiotipoproposta)
      End If
    ElseIf wn_auxtipoproposta = 6 Then
      Me.ApoiotipopropostaTableAdapter.Fill_Cancelamento(DsetApoio.apoiotipoproposta)
    Else
      Me.ApoiotipopropostaTableAdapter.Fill_SemCancelamento(DsetApoio.apoiotipoproposta)
    End If

    Me.SeguradorasTableAdapter.Connection = cn
    Me.SeguradorasTableAdapter.Fill(DsetCadastro.seguradoras)

    Me.ProdutoresTableAdapter.Connection = cn
    Me.ProdutoresTableAdapter.Fill(DsetCadastro.produtores)

    Me.GrupospropostaTableAdapter.Connection = cn
    Me.GrupospropostaTableAdapter.Fill(DsetCadastro.gruposproposta)

    Me.UsoveiculoTableAdapter.Connection = cn
    Me.UsoveiculoTableAdapter.Fill(DsetAuto.usoveiculo)

    Me.CoresTableAdapter.Connection = cn
    Me.CoresTableAdapter.Fill(DsetAuto.cores)

    Me.ApoiorastreadorTableAdapter.Connection = cn
    Me.ApoiorastreadorTableAdapter.Fill(DsetAuto.apoiorastreador)

    Me.ApoiokitgasTableAdapter.Connection = cn
    Me.ApoiokitgasTableAdapter.Fill(DsetAuto.apoiokitgas)

    Me.ApoiotipofranquiaTableAdapter.Connection = cn
    Me.ApoiotipofranquiaTableAdapter.Fill(DsetAuto.apoiotipofranquia)

    Me.ApoiolicenciaTableAdapter.Connection = cn
    Me.ApoiolicenciaTableAdapter.Fill(DsetAuto.apoiolicencia)

    Me.RespostaTableAdapter.Connection = cn
    Me.RespostaTableAdapter.Fill(DsetAuto.resposta)

    'PROPOSTA
    Me.PropostaTableAdapter.Connection = cn
    ' This runs after insurers, groups and proposal types are filled, because criar_nova_proposta
    ' copies row 0 of each of them.
    Me.PropostaTableAdapter.Fill(DsetPropostas.proposta, wn_auxchaveproposta)
    'se for nova proposta, cria uma linha em branco e atribui parametros preestabelecidos
    If wn_auxchaveproposta = 0 Then
      criar_nova_proposta()
    End If

    'CAPA
    Me.ApoiocampossegurocapaTableAdapter.Connection = cn
    Me.ApoiocampossegurocapaTableAdapter.Fill(DsetPropostas.apoiocampossegurocapa, DsetCadastro.ramos.Rows(0).Item("codramo"))

    Me.Campos_capaTableAdapter.Connection = cn
    Me.Campos_capaTableAdapter.Fill(DsetPropostas.campos_capa, wn_auxchaveproposta)

    'COBERTURAS
    Me.CoberturasTableAdapter.Connection = cn
    Me.CoberturasTableAdapter.Fill(DsetCadastro.coberturas, DsetCadastro.ramos.Rows(0).Item("codramo"))

    Me.ClausulasTableAdapter.Connection = cn
    Me.ClausulasTableAdapter.Fill(DsetCadastro.clausulas, DsetCadastro.ramos.Rows(0).Item("codramo"))

    Me.TodosacessoriosTableAdapter.Connection = cn
    Me.TodosacessoriosTableAdapter.Fill(DsetCadastro.acessorios)

    Me.Seg_itensautoTableAdapter.Connection = cn
    ' For key 0 the item table holds no rows, so criar_novo_item skips its validation loop. It
    ' gives the item number 1 and key 100000000, with defaults from row 0 of the fuel, colour,
    ' use, deductible, gas kit and tracker tables loaded above.
    Me.Seg_itensautoTableAdapter.Fill(DsetAuto.seg_itensauto, wn_auxchaveproposta)

    'se nao existir item cadastrado cria um item em branco, caso contrario carrega as coberturas
    If wn_auxchaveproposta = 0 Then
      criar_novo_item(False)
    End If

    Me.Seg_itenscoberturaTableAdapter.Connection = cn
    Me.Seg_itenscoberturaTableAdapter.Fill(DsetAuto.seg_itenscobertura, wn_auxchaveproposta, DsetCadastro.ramos.Rows(0).Item("codramo"))

    Me.Seg_itensclausulaTableAdapter.Connection = cn
    Me.Seg_itensclausulaTableAdapter.Fill(DsetAuto.seg_itensclausula, wn_auxchaveproposta, DsetCadastro.ramos.Rows(0).Item("codramo"))

    ' The coverage and clause tables are filled after the blank item was created. The defaults are
    ' therefore added again here, attached to that single item, alongside whatever the two fills
    ' loaded.
    If wn_auxchaveproposta = 0 Then
      incluir_coberturas_clausulas_padrao()
    End If

    Me.Seg_itenscondutorTableAdapter.Connection = cn
    Me.Seg_itenscondutorTableAdapter.Fill(DsetAuto.seg_itenscondutor, wn_auxchaveproposta)

    Me.PerfilTableAdapter.Connection = cn
    Me.PerfilTableAdapter.Fill(DsetAuto.perfil, wn_auxchaveproposta)

    Me.AcessoriosTableAdapter.Connection = cn
    Me.AcessoriosTableAdapter.Fill(DsetAuto.acessorios, wn_auxchaveproposta)

    Me.ApoiocamposseguroitemTableAdapter.Connection = cn
    Me.ApoiocamposseguroitemTableAdapter.Fill(DsetPropostas.apoiocamposseguroitem, DsetCadastro.ramos.Rows(0).Item("codramo"))

    Me.CamposseguroitemTableAdapter.Connection = cn
    Me.CamposseguroitemTableAdapter.Fill(DsetPropostas.camposseguroitem, wn_auxchaveproposta, DsetCadastro.ramos.Rows(0).Item("codramo"))

    'parametros
    If confere_parametros_opcoes(30, False) = "N" Then
      Me.cmbProdutor.Enabled = False
    Else
      Me.cmbProdutor.Enabled = True
    End If

    Finally
      cn.Close()
    End Try

    'emissao da apolice
    If wn_auxtipoproposta = 2 Then
      ' Only alteration mode shows the stored emitido flag, where 1 means issued; every other mode
      ' starts unchecked.
      chkEmitido.Checked = (DsetPropostas.proposta.Rows(0)("emitido") = 1)
    Else
      chkEmitido.Checked = False
    End If

    ' Checking optIndividual raises its CheckedChanged handler, which disables the item buttons.
    ' Checking optFrota afterwards for a fleet proposal re-enables them through its own handler.
    optIndividual.Checked = True

    pnlBotoesItem.Enabled = False

    'verifica se a proposta e em frota, para trabalhar o itens como item unico, ou varios itens
    If DsetPropostas.proposta.Rows(0)("frota") = "S" Then
      optFrota.Checked = True
    Else
      optIndividual.Checked = True
    End If

    carrega_conteudo_extra_capa()

    'carrega condutor e relacao padrao SI PROPRIO
    For nLinha As Integer = 0 To DsetAuto.seg_itenscondutor.Rows.Count - 1
      With DsetAuto.seg_itenscondutor.Rows(nLinha)
        If .Item("relacao") = 0 Then
          .Item("descricao_apoiorelacao") = "O PRÓPRIO"
        End If
      End With
    Next

    'exibe perfil do item
    If DsetAuto.seg_itensauto.Rows.Count <> 0 Then
      exibe_perfil_do_item(0)
    End If

    Return True
  End Function

  ''' <summary>
  ''' Appends a blank proposal row and takes defaults from row 0 of the insurer, type and group
  ''' tables. The producer comes from the client focused in frmInicial's grid. Each of those tables
  ''' must hold at least one row.
  ''' </summary>
  Public Function criar_nova_proposta()
    DsetPropostas.proposta.Rows.Add()

    With DsetPropostas.proposta.Rows(DsetPropostas.proposta.Rows.Count - 1)
      .Item("codseg") = DsetCadastro.seguradoras.Rows(0)("codseg")
      .Item("codprod") = frmInicial.DsDevClientes.clientes.Rows(wn_linhadev(frmInicial.GridView1))("produtor")
      .Item("tipoproposta") = DsetApoio.apoiotipoproposta.Rows(0)("codtipoproposta")
      .Item("codigogrupo") = DsetCadastro.gruposproposta.Rows(0)("codigogrupo")
    End With

    Return True
  End Function

  ''' <summary>
  ''' With an empty grid the handler leaves GridControl11 as it was. A negative handle, which does
  ''' not denote a data row, disables it. Otherwise the profile and fields of the row given by
  ''' wn_linhadev(GridView1) are shown.
  ''' </summary>
  Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
    If GridView1.RowCount = 0 Then
      Exit Sub
    End If

    If GridView1.FocusedRowHandle < 0 Then
      Me.GridControl11.Enabled = False
      Exit Sub
    End If

    exibe_perfil_do_item(wn_linhadev(GridView1))
    exibe_campos_do_item(wn_linhadev(GridView1))

    If GridView1.FocusedRowHandle < 0 Then
      Me.GridControl11.Enabled = False
    Else
      Me.GridControl11.Enabled = True
    End If
  End Sub

#Region "item"
  ''' <summary>
  ''' A click passes True so that, after the item is added, the cursor lands on the manufacturing
  ''' year field.
  ''' </summary>
  Private Sub cmdIncluirItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdIncluirItem.Click
    criar_novo_item(True)
  End Sub

  ''' <summary>
  ''' Scans every existing item to find the highest nitem and chaveitem, and refuses with a message
  ''' and False when any item lacks a description or has a year of 0. Nothing is added on refusal.
  ''' </summary>
  Public Function criar_novo_item(ByVal wl_focus As Boolean) As Boolean
    Dim nMaxItem As Integer = 0
    Dim nMaxChave As Integer = 0
    Dim wl_itens_ok As Boolean = True

    'verifica se os campos obrigatorios foram preenchidos
    For nLinha As Integer = 0 To DsetAuto.seg_itensauto.Rows.Count - 1
      With DsetAuto.seg_itensauto.Rows(nLinha)
        If Trim(.Item("descr")) = "" Or .Item("anofab") = 0 Or .Item("anomod") = 0 Then
          wl_itens_ok = False
        End If

        'pesquisa o maior item, para incrementar o proximo item a ser incluido
        If .Item("nitem") > nMaxItem Then
          nMaxItem = .Item("nitem")
        End If
        If .Item("chaveitem") > nMaxChave Then
          nMaxChave = .Item("chaveitem")
        End If
      End With
    Next

    If Not wl_itens_ok Then
      mensagem("Antes de incluir um novo item, informe a descrição, ano de fabricação e ano de modelo do item anterior.")
      Return False
    End If

    ' Defaults below come from row 0 of each lookup table, so those tables must be filled and
    ' non-empty.
    DsetAuto.seg_itensauto.Rows.Add()

    With DsetAuto.seg_itensauto.Rows(DsetAuto.seg_itensauto.Rows.Count - 1)
      ' The key is 100000000 plus the row's own index, because Rows.Count already includes the row
      ' just added, or one above the highest existing key when that is larger. The first item gets
      ' 100000000 and, with one item present, the next gets 100000001. Default coverages and
      ' clauses are linked to the item through its key.
      .Item("chaveitem") = Math.Max(100000000 + DsetAuto.seg_itensauto.Rows.Count - 1, nMaxChave + 1)
      .Item("chaveproposta") = wn_auxchaveproposta
      .Item("nitem") = nMaxItem + 1
      .Item("combustivel") = DsetAuto.combustivel.Rows(0)("codcomb")
      .Item("cor") = DsetAuto.cores.Rows(0)("codcor")
      .Item("uso") = DsetAuto.usoveiculo.Rows(0)("coduso")
      .Item("tipofranquia") = DsetAuto.apoiotipofranquia.Rows(0)("codfranquia")
      .Item("kitgas") = DsetAuto.apoiokitgas.Rows(0)("codkit")
      .Item("rastreador") = DsetAuto.apoiorastreador.Rows(0)("codigo")
    End With

    'aceita a mudanca no datatable, para que o novo item possa receber novas melhorias
    DsetAuto.seg_itensauto.AcceptChanges()

    incluir_coberturas_clausulas_padrao()

    'posiciona o ultimo registro
    GridView1.FocusedRowHandle = GridView1.RowCount - 1

    'volta para a aba de veiculo, caso esteja em outra aba 
    Me.tabItens.SelectedTabPageIndex = 0

    ' posiciona no ano de fabricacao
    If wl_focus Then
      Me.cmbFab.Focus()
    End If

  End Function

  ''' <summary>
  ''' Copies every coverage marked usopadrao "S", with its default insured value, and then every
  ''' clause marked "S" into the item tables. Both are tied to the last row of seg_itensauto. Each
  ''' call adds the full set again, so calling it twice for the same item duplicates the defaults.
  ''' The item table must hold at least one row.
  ''' </summary>
  Public Function incluir_coberturas_clausulas_padrao() As Boolean
    'Se existir coberturas padrao definidas pela seguradora, insere automaticamente as coberturas e clausulas usadas nesta proposta
    For nc As Integer = 0 To DsetCadastro.coberturas.Rows.Count - 1
      If DsetCadastro.coberturas.Rows(nc)("usopadrao") = "S" Then
        DsetAuto.seg_itenscobertura.Rows.Add()
        With DsetAuto.seg_itenscobertura.Rows(DsetAuto.seg_itenscobertura.Rows.Count - 1)
          ' This takes the key of the last item in seg_itensauto, so the defaults attach to that
          ' item. It must run only after that item row is added.
          .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(DsetAuto.seg_itensauto.Rows.Count - 1)("chaveitem")
          .Item("chavecobertura") = DsetCadastro.coberturas.Rows(nc)("chavecobertura")
          .Item("valorsegurado") = DsetCadastro.coberturas.Rows(nc)("vlpadrao")
          .Item("descr") = DsetCadastro.coberturas.Rows(nc)("descr")
          .Item("id_importacao") = DsetCadastro.coberturas.Rows(nc)("id_importacao")
        End With
      End If
    Next

    ' Marks the added coverage rows as unchanged, matching what is done for the new item row.
    DsetAuto.seg_itenscobertura.AcceptChanges()

    For nc As Integer = 0 To DsetCadastro.clausulas.Rows.Count - 1
      If DsetCadastro.clausulas.Rows(nc)("usopadrao") = "S" Then
        DsetAuto.seg_itensclausula.Rows.Add()
        With DsetAuto.seg_itensclausula.Rows(DsetAuto.seg_itensclausula.Rows.Count - 1)
          .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(DsetAuto.seg_itensauto.Rows.Count - 1)("chaveitem")
          .Item("chaveclausula") = DsetCadastro.clausulas.Rows(nc)("chaveclausula")
          .Item("descr") = DsetCadastro.clausulas.Rows(nc)("descr")
        End With
      End If
    Next

    DsetAuto.seg_itensclausula.AcceptChanges()

    Return True
  End Function

  ''' <summary>
  ''' Both option handlers keep the item buttons enabled only while fleet mode is selected. An
  ''' individual proposal cannot add or remove items from this panel.
  ''' </summary>
  Private Sub optIndividual_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optIndividual.CheckedChanged
    pnlBotoesItem.Enabled = Not optIndividual.Checked
  End Sub

  Private Sub optFrota_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFrota.CheckedChanged
    pnlBotoesItem.Enabled = optFrota.Checked
  End Sub

#End Region

End Class
