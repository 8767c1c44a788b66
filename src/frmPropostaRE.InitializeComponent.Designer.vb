Partial Class frmPropostaRE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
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
        Me.Seg_itenscoberturaTableAdapter = New CydeVel.dsetRETableAdapters.seg_itenscoberturaTableAdapter
        Me.Seg_itensclausulaTableAdapter = New CydeVel.dsetRETableAdapters.seg_itensclausulaTableAdapter
        Me.cmbItem = New DevExpress.XtraEditors.SpinEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.colnitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.fraDescricao = New DevExpress.XtraEditors.GroupControl
        Me.txtDescricao = New DevExpress.XtraEditors.MemoEdit
        Me.fraEndereco = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl
        Me.cmbEstado = New DevExpress.XtraEditors.LookUpEdit
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl
        Me.txtCidade = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl
        Me.txtBairro = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl
        Me.txtLogradouro = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl
        Me.cmbTipoLogradouro = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl
        Me.cmdBuscaCEP = New System.Windows.Forms.PictureBox
        Me.cmdCompletarCEP = New System.Windows.Forms.PictureBox
        Me.txtCEP = New DevExpress.XtraEditors.TextEdit
        Me.DsetRE = New CydeVel.dsetRE
        Me.SegitensreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Seg_itensreTableAdapter = New CydeVel.dsetRETableAdapters.seg_itensreTableAdapter
        Me.ApoioestadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoioestadoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioestadoTableAdapter
        Me.tipologradouroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiotipologradouroTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiotipologradouroTableAdapter
        Me.SegitensresegitenscoberturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SegitensresegitensclausulaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdEndCliente = New DevExpress.XtraEditors.SimpleButton
        Me.CamposseguroitemRETableAdapter = New CydeVel.dsetPropostasTableAdapters.camposseguroitemRETableAdapter
        Me.cepRUABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCEP = New CydeVel.dsetCEP
        Me.CepRUATableAdapter = New CydeVel.dsetCEPTableAdapters.cepRUATableAdapter
        Me.SuspendLayout()
        Me.GridColumn4.Caption = "Status"
        Me.GridColumn4.FieldName = "status"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 52
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 42)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1008, 626)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabPage1.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(999, 590)
        Me.XtraTabPage1.Text = "Capa da Proposta"
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl2.Size = New System.Drawing.Size(999, 590)
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage6})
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
        Me.GroupControl9.Controls.Add(Me.txtObs)
        Me.GroupControl9.Location = New System.Drawing.Point(6, 190)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(978, 358)
        Me.GroupControl9.TabIndex = 27
        Me.GroupControl9.Text = "Observações"
        Me.txtObs.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "obs", True))
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.Location = New System.Drawing.Point(2, 20)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(974, 336)
        Me.txtObs.TabIndex = 28
        Me.PropostasBindingSource.DataMember = "proposta"
        Me.PropostasBindingSource.DataSource = Me.DsetPropostas
        Me.DsetPropostas.DataSetName = "dsetPropostas"
        Me.DsetPropostas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GroupControl7.Controls.Add(Me.cmbGrupo)
        Me.GroupControl7.Location = New System.Drawing.Point(554, 130)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(273, 54)
        Me.GroupControl7.TabIndex = 25
        Me.GroupControl7.Text = "Grupo da Proposta"
        Me.cmbGrupo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "codigogrupo", True))
        Me.cmbGrupo.Location = New System.Drawing.Point(5, 26)
        Me.cmbGrupo.Name = "cmbGrupo"
        Me.cmbGrupo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricaogrupo", "Descrição", 79, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbGrupo.Properties.DataSource = Me.GrupospropostaBindingSource
        Me.cmbGrupo.Properties.DisplayMember = "descricaogrupo"
        Me.cmbGrupo.Properties.NullText = ""
        Me.cmbGrupo.Properties.ValueMember = "codigogrupo"
        Me.cmbGrupo.Size = New System.Drawing.Size(260, 20)
        Me.cmbGrupo.TabIndex = 26
        Me.GrupospropostaBindingSource.DataMember = "gruposproposta"
        Me.GrupospropostaBindingSource.DataSource = Me.DsetCadastro
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GroupControl6.Controls.Add(Me.cmbProdutor)
        Me.GroupControl6.Location = New System.Drawing.Point(273, 130)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(275, 54)
        Me.GroupControl6.TabIndex = 23
        Me.GroupControl6.Text = "Produtor Responsável"
        Me.cmbProdutor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "codprod", True))
        Me.cmbProdutor.Location = New System.Drawing.Point(5, 26)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Nome", 32, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.NullText = ""
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Size = New System.Drawing.Size(264, 20)
        Me.cmbProdutor.TabIndex = 24
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        Me.GroupControl5.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl5.Location = New System.Drawing.Point(6, 130)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(261, 54)
        Me.GroupControl5.TabIndex = 21
        Me.GroupControl5.Text = "Seguradora"
        Me.cmbSeguradora.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "codseg", True))
        Me.cmbSeguradora.Location = New System.Drawing.Point(7, 26)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.NullText = ""
        Me.cmbSeguradora.Properties.ValueMember = "codseg"
        Me.cmbSeguradora.Size = New System.Drawing.Size(249, 20)
        Me.cmbSeguradora.TabIndex = 22
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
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
        Me.chkEmitido.Location = New System.Drawing.Point(5, 84)
        Me.chkEmitido.Name = "chkEmitido"
        Me.chkEmitido.Properties.Caption = "Emitido"
        Me.chkEmitido.Size = New System.Drawing.Size(57, 19)
        Me.chkEmitido.TabIndex = 5
        Me.txtPasta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "numeropasta", True))
        Me.txtPasta.Location = New System.Drawing.Point(7, 143)
        Me.txtPasta.Name = "txtPasta"
        Me.txtPasta.Size = New System.Drawing.Size(83, 20)
        Me.txtPasta.TabIndex = 20
        Me.Label9.Location = New System.Drawing.Point(4, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Nº Pasta"
        Me.dteEmissao.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "dtemissao", True))
        Me.dteEmissao.Location = New System.Drawing.Point(7, 40)
        Me.dteEmissao.Name = "dteEmissao"
        Me.dteEmissao.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteEmissao.Size = New System.Drawing.Size(83, 20)
        Me.dteEmissao.TabIndex = 19
        Me.Label10.Location = New System.Drawing.Point(4, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Data"
        Me.fraEndosso.Controls.Add(Me.txtEndosso)
        Me.fraEndosso.Controls.Add(Me.Label8)
        Me.fraEndosso.Controls.Add(Me.Label7)
        Me.fraEndosso.Controls.Add(Me.txtComplemento)
        Me.fraEndosso.Controls.Add(Me.Label6)
        Me.fraEndosso.Controls.Add(Me.cmbMotivoEndosso)
        Me.fraEndosso.Location = New System.Drawing.Point(554, 13)
        Me.fraEndosso.Name = "fraEndosso"
        Me.fraEndosso.Size = New System.Drawing.Size(273, 111)
        Me.fraEndosso.TabIndex = 14
        Me.fraEndosso.Text = "Endosso/Cancelamento"
        Me.txtEndosso.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "nendosso", True))
        Me.txtEndosso.Location = New System.Drawing.Point(141, 84)
        Me.txtEndosso.Name = "txtEndosso"
        Me.txtEndosso.Size = New System.Drawing.Size(124, 20)
        Me.txtEndosso.TabIndex = 17
        Me.Label8.Location = New System.Drawing.Point(2, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Complemento"
        Me.Label7.Location = New System.Drawing.Point(138, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Nº Endosso"
        Me.txtComplemento.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "cmpendosso", True))
        Me.txtComplemento.Location = New System.Drawing.Point(5, 84)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Size = New System.Drawing.Size(124, 20)
        Me.txtComplemento.TabIndex = 16
        Me.Label6.Location = New System.Drawing.Point(2, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Motivo"
        Me.cmbMotivoEndosso.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "tipoendosso", True))
        Me.cmbMotivoEndosso.Location = New System.Drawing.Point(5, 41)
        Me.cmbMotivoEndosso.Name = "cmbMotivoEndosso"
        Me.cmbMotivoEndosso.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricaotipoendosso", "Descrição", 109, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbMotivoEndosso.Properties.DataSource = Me.ApoiotipoendossoBindingSource
        Me.cmbMotivoEndosso.Properties.DisplayMember = "descricaotipoendosso"
        Me.cmbMotivoEndosso.Properties.NullText = ""
        Me.cmbMotivoEndosso.Properties.ValueMember = "codtipoendosso"
        Me.cmbMotivoEndosso.Size = New System.Drawing.Size(260, 20)
        Me.cmbMotivoEndosso.TabIndex = 15
        Me.ApoiotipoendossoBindingSource.DataMember = "apoiotipoendosso"
        Me.ApoiotipoendossoBindingSource.DataSource = Me.DsetApoio
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GroupControl2.Controls.Add(Me.Label5)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Controls.Add(Me.Label3)
        Me.GroupControl2.Controls.Add(Me.txtProposta)
        Me.GroupControl2.Controls.Add(Me.cmbTipoProposta)
        Me.GroupControl2.Controls.Add(Me.txtApolice)
        Me.GroupControl2.Location = New System.Drawing.Point(273, 13)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(275, 111)
        Me.GroupControl2.TabIndex = 10
        Me.GroupControl2.Text = "Proposta"
        Me.Label5.Location = New System.Drawing.Point(2, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Tipo"
        Me.Label4.Location = New System.Drawing.Point(151, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Nº Apólice"
        Me.Label3.Location = New System.Drawing.Point(2, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Nº Proposta"
        Me.txtProposta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropostasBindingSource, "nproposta", True))
        Me.txtProposta.Location = New System.Drawing.Point(5, 84)
        Me.txtProposta.Name = "txtProposta"
        Me.txtProposta.Size = New System.Drawing.Size(143, 20)
        Me.txtProposta.TabIndex = 12
        Me.cmbTipoProposta.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "tipoproposta", True))
        Me.cmbTipoProposta.Location = New System.Drawing.Point(5, 40)
        Me.cmbTipoProposta.Name = "cmbTipoProposta"
        Me.cmbTipoProposta.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricaotipoproposta", "Descrição", 112, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbTipoProposta.Properties.DataSource = Me.ApoiotipopropostaBindingSource
        Me.cmbTipoProposta.Properties.DisplayMember = "descricaotipoproposta"
        Me.cmbTipoProposta.Properties.NullText = ""
        Me.cmbTipoProposta.Properties.ValueMember = "codtipoproposta"
        Me.cmbTipoProposta.Size = New System.Drawing.Size(264, 20)
        Me.cmbTipoProposta.TabIndex = 11
        Me.ApoiotipopropostaBindingSource.DataMember = "apoiotipoproposta"
        Me.ApoiotipopropostaBindingSource.DataSource = Me.DsetApoio
        Me.txtApolice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PropostasBindingSource, "napolice", True))
        Me.txtApolice.Location = New System.Drawing.Point(154, 84)
        Me.txtApolice.Name = "txtApolice"
        Me.txtApolice.Size = New System.Drawing.Size(115, 20)
        Me.txtApolice.TabIndex = 13
        Me.GroupControl1.Controls.Add(Me.dteInicio)
        Me.GroupControl1.Controls.Add(Me.dteFinal)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 13)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(261, 111)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Vigência"
        Me.dteInicio.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "dtiniciovig", True))
        Me.dteInicio.Location = New System.Drawing.Point(7, 40)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteInicio.Size = New System.Drawing.Size(120, 26)
        Me.dteInicio.TabIndex = 8
        Me.dteFinal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostasBindingSource, "dtfinalvig", True))
        Me.dteFinal.Location = New System.Drawing.Point(136, 41)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFinal.Size = New System.Drawing.Size(120, 26)
        Me.dteFinal.TabIndex = 9
        Me.Label1.Location = New System.Drawing.Point(5, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Início"
        Me.XtraTabPage6.Controls.Add(Me.GridControl4)
        Me.XtraTabPage6.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(990, 559)
        Me.XtraTabPage6.Text = "Campos Extras da Capa"
        Me.GridControl4.DataSource = Me.ApoiocampossegurocapaBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 48)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemComboBox1})
        Me.GridControl4.Size = New System.Drawing.Size(990, 511)
        Me.GridControl4.TabIndex = 1
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.ApoiocampossegurocapaBindingSource.DataMember = "apoiocampossegurocapa"
        Me.ApoiocampossegurocapaBindingSource.DataSource = Me.DsetPropostas
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.GridColumn1, Me.GridColumn2})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.coldescricao.Caption = "Nome do Campo"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 399
        Me.GridColumn1.Caption = "Descrição"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn1.FieldName = "unb_descricao"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 443
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.GridColumn2.Caption = "Data"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.GridColumn2.DisplayFormat.FormatString = "d"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn2.FieldName = "unb_data"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 127
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.PanelControl5.Controls.Add(Me.cmdNovoCampoCapa)
        Me.PanelControl5.Controls.Add(Me.cmdLimparCampoCapa)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(990, 48)
        Me.PanelControl5.TabIndex = 0
        Me.cmdNovoCampoCapa.Location = New System.Drawing.Point(6, 7)
        Me.cmdNovoCampoCapa.Name = "cmdNovoCampoCapa"
        Me.cmdNovoCampoCapa.Size = New System.Drawing.Size(79, 35)
        Me.cmdNovoCampoCapa.TabIndex = 3
        Me.cmdNovoCampoCapa.Text = "Novo Campo"
        Me.cmdLimparCampoCapa.Location = New System.Drawing.Point(906, 7)
        Me.cmdLimparCampoCapa.Name = "cmdLimparCampoCapa"
        Me.cmdLimparCampoCapa.Size = New System.Drawing.Size(79, 35)
        Me.cmdLimparCampoCapa.TabIndex = 2
        Me.cmdLimparCampoCapa.Text = "Limpar Conteúdo"
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(999, 590)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.PanelControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.tabItens)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(999, 590)
        Me.SplitContainerControl1.TabIndex = 1
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(270, 540)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.coldescr.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescr.Name = "coldescr"
        Me.coldescr.SummaryItem.DisplayFormat = "Total de Itens: {0:n0}"
        Me.coldescr.SummaryItem.FieldName = "descr"
        Me.coldescr.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.coldescr.Visible = True
        Me.coldescr.Width = 214
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.PanelControl1.Controls.Add(Me.pnlBotoesItem)
        Me.PanelControl1.Controls.Add(Me.PanelControl17)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 540)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(270, 46)
        Me.PanelControl1.TabIndex = 1
        Me.pnlBotoesItem.Controls.Add(Me.cmdExcluirItem)
        Me.pnlBotoesItem.Controls.Add(Me.cmdIncluirItem)
        Me.pnlBotoesItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBotoesItem.Location = New System.Drawing.Point(81, 2)
        Me.pnlBotoesItem.Name = "pnlBotoesItem"
        Me.pnlBotoesItem.Size = New System.Drawing.Size(187, 42)
        Me.pnlBotoesItem.TabIndex = 21
        Me.cmdExcluirItem.Location = New System.Drawing.Point(97, 4)
        Me.cmdExcluirItem.Name = "cmdExcluirItem"
        Me.cmdExcluirItem.Size = New System.Drawing.Size(87, 35)
        Me.cmdExcluirItem.TabIndex = 4
        Me.cmdExcluirItem.Text = "Excluir Item"
        Me.cmdIncluirItem.Location = New System.Drawing.Point(6, 4)
        Me.cmdIncluirItem.Name = "cmdIncluirItem"
        Me.cmdIncluirItem.Size = New System.Drawing.Size(87, 35)
        Me.cmdIncluirItem.TabIndex = 3
        Me.cmdIncluirItem.Text = "Incluir Item"
        Me.PanelControl17.Controls.Add(Me.optFrota)
        Me.PanelControl17.Controls.Add(Me.optIndividual)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl17.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(79, 42)
        Me.PanelControl17.TabIndex = 20
        Me.optFrota.Location = New System.Drawing.Point(5, 21)
        Me.optFrota.Name = "optFrota"
        Me.optFrota.Size = New System.Drawing.Size(64, 17)
        Me.optFrota.TabIndex = 1
        Me.optFrota.Text = "Coletivo"
        Me.optIndividual.Checked = True
        Me.optIndividual.Location = New System.Drawing.Point(5, 3)
        Me.optIndividual.Name = "optIndividual"
        Me.optIndividual.Size = New System.Drawing.Size(71, 17)
        Me.optIndividual.TabIndex = 0
        Me.optIndividual.Text = "Individual"
        Me.tabItens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabItens.Location = New System.Drawing.Point(0, 0)
        Me.tabItens.Name = "tabItens"
        Me.tabItens.SelectedTabPage = Me.XtraTabPage9
        Me.tabItens.Size = New System.Drawing.Size(715, 586)
        Me.tabItens.TabIndex = 1
        Me.tabItens.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11, Me.XtraTabPage15})
        Me.XtraTabPage9.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage9.Text = "Dados Básicos"
        Me.GroupControl3.Controls.Add(Me.MemoEdit1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 218)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(706, 337)
        Me.GroupControl3.TabIndex = 165
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit1.Location = New System.Drawing.Point(2, 20)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(702, 315)
        Me.MemoEdit1.TabIndex = 166
        Me.XtraTabPage10.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage10.Text = "Coberturas"
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.PanelControl3)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GridControl3)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.PanelControl4)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.PanelControl18)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(706, 555)
        Me.SplitContainerControl2.TabIndex = 1
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 46)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(425, 505)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescr1, Me.colvalorsegurado, Me.GridColumn3})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFooter = True
        Me.coldescr1.Caption = "Descrição"
        Me.coldescr1.FieldName = "descr"
        Me.coldescr1.Name = "coldescr1"
        Me.coldescr1.Visible = True
        Me.coldescr1.VisibleIndex = 0
        Me.coldescr1.Width = 214
        Me.colvalorsegurado.Caption = "Importância Segurada"
        Me.colvalorsegurado.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvalorsegurado.DisplayFormat.FormatString = "n2"
        Me.colvalorsegurado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalorsegurado.FieldName = "valorsegurado"
        Me.colvalorsegurado.Name = "colvalorsegurado"
        Me.colvalorsegurado.Visible = True
        Me.colvalorsegurado.VisibleIndex = 1
        Me.colvalorsegurado.Width = 87
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.FieldName = "chavecobertura"
        Me.GridColumn3.Name = "GridColumn3"
        Me.PanelControl3.Controls.Add(Me.cmdExcluirCobertura)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(425, 46)
        Me.PanelControl3.TabIndex = 3
        Me.cmdExcluirCobertura.Location = New System.Drawing.Point(341, 5)
        Me.cmdExcluirCobertura.Name = "cmdExcluirCobertura"
        Me.cmdExcluirCobertura.Size = New System.Drawing.Size(79, 35)
        Me.cmdExcluirCobertura.TabIndex = 1
        Me.cmdExcluirCobertura.Text = "Excluir Cobertura"
        Me.LabelControl1.Location = New System.Drawing.Point(5, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(128, 14)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Coberturas Contratadas"
        Me.GridControl3.DataSource = Me.CoberturasBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 46)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(267, 459)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.CoberturasBindingSource.DataMember = "coberturas"
        Me.CoberturasBindingSource.DataSource = Me.DsetCadastro
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescr2})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.coldescr2.Caption = "Descrição"
        Me.coldescr2.FieldName = "descr"
        Me.coldescr2.Name = "coldescr2"
        Me.coldescr2.Visible = True
        Me.coldescr2.VisibleIndex = 0
        Me.PanelControl4.Controls.Add(Me.cmdIncluiCobertura)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(267, 46)
        Me.PanelControl4.TabIndex = 4
        Me.cmdIncluiCobertura.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluiCobertura.Name = "cmdIncluiCobertura"
        Me.cmdIncluiCobertura.Size = New System.Drawing.Size(79, 35)
        Me.cmdIncluiCobertura.TabIndex = 1
        Me.cmdIncluiCobertura.Text = "Contratar Cobertura"
        Me.LabelControl2.Location = New System.Drawing.Point(141, 26)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(121, 14)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Coberturas Disponíveis"
        Me.PanelControl18.Controls.Add(Me.cmdNovaCobertura)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl18.Location = New System.Drawing.Point(0, 505)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(267, 46)
        Me.PanelControl18.TabIndex = 5
        Me.cmdNovaCobertura.Location = New System.Drawing.Point(5, 5)
        Me.cmdNovaCobertura.Name = "cmdNovaCobertura"
        Me.cmdNovaCobertura.Size = New System.Drawing.Size(79, 35)
        Me.cmdNovaCobertura.TabIndex = 2
        Me.cmdNovaCobertura.Text = "Nova Cobertura"
        Me.XtraTabPage11.Controls.Add(Me.SplitContainerControl3)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage11.Text = "Cláusulas"
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GridControl5)
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.PanelControl10)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.GridControl6)
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.PanelControl11)
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.PanelControl19)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(706, 555)
        Me.SplitContainerControl3.TabIndex = 2
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 46)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit2})
        Me.GridControl5.Size = New System.Drawing.Size(425, 505)
        Me.GridControl5.TabIndex = 0
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescr3, Me.colchaveclausula})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.coldescr3.Caption = "Descrição"
        Me.coldescr3.FieldName = "descr"
        Me.coldescr3.Name = "coldescr3"
        Me.coldescr3.Visible = True
        Me.coldescr3.VisibleIndex = 0
        Me.colchaveclausula.Caption = "chaveclausula"
        Me.colchaveclausula.FieldName = "chaveclausula"
        Me.colchaveclausula.Name = "colchaveclausula"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        Me.PanelControl10.Controls.Add(Me.cmdExcluirClausula)
        Me.PanelControl10.Controls.Add(Me.LabelControl24)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(425, 46)
        Me.PanelControl10.TabIndex = 3
        Me.cmdExcluirClausula.Location = New System.Drawing.Point(341, 5)
        Me.cmdExcluirClausula.Name = "cmdExcluirClausula"
        Me.cmdExcluirClausula.Size = New System.Drawing.Size(79, 35)
        Me.cmdExcluirClausula.TabIndex = 1
        Me.cmdExcluirClausula.Text = "Excluir Cláusula"
        Me.LabelControl24.Location = New System.Drawing.Point(5, 26)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(116, 14)
        Me.LabelControl24.TabIndex = 2
        Me.LabelControl24.Text = "Cláusulas Contratadas"
        Me.GridControl6.DataSource = Me.ClausulasBindingSource
        Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl6.Location = New System.Drawing.Point(0, 46)
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Size = New System.Drawing.Size(267, 459)
        Me.GridControl6.TabIndex = 0
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        Me.ClausulasBindingSource.DataMember = "clausulas"
        Me.ClausulasBindingSource.DataSource = Me.DsetCadastro
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7})
        Me.GridView6.GridControl = Me.GridControl6
        Me.GridView6.Name = "GridView6"
        Me.GridColumn7.Caption = "Descrição"
        Me.GridColumn7.FieldName = "descr"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.PanelControl11.Controls.Add(Me.cmdIncluiClausula)
        Me.PanelControl11.Controls.Add(Me.LabelControl25)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(267, 46)
        Me.PanelControl11.TabIndex = 4
        Me.cmdIncluiClausula.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluiClausula.Name = "cmdIncluiClausula"
        Me.cmdIncluiClausula.Size = New System.Drawing.Size(79, 35)
        Me.cmdIncluiClausula.TabIndex = 1
        Me.cmdIncluiClausula.Text = "Contratar Cláusula"
        Me.LabelControl25.Location = New System.Drawing.Point(153, 26)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(109, 14)
        Me.LabelControl25.TabIndex = 3
        Me.LabelControl25.Text = "Cláusulas Disponíveis"
        Me.PanelControl19.Controls.Add(Me.cmdNovaClausula)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl19.Location = New System.Drawing.Point(0, 505)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(267, 46)
        Me.PanelControl19.TabIndex = 6
        Me.cmdNovaClausula.Location = New System.Drawing.Point(5, 5)
        Me.cmdNovaClausula.Name = "cmdNovaClausula"
        Me.cmdNovaClausula.Size = New System.Drawing.Size(79, 35)
        Me.cmdNovaClausula.TabIndex = 2
        Me.cmdNovaClausula.Text = "Nova Cláusula"
        Me.XtraTabPage15.Controls.Add(Me.GridControl11)
        Me.XtraTabPage15.Controls.Add(Me.PanelControl16)
        Me.XtraTabPage15.Name = "XtraTabPage15"
        Me.XtraTabPage15.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage15.Text = "Campos Extras do Item"
        Me.GridControl11.DataSource = Me.ApoiocamposseguroitemBindingSource
        Me.GridControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl11.Location = New System.Drawing.Point(0, 48)
        Me.GridControl11.MainView = Me.GridView11
        Me.GridControl11.Name = "GridControl11"
        Me.GridControl11.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit2, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemComboBox2})
        Me.GridControl11.Size = New System.Drawing.Size(706, 507)
        Me.GridControl11.TabIndex = 3
        Me.GridControl11.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView11})
        Me.ApoiocamposseguroitemBindingSource.DataMember = "apoiocamposseguroitem"
        Me.ApoiocamposseguroitemBindingSource.DataSource = Me.DsetPropostas
        Me.GridView11.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GridView11.GridControl = Me.GridControl11
        Me.GridView11.Name = "GridView11"
        Me.GridColumn9.Caption = "Nome do Campo"
        Me.GridColumn9.FieldName = "descricao"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 399
        Me.GridColumn10.Caption = "Descrição"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemComboBox2
        Me.GridColumn10.FieldName = "unb_descricao"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 443
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        Me.GridColumn11.Caption = "Data"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemDateEdit2
        Me.GridColumn11.DisplayFormat.FormatString = "d"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn11.FieldName = "unb_data"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 127
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.PanelControl16.Controls.Add(Me.cmdNovoCampoItem)
        Me.PanelControl16.Controls.Add(Me.cmdLimparCampoItem)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(706, 48)
        Me.PanelControl16.TabIndex = 2
        Me.cmdNovoCampoItem.Location = New System.Drawing.Point(5, 7)
        Me.cmdNovoCampoItem.Name = "cmdNovoCampoItem"
        Me.cmdNovoCampoItem.Size = New System.Drawing.Size(79, 35)
        Me.cmdNovoCampoItem.TabIndex = 4
        Me.cmdNovoCampoItem.Text = "Novo Campo"
        Me.cmdLimparCampoItem.Location = New System.Drawing.Point(622, 7)
        Me.cmdLimparCampoItem.Name = "cmdLimparCampoItem"
        Me.cmdLimparCampoItem.Size = New System.Drawing.Size(79, 35)
        Me.cmdLimparCampoItem.TabIndex = 2
        Me.cmdLimparCampoItem.Text = "Limpar Conteúdo"
        Me.ItensexcluirBindingSource.DataMember = "itens_excluir"
        Me.ItensexcluirBindingSource.DataSource = Me.DsetPropostas
        Me.CamposcapaBindingSource.DataMember = "campos_capa"
        Me.CamposcapaBindingSource.DataSource = Me.DsetPropostas
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdSair)
        Me.PanelControl2.Controls.Add(Me.cmdSalvar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 668)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1008, 62)
        Me.PanelControl2.TabIndex = 2
        Me.pctHelp.Location = New System.Drawing.Point(106, 25)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.TabIndex = 193
        Me.cmdSair.Location = New System.Drawing.Point(908, 6)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(94, 51)
        Me.cmdSair.TabIndex = 1
        Me.cmdSair.Text = "Cancelar e Sair"
        Me.cmdSalvar.Location = New System.Drawing.Point(6, 6)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(94, 51)
        Me.cmdSalvar.TabIndex = 0
        Me.cmdSalvar.Text = "Salvar Proposta"
        Me.cmdCalculadora.Name = "cmdCalculadora"
        Me.cmdCalculadora.Size = New System.Drawing.Size(34, 36)
        Me.cmdCalculadora.Text = "Calculadora do Windows"
        Me.strCadastroUsuarios.Name = "strCadastroUsuarios"
        Me.strCadastroUsuarios.Size = New System.Drawing.Size(56, 36)
        Me.strCadastroUsuarios.Text = "Usuários"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        Me.strControleAcesso.Name = "strControleAcesso"
        Me.strControleAcesso.Size = New System.Drawing.Size(46, 36)
        Me.strControleAcesso.Text = "Acesso"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 39)
        Me.strTrocaUsuario.Name = "strTrocaUsuario"
        Me.strTrocaUsuario.Size = New System.Drawing.Size(101, 36)
        Me.strTrocaUsuario.Text = "Trocar de Usuário"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        Me.strUsuario.Name = "strUsuario"
        Me.strUsuario.Size = New System.Drawing.Size(82, 36)
        Me.strUsuario.Text = "nomeusuario"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        Me.strMaquina.Name = "strMaquina"
        Me.strMaquina.Size = New System.Drawing.Size(78, 36)
        Me.strMaquina.Text = "tipomaquina"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 39)
        Me.strLocal.Name = "strLocal"
        Me.strLocal.Size = New System.Drawing.Size(107, 36)
        Me.strLocal.Text = "SISTEMA LOCAL"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.lblNomeCliente, Me.lblDataCadastro, Me.ToolStripSeparator3, Me.lblOperacao, Me.ToolStripSeparator2, Me.lblRamo, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 39)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(34, 36)
        Me.ToolStripButton1.Text = "Calculadora do Windows"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        Me.lblNomeCliente.Name = "lblNomeCliente"
        Me.lblNomeCliente.Size = New System.Drawing.Size(110, 36)
        Me.lblNomeCliente.Text = "Nome_do_Cliente"
        Me.lblDataCadastro.Name = "lblDataCadastro"
        Me.lblDataCadastro.Size = New System.Drawing.Size(94, 36)
        Me.lblDataCadastro.Text = "Data_Cadastro"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        Me.lblOperacao.Name = "lblOperacao"
        Me.lblOperacao.Size = New System.Drawing.Size(64, 36)
        Me.lblOperacao.Text = "Operação"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        Me.lblRamo.Name = "lblRamo"
        Me.lblRamo.Size = New System.Drawing.Size(42, 36)
        Me.lblRamo.Text = "Ramo"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        Me.apoiooperacaopropostaBindingSource.DataMember = "apoiooperacaoproposta"
        Me.apoiooperacaopropostaBindingSource.DataSource = Me.DsetApoio
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        Me.LabelControl160.Location = New System.Drawing.Point(392, 3)
        Me.LabelControl160.Name = "LabelControl160"
        Me.LabelControl160.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl160.TabIndex = 21
        Me.LabelControl160.Text = "Observações"
        Me.LabelControl161.Location = New System.Drawing.Point(334, 3)
        Me.LabelControl161.Name = "LabelControl161"
        Me.LabelControl161.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl161.TabIndex = 17
        Me.LabelControl161.Text = "Validade"
        Me.LabelControl162.Location = New System.Drawing.Point(201, 3)
        Me.LabelControl162.Name = "LabelControl162"
        Me.LabelControl162.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl162.TabIndex = 14
        Me.LabelControl162.Text = "Nº do Cartão"
        Me.LabelControl163.Location = New System.Drawing.Point(5, 3)
        Me.LabelControl163.Name = "LabelControl163"
        Me.LabelControl163.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl163.TabIndex = 13
        Me.LabelControl163.Text = "Bandeira"
        Me.CoberturasTableAdapter.ClearBeforeFill = True
        Me.ApoiooperacaopropostaTableAdapter.ClearBeforeFill = True
        Me.RamosTableAdapter.ClearBeforeFill = True
        Me.GrupospropostaTableAdapter.ClearBeforeFill = True
        Me.ApoiotipoendossoTableAdapter.ClearBeforeFill = True
        Me.ApoiotipopropostaTableAdapter.ClearBeforeFill = True
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        Me.PropostaTableAdapter.ClearBeforeFill = True
        Me.ApoiocampossegurocapaTableAdapter.ClearBeforeFill = True
        Me.Campos_capaTableAdapter.ClearBeforeFill = True
        Me.campos_respostasBindingSource.DataMember = "campos_resposta"
        Me.campos_respostasBindingSource.DataSource = Me.DsetPropostas
        Me.Campos_respostaTableAdapter.ClearBeforeFill = True
        Me.ClausulasTableAdapter.ClearBeforeFill = True
        Me.RespostaTableAdapter.ClearBeforeFill = True
        Me.ApoiocamposseguroitemTableAdapter.ClearBeforeFill = True
        Me.campositemBindingSource.DataMember = "camposseguroitemPessoas"
        Me.campositemBindingSource.DataSource = Me.DsetPropostas
        Me.campos_respostaitemBindingSource.DataMember = "campos_resposta_item"
        Me.campos_respostaitemBindingSource.DataSource = Me.DsetPropostas
        Me.Campos_resposta_itemTableAdapter.ClearBeforeFill = True
        Me.GroupControl3.Text = "Observações do Item"
        Me.XtraTabPage2.Text = "Itens"
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.Label2.Location = New System.Drawing.Point(133, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 300
        Me.Label2.Text = "Final"
        Me.SegitensreBindingSource.DataMember = "seg_itensre"
        Me.SegitensreBindingSource.DataSource = Me.DsetRE
        Me.DsetRE.DataSetName = "dsetRE"
        Me.DsetRE.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DsetCEP.DataSetName = "dsetCEP"
        Me.DsetCEP.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.SegitensresegitenscoberturaBindingSource.DataMember = "seg_itensre_seg_itenscobertura"
        Me.SegitensresegitenscoberturaBindingSource.DataSource = Me.SegitensreBindingSource
        Me.SegitensresegitensclausulaBindingSource.DataMember = "seg_itensre_seg_itensclausula"
        Me.SegitensresegitensclausulaBindingSource.DataSource = Me.SegitensreBindingSource
        Me.ApoioestadoBindingSource.DataMember = "apoioestado"
        Me.ApoioestadoBindingSource.DataSource = Me.DsetApoio
        Me.tipologradouroBindingSource.DataMember = "apoiotipologradouro"
        Me.tipologradouroBindingSource.DataSource = Me.DsetApoio
        Me.cepRUABindingSource.DataMember = "cepRUA"
        Me.cepRUABindingSource.DataSource = Me.DsetCEP
        Me.Seg_itensreTableAdapter.ClearBeforeFill = True
        Me.Seg_itenscoberturaTableAdapter.ClearBeforeFill = True
        Me.Seg_itensclausulaTableAdapter.ClearBeforeFill = True
        Me.CamposseguroitemRETableAdapter.ClearBeforeFill = True
        Me.CepRUATableAdapter.ClearBeforeFill = True
        Me.ApoioestadoTableAdapter.ClearBeforeFill = True
        Me.ApoiotipologradouroTableAdapter.ClearBeforeFill = True
        Me.GridControl1.DataSource = Me.SegitensreBindingSource
        Me.GridControl2.DataSource = Me.SegitensresegitenscoberturaBindingSource
        Me.GridControl5.DataSource = Me.SegitensresegitensclausulaBindingSource
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnitem, Me.coldescr})
        Me.colnitem.Caption = "Item"
        Me.colnitem.FieldName = "nitem"
        Me.colnitem.Name = "colnitem"
        Me.colnitem.Visible = True
        Me.colnitem.VisibleIndex = 0
        Me.colnitem.Width = 40
        Me.coldescr.Caption = "Local do Risco"
        Me.coldescr.FieldName = "logradouro"
        Me.coldescr.VisibleIndex = 1
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "obsitem", True))
        Me.XtraTabPage9.Controls.Add(Me.fraEndereco)
        Me.XtraTabPage9.Controls.Add(Me.fraDescricao)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl6)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(706, 54)
        Me.PanelControl6.TabIndex = 301
        Me.PanelControl6.Controls.Add(Me.GroupControl10)
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl10.TabIndex = 302
        Me.GroupControl10.Text = "Item"
        Me.GroupControl10.Controls.Add(Me.cmbItem)
        Me.cmbItem.Location = New System.Drawing.Point(5, 23)
        Me.cmbItem.Name = "cmbItem"
        Me.cmbItem.Size = New System.Drawing.Size(97, 20)
        Me.cmbItem.TabIndex = 303
        Me.cmbItem.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensreBindingSource, "nitem", True))
        Me.PanelControl6.Controls.Add(Me.GroupControl8)
        Me.GroupControl8.Location = New System.Drawing.Point(112, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(160, 50)
        Me.GroupControl8.TabIndex = 304
        Me.GroupControl8.Text = "C.I."
        Me.GroupControl8.Controls.Add(Me.TextEdit4)
        Me.TextEdit4.Location = New System.Drawing.Point(5, 23)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Size = New System.Drawing.Size(148, 20)
        Me.TextEdit4.TabIndex = 305
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "ci", True))
        Me.PanelControl6.Controls.Add(Me.cmdEndCliente)
        Me.cmdEndCliente.Location = New System.Drawing.Point(547, 5)
        Me.cmdEndCliente.Name = "cmdEndCliente"
        Me.cmdEndCliente.Size = New System.Drawing.Size(150, 43)
        Me.cmdEndCliente.TabIndex = 306
        Me.cmdEndCliente.Text = "Endereço do Cliente"
        Me.fraDescricao.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraDescricao.Location = New System.Drawing.Point(0, 54)
        Me.fraDescricao.Name = "fraDescricao"
        Me.fraDescricao.Size = New System.Drawing.Size(706, 80)
        Me.fraDescricao.TabIndex = 307
        Me.fraDescricao.Text = "Descrição do Risco"
        Me.fraDescricao.Controls.Add(Me.txtDescricao)
        Me.txtDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricao.Location = New System.Drawing.Point(2, 20)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Size = New System.Drawing.Size(702, 58)
        Me.txtDescricao.TabIndex = 308
        Me.txtDescricao.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "logradouro", True))
        Me.fraEndereco.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraEndereco.Location = New System.Drawing.Point(0, 134)
        Me.fraEndereco.Name = "fraEndereco"
        Me.fraEndereco.Size = New System.Drawing.Size(706, 184)
        Me.fraEndereco.TabIndex = 309
        Me.fraEndereco.Text = "Endereço do Risco"
        Me.fraEndereco.Controls.Add(Me.PanelControl8)
        Me.PanelControl8.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(702, 54)
        Me.PanelControl8.TabIndex = 310
        Me.PanelControl8.Controls.Add(Me.GroupControl18)
        Me.GroupControl18.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(130, 50)
        Me.GroupControl18.TabIndex = 311
        Me.GroupControl18.Text = "Tipo"
        Me.GroupControl18.Controls.Add(Me.cmbTipoLogradouro)
        Me.cmbTipoLogradouro.Location = New System.Drawing.Point(5, 23)
        Me.cmbTipoLogradouro.Name = "cmbTipoLogradouro"
        Me.cmbTipoLogradouro.Size = New System.Drawing.Size(118, 20)
        Me.cmbTipoLogradouro.TabIndex = 312
        Me.cmbTipoLogradouro.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensreBindingSource, "tipologradouro", True))
        Me.PanelControl8.Controls.Add(Me.GroupControl17)
        Me.GroupControl17.Location = New System.Drawing.Point(132, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(450, 50)
        Me.GroupControl17.TabIndex = 313
        Me.GroupControl17.Text = "Logradouro"
        Me.GroupControl17.Controls.Add(Me.txtLogradouro)
        Me.txtLogradouro.Location = New System.Drawing.Point(5, 23)
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.Size = New System.Drawing.Size(438, 20)
        Me.txtLogradouro.TabIndex = 314
        Me.txtLogradouro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "logradouro", True))
        Me.PanelControl8.Controls.Add(Me.GroupControl16)
        Me.GroupControl16.Location = New System.Drawing.Point(582, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(118, 50)
        Me.GroupControl16.TabIndex = 315
        Me.GroupControl16.Text = "Número"
        Me.GroupControl16.Controls.Add(Me.txtNumero)
        Me.txtNumero.Location = New System.Drawing.Point(5, 23)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(106, 20)
        Me.txtNumero.TabIndex = 316
        Me.txtNumero.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "numero", True))
        Me.fraEndereco.Controls.Add(Me.PanelControl7)
        Me.PanelControl7.Location = New System.Drawing.Point(2, 74)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(702, 54)
        Me.PanelControl7.TabIndex = 317
        Me.PanelControl7.Controls.Add(Me.GroupControl15)
        Me.GroupControl15.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(260, 50)
        Me.GroupControl15.TabIndex = 318
        Me.GroupControl15.Text = "Bairro"
        Me.GroupControl15.Controls.Add(Me.txtBairro)
        Me.txtBairro.Location = New System.Drawing.Point(5, 23)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(248, 20)
        Me.txtBairro.TabIndex = 319
        Me.txtBairro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "bairro", True))
        Me.PanelControl7.Controls.Add(Me.GroupControl14)
        Me.GroupControl14.Location = New System.Drawing.Point(262, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(340, 50)
        Me.GroupControl14.TabIndex = 320
        Me.GroupControl14.Text = "Cidade"
        Me.GroupControl14.Controls.Add(Me.txtCidade)
        Me.txtCidade.Location = New System.Drawing.Point(5, 23)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(328, 20)
        Me.txtCidade.TabIndex = 321
        Me.txtCidade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "cidade", True))
        Me.PanelControl7.Controls.Add(Me.GroupControl13)
        Me.GroupControl13.Location = New System.Drawing.Point(602, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(98, 50)
        Me.GroupControl13.TabIndex = 322
        Me.GroupControl13.Text = "UF"
        Me.GroupControl13.Controls.Add(Me.cmbEstado)
        Me.cmbEstado.Location = New System.Drawing.Point(5, 23)
        Me.cmbEstado.Name = "cmbEstado"
        Me.cmbEstado.Size = New System.Drawing.Size(86, 20)
        Me.cmbEstado.TabIndex = 323
        Me.cmbEstado.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensreBindingSource, "estado", True))
        Me.cmbEstado.Properties.DataSource = Me.ApoioestadoBindingSource
        Me.cmbEstado.Properties.DisplayMember = "sigla"
        Me.cmbEstado.Properties.ValueMember = "sigla"
        Me.cmbEstado.Properties.NullText = ""
        Me.fraEndereco.Controls.Add(Me.GroupControl20)
        Me.GroupControl20.Location = New System.Drawing.Point(2, 128)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(200, 54)
        Me.GroupControl20.TabIndex = 324
        Me.GroupControl20.Text = "CEP"
        Me.GroupControl20.Controls.Add(Me.txtCEP)
        Me.txtCEP.Location = New System.Drawing.Point(5, 25)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Size = New System.Drawing.Size(120, 20)
        Me.txtCEP.TabIndex = 325
        Me.txtCEP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "cep", True))
        Me.GroupControl20.Controls.Add(Me.cmdBuscaCEP)
        Me.cmdBuscaCEP.Location = New System.Drawing.Point(130, 22)
        Me.cmdBuscaCEP.Name = "cmdBuscaCEP"
        Me.cmdBuscaCEP.Size = New System.Drawing.Size(26, 26)
        Me.cmdBuscaCEP.TabIndex = 326
        Me.GroupControl20.Controls.Add(Me.cmdCompletarCEP)
        Me.cmdCompletarCEP.Location = New System.Drawing.Point(160, 22)
        Me.cmdCompletarCEP.Name = "cmdCompletarCEP"
        Me.cmdCompletarCEP.Size = New System.Drawing.Size(26, 26)
        Me.cmdCompletarCEP.TabIndex = 327
        Me.fraEndereco.Controls.Add(Me.GroupControl19)
        Me.GroupControl19.Location = New System.Drawing.Point(202, 128)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(502, 54)
        Me.GroupControl19.TabIndex = 328
        Me.GroupControl19.Text = "Complemento"
        Me.GroupControl19.Controls.Add(Me.TextEdit1)
        Me.TextEdit1.Location = New System.Drawing.Point(5, 25)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(490, 20)
        Me.TextEdit1.TabIndex = 329
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensreBindingSource, "complemento", True))
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "frmPropostaRE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Proposta de Seguro - Ramos Elementares"
        Me.ResumeLayout(False)
    End Sub
End Class
