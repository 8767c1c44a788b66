Partial Class frmInicial
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInicial))
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Tarefas para o Cliente Selecionado", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup3 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Outras Tarefas", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup4 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Sinistro", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Tarefas Gerais", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewFichaCliente As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Ficha do Cliente", "Pessoas.png")
        Dim lstViewVerFicha As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Visualizar Ficha", "VerCliente.png")
        Dim lstViewSegurosCliente As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Arquivo Seguros Cliente", "Arquivo.png")
        Dim lstViewEnvelopeCliente As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Envelope Correspondência", "Envelope.png")
        Dim lstViewSinistroCliente As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Sinistros Cliente Selecionado", "Pasta.png")
        Dim lstViewDigitalMovimentos As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Arquivo Digital Pessoal", "Digital.png")
        Dim lstViewDigitalGeral As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Arquivo Digital Geral", "Digital.png")
        Dim lstViewExclusao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Excluir Cliente", "Excluir.png")
        Dim lstViewDigitalCorretora As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Arquivo Digital da Corretora", "Digital.png")
        Dim lstViewOpcoes As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Preferências", "Marcador.png")
        Dim lstViewNovoCliente As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Novo Cliente", "Cliente.png")
        Dim lstViewSegurosAVencer As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Renovações de Seguros", "Fichario.png")
        Dim lstViewProspecao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Prospecção e Telemarketing", "Telefone.png")
        Dim lstViewSinistros As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Acompanhamento de Sinistros", "Relogio.png")
        Dim lstViewHelp As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Manual do Usuário", "Interrogacao.png")
        Dim lstViewImprimirFicha As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Imprimir Ficha do Cliente", "Imprimir.png")
        Dim lstViewRelatorioClientes As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Relatórios de Clientes", "Imprimir.png")
        Dim lstViewOficinas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cadastro de Oficinas", "Pasta007.png")
        Dim lstViewInativados As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Seguros Inativados", "Inativados.png")
        Dim lstViewMapa As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Mapa de Localização", "mapa.png")
        Dim lstViewScore As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Score do Cliente", "GraficoBarras.png")
        Dim lstViewAtender As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Atender Cliente", "Telefone.png")
        Dim lstViewHistoricoAtendimento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Histórico de Atendimento", "PranchetaTick.png")
        Dim lstViewHistoricoGeral As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Histórico Geral Atendimento", "PranchetaVerde.png")
        Dim lstViewLicenca As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Licença de Utilização RensaRa", "PranchetaProdutor.png")
        Dim ListViewGroup5 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Relatório de Comissões", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup6 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Movimentação de Comissões", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup7 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Outras Funções", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewReceberGeral As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("A Receber - Geral", "Relatorio.png")
        Dim lstViewRecebidasGeral As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Recebidas - Geral", "Relatorio.png")
        Dim lstViewReceberProdutor As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("A Receber - Produtor", "Relatorio.png")
        Dim lstViewRecebidasProdutor As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Recebidas - Produtor", "Relatorio.png")
        Dim lstViewExtratoProdutor As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Extrato CC Produtor", "Produtor.png")
        Dim lstViewBaixaCancela As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Baixa/Cancelamento de Comissões", "TickLaranja.png")
        Dim lstViewEstornaComissao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estorno de Comissão Baixada/Cancelada", "Estorno.png")
        Dim lstViewPagarProdutor As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Pagar Produtor", "Calculadora.png")
        Dim lstViewPagamentos As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Pagamentos Efetuados", "Pasta.png")
        Dim lstViewGerarDespesasComissao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Lançamento Extra", "MaisAzul.png")
        Dim lstViewGraficoComissoes As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Gráficos de Comissão", "Grafico.png")
        Dim lstViewComissaoPorEmissao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Comissões por Produtor/Emissão", "Relatorio.png")
        Dim ListViewGroup8 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Produção", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup9 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Evolução da Produção", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup10 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Parcelas do Cliente", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewProducaoAcumulada As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Produção Detalhada", "Relatorio.png")
        Dim lstViewRankingProducao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Produção Acumulada e Gráfico", "Grafico.png")
        Dim lstViewImpostos As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Impostos", "Arquivo3.png")
        Dim lstViewParcelas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Controle de Parcelas", "Setas.png")
        Dim lstViewEmissaoApolices As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Emissão de Apólices", "PranchetaTick.png")
        Dim lstViewProducaoSeguradora As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Produção Total por Seguradora", "PranchetaLapis.png")
        Dim lstViewProducaoRamo As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Produção Total por Ramo", "PranchetaLapis.png")
        Dim lstViewProducaoProdutor As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Produção Total por Produtor", "PranchetaProdutor.png")
        Dim lstViewEvolucaopeRIODO As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Período", "GraficoBarras.png")
        Dim lstViewEvolucaoRamo As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Ramo", "GraficoBarras.png")
        Dim lstViewEvolucaoSeguradora As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Seguradora", "GraficoBarras.png")
        Dim lstViewEvolucaoProdutor As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Produtor", "GraficoBarras.png")
        Dim lstViewContagem As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Contagem de Propostas", "PranchetaProdutor.png")
        Dim ListViewGroup11 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Lançamentos", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup12 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Operações", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup13 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Consultas e Relatórios", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup14 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Consultas Gerenciais", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewContasParceladas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Contas Parceladas", "Arquivo.png")
        Dim lstViewComprasCheque As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Compras com Cheque", "Pasta.png")
        Dim lstViewLancamentoSimples As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Lançamento Simples", 39)
        Dim lstViewEditarLancamento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Editar Lançamento", "Fichario.png")
        Dim lstViewBaixarConta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Baixar Conta", "PranchetaTick.png")
        Dim lstViewEstornarBaixa As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estornar Baixa", "Estorno.png")
        Dim lstViewMultiplosCheque As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Pagamentos Múltiplos Cheque", "PranchetaLapis.png")
        Dim lstViewMultiplosGenerico As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Pagamentos Múltiplos Genérico", "PranchetaLapis.png")
        Dim lstViewLancamentos As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Lançamentos", "Arquivo3.png")
        Dim lstViewContasPagar As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Contas a Pagar", "PranchetaVazia.png")
        Dim lstViewPagamentosEfetuados As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Contas Pagas", "PranchetaVerde.png")
        Dim lstViewChequesEmitidos As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cheques Emitidos", "PranchetaLapis.png")
        Dim lstViewPagarAcumulado As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Pagar Acumulado por Dia", "FolhaBarra.png")
        Dim lstViewPagarSemanal As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("A Pagar Semanal", "Calendario.png")
        Dim lstViewA_Pagar_15_Dias As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("A Pagar 15 Dias", "Calendario.png")
        Dim lstViewPagaAnual As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Pagas Anual", "Calendario.png")
        Dim lstViewGraficoGrupoConta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Gráfico Grupo de Conta", "Grafico.png")
        Dim lstViewGraficoConta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Gráfico Conta", "Grafico.png")
        Dim lstViewGraficoAnual As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Gráfico Anual", "GraficoBarras.png")
        Dim lstViewFluxo As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Previsão Crédito/Debito", "Relatorio.png")
        Dim ListViewGroup15 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewCentrosCusto As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Centros de Custo", "PranchetaLapis.png")
        Dim lstViewContascorrentes As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Contas Correntes", "PranchetaLapis.png")
        Dim lstViewGrupoConta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Grupos de Conta", "PranchetaLapis.png")
        Dim lstViewContas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Contas", "PranchetaLapis.png")
        Dim lstViewFornecedores As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Fornecedores", "PranchetaLapis.png")
        Dim lstViewFormasPagamento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Formas de Pagamento", "PranchetaLapis.png")
        Dim lstViewPlanoContas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Listar Plano de Contas", "Imprimir.png")
        Dim ListViewGroup16 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Email", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup17 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Impresso", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup18 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Envelopes e Etiquetas", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup19 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Cadastros de Apoio", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewCartaRenovacao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Aviso de Renovação", "GloboBalao.png")
        Dim lstViewCartaAniversario As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Aniversário", "GloboBalao.png")
        Dim lstViewCartaLicenciamento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Licenciamento de Veículo", "GloboBalao.png")
        Dim lstViewCartaCNH As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vencimento CNH", "GloboBalao.png")
        Dim lstViewCartaParcela As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vencimento de Parcela", "GloboBalao.png")
        Dim lstViewCartaRastreador As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Comunicado Rastreador", "GloboBalao.png")
        Dim lstViewCartaEmissao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Emissão de Apólice", "GloboBalao.png")
        Dim lstViewCartaPersonalizado As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Email Personalizado", "GloboBalao.png")
        Dim lstViewImpRenovacao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Aviso de Renovação", "Imprimir.png")
        Dim lstViewImpAniversario As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Aniversário", "Imprimir.png")
        Dim lstViewImpLicenciamento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Licenciamento de Veículo", "Imprimir.png")
        Dim lstViewImpCNH As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vencimento CNH", "Imprimir.png")
        Dim lstViewImpParcela As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vencimento de Parcela", "Imprimir.png")
        Dim lstViewImpRastreador As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Comunicado Rastreador", "Imprimir.png")
        Dim lstViewImpPersonalizado As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Impresso Personalizado", "Imprimir.png")
        Dim lstViewTiposCarta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipos de Carta", "Arquivo3.png")
        Dim lstViewTextoCarta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Texto da Carta", "Arquivo3.png")
        Dim lstViewCoresCarta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cores da Carta", "Arquivo3.png")
        Dim lstViewTipoEnvelope As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipos de Envelope", "Arquivo3.png")
        Dim lstViewParaClientes As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Para Clientes", "Pessoas.png")
        Dim lstViewEnvelopeAvulso As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Envelope Avulso", "Cliente.png")
        Dim lstViewEtiquetaRemetente As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Etiqueta de Remetente", "Envelope.png")
        Dim lstViewPlacasLicenciamento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Datas de Licenciamento", "Calendario.png")
        Dim ListViewGroup20 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Cadastros Gerais", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup21 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Exclusivos para o Ramo Auto", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup22 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Exclusivos para Ramos Pessoais", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewRamos As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Ramos", "PranchetaProdutor.png")
        Dim lstViewSeguradoras As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Seguradoras", "Seguradoras.png")
        Dim lstViewProdutores As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Produtores", "Produtor.png")
        Dim lstViewCoberturas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Coberturas", "PranchetaLapis.png")
        Dim lstViewClausulas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cláusulas", "PranchetaLapis.png")
        Dim lstViewAcessorios As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Acessórios", "PranchetaLapis.png")
        Dim lstViewBancos As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Bancos", "PranchetaLapis.png")
        Dim lstViewTipoEndosso As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipos de Endosso", "PranchetaLapis.png")
        Dim lstViewTipoCancelamento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipos de Cancelamento", "PranchetaLapis.png")
        Dim lstViewGrades As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Grades de Comissão", "PranchetaLapis.png")
        Dim lstViewNaturezaSinistro As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Natureza do Sinistro", "PranchetaLapis.png")
        Dim lstViewStatusSinistro As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Status do Sinistro", "PranchetaLapis.png")
        Dim lstViewGrupoAcessorios As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Grupos de Acessórios", "PranchetaLapis.png")
        Dim lstViewUsoVeiculo As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipo de Utilização", "PranchetaLapis.png")
        Dim lstViewRecibos As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cadastro de Recibos", "PranchetaLapis.png")
        Dim lstViewGruposProposta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Grupos de Proposta", "PranchetaLapis.png")
        Dim lstViewStatusTelemarketing As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Status do Telemarketing", "PranchetaLapis.png")
        Dim lstViewStatusAtendimento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Status Atendimento Cliente", "PranchetaLapis.png")
        Dim lstViewTiposAtendimento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipos Atendimento Cliente", "PranchetaLapis.png")
        Dim ListViewGroup23 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewPerguntas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cadastro Geral de Perguntas e Respostas", "PranchetaLapis.png")
        Dim lstViewQuestionarios As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cadastro de Questionários de Perfil do Segurado", "PranchetaLapis.png")
        Dim lstViewSequenciaPerguntas As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Ordenar Perguntas de um Questionário", "PranchetaLapis.png")
        Dim lstViewPerguntasSeguradora As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Selecionar os Questionários de Perfil Utilizados por uma Seguradora", "PranchetaLapis.png")
        Dim lstViewSequenciaQuestSeguradora As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Ordenar os Questionários de uma Seguradora", "PranchetaLapis.png")
        Dim ListViewGroup24 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Comunicação", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup25 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Apoio ao Cadastro de Clientes", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup26 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Apoio ao Cadastro de Seguros", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup27 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Tipos de Documento do Arquivo Digital", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewTipoEndereco As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipos de Endereço", "Envelope.png")
        Dim lstViewTipoTelefone As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipos de Telefone", "Telefone.png")
        Dim lstViewTipoInternet As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipo Internet", "GloboBalao.png")
        Dim lstViewTipoPendencia As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipos de Pendência", "TickLaranja.png")
        Dim lstViewRelacaoSegurado As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Relação com Segurado", "Cliente.png")
        Dim lstViewTipoDocumento As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tipo de Documento", "PranchetaLapis.png")
        Dim lstViewStatusCliente As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Status do Cliente", "PranchetaTick.png")
        Dim lstViewCamposCliente As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Campos Extras", "MaisAzul.png")
        Dim lstViewCamposSeguro As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Campos Extras (Capa Proposta)", "MaisAzul.png")
        Dim lstViewCamposSeguroItem As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Campos Extras (Item Proposta)", "MaisAzul.png")
        Dim lstViewMotivoNaoRenova As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Motivos para não Renovar", "PranchetaLapis.png")
        Dim lstViewpastaDocumento1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Corretora", "PranchetaLapis.png")
        Dim lstViewpastaDocumento2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Seguradora", "PranchetaLapis.png")
        Dim lstViewpastaDocumento30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cliente", "PranchetaLapis.png")
        Dim lstViewpastaDocumento31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Seguros", "PranchetaLapis.png")
        Dim lstViewpastaDocumento4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Produtores", "PranchetaLapis.png")
        Dim lstViewpastaDocumento42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Sinistro", "PranchetaLapis.png")
        Dim lstViewpastaDocumento5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Pagamento ao Produtor", "PranchetaLapis.png")
        Dim lstViewpastaDocumento6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Contas a Pagar", "PranchetaLapis.png")
        Dim lstViewpastaDocumento7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Titulares Seguros Pessoais", "PranchetaLapis.png")
        Dim lstViewFormasPagtoSeguro As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Formas Pagamento Seguro", "098.png")
        Dim lstViewProfissoes As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Profissões", "Produtor.png")
        Dim lstViewRamosAtividade As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Ramos de Atividade", "Arquivo.png")
        Dim lstViewBandeirasCartao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Bandeiras de Cartão", "PranchetaLapis.png")
        Dim ListViewGroup28 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup29 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Sistema Local", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewBackup As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Backup", "Disquete.png")
        Dim lstViewDesconectar As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Desconectar do Servidor", "Desconectar.png")
        Dim lstViewCompacta As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Compactar Arquivo", "Cofre.png")
        Dim lstViewImportarWinSeg As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Importação de Dados WinSeg", "Clipe.png")
        Dim lstViewRestore As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Restaurar Backup", "DisqueteRestaura.png")
        Dim lstViewTeamViewer As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Suporte Remoto", "GloboBalao.png")
        Dim lstViewAtualizar As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Atualizar", "TickLaranja.png")
        Dim lstViewLimpar As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Limpar", "lixeira.png")
        Dim lstViewIP As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("IP do Servidor", "ip.png")
        Dim ListViewGroup30 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Cadastros", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup31 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Emissão", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewCidadesRPS As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Prestadores Corretoras", "PranchetaLapis.png")
        Dim lstViewListaServico As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Tomadores Seguradoras", "PranchetaLapis.png")
        Dim lstViewItemListaServico As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Serviços", "PranchetaLapis.png")
        Dim lstViewPreferenciasNFe As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Preferências", "Marcador.png")
        Dim lstViewEmissao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("RPS", "Fichario.png")
        Dim ListViewGroup32 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewConfiguracao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Configurações Gerais", "PranchetaLapis.png")
        Dim lstViewMontar As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Relacionar Coberturas", "PranchetaLapis.png")
        Dim lstViewMontarPagto As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Relacionar Formas de Pagamento", "PranchetaLapis.png")
        Dim lstViewRelacionarSeguradoras As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Relacionar Seguradoras", "PranchetaLapis.png")
        Dim ListViewGroup33 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Agenda de Compromissos", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lstViewMinhaAgenda As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Abrir Minha Agenda", "Fichario.png")
        Dim lstViewConfigurar_Agenda As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Configurar Agenda", "PranchetaVerde.png")
        Dim lstViewPermissao As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Permissão de Acesso", "Cofre.png")
        Dim lstViewOutraAgenda As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Agenda de Outro Usuário", "PranchetaProdutor.png")
        Me.Outlook = New System.Windows.Forms.WebBrowser
        Me.lblBusca = New System.Windows.Forms.Label
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.lstView = New System.Windows.Forms.ListView
        Me.lstFinanceiroComissoes = New System.Windows.Forms.ListView
        Me.lstFinanceiroProducao = New System.Windows.Forms.ListView
        Me.lstContasPagar = New System.Windows.Forms.ListView
        Me.lstPagarApoio = New System.Windows.Forms.ListView
        Me.lstMalaDireta = New System.Windows.Forms.ListView
        Me.lstVAuxGerais = New System.Windows.Forms.ListView
        Me.lstVAuxPerfil = New System.Windows.Forms.ListView
        Me.lstVAuxApoio = New System.Windows.Forms.ListView
        Me.lstManutencao = New System.Windows.Forms.ListView
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.tcmdSair = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tcmdNovo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tcmdResolver = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tcmdAguardando = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tcmdAtualizar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.tcmdVersao = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.tcmdSiteRensaRa = New System.Windows.Forms.ToolStripButton
        Me.lblNomeCorretora = New System.Windows.Forms.Label
        Me.cmdAgenda = New DevExpress.XtraEditors.SimpleButton
        Me.fraClientes = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDevClientes = New CydeVel.dsDevClientes
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colcocli = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpessoa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprodutor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colstatus = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.txtCliente = New DevExpress.XtraEditors.TextEdit
        Me.cmdTodos = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBuscaCliente = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEnviarEmail = New DevExpress.XtraEditors.SimpleButton
        Me.cmdLetraMenos = New DevExpress.XtraEditors.SimpleButton
        Me.cmdLetraMais = New DevExpress.XtraEditors.SimpleButton
        Me.cmdDireita = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBasico = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdInternet = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFones = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEsquerda = New DevExpress.XtraEditors.SimpleButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.cmdCalculadora = New System.Windows.Forms.ToolStripButton
        Me.strCadastroUsuarios = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.strControleAcesso = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.strTrocaUsuario = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.strUsuario = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.strMaquina = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.strLocal = New System.Windows.Forms.ToolStripLabel
        Me.tabPrincipal = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage16 = New DevExpress.XtraTab.XtraTabPage
        Me.lstNFE = New System.Windows.Forms.ListView
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl4 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage13 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage14 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.lstImportacao = New System.Windows.Forms.ListView
        Me.XtraTabPage15 = New DevExpress.XtraTab.XtraTabPage
        Me.lstAgenda = New System.Windows.Forms.ListView
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.lblLicenca = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblClique = New System.Windows.Forms.Label
        Me.ClientesTableAdapter = New CydeVel.dsDevClientesTableAdapters.clientesTableAdapter
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.pnlLicenca = New DevExpress.XtraEditors.PanelControl
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.cmdAgendaTelefone = New DevExpress.XtraEditors.SimpleButton
        Me.ToolStrip2.SuspendLayout()
        CType(Me.fraClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraClientes.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.txtCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.tabPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrincipal.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage10.SuspendLayout()
        Me.XtraTabPage11.SuspendLayout()
        Me.XtraTabPage16.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.XtraTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl4.SuspendLayout()
        Me.XtraTabPage12.SuspendLayout()
        Me.XtraTabPage13.SuspendLayout()
        Me.XtraTabPage14.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage15.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pnlLicenca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLicenca.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Outlook
        '
        Me.Outlook.Location = New System.Drawing.Point(192, 94)
        Me.Outlook.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Outlook.Name = "Outlook"
        Me.Outlook.Size = New System.Drawing.Size(80, 45)
        Me.Outlook.TabIndex = 22
        Me.Outlook.Visible = False
        '
        'lblBusca
        '
        Me.lblBusca.AutoSize = True
        Me.lblBusca.BackColor = System.Drawing.Color.Transparent
        Me.lblBusca.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBusca.ForeColor = System.Drawing.Color.Black
        Me.lblBusca.Location = New System.Drawing.Point(2, 29)
        Me.lblBusca.Name = "lblBusca"
        Me.lblBusca.Size = New System.Drawing.Size(128, 12)
        Me.lblBusca.TabIndex = 24
        Me.lblBusca.Text = "Digite o nome e tecle ENTER"
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "Pessoas.png")
        Me.imgList.Images.SetKeyName(1, "Arquivo.png")
        Me.imgList.Images.SetKeyName(2, "Envelope.png")
        Me.imgList.Images.SetKeyName(3, "Digital.png")
        Me.imgList.Images.SetKeyName(4, "073.png")
        Me.imgList.Images.SetKeyName(5, "Excluir.png")
        Me.imgList.Images.SetKeyName(6, "Imprimir.png")
        Me.imgList.Images.SetKeyName(7, "Cliente.png")
        Me.imgList.Images.SetKeyName(8, "Fichario.png")
        Me.imgList.Images.SetKeyName(9, "Telefone.png")
        Me.imgList.Images.SetKeyName(10, "Arquivo3.png")
        Me.imgList.Images.SetKeyName(11, "Pasta007.png")
        Me.imgList.Images.SetKeyName(12, "Relogio.png")
        Me.imgList.Images.SetKeyName(13, "Marcador.png")
        Me.imgList.Images.SetKeyName(14, "Interrogacao.png")
        Me.imgList.Images.SetKeyName(15, "Pasta.png")
        Me.imgList.Images.SetKeyName(16, "Produtor.png")
        Me.imgList.Images.SetKeyName(17, "Calculadora.png")
        Me.imgList.Images.SetKeyName(18, "Estorno.png")
        Me.imgList.Images.SetKeyName(19, "Relatorio.png")
        Me.imgList.Images.SetKeyName(20, "TickLaranja.png")
        Me.imgList.Images.SetKeyName(21, "MaisAzul.png")
        Me.imgList.Images.SetKeyName(22, "Grafico.png")
        Me.imgList.Images.SetKeyName(23, "PranchetaTick.png")
        Me.imgList.Images.SetKeyName(24, "PranchetaLapis.png")
        Me.imgList.Images.SetKeyName(25, "PranchetaProdutor.png")
        Me.imgList.Images.SetKeyName(26, "Setas.png")
        Me.imgList.Images.SetKeyName(27, "GloboBalao.png")
        Me.imgList.Images.SetKeyName(28, "Seguradoras.png")
        Me.imgList.Images.SetKeyName(29, "WebCam.png")
        Me.imgList.Images.SetKeyName(30, "Disquete.png")
        Me.imgList.Images.SetKeyName(31, "Desconectar.png")
        Me.imgList.Images.SetKeyName(32, "Clipe.png")
        Me.imgList.Images.SetKeyName(33, "DisqueteRestaura.png")
        Me.imgList.Images.SetKeyName(34, "Cofre.png")
        Me.imgList.Images.SetKeyName(35, "GraficoBarras.png")
        Me.imgList.Images.SetKeyName(36, "Calendario.png")
        Me.imgList.Images.SetKeyName(37, "PranchetaVazia.png")
        Me.imgList.Images.SetKeyName(38, "PranchetaVerde.png")
        Me.imgList.Images.SetKeyName(39, "FolhaBarra.png")
        Me.imgList.Images.SetKeyName(40, "098.png")
        Me.imgList.Images.SetKeyName(41, "Inativados.png")
        Me.imgList.Images.SetKeyName(42, "VerCliente.png")
        Me.imgList.Images.SetKeyName(43, "lixeira.png")
        Me.imgList.Images.SetKeyName(44, "mapa.png")
        Me.imgList.Images.SetKeyName(45, "ip.png")
        '
        'lstView
        '
        Me.lstView.BackColor = System.Drawing.Color.White
        Me.lstView.BackgroundImageTiled = True
        Me.lstView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstView.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup1.Header = "Tarefas para o Cliente Selecionado"
        ListViewGroup1.Name = "ListViewGroup1"
        ListViewGroup1.Tag = ""
        ListViewGroup3.Header = "Outras Tarefas"
        ListViewGroup3.Name = "ListViewGroup3"
        ListViewGroup4.Header = "Sinistro"
        ListViewGroup4.Name = "ListViewGroup4"
        ListViewGroup2.Header = "Tarefas Gerais"
        ListViewGroup2.Name = "ListViewGroup2"
        Me.lstView.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1, ListViewGroup3, ListViewGroup4, ListViewGroup2})
        lstViewFichaCliente.Group = ListViewGroup1
        lstViewFichaCliente.Tag = "lstFichaCliente"
        lstViewVerFicha.Group = ListViewGroup1
        lstViewVerFicha.Tag = "lstVerCliente"
        lstViewSegurosCliente.Group = ListViewGroup1
        lstViewSegurosCliente.Tag = "lstSeguros"
        lstViewEnvelopeCliente.Group = ListViewGroup1
        lstViewEnvelopeCliente.Tag = "lstEnvelope"
        lstViewSinistroCliente.Group = ListViewGroup4
        lstViewSinistroCliente.Tag = "lstSinistros"
        lstViewDigitalMovimentos.Group = ListViewGroup1
        lstViewDigitalMovimentos.Tag = "lstDigitalCliente"
        lstViewDigitalMovimentos.ToolTipText = "Documentos do Cliente/Seguro para o cliente selecionado."
        lstViewDigitalGeral.Group = ListViewGroup1
        lstViewDigitalGeral.Tag = "lstDigitalGeral"
        lstViewExclusao.Group = ListViewGroup1
        lstViewExclusao.Tag = "lstExcluiCliente"
        lstViewDigitalCorretora.Group = ListViewGroup2
        lstViewDigitalCorretora.Tag = "lstDigitalCorretora"
        lstViewDigitalCorretora.ToolTipText = "Documentos da corretora e de seguradoras"
        lstViewOpcoes.Group = ListViewGroup2
        lstViewOpcoes.Tag = "lstPaineldeControle"
        lstViewNovoCliente.Group = ListViewGroup3
        lstViewNovoCliente.Tag = "lstClienteNovo"
        lstViewSegurosAVencer.Group = ListViewGroup3
        lstViewSegurosAVencer.Tag = "lstRenovacoes"
        lstViewProspecao.Group = ListViewGroup3
        lstViewProspecao.Tag = "lstProspect"
        lstViewSinistros.Group = ListViewGroup4
        lstViewSinistros.Tag = "lstAcompanhaSinistro"
        lstViewHelp.Group = ListViewGroup2
        lstViewHelp.Tag = "lstHelp"
        lstViewImprimirFicha.Group = ListViewGroup1
        lstViewImprimirFicha.Tag = "lstImprimirFicha"
        lstViewRelatorioClientes.Group = ListViewGroup3
        lstViewRelatorioClientes.Tag = "lstRelatorioClientes"
        lstViewOficinas.Group = ListViewGroup4
        lstViewOficinas.Tag = "lstOficinas"
        lstViewInativados.Group = ListViewGroup3
        lstViewInativados.Tag = "lstInativados"
        lstViewMapa.Group = ListViewGroup1
        lstViewMapa.Tag = "lstMapa"
        lstViewScore.Group = ListViewGroup1
        lstViewScore.Tag = "lstScore"
        lstViewAtender.Group = ListViewGroup1
        lstViewAtender.Tag = "lstAtenderCliente"
        lstViewHistoricoAtendimento.Group = ListViewGroup1
        lstViewHistoricoAtendimento.Tag = "lstHistoricoAtendimento"
        lstViewHistoricoGeral.Group = ListViewGroup3
        lstViewHistoricoGeral.Tag = "lstHistoricoGeral"
        lstViewLicenca.Group = ListViewGroup2
        lstViewLicenca.Tag = "lstLicenca"
        Me.lstView.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewFichaCliente, lstViewVerFicha, lstViewSegurosCliente, lstViewEnvelopeCliente, lstViewSinistroCliente, lstViewDigitalMovimentos, lstViewDigitalGeral, lstViewExclusao, lstViewDigitalCorretora, lstViewOpcoes, lstViewNovoCliente, lstViewSegurosAVencer, lstViewProspecao, lstViewSinistros, lstViewHelp, lstViewImprimirFicha, lstViewRelatorioClientes, lstViewOficinas, lstViewInativados, lstViewMapa, lstViewScore, lstViewAtender, lstViewHistoricoAtendimento, lstViewHistoricoGeral, lstViewLicenca})
        Me.lstView.LargeImageList = Me.imgList
        Me.lstView.Location = New System.Drawing.Point(0, 0)
        Me.lstView.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lstView.Name = "lstView"
        Me.lstView.Size = New System.Drawing.Size(645, 494)
        Me.lstView.SmallImageList = Me.imgList
        Me.lstView.TabIndex = 5
        Me.lstView.UseCompatibleStateImageBehavior = False
        '
        'lstFinanceiroComissoes
        '
        Me.lstFinanceiroComissoes.BackColor = System.Drawing.Color.White
        Me.lstFinanceiroComissoes.BackgroundImageTiled = True
        Me.lstFinanceiroComissoes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFinanceiroComissoes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFinanceiroComissoes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup5.Header = "Relatório de Comissões"
        ListViewGroup5.Name = "ListViewGroup1"
        ListViewGroup5.Tag = ""
        ListViewGroup6.Header = "Movimentação de Comissões"
        ListViewGroup6.Name = "ListViewGroup3"
        ListViewGroup7.Header = "Outras Funções"
        ListViewGroup7.Name = "ListViewGroup4"
        Me.lstFinanceiroComissoes.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup5, ListViewGroup6, ListViewGroup7})
        lstViewReceberGeral.Group = ListViewGroup5
        lstViewReceberGeral.Tag = "lstReceberGeral"
        lstViewRecebidasGeral.Group = ListViewGroup5
        lstViewRecebidasGeral.Tag = "lstRecebidasGeral"
        lstViewReceberProdutor.Group = ListViewGroup5
        lstViewReceberProdutor.Tag = "lstReceberProdutor"
        lstViewRecebidasProdutor.Group = ListViewGroup5
        lstViewRecebidasProdutor.Tag = "lstRecebidasProdutor"
        lstViewExtratoProdutor.Group = ListViewGroup5
        lstViewExtratoProdutor.Tag = "lstExtratoDetalhado"
        lstViewBaixaCancela.Group = ListViewGroup6
        lstViewBaixaCancela.Tag = "lstBaixaComissao"
        lstViewEstornaComissao.Group = ListViewGroup6
        lstViewEstornaComissao.Tag = "lstEstornaComissao"
        lstViewPagarProdutor.Group = ListViewGroup6
        lstViewPagarProdutor.Tag = "lstPagarProdutor"
        lstViewPagamentos.Group = ListViewGroup7
        lstViewPagamentos.Tag = "lstPagamentos"
        lstViewGerarDespesasComissao.Group = ListViewGroup7
        lstViewGerarDespesasComissao.Tag = "lstExtra"
        lstViewGraficoComissoes.Group = ListViewGroup7
        lstViewGraficoComissoes.Tag = "lstGraficoComissao"
        lstViewComissaoPorEmissao.Group = ListViewGroup5
        lstViewComissaoPorEmissao.Tag = "lstComissaoEmissao"
        Me.lstFinanceiroComissoes.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewReceberGeral, lstViewRecebidasGeral, lstViewReceberProdutor, lstViewRecebidasProdutor, lstViewExtratoProdutor, lstViewBaixaCancela, lstViewEstornaComissao, lstViewPagarProdutor, lstViewPagamentos, lstViewGerarDespesasComissao, lstViewGraficoComissoes, lstViewComissaoPorEmissao})
        Me.lstFinanceiroComissoes.LargeImageList = Me.imgList
        Me.lstFinanceiroComissoes.Location = New System.Drawing.Point(0, 0)
        Me.lstFinanceiroComissoes.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lstFinanceiroComissoes.Name = "lstFinanceiroComissoes"
        Me.lstFinanceiroComissoes.Size = New System.Drawing.Size(636, 463)
        Me.lstFinanceiroComissoes.SmallImageList = Me.imgList
        Me.lstFinanceiroComissoes.TabIndex = 6
        Me.lstFinanceiroComissoes.UseCompatibleStateImageBehavior = False
        '
        'lstFinanceiroProducao
        '
        Me.lstFinanceiroProducao.BackColor = System.Drawing.Color.White
        Me.lstFinanceiroProducao.BackgroundImageTiled = True
        Me.lstFinanceiroProducao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFinanceiroProducao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFinanceiroProducao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup8.Header = "Produção"
        ListViewGroup8.Name = "ListViewGroup1"
        ListViewGroup9.Header = "Evolução da Produção"
        ListViewGroup9.Name = "ListViewGroup3"
        ListViewGroup10.Header = "Parcelas do Cliente"
        ListViewGroup10.Name = "ListViewGroup2"
        Me.lstFinanceiroProducao.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup8, ListViewGroup9, ListViewGroup10})
        lstViewProducaoAcumulada.Group = ListViewGroup8
        lstViewProducaoAcumulada.Tag = "lstProducaoDetalhada"
        lstViewRankingProducao.Group = ListViewGroup8
        lstViewRankingProducao.Tag = "lstProducaoAcumulada"
        lstViewImpostos.Group = ListViewGroup8
        lstViewImpostos.Tag = "lstImpostos"
        lstViewParcelas.Group = ListViewGroup10
        lstViewParcelas.Tag = "lstParcelasCliente"
        lstViewEmissaoApolices.Group = ListViewGroup8
        lstViewEmissaoApolices.Tag = "lstEmissaoApolice"
        lstViewProducaoSeguradora.Group = ListViewGroup8
        lstViewProducaoSeguradora.Tag = "lstProducaoSeguradora"
        lstViewProducaoRamo.Group = ListViewGroup8
        lstViewProducaoRamo.Tag = "lstProducaoRamo"
        lstViewProducaoProdutor.Group = ListViewGroup8
        lstViewProducaoProdutor.Tag = "lstProducaoProdutor"
        lstViewEvolucaopeRIODO.Group = ListViewGroup9
        lstViewEvolucaopeRIODO.Tag = "lstEvolucaoPeriodo"
        lstViewEvolucaoRamo.Group = ListViewGroup9
        lstViewEvolucaoRamo.Tag = "lstEvolucaoRamo"
        lstViewEvolucaoSeguradora.Group = ListViewGroup9
        lstViewEvolucaoSeguradora.Tag = "lstEvolucaoSeguradora"
        lstViewEvolucaoProdutor.Group = ListViewGroup9
        lstViewEvolucaoProdutor.Tag = "lstEvolucaoProdutor"
        lstViewContagem.Group = ListViewGroup8
        lstViewContagem.Tag = "lstContagem"
        Me.lstFinanceiroProducao.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewProducaoAcumulada, lstViewRankingProducao, lstViewImpostos, lstViewParcelas, lstViewEmissaoApolices, lstViewProducaoSeguradora, lstViewProducaoRamo, lstViewProducaoProdutor, lstViewEvolucaopeRIODO, lstViewEvolucaoRamo, lstViewEvolucaoSeguradora, lstViewEvolucaoProdutor, lstViewContagem})
        Me.lstFinanceiroProducao.LargeImageList = Me.imgList
        Me.lstFinanceiroProducao.Location = New System.Drawing.Point(0, 0)
        Me.lstFinanceiroProducao.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lstFinanceiroProducao.Name = "lstFinanceiroProducao"
        Me.lstFinanceiroProducao.Size = New System.Drawing.Size(636, 463)
        Me.lstFinanceiroProducao.SmallImageList = Me.imgList
        Me.lstFinanceiroProducao.TabIndex = 7
        Me.lstFinanceiroProducao.UseCompatibleStateImageBehavior = False
        '
        'lstContasPagar
        '
        Me.lstContasPagar.BackColor = System.Drawing.Color.White
        Me.lstContasPagar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstContasPagar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstContasPagar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup11.Header = "Lançamentos"
        ListViewGroup11.Name = "ListViewGroup1"
        ListViewGroup12.Header = "Operações"
        ListViewGroup12.Name = "ListViewGroup2"
        ListViewGroup13.Header = "Consultas e Relatórios"
        ListViewGroup13.Name = "ListViewGroup3"
        ListViewGroup14.Header = "Consultas Gerenciais"
        ListViewGroup14.Name = "ListViewGroup4"
        Me.lstContasPagar.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup11, ListViewGroup12, ListViewGroup13, ListViewGroup14})
        lstViewContasParceladas.Group = ListViewGroup11
        lstViewContasParceladas.Tag = "lstContasParceladas"
        lstViewComprasCheque.Group = ListViewGroup11
        lstViewComprasCheque.Tag = "lstComprasCheque"
        lstViewLancamentoSimples.Group = ListViewGroup11
        lstViewLancamentoSimples.Tag = "lstLancamentoSimples"
        lstViewEditarLancamento.Group = ListViewGroup12
        lstViewEditarLancamento.Tag = "lstEditarLancamento"
        lstViewBaixarConta.Group = ListViewGroup12
        lstViewBaixarConta.Tag = "lstBaixarConta"
        lstViewEstornarBaixa.Group = ListViewGroup12
        lstViewEstornarBaixa.Tag = "lstEstornarBaixa"
        lstViewMultiplosCheque.Group = ListViewGroup12
        lstViewMultiplosCheque.Tag = "lstMultiplos"
        lstViewMultiplosGenerico.Group = ListViewGroup12
        lstViewMultiplosGenerico.Tag = "lstMultiplosGenerico"
        lstViewLancamentos.Group = ListViewGroup13
        lstViewLancamentos.Tag = "lstLancamentos"
        lstViewContasPagar.Group = ListViewGroup13
        lstViewContasPagar.Tag = "lstContasPagar"
        lstViewPagamentosEfetuados.Group = ListViewGroup13
        lstViewPagamentosEfetuados.Tag = "lstContasPagas"
        lstViewChequesEmitidos.Group = ListViewGroup13
        lstViewChequesEmitidos.Tag = "lstChequesEmitidos"
        lstViewPagarAcumulado.Group = ListViewGroup14
        lstViewPagarAcumulado.Tag = "lstAcumuladoDia"
        lstViewPagarSemanal.Group = ListViewGroup14
        lstViewPagarSemanal.Tag = "lstPagarSemanal"
        lstViewA_Pagar_15_Dias.Group = ListViewGroup14
        lstViewA_Pagar_15_Dias.Tag = "lst15Dias"
        lstViewPagaAnual.Group = ListViewGroup14
        lstViewPagaAnual.Tag = "lstPagasAnual"
        lstViewGraficoGrupoConta.Group = ListViewGroup14
        lstViewGraficoGrupoConta.Tag = "lstGraficoGrupo"
        lstViewGraficoConta.Group = ListViewGroup14
        lstViewGraficoConta.Tag = "lstGraficoConta"
        lstViewGraficoAnual.Group = ListViewGroup14
        lstViewGraficoAnual.Tag = "lstGraficoAnual"
        lstViewFluxo.Group = ListViewGroup14
        lstViewFluxo.Tag = "lstFluxodeCaixa"
        Me.lstContasPagar.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewContasParceladas, lstViewComprasCheque, lstViewLancamentoSimples, lstViewEditarLancamento, lstViewBaixarConta, lstViewEstornarBaixa, lstViewMultiplosCheque, lstViewMultiplosGenerico, lstViewLancamentos, lstViewContasPagar, lstViewPagamentosEfetuados, lstViewChequesEmitidos, lstViewPagarAcumulado, lstViewPagarSemanal, lstViewA_Pagar_15_Dias, lstViewPagaAnual, lstViewGraficoGrupoConta, lstViewGraficoConta, lstViewGraficoAnual, lstViewFluxo})
        Me.lstContasPagar.LargeImageList = Me.imgList
        Me.lstContasPagar.Location = New System.Drawing.Point(0, 0)
        Me.lstContasPagar.Name = "lstContasPagar"
        Me.lstContasPagar.Size = New System.Drawing.Size(627, 432)
        Me.lstContasPagar.SmallImageList = Me.imgList
        Me.lstContasPagar.TabIndex = 3
        Me.lstContasPagar.UseCompatibleStateImageBehavior = False
        '
        'lstPagarApoio
        '
        Me.lstPagarApoio.BackColor = System.Drawing.Color.White
        Me.lstPagarApoio.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstPagarApoio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPagarApoio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup15.Header = ""
        ListViewGroup15.Name = "ListViewGroup1"
        Me.lstPagarApoio.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup15})
        lstViewCentrosCusto.Group = ListViewGroup15
        lstViewCentrosCusto.Tag = "lstCentrosdeCusto"
        lstViewContascorrentes.Group = ListViewGroup15
        lstViewContascorrentes.Tag = "lstContasCorrentes"
        lstViewGrupoConta.Group = ListViewGroup15
        lstViewGrupoConta.Tag = "lstGruposdeConta"
        lstViewContas.Group = ListViewGroup15
        lstViewContas.Tag = "lstContas"
        lstViewFornecedores.Group = ListViewGroup15
        lstViewFornecedores.Tag = "lstFornecedores"
        lstViewFormasPagamento.Group = ListViewGroup15
        lstViewFormasPagamento.Tag = "lstFormasdePagamento"
        lstViewPlanoContas.Group = ListViewGroup15
        lstViewPlanoContas.Tag = "lstListarPlano"
        Me.lstPagarApoio.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewCentrosCusto, lstViewContascorrentes, lstViewGrupoConta, lstViewContas, lstViewFornecedores, lstViewFormasPagamento, lstViewPlanoContas})
        Me.lstPagarApoio.LargeImageList = Me.imgList
        Me.lstPagarApoio.Location = New System.Drawing.Point(0, 0)
        Me.lstPagarApoio.Name = "lstPagarApoio"
        Me.lstPagarApoio.Size = New System.Drawing.Size(627, 432)
        Me.lstPagarApoio.SmallImageList = Me.imgList
        Me.lstPagarApoio.TabIndex = 0
        Me.lstPagarApoio.UseCompatibleStateImageBehavior = False
        '
        'lstMalaDireta
        '
        Me.lstMalaDireta.BackColor = System.Drawing.Color.White
        Me.lstMalaDireta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstMalaDireta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstMalaDireta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup16.Header = "Email"
        ListViewGroup16.Name = "ListViewGroup1"
        ListViewGroup17.Header = "Impresso"
        ListViewGroup17.Name = "ListViewGroup2"
        ListViewGroup18.Header = "Envelopes e Etiquetas"
        ListViewGroup18.Name = "ListViewGroup4"
        ListViewGroup19.Header = "Cadastros de Apoio"
        ListViewGroup19.Name = "ListViewGroup3"
        Me.lstMalaDireta.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup16, ListViewGroup17, ListViewGroup18, ListViewGroup19})
        lstViewCartaRenovacao.Group = ListViewGroup16
        lstViewCartaRenovacao.Tag = "lstERenovacao"
        lstViewCartaAniversario.Group = ListViewGroup16
        lstViewCartaAniversario.Tag = "lstEAniversario"
        lstViewCartaLicenciamento.Group = ListViewGroup16
        lstViewCartaLicenciamento.Tag = "lstELicenciamento"
        lstViewCartaCNH.Group = ListViewGroup16
        lstViewCartaCNH.Tag = "lstVencimentoCNH"
        lstViewCartaParcela.Group = ListViewGroup16
        lstViewCartaParcela.Tag = "lstVencimentoParcela"
        lstViewCartaRastreador.Group = ListViewGroup16
        lstViewCartaRastreador.Tag = "lstERastreador"
        lstViewCartaEmissao.Group = ListViewGroup16
        lstViewCartaEmissao.Tag = "lstEmailEmissao"
        lstViewCartaPersonalizado.Group = ListViewGroup16
        lstViewCartaPersonalizado.Tag = "lstEPersonalizado"
        lstViewImpRenovacao.Group = ListViewGroup17
        lstViewImpRenovacao.Tag = "lstIRenovacao"
        lstViewImpAniversario.Group = ListViewGroup17
        lstViewImpAniversario.Tag = "lstIAniversario"
        lstViewImpLicenciamento.Group = ListViewGroup17
        lstViewImpLicenciamento.Tag = "lstILicenciamento"
        lstViewImpCNH.Group = ListViewGroup17
        lstViewImpCNH.Tag = "lstVencimentoCNHI"
        lstViewImpParcela.Group = ListViewGroup17
        lstViewImpParcela.Tag = "lstVencimentoParcelaI"
        lstViewImpRastreador.Group = ListViewGroup17
        lstViewImpRastreador.Tag = "lstIRastreador"
        lstViewImpPersonalizado.Group = ListViewGroup17
        lstViewImpPersonalizado.Tag = "lstIPersonalizado"
        lstViewTiposCarta.Group = ListViewGroup19
        lstViewTiposCarta.Tag = "lstTiposdeCarta"
        lstViewTextoCarta.Group = ListViewGroup19
        lstViewTextoCarta.Tag = "lstTextodaCarta"
        lstViewCoresCarta.Group = ListViewGroup19
        lstViewCoresCarta.Tag = "lstCoresdaCarta"
        lstViewTipoEnvelope.Group = ListViewGroup19
        lstViewTipoEnvelope.Tag = "lstTipoEnvelope"
        lstViewParaClientes.Group = ListViewGroup18
        lstViewParaClientes.Tag = "lstParaClientes"
        lstViewEnvelopeAvulso.Group = ListViewGroup18
        lstViewEnvelopeAvulso.Tag = "lstEnvelopeAvulso"
        lstViewEtiquetaRemetente.Group = ListViewGroup18
        lstViewEtiquetaRemetente.Tag = "lstEtiquetaRemetente"
        lstViewPlacasLicenciamento.Group = ListViewGroup19
        lstViewPlacasLicenciamento.Tag = "lstPlacasLicenciamento"
        Me.lstMalaDireta.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewCartaRenovacao, lstViewCartaAniversario, lstViewCartaLicenciamento, lstViewCartaCNH, lstViewCartaParcela, lstViewCartaRastreador, lstViewCartaEmissao, lstViewCartaPersonalizado, lstViewImpRenovacao, lstViewImpAniversario, lstViewImpLicenciamento, lstViewImpCNH, lstViewImpParcela, lstViewImpRastreador, lstViewImpPersonalizado, lstViewTiposCarta, lstViewTextoCarta, lstViewCoresCarta, lstViewTipoEnvelope, lstViewParaClientes, lstViewEnvelopeAvulso, lstViewEtiquetaRemetente, lstViewPlacasLicenciamento})
        Me.lstMalaDireta.LargeImageList = Me.imgList
        Me.lstMalaDireta.Location = New System.Drawing.Point(0, 0)
        Me.lstMalaDireta.Name = "lstMalaDireta"
        Me.lstMalaDireta.Size = New System.Drawing.Size(645, 494)
        Me.lstMalaDireta.SmallImageList = Me.imgList
        Me.lstMalaDireta.TabIndex = 1
        Me.lstMalaDireta.UseCompatibleStateImageBehavior = False
        '
        'lstVAuxGerais
        '
        Me.lstVAuxGerais.BackColor = System.Drawing.Color.White
        Me.lstVAuxGerais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstVAuxGerais.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstVAuxGerais.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup20.Header = "Cadastros Gerais"
        ListViewGroup20.Name = "ListViewGroup1"
        ListViewGroup21.Header = "Exclusivos para o Ramo Auto"
        ListViewGroup21.Name = "ListViewGroup2"
        ListViewGroup22.Header = "Exclusivos para Ramos Pessoais"
        ListViewGroup22.Name = "ListViewGroup3"
        Me.lstVAuxGerais.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup20, ListViewGroup21, ListViewGroup22})
        lstViewRamos.Group = ListViewGroup20
        lstViewRamos.Tag = "lstRamos"
        lstViewSeguradoras.Group = ListViewGroup20
        lstViewSeguradoras.Tag = "lstSeguradoras"
        lstViewProdutores.Group = ListViewGroup20
        lstViewProdutores.Tag = "lstProdutores"
        lstViewCoberturas.Group = ListViewGroup20
        lstViewCoberturas.Tag = "lstCoberturas"
        lstViewClausulas.Group = ListViewGroup20
        lstViewClausulas.Tag = "lstClausulas"
        lstViewAcessorios.Group = ListViewGroup21
        lstViewAcessorios.Tag = "lstAcessorios"
        lstViewBancos.Group = ListViewGroup20
        lstViewBancos.Tag = "lstBancos"
        lstViewTipoEndosso.Group = ListViewGroup20
        lstViewTipoEndosso.Tag = "lstTipoEndosso"
        lstViewTipoCancelamento.Group = ListViewGroup20
        lstViewTipoCancelamento.Tag = "lstTipoCancelamento"
        lstViewGrades.Group = ListViewGroup22
        lstViewGrades.Tag = "lstGrades"
        lstViewNaturezaSinistro.Group = ListViewGroup20
        lstViewNaturezaSinistro.Tag = "lstNaturezaSinistro"
        lstViewStatusSinistro.Group = ListViewGroup20
        lstViewStatusSinistro.Tag = "lstStatusSinistro"
        lstViewGrupoAcessorios.Group = ListViewGroup21
        lstViewGrupoAcessorios.Tag = "lstGrupoAcessorios"
        lstViewUsoVeiculo.Group = ListViewGroup21
        lstViewUsoVeiculo.Tag = "lstUsoVeiculo"
        lstViewRecibos.Group = ListViewGroup20
        lstViewRecibos.Tag = "lstRecibos"
        lstViewGruposProposta.Group = ListViewGroup20
        lstViewGruposProposta.Tag = "lstGruposProposta"
        lstViewStatusTelemarketing.Group = ListViewGroup20
        lstViewStatusTelemarketing.Tag = "lstStatusTelemarketing"
        lstViewStatusAtendimento.Group = ListViewGroup20
        lstViewStatusAtendimento.Tag = "lstStatusAtendimento"
        lstViewTiposAtendimento.Group = ListViewGroup20
        lstViewTiposAtendimento.Tag = "lstTiposAtendimento"
        Me.lstVAuxGerais.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewRamos, lstViewSeguradoras, lstViewProdutores, lstViewCoberturas, lstViewClausulas, lstViewAcessorios, lstViewBancos, lstViewTipoEndosso, lstViewTipoCancelamento, lstViewGrades, lstViewNaturezaSinistro, lstViewStatusSinistro, lstViewGrupoAcessorios, lstViewUsoVeiculo, lstViewRecibos, lstViewGruposProposta, lstViewStatusTelemarketing, lstViewStatusAtendimento, lstViewTiposAtendimento})
        Me.lstVAuxGerais.LargeImageList = Me.imgList
        Me.lstVAuxGerais.Location = New System.Drawing.Point(0, 0)
        Me.lstVAuxGerais.Name = "lstVAuxGerais"
        Me.lstVAuxGerais.Size = New System.Drawing.Size(636, 463)
        Me.lstVAuxGerais.SmallImageList = Me.imgList
        Me.lstVAuxGerais.TabIndex = 0
        Me.lstVAuxGerais.UseCompatibleStateImageBehavior = False
        '
        'lstVAuxPerfil
        '
        Me.lstVAuxPerfil.BackColor = System.Drawing.Color.White
        Me.lstVAuxPerfil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstVAuxPerfil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstVAuxPerfil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup23.Header = ""
        ListViewGroup23.Name = "ListViewGroup1"
        Me.lstVAuxPerfil.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup23})
        lstViewPerguntas.Group = ListViewGroup23
        lstViewPerguntas.Tag = "lstPerfil_Perguntas"
        lstViewQuestionarios.Group = ListViewGroup23
        lstViewQuestionarios.Tag = "lstPerfil_Quest"
        lstViewSequenciaPerguntas.Group = ListViewGroup23
        lstViewSequenciaPerguntas.Tag = "lstOrdenarPerguntas"
        lstViewPerguntasSeguradora.Group = ListViewGroup23
        lstViewPerguntasSeguradora.Tag = "lstPerfisSeguradora"
        lstViewSequenciaQuestSeguradora.Group = ListViewGroup23
        lstViewSequenciaQuestSeguradora.Tag = "lstOrdenaQuestSeguradora"
        Me.lstVAuxPerfil.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewPerguntas, lstViewQuestionarios, lstViewSequenciaPerguntas, lstViewPerguntasSeguradora, lstViewSequenciaQuestSeguradora})
        Me.lstVAuxPerfil.LargeImageList = Me.imgList
        Me.lstVAuxPerfil.Location = New System.Drawing.Point(0, 0)
        Me.lstVAuxPerfil.Name = "lstVAuxPerfil"
        Me.lstVAuxPerfil.Size = New System.Drawing.Size(636, 463)
        Me.lstVAuxPerfil.SmallImageList = Me.imgList
        Me.lstVAuxPerfil.TabIndex = 1
        Me.lstVAuxPerfil.UseCompatibleStateImageBehavior = False
        Me.lstVAuxPerfil.View = System.Windows.Forms.View.List
        '
        'lstVAuxApoio
        '
        Me.lstVAuxApoio.BackColor = System.Drawing.Color.White
        Me.lstVAuxApoio.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstVAuxApoio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstVAuxApoio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup24.Header = "Comunicação"
        ListViewGroup24.Name = "ListViewGroup1"
        ListViewGroup25.Header = "Apoio ao Cadastro de Clientes"
        ListViewGroup25.Name = "ListViewGroup2"
        ListViewGroup26.Header = "Apoio ao Cadastro de Seguros"
        ListViewGroup26.Name = "ListViewGroup3"
        ListViewGroup27.Header = "Tipos de Documento do Arquivo Digital"
        ListViewGroup27.Name = "ListViewGroup4"
        Me.lstVAuxApoio.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup24, ListViewGroup25, ListViewGroup26, ListViewGroup27})
        lstViewTipoEndereco.Group = ListViewGroup24
        lstViewTipoEndereco.Tag = "lstTipoEndereco"
        lstViewTipoTelefone.Group = ListViewGroup24
        lstViewTipoTelefone.Tag = "lstTipoTelefone"
        lstViewTipoInternet.Group = ListViewGroup24
        lstViewTipoInternet.Tag = "lstTipoInternet"
        lstViewTipoPendencia.Group = ListViewGroup24
        lstViewTipoPendencia.Tag = "lstTipoPendencia"
        lstViewRelacaoSegurado.Group = ListViewGroup25
        lstViewRelacaoSegurado.Tag = "lstRelacaoSegurado"
        lstViewTipoDocumento.Group = ListViewGroup25
        lstViewTipoDocumento.Tag = "lstTipoDoc"
        lstViewStatusCliente.Group = ListViewGroup25
        lstViewStatusCliente.Tag = "lstStatusCliente"
        lstViewCamposCliente.Group = ListViewGroup25
        lstViewCamposCliente.Tag = "lstCamposCliente"
        lstViewCamposSeguro.Group = ListViewGroup26
        lstViewCamposSeguro.Tag = "lstCamposSeguro"
        lstViewCamposSeguroItem.Group = ListViewGroup26
        lstViewCamposSeguroItem.Tag = "lstCamposExtrasItem"
        lstViewMotivoNaoRenova.Group = ListViewGroup26
        lstViewMotivoNaoRenova.Tag = "lstNaoRenova"
        lstViewpastaDocumento1.Group = ListViewGroup27
        lstViewpastaDocumento1.Tag = "lstDigital1"
        lstViewpastaDocumento2.Group = ListViewGroup27
        lstViewpastaDocumento2.Tag = "lstDigital2"
        lstViewpastaDocumento30.Group = ListViewGroup27
        lstViewpastaDocumento30.Tag = "lstDigital30"
        lstViewpastaDocumento31.Group = ListViewGroup27
        lstViewpastaDocumento31.Tag = "lstDigital31"
        lstViewpastaDocumento4.Group = ListViewGroup27
        lstViewpastaDocumento4.Tag = "lstDigital4"
        lstViewpastaDocumento42.Group = ListViewGroup27
        lstViewpastaDocumento42.Tag = "lstDigital5"
        lstViewpastaDocumento5.Group = ListViewGroup27
        lstViewpastaDocumento5.Tag = "lstDigital6"
        lstViewpastaDocumento6.Group = ListViewGroup27
        lstViewpastaDocumento6.Tag = "lstDigitalContasPagar"
        lstViewpastaDocumento7.Group = ListViewGroup27
        lstViewpastaDocumento7.Tag = "lstDigitalTitulares"
        lstViewFormasPagtoSeguro.Group = ListViewGroup26
        lstViewFormasPagtoSeguro.Tag = "lstFormasPagamento"
        lstViewProfissoes.Group = ListViewGroup25
        lstViewProfissoes.Tag = "lstProfissoes"
        lstViewRamosAtividade.Group = ListViewGroup25
        lstViewRamosAtividade.Tag = "lstAtividade"
        lstViewBandeirasCartao.Group = ListViewGroup26
        lstViewBandeirasCartao.Tag = "lstBandeirasCartao"
        Me.lstVAuxApoio.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewTipoEndereco, lstViewTipoTelefone, lstViewTipoInternet, lstViewTipoPendencia, lstViewRelacaoSegurado, lstViewTipoDocumento, lstViewStatusCliente, lstViewCamposCliente, lstViewCamposSeguro, lstViewCamposSeguroItem, lstViewMotivoNaoRenova, lstViewpastaDocumento1, lstViewpastaDocumento2, lstViewpastaDocumento30, lstViewpastaDocumento31, lstViewpastaDocumento4, lstViewpastaDocumento42, lstViewpastaDocumento5, lstViewpastaDocumento6, lstViewpastaDocumento7, lstViewFormasPagtoSeguro, lstViewProfissoes, lstViewRamosAtividade, lstViewBandeirasCartao})
        Me.lstVAuxApoio.LargeImageList = Me.imgList
        Me.lstVAuxApoio.Location = New System.Drawing.Point(0, 0)
        Me.lstVAuxApoio.Name = "lstVAuxApoio"
        Me.lstVAuxApoio.Size = New System.Drawing.Size(636, 463)
        Me.lstVAuxApoio.SmallImageList = Me.imgList
        Me.lstVAuxApoio.TabIndex = 1
        Me.lstVAuxApoio.UseCompatibleStateImageBehavior = False
        '
        'lstManutencao
        '
        Me.lstManutencao.BackColor = System.Drawing.Color.White
        Me.lstManutencao.BackgroundImageTiled = True
        Me.lstManutencao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstManutencao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstManutencao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup28.Header = ""
        ListViewGroup28.Name = "ListViewGroup1"
        ListViewGroup29.Header = "Sistema Local"
        ListViewGroup29.Name = "ListViewGroup2"
        Me.lstManutencao.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup28, ListViewGroup29})
        lstViewBackup.Group = ListViewGroup28
        lstViewBackup.Tag = "lstBackup"
        lstViewDesconectar.Group = ListViewGroup28
        lstViewDesconectar.Tag = "lstDesconectar"
        lstViewCompacta.Group = ListViewGroup28
        lstViewCompacta.Tag = "lstCompactar"
        lstViewImportarWinSeg.Group = ListViewGroup28
        lstViewImportarWinSeg.Tag = "lstImportarWinSeg"
        lstViewRestore.Group = ListViewGroup28
        lstViewRestore.Tag = "lstRestore"
        lstViewTeamViewer.Group = ListViewGroup28
        lstViewTeamViewer.Tag = "lstRemoto"
        lstViewAtualizar.Group = ListViewGroup29
        lstViewAtualizar.Tag = "lstAtualizar"
        lstViewLimpar.Group = ListViewGroup29
        lstViewLimpar.Tag = "lstLimpar"
        lstViewIP.Group = ListViewGroup28
        lstViewIP.Tag = "lstIP"
        Me.lstManutencao.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewBackup, lstViewDesconectar, lstViewCompacta, lstViewImportarWinSeg, lstViewRestore, lstViewTeamViewer, lstViewAtualizar, lstViewLimpar, lstViewIP})
        Me.lstManutencao.LargeImageList = Me.imgList
        Me.lstManutencao.Location = New System.Drawing.Point(0, 0)
        Me.lstManutencao.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lstManutencao.Name = "lstManutencao"
        Me.lstManutencao.Size = New System.Drawing.Size(645, 494)
        Me.lstManutencao.SmallImageList = Me.imgList
        Me.lstManutencao.TabIndex = 7
        Me.lstManutencao.UseCompatibleStateImageBehavior = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300000
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.tcmdSair, Me.ToolStripSeparator1, Me.ToolStripSeparator5, Me.tcmdNovo, Me.ToolStripSeparator2, Me.tcmdResolver, Me.ToolStripSeparator4, Me.tcmdAguardando, Me.ToolStripSeparator3, Me.tcmdAtualizar, Me.ToolStripSeparator10, Me.tcmdVersao, Me.ToolStripSeparator11, Me.tcmdSiteRensaRa})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 39)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(984, 27)
        Me.ToolStrip2.TabIndex = 28
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(193, 24)
        Me.ToolStripLabel2.Text = "Comunicação Interna/Pendências:"
        '
        'tcmdSair
        '
        Me.tcmdSair.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tcmdSair.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcmdSair.Image = My.Resources.Resources.Fechar20
        Me.tcmdSair.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tcmdSair.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tcmdSair.Name = "tcmdSair"
        Me.tcmdSair.Size = New System.Drawing.Size(50, 24)
        Me.tcmdSair.Text = "Sair"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 27)
        '
        'tcmdNovo
        '
        Me.tcmdNovo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tcmdNovo.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tcmdNovo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tcmdNovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tcmdNovo.Name = "tcmdNovo"
        Me.tcmdNovo.Size = New System.Drawing.Size(43, 24)
        Me.tcmdNovo.Text = "Incluir"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'tcmdResolver
        '
        Me.tcmdResolver.BackColor = System.Drawing.Color.White
        Me.tcmdResolver.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tcmdResolver.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tcmdResolver.ForeColor = System.Drawing.Color.Black
        Me.tcmdResolver.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tcmdResolver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tcmdResolver.Name = "tcmdResolver"
        Me.tcmdResolver.Size = New System.Drawing.Size(54, 24)
        Me.tcmdResolver.Text = "Resolver"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 27)
        '
        'tcmdAguardando
        '
        Me.tcmdAguardando.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tcmdAguardando.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tcmdAguardando.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tcmdAguardando.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tcmdAguardando.Name = "tcmdAguardando"
        Me.tcmdAguardando.Size = New System.Drawing.Size(121, 24)
        Me.tcmdAguardando.Text = "Aguardando Retorno"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'tcmdAtualizar
        '
        Me.tcmdAtualizar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tcmdAtualizar.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tcmdAtualizar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tcmdAtualizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tcmdAtualizar.Name = "tcmdAtualizar"
        Me.tcmdAtualizar.Size = New System.Drawing.Size(56, 24)
        Me.tcmdAtualizar.Text = "Atualizar"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 27)
        '
        'tcmdVersao
        '
        Me.tcmdVersao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tcmdVersao.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tcmdVersao.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcmdVersao.Image = CType(resources.GetObject("tcmdVersao.Image"), System.Drawing.Image)
        Me.tcmdVersao.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tcmdVersao.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tcmdVersao.Name = "tcmdVersao"
        Me.tcmdVersao.Size = New System.Drawing.Size(70, 24)
        Me.tcmdVersao.Text = "Versão 0.00"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 27)
        '
        'tcmdSiteRensaRa
        '
        Me.tcmdSiteRensaRa.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tcmdSiteRensaRa.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcmdSiteRensaRa.Image = My.Resources.Resources.RensaRa
        Me.tcmdSiteRensaRa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tcmdSiteRensaRa.Name = "tcmdSiteRensaRa"
        Me.tcmdSiteRensaRa.Size = New System.Drawing.Size(88, 24)
        Me.tcmdSiteRensaRa.Text = "Site RensaRa"
        '
        'lblNomeCorretora
        '
        Me.lblNomeCorretora.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNomeCorretora.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeCorretora.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblNomeCorretora.Location = New System.Drawing.Point(2, 2)
        Me.lblNomeCorretora.Name = "lblNomeCorretora"
        Me.lblNomeCorretora.Size = New System.Drawing.Size(765, 32)
        Me.lblNomeCorretora.TabIndex = 0
        Me.lblNomeCorretora.Text = "Label1"
        Me.lblNomeCorretora.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdAgenda
        '
        Me.cmdAgenda.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgenda.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmdAgenda.Appearance.Options.UseFont = True
        Me.cmdAgenda.Appearance.Options.UseForeColor = True
        Me.cmdAgenda.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAgenda.Location = New System.Drawing.Point(2, 21)
        Me.cmdAgenda.Name = "cmdAgenda"
        Me.cmdAgenda.Size = New System.Drawing.Size(156, 30)
        Me.cmdAgenda.TabIndex = 12
        Me.cmdAgenda.Text = "COMPROMISSOS"
        '
        'fraClientes
        '
        Me.fraClientes.Appearance.BackColor = System.Drawing.Color.White
        Me.fraClientes.Appearance.BackColor2 = System.Drawing.Color.White
        Me.fraClientes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraClientes.Appearance.Options.UseBackColor = True
        Me.fraClientes.Appearance.Options.UseFont = True
        Me.fraClientes.AppearanceCaption.BackColor = System.Drawing.Color.White
        Me.fraClientes.AppearanceCaption.BackColor2 = System.Drawing.Color.White
        Me.fraClientes.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fraClientes.AppearanceCaption.Options.UseBackColor = True
        Me.fraClientes.AppearanceCaption.Options.UseFont = True
        Me.fraClientes.Controls.Add(Me.GridControl1)
        Me.fraClientes.Controls.Add(Me.PanelControl5)
        Me.fraClientes.Controls.Add(Me.Outlook)
        Me.fraClientes.Controls.Add(Me.PanelControl4)
        Me.fraClientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraClientes.Location = New System.Drawing.Point(0, 53)
        Me.fraClientes.Name = "fraClientes"
        Me.fraClientes.Size = New System.Drawing.Size(316, 477)
        Me.fraClientes.TabIndex = 1
        Me.fraClientes.Text = "Clientes"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ClientesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 78)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(312, 357)
        Me.GridControl1.TabIndex = 37
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "clientes"
        Me.ClientesBindingSource.DataSource = Me.DsDevClientes
        '
        'DsDevClientes
        '
        Me.DsDevClientes.DataSetName = "dsDevClientes"
        Me.DsDevClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcocli, Me.colnome, Me.colpessoa, Me.colprodutor, Me.colstatus})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colcocli
        '
        Me.colcocli.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcocli.AppearanceCell.Options.UseFont = True
        Me.colcocli.AppearanceCell.Options.UseTextOptions = True
        Me.colcocli.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcocli.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcocli.AppearanceHeader.Options.UseFont = True
        Me.colcocli.AppearanceHeader.Options.UseTextOptions = True
        Me.colcocli.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcocli.Caption = "Código"
        Me.colcocli.FieldName = "codigocliente"
        Me.colcocli.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colcocli.Name = "colcocli"
        Me.colcocli.OptionsColumn.AllowEdit = False
        Me.colcocli.OptionsColumn.AllowFocus = False
        Me.colcocli.OptionsColumn.AllowMove = False
        Me.colcocli.OptionsColumn.ReadOnly = True
        Me.colcocli.OptionsFilter.AllowFilter = False
        '
        'colnome
        '
        Me.colnome.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colnome.AppearanceCell.Options.UseFont = True
        Me.colnome.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colnome.AppearanceHeader.Options.UseFont = True
        Me.colnome.Caption = "Nome"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.OptionsColumn.AllowMove = False
        Me.colnome.OptionsFilter.AllowFilter = False
        Me.colnome.SummaryItem.DisplayFormat = "Total de Clientes: {0:#,##0;}  "
        Me.colnome.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 254
        '
        'colpessoa
        '
        Me.colpessoa.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colpessoa.AppearanceCell.Options.UseFont = True
        Me.colpessoa.AppearanceCell.Options.UseTextOptions = True
        Me.colpessoa.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpessoa.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colpessoa.AppearanceHeader.Options.UseFont = True
        Me.colpessoa.AppearanceHeader.Options.UseTextOptions = True
        Me.colpessoa.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpessoa.Caption = "Pessoa"
        Me.colpessoa.FieldName = "pessoa"
        Me.colpessoa.Name = "colpessoa"
        Me.colpessoa.OptionsColumn.AllowEdit = False
        Me.colpessoa.OptionsColumn.AllowFocus = False
        Me.colpessoa.OptionsColumn.AllowMove = False
        Me.colpessoa.OptionsFilter.AllowFilter = False
        '
        'colprodutor
        '
        Me.colprodutor.Caption = "Produtor"
        Me.colprodutor.FieldName = "produtor"
        Me.colprodutor.Name = "colprodutor"
        Me.colprodutor.OptionsColumn.AllowEdit = False
        Me.colprodutor.OptionsColumn.AllowFocus = False
        Me.colprodutor.OptionsColumn.AllowMove = False
        '
        'colstatus
        '
        Me.colstatus.Caption = "Status"
        Me.colstatus.FieldName = "status"
        Me.colstatus.Name = "colstatus"
        Me.colstatus.OptionsColumn.AllowEdit = False
        Me.colstatus.OptionsColumn.AllowFocus = False
        Me.colstatus.OptionsColumn.AllowMove = False
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.txtCliente)
        Me.PanelControl5.Controls.Add(Me.lblBusca)
        Me.PanelControl5.Controls.Add(Me.cmdTodos)
        Me.PanelControl5.Controls.Add(Me.cmdBuscaCliente)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(312, 55)
        Me.PanelControl5.TabIndex = 1
        '
        'txtCliente
        '
        Me.txtCliente.Location = New System.Drawing.Point(3, 5)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCliente.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCliente.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCliente.Properties.MaxLength = 20
        Me.txtCliente.Size = New System.Drawing.Size(131, 20)
        Me.txtCliente.TabIndex = 1
        '
        'cmdTodos
        '
        Me.cmdTodos.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTodos.Appearance.Options.UseFont = True
        Me.cmdTodos.Appearance.Options.UseTextOptions = True
        Me.cmdTodos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdTodos.Image = My.Resources.Resources.Cliente32
        Me.cmdTodos.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTodos.Location = New System.Drawing.Point(232, 4)
        Me.cmdTodos.Name = "cmdTodos"
        Me.cmdTodos.Size = New System.Drawing.Size(80, 44)
        Me.cmdTodos.TabIndex = 3
        Me.cmdTodos.Text = "Exibir Todos"
        '
        'cmdBuscaCliente
        '
        Me.cmdBuscaCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuscaCliente.Appearance.Options.UseFont = True
        Me.cmdBuscaCliente.Appearance.Options.UseTextOptions = True
        Me.cmdBuscaCliente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdBuscaCliente.Image = My.Resources.Resources.Lupa
        Me.cmdBuscaCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdBuscaCliente.Location = New System.Drawing.Point(140, 4)
        Me.cmdBuscaCliente.Name = "cmdBuscaCliente"
        Me.cmdBuscaCliente.Size = New System.Drawing.Size(90, 44)
        Me.cmdBuscaCliente.TabIndex = 2
        Me.cmdBuscaCliente.Text = "Busca Detalhada"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdImprimir)
        Me.PanelControl4.Controls.Add(Me.cmdEnviarEmail)
        Me.PanelControl4.Controls.Add(Me.cmdLetraMenos)
        Me.PanelControl4.Controls.Add(Me.cmdLetraMais)
        Me.PanelControl4.Controls.Add(Me.cmdDireita)
        Me.PanelControl4.Controls.Add(Me.cmdBasico)
        Me.PanelControl4.Controls.Add(Me.cmdEndereco)
        Me.PanelControl4.Controls.Add(Me.cmdInternet)
        Me.PanelControl4.Controls.Add(Me.cmdFones)
        Me.PanelControl4.Controls.Add(Me.cmdEsquerda)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 435)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(312, 40)
        Me.PanelControl4.TabIndex = 13
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.i040
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(240, 8)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(30, 30)
        Me.cmdImprimir.TabIndex = 43
        Me.cmdImprimir.ToolTip = "Imprimir Lista de Clientes"
        '
        'cmdEnviarEmail
        '
        Me.cmdEnviarEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEnviarEmail.Image = My.Resources.Resources.i019
        Me.cmdEnviarEmail.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEnviarEmail.Location = New System.Drawing.Point(138, 8)
        Me.cmdEnviarEmail.Name = "cmdEnviarEmail"
        Me.cmdEnviarEmail.Size = New System.Drawing.Size(30, 30)
        Me.cmdEnviarEmail.TabIndex = 32
        Me.cmdEnviarEmail.ToolTip = "Criar Mensagem de Email"
        '
        'cmdLetraMenos
        '
        Me.cmdLetraMenos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdLetraMenos.Image = My.Resources.Resources.diminui_letra
        Me.cmdLetraMenos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdLetraMenos.Location = New System.Drawing.Point(206, 8)
        Me.cmdLetraMenos.Name = "cmdLetraMenos"
        Me.cmdLetraMenos.Size = New System.Drawing.Size(30, 30)
        Me.cmdLetraMenos.TabIndex = 42
        Me.cmdLetraMenos.ToolTip = "Diminuir letra do Grid"
        '
        'cmdLetraMais
        '
        Me.cmdLetraMais.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdLetraMais.Image = My.Resources.Resources.aumenta_letra
        Me.cmdLetraMais.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdLetraMais.Location = New System.Drawing.Point(172, 8)
        Me.cmdLetraMais.Name = "cmdLetraMais"
        Me.cmdLetraMais.Size = New System.Drawing.Size(30, 30)
        Me.cmdLetraMais.TabIndex = 41
        Me.cmdLetraMais.ToolTip = "Aumentar letra do Grid"
        '
        'cmdDireita
        '
        Me.cmdDireita.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDireita.Image = My.Resources.Resources.i082
        Me.cmdDireita.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdDireita.Location = New System.Drawing.Point(281, 7)
        Me.cmdDireita.Name = "cmdDireita"
        Me.cmdDireita.Size = New System.Drawing.Size(30, 30)
        Me.cmdDireita.TabIndex = 35
        Me.cmdDireita.ToolTip = "Exibir Código do Cliente"
        '
        'cmdBasico
        '
        Me.cmdBasico.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdBasico.Image = My.Resources.Resources.OK24
        Me.cmdBasico.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdBasico.Location = New System.Drawing.Point(3, 8)
        Me.cmdBasico.Name = "cmdBasico"
        Me.cmdBasico.Size = New System.Drawing.Size(30, 30)
        Me.cmdBasico.TabIndex = 29
        Me.cmdBasico.ToolTip = "Visualizar Cadastro Básico"
        '
        'cmdEndereco
        '
        Me.cmdEndereco.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEndereco.Image = My.Resources.Resources.i028
        Me.cmdEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEndereco.Location = New System.Drawing.Point(36, 8)
        Me.cmdEndereco.Name = "cmdEndereco"
        Me.cmdEndereco.Size = New System.Drawing.Size(30, 30)
        Me.cmdEndereco.TabIndex = 30
        Me.cmdEndereco.ToolTip = "Visualizar Endereços"
        '
        'cmdInternet
        '
        Me.cmdInternet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdInternet.Image = My.Resources.Resources.i044
        Me.cmdInternet.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdInternet.Location = New System.Drawing.Point(104, 8)
        Me.cmdInternet.Name = "cmdInternet"
        Me.cmdInternet.Size = New System.Drawing.Size(30, 30)
        Me.cmdInternet.TabIndex = 33
        Me.cmdInternet.ToolTip = "Visualizar Contatos Via Internet"
        '
        'cmdFones
        '
        Me.cmdFones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdFones.Image = My.Resources.Resources.i026
        Me.cmdFones.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFones.Location = New System.Drawing.Point(70, 8)
        Me.cmdFones.Name = "cmdFones"
        Me.cmdFones.Size = New System.Drawing.Size(30, 30)
        Me.cmdFones.TabIndex = 31
        Me.cmdFones.ToolTip = "Visualizar Telefones"
        '
        'cmdEsquerda
        '
        Me.cmdEsquerda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEsquerda.Image = My.Resources.Resources.i086
        Me.cmdEsquerda.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEsquerda.Location = New System.Drawing.Point(281, 8)
        Me.cmdEsquerda.Name = "cmdEsquerda"
        Me.cmdEsquerda.Size = New System.Drawing.Size(30, 30)
        Me.cmdEsquerda.TabIndex = 34
        Me.cmdEsquerda.ToolTip = "Ocultar Código do Cliente"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdCalculadora, Me.strCadastroUsuarios, Me.ToolStripSeparator7, Me.strControleAcesso, Me.ToolStripSeparator8, Me.strTrocaUsuario, Me.ToolStripSeparator6, Me.strUsuario, Me.ToolStripSeparator9, Me.strMaquina, Me.ToolStripSeparator12, Me.strLocal})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(984, 39)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'cmdCalculadora
        '
        Me.cmdCalculadora.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdCalculadora.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCalculadora.Image = My.Resources.Resources.CalculadoraTopo
        Me.cmdCalculadora.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdCalculadora.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCalculadora.Name = "cmdCalculadora"
        Me.cmdCalculadora.Size = New System.Drawing.Size(34, 36)
        Me.cmdCalculadora.Text = "Calculadora do Windows"
        '
        'strCadastroUsuarios
        '
        Me.strCadastroUsuarios.BackColor = System.Drawing.Color.Transparent
        Me.strCadastroUsuarios.BackgroundImage = CType(resources.GetObject("strCadastroUsuarios.BackgroundImage"), System.Drawing.Image)
        Me.strCadastroUsuarios.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strCadastroUsuarios.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strCadastroUsuarios.ForeColor = System.Drawing.Color.White
        Me.strCadastroUsuarios.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strCadastroUsuarios.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strCadastroUsuarios.Name = "strCadastroUsuarios"
        Me.strCadastroUsuarios.Size = New System.Drawing.Size(56, 36)
        Me.strCadastroUsuarios.Text = "Usuários"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        '
        'strControleAcesso
        '
        Me.strControleAcesso.BackColor = System.Drawing.Color.Transparent
        Me.strControleAcesso.BackgroundImage = CType(resources.GetObject("strControleAcesso.BackgroundImage"), System.Drawing.Image)
        Me.strControleAcesso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strControleAcesso.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strControleAcesso.ForeColor = System.Drawing.Color.White
        Me.strControleAcesso.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strControleAcesso.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strControleAcesso.Name = "strControleAcesso"
        Me.strControleAcesso.Size = New System.Drawing.Size(46, 36)
        Me.strControleAcesso.Text = "Acesso"
        Me.strControleAcesso.ToolTipText = "Controle de Acesso ao Sistema"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 39)
        '
        'strTrocaUsuario
        '
        Me.strTrocaUsuario.BackColor = System.Drawing.Color.Transparent
        Me.strTrocaUsuario.BackgroundImage = CType(resources.GetObject("strTrocaUsuario.BackgroundImage"), System.Drawing.Image)
        Me.strTrocaUsuario.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strTrocaUsuario.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strTrocaUsuario.ForeColor = System.Drawing.Color.White
        Me.strTrocaUsuario.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strTrocaUsuario.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strTrocaUsuario.Name = "strTrocaUsuario"
        Me.strTrocaUsuario.Size = New System.Drawing.Size(101, 36)
        Me.strTrocaUsuario.Text = "Trocar de Usuário"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'strUsuario
        '
        Me.strUsuario.BackColor = System.Drawing.Color.Transparent
        Me.strUsuario.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strUsuario.ForeColor = System.Drawing.Color.White
        Me.strUsuario.Name = "strUsuario"
        Me.strUsuario.Size = New System.Drawing.Size(82, 36)
        Me.strUsuario.Text = "nomeusuario"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        '
        'strMaquina
        '
        Me.strMaquina.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.strMaquina.BackColor = System.Drawing.Color.Transparent
        Me.strMaquina.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strMaquina.ForeColor = System.Drawing.Color.White
        Me.strMaquina.Name = "strMaquina"
        Me.strMaquina.Size = New System.Drawing.Size(78, 36)
        Me.strMaquina.Text = "tipomaquina"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 39)
        '
        'strLocal
        '
        Me.strLocal.BackColor = System.Drawing.Color.Transparent
        Me.strLocal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strLocal.ForeColor = System.Drawing.Color.Yellow
        Me.strLocal.Name = "strLocal"
        Me.strLocal.Size = New System.Drawing.Size(107, 36)
        Me.strLocal.Text = "SISTEMA LOCAL"
        '
        'tabPrincipal
        '
        Me.tabPrincipal.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabPrincipal.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.tabPrincipal.AppearancePage.Header.Options.UseFont = True
        Me.tabPrincipal.AppearancePage.Header.Options.UseForeColor = True
        Me.tabPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.tabPrincipal.Name = "tabPrincipal"
        Me.tabPrincipal.SelectedTabPage = Me.XtraTabPage1
        Me.tabPrincipal.Size = New System.Drawing.Size(654, 530)
        Me.tabPrincipal.TabIndex = 31
        Me.tabPrincipal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage15, Me.XtraTabPage5})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.lstView)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(645, 494)
        Me.XtraTabPage1.Text = "Principal"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(645, 494)
        Me.XtraTabPage2.Text = "Financeiro"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage7
        Me.XtraTabControl2.Size = New System.Drawing.Size(645, 494)
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage16})
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.lstFinanceiroComissoes)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabPage7.Text = "Comissões"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.lstFinanceiroProducao)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabPage8.Text = "Produção e Parcelas do Cliente"
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.XtraTabControl3)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabPage9.Text = "Contas a Pagar"
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage10
        Me.XtraTabControl3.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabControl3.TabIndex = 0
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage10, Me.XtraTabPage11})
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.lstContasPagar)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(627, 432)
        Me.XtraTabPage10.Text = "Operações e Consultas"
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Controls.Add(Me.lstPagarApoio)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(627, 432)
        Me.XtraTabPage11.Text = "Cadastros de Apoio"
        '
        'XtraTabPage16
        '
        Me.XtraTabPage16.Controls.Add(Me.lstNFE)
        Me.XtraTabPage16.Name = "XtraTabPage16"
        Me.XtraTabPage16.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabPage16.Text = "RPS / Nota Fiscal"
        '
        'lstNFE
        '
        Me.lstNFE.BackColor = System.Drawing.Color.White
        Me.lstNFE.BackgroundImageTiled = True
        Me.lstNFE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstNFE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstNFE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup30.Header = "Cadastros"
        ListViewGroup30.Name = "ListViewGroup1"
        ListViewGroup31.Header = "Emissão"
        ListViewGroup31.Name = "ListViewGroup2"
        Me.lstNFE.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup30, ListViewGroup31})
        lstViewCidadesRPS.Group = ListViewGroup30
        lstViewCidadesRPS.Tag = "lstPrestadores"
        lstViewListaServico.Group = ListViewGroup30
        lstViewListaServico.Tag = "lstTomadores"
        lstViewItemListaServico.Group = ListViewGroup30
        lstViewItemListaServico.Tag = "lstServicos"
        lstViewPreferenciasNFe.Group = ListViewGroup30
        lstViewPreferenciasNFe.Tag = "lstPreferencias"
        lstViewEmissao.Group = ListViewGroup31
        lstViewEmissao.Tag = "lstRPS"
        Me.lstNFE.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewCidadesRPS, lstViewListaServico, lstViewItemListaServico, lstViewPreferenciasNFe, lstViewEmissao})
        Me.lstNFE.LargeImageList = Me.imgList
        Me.lstNFE.Location = New System.Drawing.Point(0, 0)
        Me.lstNFE.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lstNFE.Name = "lstNFE"
        Me.lstNFE.Size = New System.Drawing.Size(636, 463)
        Me.lstNFE.SmallImageList = Me.imgList
        Me.lstNFE.TabIndex = 7
        Me.lstNFE.UseCompatibleStateImageBehavior = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.lstMalaDireta)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(645, 494)
        Me.XtraTabPage3.Text = "Mala Direta"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.XtraTabControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(645, 494)
        Me.XtraTabPage4.Text = "Cadastros Auxiliares"
        '
        'XtraTabControl4
        '
        Me.XtraTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl4.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl4.Name = "XtraTabControl4"
        Me.XtraTabControl4.SelectedTabPage = Me.XtraTabPage12
        Me.XtraTabControl4.Size = New System.Drawing.Size(645, 494)
        Me.XtraTabControl4.TabIndex = 0
        Me.XtraTabControl4.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage12, Me.XtraTabPage13, Me.XtraTabPage14, Me.XtraTabPage6})
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Controls.Add(Me.lstVAuxGerais)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabPage12.Text = "Cadastros Gerais"
        '
        'XtraTabPage13
        '
        Me.XtraTabPage13.Controls.Add(Me.lstVAuxPerfil)
        Me.XtraTabPage13.Name = "XtraTabPage13"
        Me.XtraTabPage13.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabPage13.Text = "Perfil do Segurado"
        '
        'XtraTabPage14
        '
        Me.XtraTabPage14.Controls.Add(Me.lstVAuxApoio)
        Me.XtraTabPage14.Name = "XtraTabPage14"
        Me.XtraTabPage14.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabPage14.Text = "Cadastros de Apoio"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.lstImportacao)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(636, 463)
        Me.XtraTabPage6.Text = "Configurar Importação"
        '
        'lstImportacao
        '
        Me.lstImportacao.BackColor = System.Drawing.Color.White
        Me.lstImportacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstImportacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstImportacao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup32.Header = ""
        ListViewGroup32.Name = "ListViewGroup1"
        Me.lstImportacao.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup32})
        lstViewConfiguracao.Group = ListViewGroup32
        lstViewConfiguracao.Tag = "lstPastaDigital"
        lstViewMontar.Group = ListViewGroup32
        lstViewMontar.Tag = "lstRelacionarCoberturas"
        lstViewMontarPagto.Group = ListViewGroup32
        lstViewMontarPagto.Tag = "lstRelacionarPagto"
        lstViewRelacionarSeguradoras.Tag = "lstRelacionarSeguradoras"
        Me.lstImportacao.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewConfiguracao, lstViewMontar, lstViewMontarPagto, lstViewRelacionarSeguradoras})
        Me.lstImportacao.LargeImageList = Me.imgList
        Me.lstImportacao.Location = New System.Drawing.Point(0, 0)
        Me.lstImportacao.Name = "lstImportacao"
        Me.lstImportacao.Size = New System.Drawing.Size(636, 463)
        Me.lstImportacao.SmallImageList = Me.imgList
        Me.lstImportacao.TabIndex = 2
        Me.lstImportacao.UseCompatibleStateImageBehavior = False
        Me.lstImportacao.View = System.Windows.Forms.View.List
        '
        'XtraTabPage15
        '
        Me.XtraTabPage15.Controls.Add(Me.lstAgenda)
        Me.XtraTabPage15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage15.Name = "XtraTabPage15"
        Me.XtraTabPage15.Size = New System.Drawing.Size(645, 494)
        Me.XtraTabPage15.Text = "Agenda"
        '
        'lstAgenda
        '
        Me.lstAgenda.BackColor = System.Drawing.Color.White
        Me.lstAgenda.BackgroundImageTiled = True
        Me.lstAgenda.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstAgenda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstAgenda.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewGroup33.Header = "Agenda de Compromissos"
        ListViewGroup33.Name = "ListViewGroup1"
        Me.lstAgenda.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup33})
        lstViewMinhaAgenda.Group = ListViewGroup33
        lstViewMinhaAgenda.Tag = "lstAgenda"
        lstViewConfigurar_Agenda.Group = ListViewGroup33
        lstViewConfigurar_Agenda.Tag = "lstConfigurar"
        lstViewPermissao.Group = ListViewGroup33
        lstViewPermissao.Tag = "lstPermissao"
        lstViewOutraAgenda.Group = ListViewGroup33
        lstViewOutraAgenda.Tag = "lstOutro"
        Me.lstAgenda.Items.AddRange(New System.Windows.Forms.ListViewItem() {lstViewMinhaAgenda, lstViewConfigurar_Agenda, lstViewPermissao, lstViewOutraAgenda})
        Me.lstAgenda.LargeImageList = Me.imgList
        Me.lstAgenda.Location = New System.Drawing.Point(0, 0)
        Me.lstAgenda.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lstAgenda.Name = "lstAgenda"
        Me.lstAgenda.Size = New System.Drawing.Size(645, 494)
        Me.lstAgenda.SmallImageList = Me.imgList
        Me.lstAgenda.TabIndex = 8
        Me.lstAgenda.UseCompatibleStateImageBehavior = False
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.lstManutencao)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(645, 494)
        Me.XtraTabPage5.Text = "Manutenção"
        '
        'lblLicenca
        '
        Me.lblLicenca.BackColor = System.Drawing.Color.Transparent
        Me.lblLicenca.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLicenca.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicenca.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblLicenca.Location = New System.Drawing.Point(2, 2)
        Me.lblLicenca.Name = "lblLicenca"
        Me.lblLicenca.Size = New System.Drawing.Size(207, 16)
        Me.lblLicenca.TabIndex = 0
        Me.lblLicenca.Text = "Vencimento da Licença: INDEFINIDO"
        Me.lblLicenca.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 640)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(984, 22)
        Me.StatusStrip1.TabIndex = 32
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(239, 17)
        Me.ToolStripStatusLabel1.Text = "Empresa Exemplo Informática - www.empresa-exemplo.example"
        '
        'lblClique
        '
        Me.lblClique.BackColor = System.Drawing.Color.Transparent
        Me.lblClique.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblClique.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClique.ForeColor = System.Drawing.Color.Black
        Me.lblClique.Location = New System.Drawing.Point(2, 18)
        Me.lblClique.Name = "lblClique"
        Me.lblClique.Size = New System.Drawing.Size(207, 16)
        Me.lblClique.TabIndex = 1
        Me.lblClique.Text = "CLIQUE AQUI"
        Me.lblClique.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClientesTableAdapter
        '
        Me.ClientesTableAdapter.ClearBeforeFill = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.pnlLicenca)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 66)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 40)
        Me.PanelControl1.TabIndex = 34
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblNomeCorretora)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(769, 36)
        Me.PanelControl2.TabIndex = 1
        '
        'pnlLicenca
        '
        Me.pnlLicenca.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnlLicenca.Appearance.ForeColor = System.Drawing.Color.Black
        Me.pnlLicenca.Appearance.Options.UseBackColor = True
        Me.pnlLicenca.Appearance.Options.UseForeColor = True
        Me.pnlLicenca.Controls.Add(Me.lblClique)
        Me.pnlLicenca.Controls.Add(Me.lblLicenca)
        Me.pnlLicenca.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlLicenca.Location = New System.Drawing.Point(771, 2)
        Me.pnlLicenca.Name = "pnlLicenca"
        Me.pnlLicenca.Size = New System.Drawing.Size(211, 36)
        Me.pnlLicenca.TabIndex = 0
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 106)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.fraClientes)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.MinSize = 320
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tabPrincipal)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(984, 534)
        Me.SplitContainerControl1.SplitterPosition = 320
        Me.SplitContainerControl1.TabIndex = 35
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.Controls.Add(Me.cmdAgendaTelefone)
        Me.GroupControl1.Controls.Add(Me.cmdAgenda)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(316, 53)
        Me.GroupControl1.TabIndex = 13
        Me.GroupControl1.Text = "AGENDAS"
        '
        'cmdAgendaTelefone
        '
        Me.cmdAgendaTelefone.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgendaTelefone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmdAgendaTelefone.Appearance.Options.UseFont = True
        Me.cmdAgendaTelefone.Appearance.Options.UseForeColor = True
        Me.cmdAgendaTelefone.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdAgendaTelefone.Location = New System.Drawing.Point(157, 21)
        Me.cmdAgendaTelefone.Name = "cmdAgendaTelefone"
        Me.cmdAgendaTelefone.Size = New System.Drawing.Size(157, 30)
        Me.cmdAgendaTelefone.TabIndex = 13
        Me.cmdAgendaTelefone.Text = "TELEFONES"
        '
        'frmInicial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmInicial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RensaRa - Sistema para Gerenciamento de Corretoras de Seguros"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.fraClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraClientes.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.txtCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.tabPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrincipal.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage8.ResumeLayout(False)
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl3.ResumeLayout(False)
        Me.XtraTabPage10.ResumeLayout(False)
        Me.XtraTabPage11.ResumeLayout(False)
        Me.XtraTabPage16.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.XtraTabControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl4.ResumeLayout(False)
        Me.XtraTabPage12.ResumeLayout(False)
        Me.XtraTabPage13.ResumeLayout(False)
        Me.XtraTabPage14.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage15.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.pnlLicenca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLicenca.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
