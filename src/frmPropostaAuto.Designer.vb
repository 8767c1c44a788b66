Partial Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit
        Me.PropostasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetPropostas = New CydeVel.dsetPropostas
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.cmbGrupo = New DevExpress.XtraEditors.LookUpEdit
        Me.GrupospropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.cmbProdutor = New DevExpress.XtraEditors.LookUpEdit
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.cmbSeguradora = New DevExpress.XtraEditors.LookUpEdit
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.chkEmitido = New DevExpress.XtraEditors.CheckEdit
        Me.txtPasta = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.dteEmissao = New DevExpress.XtraEditors.DateEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.fraEndosso = New DevExpress.XtraEditors.GroupControl
        Me.txtEndosso = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtComplemento = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbMotivoEndosso = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiotipoendossoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtProposta = New DevExpress.XtraEditors.TextEdit
        Me.cmbTipoProposta = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiotipopropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtApolice = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.ApoiocampossegurocapaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.cmdNovoCampoCapa = New DevExpress.XtraEditors.SimpleButton
        Me.cmdLimparCampoCapa = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.SegitensautoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetAuto = New CydeVel.dsetAuto
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colnitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescr = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.colanofab = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colanomod = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplaca = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colchassi = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.pnlBotoesItem = New DevExpress.XtraEditors.PanelControl
        Me.cmdExcluirItem = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirItem = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl
        Me.optFrota = New System.Windows.Forms.RadioButton
        Me.optIndividual = New System.Windows.Forms.RadioButton
        Me.tabItens = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl
        Me.LookUpEdit3 = New DevExpress.XtraEditors.LookUpEdit
        Me.UsoveiculoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LookUpEdit7 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiolicenciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.SpinEdit7 = New DevExpress.XtraEditors.SpinEdit
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.cmbPassagerios = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.SpinEdit6 = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LookUpEdit4 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiotipofranquiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.calFranquia = New DevExpress.XtraEditors.CalcEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LookUpEdit5 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiokitgasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LookUpEdit6 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiorastreadorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.cmbItem = New DevExpress.XtraEditors.SpinEdit
        Me.txtPlaca = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.txtChassi = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.cmbCombustivel = New DevExpress.XtraEditors.LookUpEdit
        Me.CombustivelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit
        Me.CoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.cmbFab = New DevExpress.XtraEditors.SpinEdit
        Me.txtVeiculo = New DevExpress.XtraEditors.ButtonEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.chkZero = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.cmbPortas = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.cmbMod = New DevExpress.XtraEditors.SpinEdit
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.SegitensautosegitenscoberturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescr1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalorsegurado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.cmdExcluirCobertura = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.CoberturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescr2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluiCobertura = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl
        Me.cmdNovaCobertura = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl
        Me.SegitensautosegitensclausulaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescr3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colchaveclausula = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl
        Me.cmdExcluirClausula = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl
        Me.ClausulasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluiClausula = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl
        Me.cmdNovaClausula = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl7 = New DevExpress.XtraGrid.GridControl
        Me.SegitensautosegitenscondutorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescricao_apoiorelacao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcpf = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colrg = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnascimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsexo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao_apoioecivil = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnumerocnh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalidadecnh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcategoriacnh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprimeiracnh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colemail = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl
        Me.cmdCima = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBaixo = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirCondutor = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarCondutor = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirCondutor = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage13 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl8 = New DevExpress.XtraGrid.GridControl
        Me.PerguntasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colpergunta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl
        Me.cmdLimparPerfil = New DevExpress.XtraEditors.SimpleButton
        Me.cmdPerfil = New DevExpress.XtraEditors.SimpleButton
        Me.lblNomeQuest = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage14 = New DevExpress.XtraTab.XtraTabPage
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GridControl9 = New DevExpress.XtraGrid.GridControl
        Me.SegitensautoacessoriosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescricao_grupo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao_acessorio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalorsegurado1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl
        Me.cmdExcluirAcessorio = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl10 = New DevExpress.XtraGrid.GridControl
        Me.AcessoriosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescr4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao_agrupo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluirAcessorio = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage15 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl11 = New DevExpress.XtraGrid.GridControl
        Me.ApoiocamposseguroitemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView11 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl
        Me.cmdNovoCampoItem = New DevExpress.XtraEditors.SimpleButton
        Me.cmdLimparCampoItem = New DevExpress.XtraEditors.SimpleButton
        Me.SegitenscoberturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerfilBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItensexcluirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcessoriosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SegitenscondutorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CamposcapaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdImportarProposta = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton
        Me.Seg_itensautoTableAdapter = New CydeVel.dsetAutoTableAdapters.seg_itensautoTableAdapter
        Me.Seg_itenscoberturaTableAdapter = New CydeVel.dsetAutoTableAdapters.seg_itenscoberturaTableAdapter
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.lblNomeCliente = New System.Windows.Forms.ToolStripLabel
        Me.lblDataCadastro = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.lblOperacao = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.lblRamo = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.apoiooperacaopropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl160 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl161 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl162 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl163 = New DevExpress.XtraEditors.LabelControl
        Me.CoberturasTableAdapter = New CydeVel.dsetCadastroTableAdapters.coberturasTableAdapter
        Me.ApoiooperacaopropostaTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiooperacaopropostaTableAdapter
        Me.RamosTableAdapter = New CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
        Me.GrupospropostaTableAdapter = New CydeVel.dsetCadastroTableAdapters.grupospropostaTableAdapter
        Me.ApoiotipoendossoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiotipoendossoTableAdapter
        Me.ApoiotipopropostaTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiotipopropostaTableAdapter
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.PropostaTableAdapter = New CydeVel.dsetPropostasTableAdapters.propostaTableAdapter
        Me.ApoiocampossegurocapaTableAdapter = New CydeVel.dsetPropostasTableAdapters.apoiocampossegurocapaTableAdapter
        Me.Campos_capaTableAdapter = New CydeVel.dsetPropostasTableAdapters.campos_capaTableAdapter
        Me.campos_respostasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Campos_respostaTableAdapter = New CydeVel.dsetPropostasTableAdapters.campos_respostaTableAdapter
        Me.CoresTableAdapter = New CydeVel.dsetAutoTableAdapters.coresTableAdapter
        Me.UsoveiculoTableAdapter = New CydeVel.dsetAutoTableAdapters.usoveiculoTableAdapter
        Me.CombustivelTableAdapter = New CydeVel.dsetAutoTableAdapters.combustivelTableAdapter
        Me.ApoiotipofranquiaTableAdapter = New CydeVel.dsetAutoTableAdapters.apoiotipofranquiaTableAdapter
        Me.ApoiokitgasTableAdapter = New CydeVel.dsetAutoTableAdapters.apoiokitgasTableAdapter
        Me.ApoiorastreadorTableAdapter = New CydeVel.dsetAutoTableAdapters.apoiorastreadorTableAdapter
        Me.ApoiolicenciaTableAdapter = New CydeVel.dsetAutoTableAdapters.apoiolicenciaTableAdapter
        Me.Seg_itensclausulaTableAdapter = New CydeVel.dsetAutoTableAdapters.seg_itensclausulaTableAdapter
        Me.ClausulasTableAdapter = New CydeVel.dsetCadastroTableAdapters.clausulasTableAdapter
        Me.Seg_itenscondutorTableAdapter = New CydeVel.dsetAutoTableAdapters.seg_itenscondutorTableAdapter
        Me.PerguntasTableAdapter = New CydeVel.dsetAutoTableAdapters.perguntasTableAdapter
        Me.questionarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuestionarioTableAdapter = New CydeVel.dsetAutoTableAdapters.questionarioTableAdapter
        Me.perfilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerfilTableAdapter = New CydeVel.dsetAutoTableAdapters.perfilTableAdapter
        Me.respostasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RespostaTableAdapter = New CydeVel.dsetAutoTableAdapters.respostaTableAdapter
        Me.AcessoriosTableAdapter = New CydeVel.dsetAutoTableAdapters.acessoriosTableAdapter
        Me.TodosacessoriosTableAdapter = New CydeVel.dsetCadastroTableAdapters.todosacessoriosTableAdapter
        Me.ApoiocamposseguroitemTableAdapter = New CydeVel.dsetPropostasTableAdapters.apoiocamposseguroitemTableAdapter
        Me.campositemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CamposseguroitemTableAdapter = New CydeVel.dsetPropostasTableAdapters.camposseguroitemTableAdapter
        Me.campos_respostaitemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Campos_resposta_itemTableAdapter = New CydeVel.dsetPropostasTableAdapters.campos_resposta_itemTableAdapter
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropostasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetPropostas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupospropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.chkEmitido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteEmissao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEndosso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEndosso.SuspendLayout()
        CType(Me.txtEndosso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMotivoEndosso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiotipoendossoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtProposta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoProposta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiotipopropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApolice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiocampossegurocapaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitensautoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pnlBotoesItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBotoesItem.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.tabItens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabItens.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsoveiculoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiolicenciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.cmbPassagerios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiotipofranquiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calFranquia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiokitgasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiorastreadorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.cmbItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChassi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCombustivel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombustivelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.cmbFab.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVeiculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPortas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitensautosegitenscoberturaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        Me.XtraTabPage11.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitensautosegitensclausulaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClausulasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        Me.XtraTabPage12.SuspendLayout()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitensautosegitenscondutorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        Me.XtraTabPage13.SuspendLayout()
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerguntasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        Me.XtraTabPage14.SuspendLayout()
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl4.SuspendLayout()
        CType(Me.GridControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitensautoacessoriosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.GridControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcessoriosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        Me.XtraTabPage15.SuspendLayout()
        CType(Me.GridControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiocamposseguroitemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.SegitenscoberturaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfilBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItensexcluirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcessoriosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitenscondutorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CamposcapaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.apoiooperacaopropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.campos_respostasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.questionarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perfilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respostasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.campositemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.campos_respostaitemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 42)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1008, 626)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(999, 590)
        Me.XtraTabPage1.Text = "Capa da Proposta"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl2.Size = New System.Drawing.Size(999, 590)
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage6})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.AutoScroll = True
        Me.XtraTabPage3.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage3.Controls.Add(Me.fraEndosso)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(990, 559)
        Me.XtraTabPage3.Text = "Dados Básicos"
        '
        'GroupControl9
        '
        Me.GroupControl9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl9.Controls.Add(Me.txtObs)
        Me.GroupControl9.Location = New System.Drawing.Point(6, 190)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(978, 358)
        Me.GroupControl9.TabIndex = 27
        Me.GroupControl9.Text = "Observações"
        '
        'txtObs
        '
        Me.txtObs.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "obs", True))
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.Location = New System.Drawing.Point(2, 20)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs.Size = New System.Drawing.Size(974, 336)
        Me.txtObs.TabIndex = 28
        '
        'PropostasBindingSource
        '
        Me.PropostasBindingSource.DataMember = "proposta"
        Me.PropostasBindingSource.DataSource = Me.DsetPropostas
        '
        'DsetPropostas
        '
        Me.DsetPropostas.DataSetName = "dsetPropostas"
        Me.DsetPropostas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.cmbGrupo)
        Me.GroupControl7.Location = New System.Drawing.Point(554, 130)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(273, 54)
        Me.GroupControl7.TabIndex = 25
        Me.GroupControl7.Text = "Grupo da Proposta"
        '
        'cmbGrupo
        '
        Me.cmbGrupo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "codigogrupo", True))
        Me.cmbGrupo.EnterMoveNextControl = True
        Me.cmbGrupo.Location = New System.Drawing.Point(5, 26)
        Me.cmbGrupo.Name = "cmbGrupo"
        Me.cmbGrupo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbGrupo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbGrupo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbGrupo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricaogrupo", "Descrição", 79, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cmbGrupo.Properties.DataSource = Me.GrupospropostaBindingSource
        Me.cmbGrupo.Properties.DisplayMember = "descricaogrupo"
        Me.cmbGrupo.Properties.NullText = ""
        Me.cmbGrupo.Properties.ValueMember = "codigogrupo"
        Me.cmbGrupo.Size = New System.Drawing.Size(260, 20)
        Me.cmbGrupo.TabIndex = 26
        '
        'GrupospropostaBindingSource
        '
        Me.GrupospropostaBindingSource.DataMember = "gruposproposta"
        Me.GrupospropostaBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.cmbProdutor)
        Me.GroupControl6.Location = New System.Drawing.Point(273, 130)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(275, 54)
        Me.GroupControl6.TabIndex = 23
        Me.GroupControl6.Text = "Produtor Responsável"
        '
        'cmbProdutor
        '
        Me.cmbProdutor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "codprod", True))
        Me.cmbProdutor.EnterMoveNextControl = True
        Me.cmbProdutor.Location = New System.Drawing.Point(5, 26)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbProdutor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbProdutor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbProdutor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Nome", 32, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cmbProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.NullText = ""
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Size = New System.Drawing.Size(264, 20)
        Me.cmbProdutor.TabIndex = 24
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl5.Location = New System.Drawing.Point(6, 130)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(261, 54)
        Me.GroupControl5.TabIndex = 21
        Me.GroupControl5.Text = "Seguradora"
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "codseg", True))
        Me.cmbSeguradora.EnterMoveNextControl = True
        Me.cmbSeguradora.Location = New System.Drawing.Point(7, 26)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSeguradora.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.NullText = ""
        Me.cmbSeguradora.Properties.ValueMember = "codseg"
        Me.cmbSeguradora.Size = New System.Drawing.Size(249, 20)
        Me.cmbSeguradora.TabIndex = 22
        '
        'SeguradorasBindingSource
        '
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.chkEmitido)
        Me.GroupControl4.Controls.Add(Me.txtPasta)
        Me.GroupControl4.Controls.Add(Me.Label9)
        Me.GroupControl4.Controls.Add(Me.dteEmissao)
        Me.GroupControl4.Controls.Add(Me.Label10)
        Me.GroupControl4.Location = New System.Drawing.Point(833, 13)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(151, 171)
        Me.GroupControl4.TabIndex = 18
        Me.GroupControl4.Text = "Emissão"
        '
        'chkEmitido
        '
        Me.chkEmitido.Location = New System.Drawing.Point(5, 84)
        Me.chkEmitido.Name = "chkEmitido"
        Me.chkEmitido.Properties.AutoWidth = True
        Me.chkEmitido.Properties.Caption = "Emitido"
        Me.chkEmitido.Size = New System.Drawing.Size(57, 19)
        Me.chkEmitido.TabIndex = 5
        '
        'txtPasta
        '
        Me.txtPasta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "numeropasta", True))
        Me.txtPasta.EditValue = ""
        Me.txtPasta.EnterMoveNextControl = True
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
    End Sub

End Class
