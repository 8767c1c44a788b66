Partial Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colstatus = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.chkAutomatica = New System.Windows.Forms.CheckBox
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.lblFinal = New System.Windows.Forms.Label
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
        Me.SegitenspessoasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetPessoas = New CydeVel.dsetPessoas
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescr = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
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
        Me.fraExclusao = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl
        Me.DateEdit4 = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl
        Me.dteExclusao = New DevExpress.XtraEditors.DateEdit
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.cmdTitularSegurado = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl
        Me.cmbStatus = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiostatustitularBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl
        Me.cmbSexo = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiosexotitularBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl
        Me.cmbEcivil = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoioecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl
        Me.dteNascimento = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.txtTitular = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.SegitenspessoassegitenscoberturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescr1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalorsegurado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.SegitenspessoassegitensclausulaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl7 = New DevExpress.XtraGrid.GridControl
        Me.SegitenspessoassegdependentesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colrelacao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.ApoiorelacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.coldependente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.colnascimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsexo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.colecivil = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.coldtinclusao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldtiniciovig = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldtexclusao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldtfinalvig = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnomemae = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl
        Me.cmdCima = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBaixo = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirDep = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarDep = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirDep = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl8 = New DevExpress.XtraGrid.GridControl
        Me.SegitenspessoassegmovimentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldatamovimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricaomovimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.RepositoryItemCalcEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl
        Me.cmdExcluiAlteracao = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlteraAlteracao = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirAlteracao = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl9 = New DevExpress.XtraGrid.GridControl
        Me.SegitenspessoassegbeneficiariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colrelacao1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colbeneficiario = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.colnascimento1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpercentual = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.colordem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl
        Me.cmdCimaBenef = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBaixoBenef = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirBenef = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarBenef = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirBenef = New DevExpress.XtraEditors.SimpleButton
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
        Me.ItensexcluirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CamposcapaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton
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
        Me.ClausulasTableAdapter = New CydeVel.dsetCadastroTableAdapters.clausulasTableAdapter
        Me.respostasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RespostaTableAdapter = New CydeVel.dsetAutoTableAdapters.respostaTableAdapter
        Me.ApoiocamposseguroitemTableAdapter = New CydeVel.dsetPropostasTableAdapters.apoiocamposseguroitemTableAdapter
        Me.campositemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.campos_respostaitemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Campos_resposta_itemTableAdapter = New CydeVel.dsetPropostasTableAdapters.campos_resposta_itemTableAdapter
        Me.Seg_itenspessoasTableAdapter = New CydeVel.dsetPessoasTableAdapters.seg_itenspessoasTableAdapter
        Me.Seg_itenscoberturaTableAdapter = New CydeVel.dsetPessoasTableAdapters.seg_itenscoberturaTableAdapter
        Me.Seg_itensclausulaTableAdapter = New CydeVel.dsetPessoasTableAdapters.seg_itensclausulaTableAdapter
        Me.CamposseguroitemPessoasTableAdapter = New CydeVel.dsetPropostasTableAdapters.camposseguroitemPessoasTableAdapter
        Me.ApoioecivilTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioecivilTableAdapter
        Me.Seg_dependentesTableAdapter = New CydeVel.dsetPessoasTableAdapters.seg_dependentesTableAdapter
        Me.ApoiorelacaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiorelacaoTableAdapter
        Me.Seg_movimentoTableAdapter = New CydeVel.dsetPessoasTableAdapters.seg_movimentoTableAdapter
        Me.Seg_beneficiariosTableAdapter = New CydeVel.dsetPessoasTableAdapters.seg_beneficiariosTableAdapter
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
        CType(Me.SegitenspessoasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetPessoas, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.fraExclusao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExclusao.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.DateEdit4.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.dteExclusao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteExclusao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiostatustitularBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.cmbSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiosexotitularBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoioecivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.dteNascimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteNascimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtTitular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitenspessoassegitenscoberturaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.SegitenspessoassegitensclausulaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitenspessoassegdependentesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiorelacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitenspessoassegmovimentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.GridControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegitenspessoassegbeneficiariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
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
        CType(Me.ItensexcluirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CamposcapaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.apoiooperacaopropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.campos_respostasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respostasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.campositemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.campos_respostaitemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Status"
        Me.GridColumn4.FieldName = "status"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 52
        '
        'colstatus
        '
        Me.colstatus.AppearanceCell.Options.UseTextOptions = True
        Me.colstatus.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colstatus.AppearanceHeader.Options.UseFont = True
        Me.colstatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colstatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstatus.Caption = "Status"
        Me.colstatus.FieldName = "status"
        Me.colstatus.Name = "colstatus"
        Me.colstatus.OptionsColumn.AllowEdit = False
        Me.colstatus.OptionsColumn.AllowFocus = False
        Me.colstatus.Visible = True
        Me.colstatus.VisibleIndex = 4
        Me.colstatus.Width = 58
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.GroupControl9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.cmbGrupo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricaogrupo", "Descrição", 79, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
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
        Me.cmbProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Nome", 32, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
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
        Me.cmbSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
