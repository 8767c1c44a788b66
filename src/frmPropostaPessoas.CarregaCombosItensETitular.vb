Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors

Partial Public Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form


    'ESTE ARQUIVO FAZ PARTE DA ROTINA DE PROPOSTAS, CUJA TELA É MOSTRADA NO EDITOR
    'PROPOSTAS, NA PAGINA PROPOSTASPESSOAS

    Public Function carrega_combos()

        cn.Open()
        Try
        'busca a operação da proposta
        Me.ApoiooperacaopropostaTableAdapter.Connection = cn
        Me.ApoiooperacaopropostaTableAdapter.Fill(Me.DsetApoio.apoiooperacaoproposta, _
        wn_auxtipoproposta)
        'exibe a descrição da operação
        lblOperacao.Text = DsetApoio.apoiooperacaoproposta.Rows(0).Item("descricao")

        'busca o ramo da apólice
        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill(Me.DsetCadastro.ramos, stRamo.codramo)
        'exibe a descrição do ramo
        lblRamo.Text = DsetCadastro.ramos.Rows(0).Item("nomeramo")

        'busca o tipo da proposta
        Dim cmd As New OleDb.OleDbCommand
        Dim itemtipoproposta As Integer
        cmd.Connection = VariaveisPublicas.cn
        ' OleDb binds parameters by position, not by name. The single parameter fills the single
        ' placeholder.
        cmd.CommandText = "select tipoproposta from seg_proposta where chaveproposta=@pchaveproposta"
        cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmd.Parameters.Item("pchaveproposta").Value = wn_auxchaveproposta
        ' If no proposal row matches, ExecuteScalar returns Nothing, which becomes 0 in the
        ' Integer. That selects the list without cancellation when wn_auxtipoproposta is 2.
        itemtipoproposta = cmd.ExecuteScalar

        'preenche o cmbTipoProposta. Caso o endosso seja de cancelamento, oferece o tipo
        'cancelamento
        Me.ApoiotipopropostaTableAdapter.Connection = cn
        ' With wn_auxtipoproposta 2, the list depends on the stored tipoproposta. With 6 it is
        ' always the cancellation list. Any other value gets the list without cancellation.
        If wn_auxtipoproposta = 2 Then
            If itemtipoproposta = 4 Then
                Me.ApoiotipopropostaTableAdapter.Fill_Cancelamento(Me.DsetApoio.apoiotipoproposta)
            Else
                Me.ApoiotipopropostaTableAdapter.Fill_SemCancelamento(Me.DsetApoio.apoiotipoproposta)
            End If
        ElseIf wn_auxtipoproposta = 6 Then
            Me.ApoiotipopropostaTableAdapter.Fill_Cancelamento(Me.DsetApoio.apoiotipoproposta)
        Else
            Me.ApoiotipopropostaTableAdapter.Fill_SemCancelamento(Me.DsetApoio.apoiotipoproposta)
        End If

        'preenche o combo de seguradoras
        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)

        'preenchimento do combo de produtores
        Me.ProdutoresTableAdapter.Connection = cn
        Me.ProdutoresTableAdapter.Fill(Me.DsetCadastro.produtores)

        'preenchimento do combo de grupos de propostas
        Me.GrupospropostaTableAdapter.Connection = cn
        Me.GrupospropostaTableAdapter.Fill(Me.DsetCadastro.gruposproposta)

        'preenchimento do combo de estado civil (fica em apoio pessoas e clientes)
        Me.ApoioecivilTableAdapter.Connection = cn
        Me.ApoioecivilTableAdapter.Fill(Me.DsetApoio.apoioecivil)
        cmbEcivil.EditValue = Me.DsetApoio.apoioecivil.Rows(0).Item("codigo")

        'preenchimento do combo de relação com o titular (agendamento e pessoas)
        Me.ApoiorelacaoTableAdapter.Connection = cn
        Me.ApoiorelacaoTableAdapter.Fill(Me.DsetApoio.apoiorelacao)

        'preenchimento do combobox de sexo do titular, estático
        DsetApoio.apoiosexotitular.Rows.Clear()
        'inclui o sexo 0, no titular
        DsetApoio.apoiosexotitular.Rows.Add()
        ' These fixed lists are cleared before being rebuilt, so repeated loads do not duplicate
        ' rows. AcceptChanges then leaves them Unchanged.
        DsetApoio.apoiosexotitular.Rows(0).Item("codigo") = "M"
        DsetApoio.apoiosexotitular.Rows(0).Item("descricao") = "MASCULINO"
        'inclui o sexo 1, no titular
        DsetApoio.apoiosexotitular.Rows.Add()
        DsetApoio.apoiosexotitular.Rows(1).Item("codigo") = "F"
        DsetApoio.apoiosexotitular.Rows(1).Item("descricao") = "FEMININO"
        DsetApoio.apoiosexotitular.AcceptChanges()

        'preenchimento do combobox de status, estático
        DsetApoio.apoiostatustitular.Rows.Clear()
        'inclui o status 0 no titular
        DsetApoio.apoiostatustitular.Rows.Add()
        DsetApoio.apoiostatustitular.Rows(0).Item("codigo") = "A"
        DsetApoio.apoiostatustitular.Rows(0).Item("descricao") = "ATIVO"
        'inclui o status 1 no titular
        DsetApoio.apoiostatustitular.Rows.Add()
        DsetApoio.apoiostatustitular.Rows(1).Item("codigo") = "I"
        DsetApoio.apoiostatustitular.Rows(1).Item("descricao") = "EXCLUÍDO"
        DsetApoio.apoiostatustitular.AcceptChanges()

        'busca a proposta
        Me.PropostaTableAdapter.Connection = cn
        Me.PropostaTableAdapter.Fill(Me.DsetPropostas.proposta, wn_auxchaveproposta)

        'se a chave da proposta for zero, cria nova proposta
        If wn_auxchaveproposta = 0 Then
            criar_nova_proposta()
        End If

        'preenchimento dos capos de seguro capa e capa
        Me.ApoiocampossegurocapaTableAdapter.Connection = cn
        Me.ApoiocampossegurocapaTableAdapter.Fill(Me.DsetPropostas.apoiocampossegurocapa, _
        DsetCadastro.ramos.Rows(0).Item("codramo"))

        Me.Campos_capaTableAdapter.Connection = cn
        Me.Campos_capaTableAdapter.Fill(Me.DsetPropostas.campos_capa, wn_auxchaveproposta)

        'preenchimento as coberturas derivadas do ramo pesquisado
        Me.CoberturasTableAdapter.Connection = cn
        Me.CoberturasTableAdapter.Fill(Me.DsetCadastro.coberturas, _
        DsetCadastro.ramos.Rows(0).Item("codramo"))

        'preenchimento das clausulas relacionadas com o ramo em pesquisa
        Me.ClausulasTableAdapter.Connection = cn
        Me.ClausulasTableAdapter.Fill(Me.DsetCadastro.clausulas, _
        DsetCadastro.ramos.Rows(0).Item("codramo"))

        'preenchimento do combo de dependentes
        Me.Seg_dependentesTableAdapter.Connection = cn
        Me.Seg_dependentesTableAdapter.Fill(Me.DsetPessoas.seg_dependentes, wn_auxchaveproposta)
        'preenchimento do combo de movimentos
        Me.Seg_movimentoTableAdapter.Connection = cn
        Me.Seg_movimentoTableAdapter.Fill(Me.DsetPessoas.seg_movimento, wn_auxchaveproposta)
        'preenchimento do combo de beneficiarios
        Me.Seg_beneficiariosTableAdapter.Connection = cn
        Me.Seg_beneficiariosTableAdapter.Fill(Me.DsetPessoas.seg_beneficiarios, wn_auxchaveproposta)

        'preenchimento dos itens titulares
        Me.Seg_itenspessoasTableAdapter.Connection = cn
        Me.Seg_itenspessoasTableAdapter.Fill(Me.DsetPessoas.seg_itenspessoas, wn_auxchaveproposta)

        'se for novo processamento, cria 1 item
        If wn_auxchaveproposta = 0 Then
            criar_novo_item(False)
        End If

        'preenchimento  das coberturas itens titulares
        Me.Seg_itenscoberturaTableAdapter.Connection = cn
        Me.Seg_itenscoberturaTableAdapter.Fill(Me.DsetPessoas.seg_itenscobertura, _
        wn_auxchaveproposta, DsetCadastro.ramos.Rows(0).Item("codramo"))

        'preenchimento das clausulas itens titulares
        Me.Seg_itensclausulaTableAdapter.Connection = cn
        Me.Seg_itensclausulaTableAdapter.Fill(Me.DsetPessoas.seg_itensclausula, wn_auxchaveproposta, _
        DsetCadastro.ramos.Rows(0).Item("codramo"))

        'se for novo processamento, inclui os valores de cobertura e cláusulas padrao
        If wn_auxchaveproposta = 0 Then
            incluir_coberturas_clausulas_padrao()
        End If

        'preencher o dataset com os campos que devem ser exibidos nos itens
        Me.ApoiocamposseguroitemTableAdapter.Connection = cn
        Me.ApoiocamposseguroitemTableAdapter.Fill(Me.DsetPropostas.apoiocamposseguroitem, _
        DsetCadastro.ramos.Rows(0).Item("codramo"))

        'preenche os campos dos itens titulares
        Me.CamposseguroitemPessoasTableAdapter.Connection = cn
        Me.CamposseguroitemPessoasTableAdapter.Fill(Me.DsetPropostas.camposseguroitemPessoas, _
        wn_auxchaveproposta, DsetCadastro.ramos.Rows(0).Item("codramo"))

        'verifica o parâmetro de produtores
        If confere_parametros_opcoes(30, False) = "N" Then
            Me.cmbProdutor.Enabled = False
        Else
            Me.cmbProdutor.Enabled = True
        End If

        Finally
            cn.Close()
        End Try
        If wn_auxtipoproposta = 2 Then
            ' emitido is read only when wn_auxtipoproposta is 2. In every other case the box
            ' starts unchecked.
            chkEmitido.Checked = (DsetPropostas.proposta.Rows(0).Item("emitido") = 1)

        Else
            chkEmitido.Checked = False
        End If


        'desabilita o groupbox de botões do item
        optIndividual.Checked = True
        ' Setting optIndividual fires its handler, and the panel is then disabled explicitly. If
        ' the proposal is a fleet one, checking optFrota below enables it again through its own
        ' handler.
        Me.pnlBotoesItem.Enabled = False

        'tratamento do preenchimento o radio button proposta frota
        If DsetPropostas.proposta.Rows(0).Item("frota") = "S" Then
            optFrota.Checked = True
        Else
            optIndividual.Checked = True
        End If

        'trata o preenchimento da frame de exclusão do item
        If DsetPessoas.seg_itenspessoas.Rows(0).Item("status") = "A" Then
            'oculta a PAINEL  que permite modificar o status do titular, devido a exclusão
            Me.fraExclusao.Visible = False
        Else
            Me.fraExclusao.Visible = True
        End If

        carrega_conteudo_extra_capa()

        Return True
    End Function

    Public Function criar_nova_proposta()

        'inclui uma nova proposta
        'por essa rotina, não é possível determinar qual produtor está incluindo
        'uma nova proposta. Portanto, este campo deve ser editado depois
        DsetPropostas.proposta.Rows.Add()

        With Me.DsetPropostas.proposta.Rows(DsetPropostas.proposta.Rows.Count - 1)
            .Item("codseg") = DsetCadastro.seguradoras.Rows(0).Item("codseg")
            ' The producer comes from the client row focused in the grid of frmInicial, so that
            ' grid must still have a focused client.
            .Item("codprod") = frmInicial.DsDevClientes.clientes.Rows(wn_linhadev(frmInicial.GridView1)) _
            .Item("produtor")
            ' The new proposal takes the first type of whichever list was loaded above.
            .Item("tipoproposta") = DsetApoio.apoiotipoproposta.Rows(0).Item("codtipoproposta")
            .Item("codigogrupo") = DsetCadastro.gruposproposta.Rows(0).Item("codigogrupo")
        End With

        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, _
                                            ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) _
                                            Handles GridView1.FocusedRowChanged

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        ' Negative handles are not data rows, so nothing is shown for them.
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        exibe_campos_do_item(wn_linhadev(Me.GridView1))

        'trata o preenchimento da frame de exclusão do item
        If DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(Me.GridView1)).Item("status") = "A" Then
            'oculta a PAINEL  que permite modificar o status do titular, devido a exclusão
            Me.fraExclusao.Visible = False
        Else
            Me.fraExclusao.Visible = True
        End If

        'se não há itens, desabilita a grid
        If GridView1.FocusedRowHandle < 0 Then
            Me.GridControl11.Enabled = False
        Else
            Me.GridControl11.Enabled = True
        End If

    End Sub

    Private Sub cmdIncluirItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cmdIncluirItem.Click
        criar_novo_item(True)
    End Sub


    'esta rotina inclui um novo item de titular e ajusta os valores das coberturas e
    'clausulas ao padrão da cia
    Public Function criar_novo_item(ByVal wl_focus As Boolean) As Boolean

        'varre o dataview, para verificar se o novo item pode ser incluído.
        'ou seja, se não há em branco o campo titular de itens já incluídos 
        Dim wl_resposta As Boolean = True
        Dim wn_novachave As Integer = 100000000

        Dim item As System.Data.DataRow

        For linha As Integer = 0 To DsetPessoas.seg_itenspessoas.Rows.Count - 1
            item = DsetPessoas.seg_itenspessoas.Rows(linha)
            If Trim(item.Item("titular")) = "" Then
                wl_resposta = False
            End If
            If item.Item("chaveitem") >= wn_novachave Then wn_novachave = item.Item("chaveitem") + 1
            item = Nothing
        Next

        If wl_resposta = False Then
            mensagem("Antes de incluir um novo titular, informe o nome do titular anterior.")
            Return False
        End If

        'captura dtinclusao e dtinicio dos itens
        Dim wd_dtinclusao, wd_dtiniciovig As Date

        ' A new holder copies the inclusion and start dates of the last holder. If those are
        ' DBNull, the conversion to Date throws, and both dates fall back to Today.
        If DsetPessoas.seg_itenspessoas.Rows.Count <> 0 Then
            Try
                wd_dtinclusao = DsetPessoas.seg_itenspessoas.Rows(DsetPessoas.seg_itenspessoas.Rows.Count - 1).Item("dtinclusao")
                wd_dtiniciovig = _
                DsetPessoas.seg_itenspessoas.Rows(DsetPessoas.seg_itenspessoas.Rows.Count - 1).Item("dtiniciovig")
            Catch ex As Exception
                wd_dtinclusao = Today
                wd_dtiniciovig = Today
            End Try
        Else
            wd_dtinclusao = Today
            wd_dtiniciovig = Today
        End If

        'cria um novo item de dependente
        DsetPessoas.seg_itenspessoas.Rows.Add()

        'cria a chave do item
        With DsetPessoas.seg_itenspessoas.Rows(DsetPessoas.seg_itenspessoas.Rows.Count - 1)
            .Item("chaveitem") = wn_novachave
            .Item("chaveproposta") = wn_auxchaveproposta
            .Item("dtinclusao") = wd_dtinclusao
            .Item("dtiniciovig") = wd_dtiniciovig
        End With

        ' Marks the new holder Unchanged, so its RowState no longer tells it apart from loaded
        ' holders.
        DsetPessoas.seg_itenspessoas.AcceptChanges()

        incluir_coberturas_clausulas_padrao()

        ' This comes after Rows.Add, because RowCountChanged moves the focus to the first row. The
        ' last grid row is the new holder only while the grid is unsorted and unfiltered.
        Me.GridView1.FocusedRowHandle = Me.GridView1.RowCount - 1

        Me.tabItens.SelectedTabPageIndex = 0

        If wl_focus = True Then
            Me.txtTitular.Focus()
        End If

    End Function


    Public Function incluir_coberturas_clausulas_padrao() As Boolean

        'rotina que  inclui a clausulas e coberturas padrao do ramo da apolice
        Dim linha As Integer
        Dim item As System.Data.DataRow

        'busca as coberturas padrão da cia.
        For linha = 0 To DsetCadastro.coberturas.Rows.Count - 1
            If DsetCadastro.coberturas.Rows(linha).Item("usopadrao") = "S" Then
                DsetPessoas.seg_itenscobertura.Rows.Add()
                item = DsetPessoas.seg_itenscobertura.Rows(DsetPessoas.seg_itenscobertura.Rows.Count - 1)
                ' Each default coverage is linked to the key of the last holder row. It is only
                ' correct while that row is the newest holder. For the
                ' first item of a new proposal the key is 100000000.
                item.Item("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(DsetPessoas.seg_itenspessoas.Rows.Count - 1).Item("chaveitem")
                item.Item("chavecobertura") = DsetCadastro.coberturas.Rows(linha).Item("chavecobertura")
                item.Item("valorsegurado") = DsetCadastro.coberturas.Rows(linha).Item("vlpadrao")
                item.Item("descr") = DsetCadastro.coberturas.Rows(linha).Item("descr")
                item = Nothing
            End If
        Next

        DsetPessoas.seg_itenscobertura.AcceptChanges()

        'busca as clausulas padrão da cia. 
        For linha = 0 To DsetCadastro.clausulas.Rows.Count - 1
            If DsetCadastro.clausulas.Rows(linha).Item("usopadrao") = "S" Then
                DsetPessoas.seg_itensclausula.Rows.Add()
                With DsetPessoas.seg_itensclausula.Rows(DsetPessoas.seg_itensclausula.Rows.Count - 1)
                    .Item("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(DsetPessoas.seg_itenspessoas.Rows.Count - 1).Item("chaveitem")
                    .Item("chaveclausula") = DsetCadastro.clausulas.Rows(linha).Item("chaveclausula")
                    .Item("descr") = DsetCadastro.clausulas.Rows(linha).Item("descr")
                End With
            End If
        Next

        DsetPessoas.seg_itensclausula.AcceptChanges()

        Return True

    End Function


    Private Sub optIndividual_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles optIndividual.CheckedChanged

        Me.pnlBotoesItem.Enabled = Not (Me.optIndividual.Checked)

    End Sub

    Private Sub optFrota_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles optFrota.CheckedChanged
        Me.pnlBotoesItem.Enabled = Me.optFrota.Checked
    End Sub


    Private Sub GridView1_RowCountChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles GridView1.RowCountChanged

        If GridView1.RowCount = 0 Then
            Me.tabItens.Visible = False
            Me.pnlBotoesItem.Enabled = False
        Else
            Me.tabItens.Visible = True
            Me.pnlBotoesItem.Enabled = True
        End If

        'mostra ou esconde a busca automática
        If DsetPessoas.seg_itenspessoas.Rows.Count = 1 Then
            Me.GridView1.OptionsView.ShowAutoFilterRow = False
        Else
            Me.GridView1.OptionsView.ShowAutoFilterRow = True
        End If

        'se houver itens, pode ser resultado de um filtro. Ao chegar aqui, coloca o cursor sobre 
        'o primeiro item
        If GridView1.RowCount <> 0 Then
            ' Any change in row count, including one caused by a filter, moves the focus back to
            ' the first visible row.
            Me.GridView1.FocusedRowHandle = 0

            'acompanha o status da linha. se o titular não está ativo, exibe o painel de exclusão
            If GridView1.GetRowCellValue(0, "status") = "A" Then
                'oculta o PAINEL  que permite modificar o status do titular, devido a exclusão
                Me.fraExclusao.Visible = False
            Else
                Me.fraExclusao.Visible = True
            End If

        End If

    End Sub

    Private Sub RepositoryItemMemoEdit1_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles RepositoryItemMemoEdit1.Click
        'se não há itens, desabilita a grid
        If GridView1.FocusedRowHandle < 0 Then
            Me.GridControl11.Enabled = False
        Else
            Me.GridControl11.Enabled = True
        End If
    End Sub

    Public Function consiste_selecao_de_item() As Boolean

        If Me.GridView1.FocusedRowHandle < 0 Then
            mensagem("Selecione um titular na relação de titulares.")
            Return False
        End If
        Return True
    End Function


    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles GridView1.Click
        'se não há itens, desabilita a grid
        If GridView1.FocusedRowHandle < 0 Then
            Me.GridControl11.Enabled = False
        Else
            Me.GridControl11.Enabled = True
        End If
    End Sub

    Private Sub txtTitular_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtTitular.LostFocus
        SegitenspessoasBindingSource.EndEdit()
    End Sub

    Private Sub cmbStatus_EditValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmbStatus.EditValueChanged

        ' EndEdit first, so the status chosen in the combo is written to the holder row before it
        ' is tested.
        SegitenspessoasBindingSource.EndEdit()
        If cmbStatus.EditValue = "A" Then
            'oculta a PAINEL  que permite modificar o status do titular, devido a exclusão
            Me.fraExclusao.Visible = False
        Else
            Me.fraExclusao.Visible = True

            'se status já ficou desativado (I) preenche a data de exclusão do titular
            If IsDBNull(Me.dteExclusao.EditValue) Then
                ' An exclusion date already entered is kept. Only an empty one is set to today.
                Me.dteExclusao.DateTime = Today
            End If
            If IsDBNull(Me.DateEdit4.EditValue) Then
                Dim data_mes As Date
                data_mes = Today
                Dim wc_mes As String
                ' This builds the first day of the current month as day/month/year text. CDate
                ' parses it by the current culture, so it assumes day-first dates. The next line
                ' then gives the last day of the month, for example the 31st in March or the 29th
                ' in a leap-year February.
                wc_mes = "01" & "/" & data_mes.ToString("MM/yyyy")
                Dim wd_iniciomes As Date
                wd_iniciomes = CDate(wc_mes)
                Me.DateEdit4.DateTime = wd_iniciomes.AddMonths(1).AddDays(-1)
            End If
        End If

    End Sub

    Private Sub cmbStatus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles cmbStatus.LostFocus
        SegitenspessoasBindingSource.EndEdit()
    End Sub


    Private Sub XtraTabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles XtraTabControl1.Click

        ' Only the second tab page changes the item button panel, following the fleet option.
        If XtraTabControl1.SelectedTabPageIndex = 1 Then
            If Me.optFrota.Checked = True Then
                Me.pnlBotoesItem.Enabled = True
            Else
                Me.pnlBotoesItem.Enabled = False
            End If
        End If
    End Sub

    Private Sub cmdExcluirItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles cmdExcluirItem.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' At least one holder must remain, since the load reads the first holder row.
        If DsetPessoas.seg_itenspessoas.Rows.Count <= 1 Then
            mensagem("A proposta deve conter pelo menos um titular. Para excluir este titular, " & _
            "primeiro inclua um novo titular.")
            Exit Sub
        End If

        If MsgBox("Confirma a exclusão do titular " & _
        DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(Me.GridView1)).Item("titular") & " ?", _
        MsgBoxStyle.YesNo, "Excluir Titular") = MsgBoxResult.No Then
            Exit Sub
        End If

        'varre os datasets de filhos e deleta o pai e filhos, e depois recebe a informação do 
        'campo dadodevitemtitular, para verificar se o item, embora excluído, existe na 
        'tabela seg_itenspessoas. Se existir, marcar para desconsiderar esse pai
        Dim wn_chavepai As Integer

        ' The key must be read before the holder row is removed, because the child tables and
        ' itens_excluir are matched by it.
        wn_chavepai = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(Me.GridView1)).Item("chaveitem")

        deletar_item_datasets(wn_chavepai)

        'exclui os campos do item titular
        deletar_item_dataset(DsetPropostas.camposseguroitemPessoas, "codorigem", wn_chavepai)


        'Aqui, carrega a chave de do item excluído e a tabela que centralizará a coleção de chaves de 
        'pais a excluir, caso estas chaves existam no banco. Caso existam, as crianças que estão sendo 
        'relacionadas como filhas neste pai, também serão excluídas
        DsetPropostas.itens_excluir.Rows.Add()
        DsetPropostas.itens_excluir.Rows(DsetPropostas.itens_excluir.Rows.Count - 1) _
        .Item("chaveitem") = wn_chavepai

        ' Rows.Remove drops the holder without leaving a Deleted row, so the key recorded in
        ' itens_excluir is its only trace.
        DsetPessoas.seg_itenspessoas.Rows.Remove(DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(Me.GridView1)))
        DsetPessoas.AcceptChanges()


    End Sub

    Public Function deletar_item_datasets(ByVal wn_var As Integer)

        ' Deleting inside For Each works only because these rows are Unchanged, so Delete just
        ' marks them and the collection does not shrink mid-loop. Rows left in the Added state
        ' would be removed at once and break the loop. This is why every add in this file is
        ' followed by AcceptChanges.
        For Each linha As DataRow In DsetPessoas.seg_itenscobertura
            If linha.Item("chaveitem") = wn_var Then
                linha.Delete()
            End If
        Next
        ' AcceptChanges removes the rows marked as Deleted from the table. No deletion remains for
        ' an adapter to send, so the database side depends on itens_excluir.
        DsetPessoas.seg_itenscobertura.AcceptChanges()

        For Each linha As DataRow In DsetPessoas.seg_itensclausula.Select()
            If linha.Item("chaveitem") = wn_var Then
                linha.Delete()
            End If
        Next
        DsetPessoas.seg_itensclausula.AcceptChanges()

        Return True

    End Function

    Public Function deletar_item_dataset(ByVal dsTabela As DataTable, ByVal wc_campo As String, _
    ByVal wn_var As Integer) As Boolean

        For Each linha As DataRow In dsTabela.Rows
            If linha.Item(wc_campo) = wn_var Then
                linha.Delete()
            End If
        Next
        ' As in deletar_item_datasets, the matching rows are marked during the loop and removed
        ' here.
        dsTabela.AcceptChanges()

    End Function

    Private Sub cmdTitularSegurado_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdTitularSegurado.Click

        'verifica se a seleção de item é válida
        If Me.GridView1.FocusedRowHandle < 0 Then
            mensagem("Selecione um titular.")
            Exit Sub
        End If

        Try
            'cria o dataset que receberá os dados do cliente
            Dim DsetCliente As New System.Data.DataSet

            'prepara o dataset que receberá os dados
            criar_tabela("cliente", DsetCliente)
            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = VariaveisPublicas.cn
            cmd.CommandText = "select nome,nascimento,ecivil,sexo,cpf,pessoa from clientes " & _
            "where codcli=@pcodcli"
            cmd.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
            cmd.Parameters.Item("pcodcli").Value = VariaveisPublicas.wn_codcli
            abrir_cn()

            Dim da As New OleDb.OleDbDataAdapter(cmd)
            da.Fill(DsetCliente.Tables("cliente"))
            cn.Close()
            Dim item As DataRow

            'consiste se achou o cliente
            If DsetCliente.Tables("cliente").Rows.Count <> 0 Then
                item = DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(Me.GridView1))
                'verifica se o titular é pessoa física
                If DsetCliente.Tables("cliente").Rows(0).Item("pessoa") = "F" Then
                    item.Item("titular") = Trim(DsetCliente.Tables("cliente").Rows(0).Item("nome"))
                    ' The birth date is copied only when it is not null and parses as a date.
                    ' Otherwise the holder keeps its own value.
                    If IsDBNull(DsetCliente.Tables("cliente").Rows(0).Item("nascimento")) = False Then
                        If IsDate(DsetCliente.Tables("cliente").Rows(0).Item("nascimento")) = True Then
                            item.Item("nascimento") = DsetCliente.Tables("cliente").Rows(0).Item("nascimento")
                        End If
                    End If
                    item.Item("ecivil") = DsetCliente.Tables("cliente").Rows(0).Item("ecivil")
                    ' Any sex value other than "M" is stored as "F".
                    If DsetCliente.Tables("cliente").Rows(0).Item("sexo") = "M" Then
                        item.Item("sexo") = "M"
                    Else
                        item.Item("sexo") = "F"
                    End If
                    item.Item("cpftitular") = DsetCliente.Tables("cliente").Rows(0).Item("cpf")
                End If
                item = Nothing
                ' The copied values are accepted, so the row shows no pending changes.
                DsetPessoas.seg_itenspessoas.AcceptChanges()

            End If
        Catch erro As Exception
            ' On any error, the fields already copied into the holder stay as they are.
            erro_comum()
        End Try

    End Sub

    Private Sub chkEmitido_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles chkEmitido.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            Me.cmbSeguradora.Focus()
        End If
    End Sub

    Private Sub cmbTipoProposta_EditValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cmbTipoProposta.EditValueChanged
        Call carrega_tipos_endosso()
    End Sub

End Class
