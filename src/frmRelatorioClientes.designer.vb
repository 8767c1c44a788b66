Partial Class frmRelatorioClientes
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.chkStatus = New System.Windows.Forms.CheckBox
        Me.chkFinalExtra = New System.Windows.Forms.CheckBox
        Me.chkInicioExtra = New System.Windows.Forms.CheckBox
        Me.dteInicioExtra = New DevExpress.XtraEditors.DateEdit
        Me.dteFinalExtra = New DevExpress.XtraEditors.DateEdit
        Me.chkExtra = New System.Windows.Forms.CheckBox
        Me.chkSeguradora = New System.Windows.Forms.CheckBox
        Me.chkRamoNao = New System.Windows.Forms.CheckBox
        Me.chkRamo = New System.Windows.Forms.CheckBox
        Me.chkProdutor = New System.Windows.Forms.CheckBox
        Me.chkEndereco = New System.Windows.Forms.CheckBox
        Me.chkFone = New System.Windows.Forms.CheckBox
        Me.chkEmail = New System.Windows.Forms.CheckBox
        Me.optCodigo = New System.Windows.Forms.RadioButton
        Me.optNome = New System.Windows.Forms.RadioButton
        Me.chkAniversario = New System.Windows.Forms.CheckBox
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar1 = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl
        Me.cmdFiltros = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl
        Me.cmbMes = New DevExpress.XtraEditors.ComboBoxEdit
        Me.fraPessoa = New DevExpress.XtraEditors.GroupControl
        Me.optJuridica = New System.Windows.Forms.RadioButton
        Me.optFisica = New System.Windows.Forms.RadioButton
        Me.optAmbas = New System.Windows.Forms.RadioButton
        Me.fraOrdem = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.chkRamoAtividade = New System.Windows.Forms.CheckBox
        Me.cmbRamoAtividade = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoioatividadeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.chkProfissao = New System.Windows.Forms.CheckBox
        Me.cmbProfissao = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoioprofissaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmbExtra = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiocamposclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCliente = New CydeVel.dsetCliente
        Me.lblExtra = New System.Windows.Forms.Label
        Me.fraExtraCombo = New DevExpress.XtraEditors.PanelControl
        Me.cmbExtraResposta = New DevExpress.XtraEditors.LookUpEdit
        Me.CamposrespostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraExtraData = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.cmbStatus = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiostatusclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.cmbSeguradora = New DevExpress.XtraEditors.LookUpEdit
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.cmbProdutor = New DevExpress.XtraEditors.LookUpEdit
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.cmbRamo = New DevExpress.XtraEditors.LookUpEdit
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.ClientesrelatorioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDevClientes = New CydeVel.dsDevClientes
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colcliente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprodutor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.RamosTableAdapter = New CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        Me.ApoioprofissaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioprofissaoTableAdapter
        Me.ApoioatividadeTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioatividadeTableAdapter
        Me.ApoiostatusclienteTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiostatusclienteTableAdapter
        Me.ApoiocamposclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.apoiocamposclienteTableAdapter
        Me.Campos_respostaTableAdapter = New CydeVel.dsetClienteTableAdapters.campos_respostaTableAdapter
        CType(Me.dteInicioExtra.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicioExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinalExtra.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinalExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.cmbMes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPessoa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPessoa.SuspendLayout()
        CType(Me.fraOrdem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraOrdem.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.cmbRamoAtividade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoioatividadeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.cmbProfissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoioprofissaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiocamposclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraExtraCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExtraCombo.SuspendLayout()
        CType(Me.cmbExtraResposta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CamposrespostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraExtraData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExtraData.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiostatusclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesrelatorioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkStatus
        '
        Me.chkStatus.AutoSize = True
        Me.chkStatus.Location = New System.Drawing.Point(5, 26)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.Size = New System.Drawing.Size(15, 14)
        Me.chkStatus.TabIndex = 0
        Me.chkStatus.UseVisualStyleBackColor = True
        '
        'chkFinalExtra
        '
        Me.chkFinalExtra.AutoSize = True
        Me.chkFinalExtra.Location = New System.Drawing.Point(154, 6)
        Me.chkFinalExtra.Name = "chkFinalExtra"
        Me.chkFinalExtra.Size = New System.Drawing.Size(43, 18)
        Me.chkFinalExtra.TabIndex = 13
        Me.chkFinalExtra.Text = "Até"
        Me.chkFinalExtra.UseVisualStyleBackColor = True
        '
        'chkInicioExtra
        '
        Me.chkInicioExtra.AutoSize = True
        Me.chkInicioExtra.Location = New System.Drawing.Point(9, 6)
        Me.chkInicioExtra.Name = "chkInicioExtra"
        Me.chkInicioExtra.Size = New System.Drawing.Size(39, 18)
        Me.chkInicioExtra.TabIndex = 12
        Me.chkInicioExtra.Text = "De"
        Me.chkInicioExtra.UseVisualStyleBackColor = True
        '
        'dteInicioExtra
        '
        Me.dteInicioExtra.EditValue = Nothing
        Me.dteInicioExtra.EnterMoveNextControl = True
        Me.dteInicioExtra.Location = New System.Drawing.Point(53, 5)
        Me.dteInicioExtra.Name = "dteInicioExtra"
        Me.dteInicioExtra.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteInicioExtra.Properties.Appearance.Options.UseBackColor = True
        Me.dteInicioExtra.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteInicioExtra.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteInicioExtra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteInicioExtra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteInicioExtra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicioExtra.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteInicioExtra.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteInicioExtra.Size = New System.Drawing.Size(95, 20)
        Me.dteInicioExtra.TabIndex = 8
        '
        'dteFinalExtra
        '
        Me.dteFinalExtra.EditValue = Nothing
        Me.dteFinalExtra.EnterMoveNextControl = True
        Me.dteFinalExtra.Location = New System.Drawing.Point(203, 5)
        Me.dteFinalExtra.Name = "dteFinalExtra"
        Me.dteFinalExtra.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteFinalExtra.Properties.Appearance.Options.UseBackColor = True
        Me.dteFinalExtra.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteFinalExtra.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteFinalExtra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteFinalExtra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteFinalExtra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinalExtra.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteFinalExtra.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteFinalExtra.Size = New System.Drawing.Size(95, 20)
        Me.dteFinalExtra.TabIndex = 9
        '
        'chkExtra
        '
        Me.chkExtra.AutoSize = True
        Me.chkExtra.Location = New System.Drawing.Point(5, 27)
        Me.chkExtra.Name = "chkExtra"
        Me.chkExtra.Size = New System.Drawing.Size(15, 14)
        Me.chkExtra.TabIndex = 0
        Me.chkExtra.UseVisualStyleBackColor = True
        '
        'chkSeguradora
        '
        Me.chkSeguradora.AutoSize = True
        Me.chkSeguradora.Location = New System.Drawing.Point(6, 26)
        Me.chkSeguradora.Name = "chkSeguradora"
        Me.chkSeguradora.Size = New System.Drawing.Size(15, 14)
        Me.chkSeguradora.TabIndex = 0
        Me.chkSeguradora.UseVisualStyleBackColor = True
        '
        'chkRamoNao
        '
        Me.chkRamoNao.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRamoNao.Location = New System.Drawing.Point(221, 26)
        Me.chkRamoNao.Name = "chkRamoNao"
        Me.chkRamoNao.Size = New System.Drawing.Size(67, 16)
        Me.chkRamoNao.TabIndex = 3
        Me.chkRamoNao.Text = "NÃO TEM"
        Me.chkRamoNao.UseVisualStyleBackColor = True
        '
        'chkRamo
        '
        Me.chkRamo.AutoSize = True
        Me.chkRamo.Location = New System.Drawing.Point(5, 27)
        Me.chkRamo.Name = "chkRamo"
        Me.chkRamo.Size = New System.Drawing.Size(15, 14)
        Me.chkRamo.TabIndex = 0
        Me.chkRamo.UseVisualStyleBackColor = True
        '
        'chkProdutor
        '
        Me.chkProdutor.AutoSize = True
        Me.chkProdutor.Location = New System.Drawing.Point(6, 27)
        Me.chkProdutor.Name = "chkProdutor"
        Me.chkProdutor.Size = New System.Drawing.Size(15, 14)
        Me.chkProdutor.TabIndex = 0
        Me.chkProdutor.UseVisualStyleBackColor = True
        '
        'chkEndereco
        '
        Me.chkEndereco.AutoSize = True
        Me.chkEndereco.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEndereco.Location = New System.Drawing.Point(5, 23)
        Me.chkEndereco.Name = "chkEndereco"
        Me.chkEndereco.Size = New System.Drawing.Size(108, 17)
        Me.chkEndereco.TabIndex = 122
        Me.chkEndereco.Text = "Endereço Padrão"
        Me.chkEndereco.UseVisualStyleBackColor = True
        '
        'chkFone
        '
        Me.chkFone.AutoSize = True
        Me.chkFone.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFone.Location = New System.Drawing.Point(119, 23)
        Me.chkFone.Name = "chkFone"
        Me.chkFone.Size = New System.Drawing.Size(73, 17)
        Me.chkFone.TabIndex = 123
        Me.chkFone.Text = "Telefones"
        Me.chkFone.UseVisualStyleBackColor = True
        '
        'chkEmail
        '
        Me.chkEmail.AutoSize = True
        Me.chkEmail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmail.Location = New System.Drawing.Point(193, 23)
        Me.chkEmail.Name = "chkEmail"
        Me.chkEmail.Size = New System.Drawing.Size(87, 17)
        Me.chkEmail.TabIndex = 124
        Me.chkEmail.Text = "Email Padrão"
        Me.chkEmail.UseVisualStyleBackColor = True
        '
        'optCodigo
        '
        Me.optCodigo.AutoSize = True
        Me.optCodigo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCodigo.Location = New System.Drawing.Point(84, 22)
        Me.optCodigo.Name = "optCodigo"
        Me.optCodigo.Size = New System.Drawing.Size(77, 17)
        Me.optCodigo.TabIndex = 1
        Me.optCodigo.TabStop = True
        Me.optCodigo.Text = "Por Código"
        Me.optCodigo.UseVisualStyleBackColor = True
        '
        'optNome
        '
        Me.optNome.AutoSize = True
        Me.optNome.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNome.Location = New System.Drawing.Point(7, 22)
        Me.optNome.Name = "optNome"
        Me.optNome.Size = New System.Drawing.Size(71, 17)
        Me.optNome.TabIndex = 0
        Me.optNome.TabStop = True
        Me.optNome.Text = "Por Nome"
        Me.optNome.UseVisualStyleBackColor = True
        '
        'chkAniversario
        '
        Me.chkAniversario.AutoSize = True
        Me.chkAniversario.Location = New System.Drawing.Point(5, 25)
        Me.chkAniversario.Name = "chkAniversario"
        Me.chkAniversario.Size = New System.Drawing.Size(15, 14)
        Me.chkAniversario.TabIndex = 10
        Me.chkAniversario.UseVisualStyleBackColor = True
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(5, 3)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        '
        'cmdVoltar1
        '
        Me.cmdVoltar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar1.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar1.Location = New System.Drawing.Point(927, 3)
        Me.cmdVoltar1.Name = "cmdVoltar1"
        Me.cmdVoltar1.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar1.TabIndex = 3
        Me.cmdVoltar1.Text = "Voltar"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 31)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 96
        Me.pctHelp.TabStop = False
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltrar.Location = New System.Drawing.Point(893, 184)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(75, 38)
        Me.cmdFiltrar.TabIndex = 132
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainerControl1.Panel1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.SplitContainerControl1.Panel1.AppearanceCaption.Options.UseFont = True
        Me.SplitContainerControl1.Panel1.AppearanceCaption.Options.UseForeColor = True
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl12)
        Me.SplitContainerControl1.Panel1.MinSize = 29
        Me.SplitContainerControl1.Panel1.Text = "Filtros"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(984, 560)
        Me.SplitContainerControl1.SplitterPosition = 228
        Me.SplitContainerControl1.TabIndex = 133
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.cmdFiltros)
        Me.GroupControl12.Controls.Add(Me.PanelControl3)
        Me.GroupControl12.Controls.Add(Me.cmdFiltrar)
        Me.GroupControl12.Controls.Add(Me.PanelControl2)
        Me.GroupControl12.Controls.Add(Me.PanelControl1)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(980, 224)
        Me.GroupControl12.TabIndex = 136
        Me.GroupControl12.Text = "FILTROS"
        '
        'cmdFiltros
        '
        Me.cmdFiltros.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFiltros.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmdFiltros.Appearance.Options.UseFont = True
        Me.cmdFiltros.Appearance.Options.UseForeColor = True
        Me.cmdFiltros.Location = New System.Drawing.Point(1, 1)
        Me.cmdFiltros.Name = "cmdFiltros"
        Me.cmdFiltros.Size = New System.Drawing.Size(181, 24)
        Me.cmdFiltros.TabIndex = 136
        Me.cmdFiltros.Text = "VISUALIZAR FILTROS"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl11)
        Me.PanelControl3.Controls.Add(Me.fraPessoa)
        Me.PanelControl3.Controls.Add(Me.fraOrdem)
        Me.PanelControl3.Controls.Add(Me.GroupControl8)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 129)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(976, 52)
        Me.PanelControl3.TabIndex = 135
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.cmbMes)
        Me.GroupControl11.Controls.Add(Me.chkAniversario)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(756, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(217, 48)
        Me.GroupControl11.TabIndex = 3
        Me.GroupControl11.Text = "Aniversariantes"
        '
        'cmbMes
        '
        Me.cmbMes.EnterMoveNextControl = True
        Me.cmbMes.Location = New System.Drawing.Point(26, 23)
        Me.cmbMes.Name = "cmbMes"
        Me.cmbMes.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbMes.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbMes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMes.Properties.Items.AddRange(New Object() {"JANEIRO", "FEVEREIRO", "MARÇO", "ABRIL", "MAIO", "JUNHO", "JULHO", "AGOSTO", "SETEMBRO", "OUTUBRO", "NOVEMBRO", "DEZEMBRO"})
        Me.cmbMes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMes.Size = New System.Drawing.Size(184, 20)
        Me.cmbMes.TabIndex = 11
        '
        'fraPessoa
        '
        Me.fraPessoa.Controls.Add(Me.optJuridica)
        Me.fraPessoa.Controls.Add(Me.optFisica)
        Me.fraPessoa.Controls.Add(Me.optAmbas)
        Me.fraPessoa.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraPessoa.Location = New System.Drawing.Point(526, 2)
        Me.fraPessoa.Name = "fraPessoa"
        Me.fraPessoa.Size = New System.Drawing.Size(230, 48)
        Me.fraPessoa.TabIndex = 2
        Me.fraPessoa.Text = "Tipo de Pessoa"
        '
        'optJuridica
        '
        Me.optJuridica.AutoSize = True
        Me.optJuridica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optJuridica.Location = New System.Drawing.Point(152, 22)
        Me.optJuridica.Name = "optJuridica"
        Me.optJuridica.Size = New System.Drawing.Size(61, 17)
        Me.optJuridica.TabIndex = 4
        Me.optJuridica.TabStop = True
        Me.optJuridica.Text = "Jurídica"
        Me.optJuridica.UseVisualStyleBackColor = True
        '
        'optFisica
        '
        Me.optFisica.AutoSize = True
        Me.optFisica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFisica.Location = New System.Drawing.Point(83, 22)
        Me.optFisica.Name = "optFisica"
        Me.optFisica.Size = New System.Drawing.Size(51, 17)
        Me.optFisica.TabIndex = 3
        Me.optFisica.TabStop = True
        Me.optFisica.Text = "Física"
        Me.optFisica.UseVisualStyleBackColor = True
        '
        'optAmbas
        '
        Me.optAmbas.AutoSize = True
        Me.optAmbas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAmbas.Location = New System.Drawing.Point(6, 22)
        Me.optAmbas.Name = "optAmbas"
        Me.optAmbas.Size = New System.Drawing.Size(57, 17)
        Me.optAmbas.TabIndex = 2
        Me.optAmbas.TabStop = True
        Me.optAmbas.Text = "Ambas"
        Me.optAmbas.UseVisualStyleBackColor = True
        '
        'fraOrdem
        '
        Me.fraOrdem.Controls.Add(Me.optCodigo)
        Me.fraOrdem.Controls.Add(Me.optNome)
        Me.fraOrdem.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraOrdem.Location = New System.Drawing.Point(287, 2)
        Me.fraOrdem.Name = "fraOrdem"
        Me.fraOrdem.Size = New System.Drawing.Size(239, 48)
        Me.fraOrdem.TabIndex = 1
        Me.fraOrdem.Text = "Ordernar"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.chkEndereco)
        Me.GroupControl8.Controls.Add(Me.chkFone)
        Me.GroupControl8.Controls.Add(Me.chkEmail)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(285, 48)
        Me.GroupControl8.TabIndex = 0
        Me.GroupControl8.Text = "Exibir no Relatório"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl7)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 76)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(976, 53)
        Me.PanelControl2.TabIndex = 134
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.chkRamoAtividade)
        Me.GroupControl7.Controls.Add(Me.cmbRamoAtividade)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(756, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(217, 49)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "Ramo de Atividade"
        '
        'chkRamoAtividade
        '
        Me.chkRamoAtividade.AutoSize = True
        Me.chkRamoAtividade.Location = New System.Drawing.Point(5, 27)
        Me.chkRamoAtividade.Name = "chkRamoAtividade"
        Me.chkRamoAtividade.Size = New System.Drawing.Size(15, 14)
        Me.chkRamoAtividade.TabIndex = 1
        Me.chkRamoAtividade.UseVisualStyleBackColor = True
        '
        'cmbRamoAtividade
        '
        Me.cmbRamoAtividade.EnterMoveNextControl = True
        Me.cmbRamoAtividade.Location = New System.Drawing.Point(26, 23)
        Me.cmbRamoAtividade.Name = "cmbRamoAtividade"
        Me.cmbRamoAtividade.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbRamoAtividade.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbRamoAtividade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRamoAtividade.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Ramo de Atividade", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbRamoAtividade.Properties.DataSource = Me.ApoioatividadeBindingSource
        Me.cmbRamoAtividade.Properties.DisplayMember = "descricao"
        Me.cmbRamoAtividade.Properties.NullText = ""
        Me.cmbRamoAtividade.Properties.ValueMember = "codigo"
        Me.cmbRamoAtividade.Size = New System.Drawing.Size(184, 20)
        Me.cmbRamoAtividade.TabIndex = 0
        '
        'ApoioatividadeBindingSource
        '
        Me.ApoioatividadeBindingSource.DataMember = "apoioatividade"
        Me.ApoioatividadeBindingSource.DataSource = Me.DsetApoio
        '
        'DsetApoio
        '
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.chkProfissao)
        Me.GroupControl6.Controls.Add(Me.cmbProfissao)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(526, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(230, 49)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Profissão"
        '
        'chkProfissao
        '
        Me.chkProfissao.AutoSize = True
        Me.chkProfissao.Location = New System.Drawing.Point(6, 27)
        Me.chkProfissao.Name = "chkProfissao"
        Me.chkProfissao.Size = New System.Drawing.Size(15, 14)
        Me.chkProfissao.TabIndex = 2
        Me.chkProfissao.UseVisualStyleBackColor = True
        '
        'cmbProfissao
        '
        Me.cmbProfissao.EnterMoveNextControl = True
        Me.cmbProfissao.Location = New System.Drawing.Point(27, 23)
        Me.cmbProfissao.Name = "cmbProfissao"
        Me.cmbProfissao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbProfissao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbProfissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProfissao.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Profissão", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbProfissao.Properties.DataSource = Me.ApoioprofissaoBindingSource
        Me.cmbProfissao.Properties.DisplayMember = "descricao"
        Me.cmbProfissao.Properties.NullText = ""
        Me.cmbProfissao.Properties.ValueMember = "codigo"
        Me.cmbProfissao.Size = New System.Drawing.Size(198, 20)
        Me.cmbProfissao.TabIndex = 1
        '
        'ApoioprofissaoBindingSource
        '
        Me.ApoioprofissaoBindingSource.DataMember = "apoioprofissao"
        Me.ApoioprofissaoBindingSource.DataSource = Me.DsetApoio
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cmbExtra)
        Me.GroupControl4.Controls.Add(Me.lblExtra)
        Me.GroupControl4.Controls.Add(Me.chkExtra)
        Me.GroupControl4.Controls.Add(Me.fraExtraCombo)
        Me.GroupControl4.Controls.Add(Me.fraExtraData)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(524, 49)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Campos Extras"
        '
        'cmbExtra
        '
        Me.cmbExtra.EnterMoveNextControl = True
        Me.cmbExtra.Location = New System.Drawing.Point(26, 23)
        Me.cmbExtra.Name = "cmbExtra"
        Me.cmbExtra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbExtra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbExtra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbExtra.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Campo Extra do Cliente", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbExtra.Properties.DataSource = Me.ApoiocamposclienteBindingSource
        Me.cmbExtra.Properties.DisplayMember = "descricao"
        Me.cmbExtra.Properties.NullText = ""
        Me.cmbExtra.Properties.ValueMember = "codigo"
        Me.cmbExtra.Size = New System.Drawing.Size(189, 20)
        Me.cmbExtra.TabIndex = 1
        '
        'ApoiocamposclienteBindingSource
        '
        Me.ApoiocamposclienteBindingSource.DataMember = "apoiocamposcliente"
        Me.ApoiocamposclienteBindingSource.DataSource = Me.DsetCliente
        '
        'DsetCliente
        '
        Me.DsetCliente.DataSetName = "dsetCliente"
        Me.DsetCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblExtra
        '
        Me.lblExtra.AutoSize = True
        Me.lblExtra.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtra.Location = New System.Drawing.Point(219, 5)
        Me.lblExtra.Name = "lblExtra"
        Me.lblExtra.Size = New System.Drawing.Size(50, 11)
        Me.lblExtra.TabIndex = 16
        Me.lblExtra.Text = "PERÍODO"
        '
        'fraExtraCombo
        '
        Me.fraExtraCombo.Controls.Add(Me.cmbExtraResposta)
        Me.fraExtraCombo.Location = New System.Drawing.Point(221, 19)
        Me.fraExtraCombo.Name = "fraExtraCombo"
        Me.fraExtraCombo.Size = New System.Drawing.Size(301, 30)
        Me.fraExtraCombo.TabIndex = 17
        '
        'cmbExtraResposta
        '
        Me.cmbExtraResposta.EnterMoveNextControl = True
        Me.cmbExtraResposta.Location = New System.Drawing.Point(5, 4)
        Me.cmbExtraResposta.Name = "cmbExtraResposta"
        Me.cmbExtraResposta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbExtraResposta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbExtraResposta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbExtraResposta.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbExtraResposta.Properties.DataSource = Me.CamposrespostaBindingSource
        Me.cmbExtraResposta.Properties.DisplayMember = "descricao"
        Me.cmbExtraResposta.Properties.NullText = ""
        Me.cmbExtraResposta.Properties.ValueMember = "descricao"
        Me.cmbExtraResposta.Size = New System.Drawing.Size(293, 20)
        Me.cmbExtraResposta.TabIndex = 16
        '
        'CamposrespostaBindingSource
        '
        Me.CamposrespostaBindingSource.DataMember = "campos_resposta"
        Me.CamposrespostaBindingSource.DataSource = Me.DsetCliente
        '
        'fraExtraData
        '
        Me.fraExtraData.Controls.Add(Me.chkFinalExtra)
        Me.fraExtraData.Controls.Add(Me.chkInicioExtra)
        Me.fraExtraData.Controls.Add(Me.dteInicioExtra)
        Me.fraExtraData.Controls.Add(Me.dteFinalExtra)
        Me.fraExtraData.Location = New System.Drawing.Point(221, 19)
        Me.fraExtraData.Name = "fraExtraData"
        Me.fraExtraData.Size = New System.Drawing.Size(301, 30)
        Me.fraExtraData.TabIndex = 18
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(976, 53)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.cmbStatus)
        Me.GroupControl5.Controls.Add(Me.chkStatus)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(756, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(217, 49)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Status do Cliente"
        '
        'cmbStatus
        '
        Me.cmbStatus.EnterMoveNextControl = True
        Me.cmbStatus.Location = New System.Drawing.Point(26, 22)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status do Cliente", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbStatus.Properties.DataSource = Me.ApoiostatusclienteBindingSource
        Me.cmbStatus.Properties.DisplayMember = "descricao"
        Me.cmbStatus.Properties.NullText = ""
        Me.cmbStatus.Properties.ValueMember = "codigo"
        Me.cmbStatus.Size = New System.Drawing.Size(185, 20)
        Me.cmbStatus.TabIndex = 1
        '
        'ApoiostatusclienteBindingSource
        '
        Me.ApoiostatusclienteBindingSource.DataMember = "apoiostatuscliente"
        Me.ApoiostatusclienteBindingSource.DataSource = Me.DsetApoio
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl3.Controls.Add(Me.chkSeguradora)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(526, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(230, 49)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Seguradora"
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.EnterMoveNextControl = True
        Me.cmbSeguradora.Location = New System.Drawing.Point(27, 23)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSeguradora.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.NullText = ""
        Me.cmbSeguradora.Properties.ValueMember = "codseg"
        Me.cmbSeguradora.Size = New System.Drawing.Size(198, 20)
        Me.cmbSeguradora.TabIndex = 210
        '
        'SeguradorasBindingSource
        '
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbProdutor)
        Me.GroupControl2.Controls.Add(Me.chkProdutor)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(287, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(239, 49)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Produtor"
        '
        'cmbProdutor
        '
        Me.cmbProdutor.EnterMoveNextControl = True
        Me.cmbProdutor.Location = New System.Drawing.Point(27, 24)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbProdutor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 32, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.NullText = ""
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Size = New System.Drawing.Size(207, 20)
        Me.cmbProdutor.TabIndex = 211
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmbRamo)
        Me.GroupControl1.Controls.Add(Me.chkRamoNao)
        Me.GroupControl1.Controls.Add(Me.chkRamo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(285, 49)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Ramo"
        '
        'cmbRamo
        '
        Me.cmbRamo.EnterMoveNextControl = True
        Me.cmbRamo.Location = New System.Drawing.Point(26, 23)
        Me.cmbRamo.Name = "cmbRamo"
        Me.cmbRamo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbRamo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbRamo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRamo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeramo", "Ramo", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbRamo.Properties.DataSource = Me.RamosBindingSource
        Me.cmbRamo.Properties.DisplayMember = "nomeramo"
        Me.cmbRamo.Properties.NullText = ""
        Me.cmbRamo.Properties.ValueMember = "codramo"
        Me.cmbRamo.Size = New System.Drawing.Size(189, 20)
        Me.cmbRamo.TabIndex = 209
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ClientesrelatorioBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(980, 322)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ClientesrelatorioBindingSource
        '
        Me.ClientesrelatorioBindingSource.DataMember = "clientes_relatorio"
        Me.ClientesrelatorioBindingSource.DataSource = Me.DsDevClientes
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcliente, Me.colprodutor})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcliente
        '
        Me.colcliente.Caption = "Cliente"
        Me.colcliente.FieldName = "cliente"
        Me.colcliente.Name = "colcliente"
        Me.colcliente.OptionsColumn.AllowEdit = False
        Me.colcliente.OptionsColumn.AllowFocus = False
        Me.colcliente.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcliente.OptionsFilter.AllowAutoFilter = False
        Me.colcliente.OptionsFilter.AllowFilter = False
        Me.colcliente.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colcliente.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.colcliente.Visible = True
        Me.colcliente.VisibleIndex = 0
        Me.colcliente.Width = 605
        '
        'colprodutor
        '
        Me.colprodutor.Caption = "Produtor"
        Me.colprodutor.FieldName = "produtor"
        Me.colprodutor.Name = "colprodutor"
        Me.colprodutor.OptionsColumn.AllowEdit = False
        Me.colprodutor.OptionsColumn.AllowFocus = False
        Me.colprodutor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprodutor.OptionsFilter.AllowAutoFilter = False
        Me.colprodutor.OptionsFilter.AllowFilter = False
        Me.colprodutor.Visible = True
        Me.colprodutor.VisibleIndex = 1
        Me.colprodutor.Width = 354
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.SplitContainerControl1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(988, 564)
        Me.PanelControl4.TabIndex = 134
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.cmdImprimir)
        Me.PanelControl5.Controls.Add(Me.pctHelp)
        Me.PanelControl5.Controls.Add(Me.cmdVoltar1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(0, 564)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(988, 68)
        Me.PanelControl5.TabIndex = 135
        '
        'RamosTableAdapter
        '
        Me.RamosTableAdapter.ClearBeforeFill = True
        '
        'ProdutoresTableAdapter
        '
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        '
        'SeguradorasTableAdapter
        '
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        '
        'ApoioprofissaoTableAdapter
        '
        Me.ApoioprofissaoTableAdapter.ClearBeforeFill = True
        '
        'ApoioatividadeTableAdapter
        '
        Me.ApoioatividadeTableAdapter.ClearBeforeFill = True
        '
        'ApoiostatusclienteTableAdapter
        '
        Me.ApoiostatusclienteTableAdapter.ClearBeforeFill = True
        '
        'ApoiocamposclienteTableAdapter
        '
        Me.ApoiocamposclienteTableAdapter.ClearBeforeFill = True
        '
        'Campos_respostaTableAdapter
        '
        Me.Campos_respostaTableAdapter.ClearBeforeFill = True
        '
        'frmRelatorioClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(988, 632)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl5)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.MinimumSize = New System.Drawing.Size(800, 450)
        Me.Name = "frmRelatorioClientes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Relatório de Clientes"
        CType(Me.dteInicioExtra.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicioExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinalExtra.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinalExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        Me.GroupControl11.PerformLayout()
        CType(Me.cmbMes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPessoa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPessoa.ResumeLayout(False)
        Me.fraPessoa.PerformLayout()
        CType(Me.fraOrdem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraOrdem.ResumeLayout(False)
        Me.fraOrdem.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.cmbRamoAtividade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoioatividadeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.cmbProfissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoioprofissaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.cmbExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiocamposclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraExtraCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExtraCombo.ResumeLayout(False)
        CType(Me.cmbExtraResposta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CamposrespostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraExtraData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExtraData.ResumeLayout(False)
        Me.fraExtraData.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiostatusclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesrelatorioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
