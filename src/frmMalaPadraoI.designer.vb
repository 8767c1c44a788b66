Partial Class frmMalaPadraoI
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.fraPeriodo = New System.Windows.Forms.GroupBox()
        Me.chkFinal = New System.Windows.Forms.CheckBox()
        Me.chkInicio = New System.Windows.Forms.CheckBox()
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit()
        Me.lblAte = New System.Windows.Forms.Label()
        Me.lblDe = New System.Windows.Forms.Label()
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit()
        Me.cmbDia = New System.Windows.Forms.ComboBox()
        Me.cmbMes = New System.Windows.Forms.ComboBox()
        Me.chkDia = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkEmailCadastrado = New System.Windows.Forms.CheckBox()
        Me.chkAtivos = New System.Windows.Forms.CheckBox()
        Me.chkEndCadastrado = New System.Windows.Forms.CheckBox()
        Me.fraSeguradora = New System.Windows.Forms.GroupBox()
        Me.chkSeguradora = New System.Windows.Forms.CheckBox()
        Me.cmbSeguradora = New System.Windows.Forms.ComboBox()
        Me.fraRamo = New System.Windows.Forms.GroupBox()
        Me.cmbRamo = New System.Windows.Forms.ComboBox()
        Me.chkRamo = New System.Windows.Forms.CheckBox()
        Me.dbgFiltro = New System.Windows.Forms.DataGridView()
        Me.CLIENTEF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NASCIMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENDERECOF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STATUSF = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SEGURADORAF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BEMF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATAF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVERSOF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRODUTORASSINAF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMAILPRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FONEPRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ASSINATURAPRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODCLIENTEF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DUPLICIDADEF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DUPLICIDADEF2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BAIRROF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CIDADEF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ESTADOF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CEPF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PARCELAF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VALORF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FORMAF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.fraProdutor = New System.Windows.Forms.GroupBox()
        Me.cmbProdutor = New System.Windows.Forms.ComboBox()
        Me.chkProdutor = New System.Windows.Forms.CheckBox()
        Me.fraBase = New System.Windows.Forms.GroupBox()
        Me.cmbBase = New System.Windows.Forms.ComboBox()
        Me.chkBase = New System.Windows.Forms.CheckBox()
        Me.pctHelp2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkAssinatura = New System.Windows.Forms.CheckBox()
        Me.chkCabecalho = New System.Windows.Forms.CheckBox()
        Me.chkMoldura = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbCor = New System.Windows.Forms.ComboBox()
        Me.pnlColuna2 = New System.Windows.Forms.Panel()
        Me.pnlColuna1 = New System.Windows.Forms.Panel()
        Me.pnlLinha3 = New System.Windows.Forms.Panel()
        Me.pnlLinha2 = New System.Windows.Forms.Panel()
        Me.pnlLinha1 = New System.Windows.Forms.Panel()
        Me.pnlTit = New System.Windows.Forms.Panel()
        Me.lblTit = New System.Windows.Forms.Label()
        Me.pnlDes = New System.Windows.Forms.Panel()
        Me.lblDes = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblTipo = New System.Windows.Forms.Label()
        Me.txtCarta = New System.Windows.Forms.TextBox()
        Me.cmbCarta = New System.Windows.Forms.ComboBox()
        Me.dbgEnvio = New System.Windows.Forms.DataGridView()
        Me.CLIENTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENDERECO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEGURADORA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIVERSO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRODUTOR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRODUTORASSINA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMAILPRODUTOR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FONEPRODUTOR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ASSINATURAPRODUTOR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODCLIENTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DUPLICIDADE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DUPLICIDADE2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BAIRRO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CIDADE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ESTADO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CEP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PARCELA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VALOR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FORMA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATACARTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fraPessoa = New System.Windows.Forms.GroupBox()
        Me.optCorretora = New System.Windows.Forms.RadioButton()
        Me.optProdutor = New System.Windows.Forms.RadioButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RelatoriolicenciamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCarta = New CydeVel.dsCarta()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colbem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendereco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbairro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcidade = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcep = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdVoltar1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIncluirTodos = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.cmdRelatorioLicenciamento = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEtiqueta = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEnvelope = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.optJuridica = New System.Windows.Forms.RadioButton()
        Me.optFisica = New System.Windows.Forms.RadioButton()
        Me.optAmbas = New System.Windows.Forms.RadioButton()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPeriodo.SuspendLayout()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.fraSeguradora.SuspendLayout()
        Me.fraRamo.SuspendLayout()
        CType(Me.dbgFiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraProdutor.SuspendLayout()
        Me.fraBase.SuspendLayout()
        CType(Me.pctHelp2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlTit.SuspendLayout()
        Me.pnlDes.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dbgEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPessoa.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelatoriolicenciamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(139, 459)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 114
        Me.pctHelp.TabStop = False
        '
        'fraPeriodo
        '
        Me.fraPeriodo.Controls.Add(Me.chkFinal)
        Me.fraPeriodo.Controls.Add(Me.chkInicio)
        Me.fraPeriodo.Controls.Add(Me.dteFinal)
        Me.fraPeriodo.Controls.Add(Me.lblAte)
        Me.fraPeriodo.Controls.Add(Me.lblDe)
        Me.fraPeriodo.Controls.Add(Me.dteInicio)
        Me.fraPeriodo.Controls.Add(Me.cmbDia)
        Me.fraPeriodo.Controls.Add(Me.cmbMes)
        Me.fraPeriodo.Controls.Add(Me.chkDia)
        Me.fraPeriodo.Location = New System.Drawing.Point(3, 0)
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(273, 43)
        Me.fraPeriodo.TabIndex = 53
        Me.fraPeriodo.TabStop = False
        Me.fraPeriodo.Text = "Período"
        '
        'chkFinal
        '
        Me.chkFinal.AutoSize = True
        Me.chkFinal.Location = New System.Drawing.Point(139, 19)
        Me.chkFinal.Name = "chkFinal"
        Me.chkFinal.Size = New System.Drawing.Size(15, 14)
        Me.chkFinal.TabIndex = 7
        Me.chkFinal.UseVisualStyleBackColor = True
        '
        'chkInicio
        '
        Me.chkInicio.AutoSize = True
        Me.chkInicio.Location = New System.Drawing.Point(9, 19)
        Me.chkInicio.Name = "chkInicio"
        Me.chkInicio.Size = New System.Drawing.Size(15, 14)
        Me.chkInicio.TabIndex = 6
        Me.chkInicio.UseVisualStyleBackColor = True
        '
        'dteFinal
        '
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Location = New System.Drawing.Point(179, 16)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteFinal.Properties.Appearance.Options.UseBackColor = True
        Me.dteFinal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteFinal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFinal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteFinal.Size = New System.Drawing.Size(88, 20)
        Me.dteFinal.TabIndex = 2
        '
        'lblAte
        '
        Me.lblAte.AutoSize = True
        Me.lblAte.Location = New System.Drawing.Point(154, 19)
        Me.lblAte.Name = "lblAte"
        Me.lblAte.Size = New System.Drawing.Size(24, 14)
        Me.lblAte.TabIndex = 4
        Me.lblAte.Text = "Até"
        '
        'lblDe
        '
        Me.lblDe.AutoSize = True
        Me.lblDe.Location = New System.Drawing.Point(24, 19)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Size = New System.Drawing.Size(20, 14)
        Me.lblDe.TabIndex = 3
        Me.lblDe.Text = "De"
        '
        'dteInicio
        '
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Location = New System.Drawing.Point(45, 16)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteInicio.Properties.Appearance.Options.UseBackColor = True
        Me.dteInicio.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteInicio.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteInicio.Size = New System.Drawing.Size(88, 20)
        Me.dteInicio.TabIndex = 1
        '
        'cmbDia
        '
        Me.cmbDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDia.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDia.FormattingEnabled = True
        Me.cmbDia.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cmbDia.Location = New System.Drawing.Point(222, 15)
        Me.cmbDia.Name = "cmbDia"
        Me.cmbDia.Size = New System.Drawing.Size(45, 22)
        Me.cmbDia.TabIndex = 116
        '
        'cmbMes
        '
        Me.cmbMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMes.FormattingEnabled = True
        Me.cmbMes.Location = New System.Drawing.Point(9, 15)
        Me.cmbMes.Name = "cmbMes"
        Me.cmbMes.Size = New System.Drawing.Size(168, 22)
        Me.cmbMes.TabIndex = 8
        '
        'chkDia
        '
        Me.chkDia.AutoSize = True
        Me.chkDia.Location = New System.Drawing.Point(183, 17)
        Me.chkDia.Name = "chkDia"
        Me.chkDia.Size = New System.Drawing.Size(41, 18)
        Me.chkDia.TabIndex = 115
        Me.chkDia.Text = "Dia"
        Me.chkDia.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkEmailCadastrado)
        Me.GroupBox4.Controls.Add(Me.chkAtivos)
        Me.GroupBox4.Controls.Add(Me.chkEndCadastrado)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 42)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(250, 59)
        Me.GroupBox4.TabIndex = 76
        Me.GroupBox4.TabStop = False
        '
        'chkEmailCadastrado
        '
        Me.chkEmailCadastrado.AutoSize = True
        Me.chkEmailCadastrado.Location = New System.Drawing.Point(9, 39)
        Me.chkEmailCadastrado.Name = "chkEmailCadastrado"
        Me.chkEmailCadastrado.Size = New System.Drawing.Size(212, 18)
        Me.chkEmailCadastrado.TabIndex = 2
        Me.chkEmailCadastrado.Text = "Apenas clientes sem email cadastrado"
        Me.chkEmailCadastrado.UseVisualStyleBackColor = True
        '
        'chkAtivos
        '
        Me.chkAtivos.AutoSize = True
        Me.chkAtivos.Location = New System.Drawing.Point(9, 24)
        Me.chkAtivos.Name = "chkAtivos"
        Me.chkAtivos.Size = New System.Drawing.Size(136, 18)
        Me.chkAtivos.TabIndex = 1
        Me.chkAtivos.Text = "Apenas clientes ativos"
        Me.chkAtivos.UseVisualStyleBackColor = True
        '
        'chkEndCadastrado
        '
        Me.chkEndCadastrado.AutoSize = True
        Me.chkEndCadastrado.Checked = True
        Me.chkEndCadastrado.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEndCadastrado.Location = New System.Drawing.Point(9, 9)
        Me.chkEndCadastrado.Name = "chkEndCadastrado"
        Me.chkEndCadastrado.Size = New System.Drawing.Size(234, 18)
        Me.chkEndCadastrado.TabIndex = 0
        Me.chkEndCadastrado.Text = "Apenas clientes com endereço cadastrado"
        Me.chkEndCadastrado.UseVisualStyleBackColor = True
        '
        'fraSeguradora
        '
        Me.fraSeguradora.Controls.Add(Me.chkSeguradora)
        Me.fraSeguradora.Controls.Add(Me.cmbSeguradora)
        Me.fraSeguradora.Location = New System.Drawing.Point(492, 0)
        Me.fraSeguradora.Name = "fraSeguradora"
        Me.fraSeguradora.Size = New System.Drawing.Size(202, 43)
        Me.fraSeguradora.TabIndex = 57
        Me.fraSeguradora.TabStop = False
        Me.fraSeguradora.Text = "Seguradora"
        '
        'chkSeguradora
        '
        Me.chkSeguradora.AutoSize = True
        Me.chkSeguradora.Location = New System.Drawing.Point(6, 18)
        Me.chkSeguradora.Name = "chkSeguradora"
        Me.chkSeguradora.Size = New System.Drawing.Size(15, 14)
        Me.chkSeguradora.TabIndex = 0
        Me.chkSeguradora.UseVisualStyleBackColor = True
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeguradora.FormattingEnabled = True
        Me.cmbSeguradora.Location = New System.Drawing.Point(25, 14)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Size = New System.Drawing.Size(170, 22)
        Me.cmbSeguradora.TabIndex = 2
        '
        'fraRamo
        '
        Me.fraRamo.Controls.Add(Me.cmbRamo)
        Me.fraRamo.Controls.Add(Me.chkRamo)
        Me.fraRamo.Location = New System.Drawing.Point(278, 0)
        Me.fraRamo.Name = "fraRamo"
        Me.fraRamo.Size = New System.Drawing.Size(210, 43)
        Me.fraRamo.TabIndex = 56
        Me.fraRamo.TabStop = False
        Me.fraRamo.Text = "Ramo"
        '
        'cmbRamo
        '
        Me.cmbRamo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRamo.FormattingEnabled = True
        Me.cmbRamo.Location = New System.Drawing.Point(27, 14)
        Me.cmbRamo.Name = "cmbRamo"
        Me.cmbRamo.Size = New System.Drawing.Size(177, 22)
        Me.cmbRamo.TabIndex = 1
        '
        'chkRamo
        '
        Me.chkRamo.AutoSize = True
        Me.chkRamo.Location = New System.Drawing.Point(6, 18)
        Me.chkRamo.Name = "chkRamo"
        Me.chkRamo.Size = New System.Drawing.Size(15, 14)
        Me.chkRamo.TabIndex = 0
        Me.chkRamo.UseVisualStyleBackColor = True
        '
        'dbgFiltro
        '
        Me.dbgFiltro.AllowUserToAddRows = False
        Me.dbgFiltro.AllowUserToDeleteRows = False
        Me.dbgFiltro.AllowUserToOrderColumns = True
        Me.dbgFiltro.AllowUserToResizeColumns = False
        Me.dbgFiltro.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dbgFiltro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dbgFiltro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbgFiltro.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgFiltro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgFiltro.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLIENTEF, Me.NASCIMENTO, Me.ENDERECOF, Me.PRODUTORF, Me.STATUSF, Me.SEGURADORAF, Me.BEMF, Me.DATAF, Me.DIVERSOF, Me.PRODUTORASSINAF, Me.EMAILPRODUTORF, Me.FONEPRODUTORF, Me.ASSINATURAPRODUTORF, Me.CODCLIENTEF, Me.DUPLICIDADEF, Me.DUPLICIDADEF2, Me.BAIRROF, Me.CIDADEF, Me.ESTADOF, Me.CEPF, Me.PARCELAF, Me.VALORF, Me.FORMAF})
        Me.dbgFiltro.Location = New System.Drawing.Point(3, 108)
        Me.dbgFiltro.Name = "dbgFiltro"
        Me.dbgFiltro.ReadOnly = True
        Me.dbgFiltro.RowHeadersVisible = False
        Me.dbgFiltro.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbgFiltro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbgFiltro.Size = New System.Drawing.Size(766, 315)
        Me.dbgFiltro.TabIndex = 72
        '
        'CLIENTEF
        '
        Me.CLIENTEF.HeaderText = "Cliente"
        Me.CLIENTEF.Name = "CLIENTEF"
        Me.CLIENTEF.ReadOnly = True
        Me.CLIENTEF.Width = 240
        '
        'NASCIMENTO
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NASCIMENTO.DefaultCellStyle = DataGridViewCellStyle2
        Me.NASCIMENTO.HeaderText = "Nascimento"
        Me.NASCIMENTO.Name = "NASCIMENTO"
        Me.NASCIMENTO.ReadOnly = True
        Me.NASCIMENTO.Width = 80
        '
        'ENDERECOF
        '
        Me.ENDERECOF.HeaderText = "Endereco"
        Me.ENDERECOF.Name = "ENDERECOF"
        Me.ENDERECOF.ReadOnly = True
        Me.ENDERECOF.Width = 200
        '
        'PRODUTORF
        '
        Me.PRODUTORF.HeaderText = "Produtor"
        Me.PRODUTORF.Name = "PRODUTORF"
        Me.PRODUTORF.ReadOnly = True
        Me.PRODUTORF.Width = 170
        '
        'STATUSF
        '
        Me.STATUSF.HeaderText = "Status"
        Me.STATUSF.Name = "STATUSF"
        Me.STATUSF.ReadOnly = True
        Me.STATUSF.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.STATUSF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.STATUSF.Width = 50
        '
        'SEGURADORAF
        '
        Me.SEGURADORAF.HeaderText = "Seguradora"
        Me.SEGURADORAF.Name = "SEGURADORAF"
        Me.SEGURADORAF.ReadOnly = True
        Me.SEGURADORAF.Visible = False
        '
        'BEMF
        '
        Me.BEMF.HeaderText = "Bem Segurado"
        Me.BEMF.Name = "BEMF"
        Me.BEMF.ReadOnly = True
        Me.BEMF.Visible = False
        '
        'DATAF
        '
        Me.DATAF.HeaderText = "Data"
        Me.DATAF.Name = "DATAF"
        Me.DATAF.ReadOnly = True
        Me.DATAF.Visible = False
        '
        'DIVERSOF
        '
        Me.DIVERSOF.HeaderText = "Diverso"
        Me.DIVERSOF.Name = "DIVERSOF"
        Me.DIVERSOF.ReadOnly = True
        Me.DIVERSOF.Visible = False
        '
        'PRODUTORASSINAF
        '
        Me.PRODUTORASSINAF.HeaderText = "PRODUTORASSINAF"
        Me.PRODUTORASSINAF.Name = "PRODUTORASSINAF"
        Me.PRODUTORASSINAF.ReadOnly = True
        Me.PRODUTORASSINAF.Visible = False
        '
        'EMAILPRODUTORF
        '
        Me.EMAILPRODUTORF.HeaderText = "Email do Produtor"
        Me.EMAILPRODUTORF.Name = "EMAILPRODUTORF"
        Me.EMAILPRODUTORF.ReadOnly = True
        Me.EMAILPRODUTORF.Visible = False
        '
        'FONEPRODUTORF
        '
        Me.FONEPRODUTORF.HeaderText = "Fone do Produtor"
        Me.FONEPRODUTORF.Name = "FONEPRODUTORF"
        Me.FONEPRODUTORF.ReadOnly = True
        Me.FONEPRODUTORF.Visible = False
        '
        'ASSINATURAPRODUTORF
        '
        Me.ASSINATURAPRODUTORF.HeaderText = "Assinatura Produtor"
        Me.ASSINATURAPRODUTORF.Name = "ASSINATURAPRODUTORF"
        Me.ASSINATURAPRODUTORF.ReadOnly = True
        Me.ASSINATURAPRODUTORF.Visible = False
        '
        'CODCLIENTEF
        '
        Me.CODCLIENTEF.HeaderText = "codclientef"
        Me.CODCLIENTEF.Name = "CODCLIENTEF"
        Me.CODCLIENTEF.ReadOnly = True
        Me.CODCLIENTEF.Visible = False
        '
        'DUPLICIDADEF
        '
        Me.DUPLICIDADEF.HeaderText = "DUPLICIDADEF"
        Me.DUPLICIDADEF.Name = "DUPLICIDADEF"
        Me.DUPLICIDADEF.ReadOnly = True
        Me.DUPLICIDADEF.Visible = False
        '
        'DUPLICIDADEF2
        '
        Me.DUPLICIDADEF2.HeaderText = "DUPLICIDADEF2"
        Me.DUPLICIDADEF2.Name = "DUPLICIDADEF2"
        Me.DUPLICIDADEF2.ReadOnly = True
        Me.DUPLICIDADEF2.Visible = False
        '
        'BAIRROF
        '
        Me.BAIRROF.HeaderText = "BAIRROF"
        Me.BAIRROF.Name = "BAIRROF"
        Me.BAIRROF.ReadOnly = True
        Me.BAIRROF.Visible = False
        '
        'CIDADEF
        '
        Me.CIDADEF.HeaderText = "CIDADEF"
        Me.CIDADEF.Name = "CIDADEF"
        Me.CIDADEF.ReadOnly = True
        Me.CIDADEF.Visible = False
        '
        'ESTADOF
        '
        Me.ESTADOF.HeaderText = "ESTADOF"
        Me.ESTADOF.Name = "ESTADOF"
        Me.ESTADOF.ReadOnly = True
        Me.ESTADOF.Visible = False
        '
        'CEPF
        '
        Me.CEPF.HeaderText = "CEPF"
        Me.CEPF.Name = "CEPF"
        Me.CEPF.ReadOnly = True
        Me.CEPF.Visible = False
        '
        'PARCELAF
        '
        Me.PARCELAF.HeaderText = "PARCELA"
        Me.PARCELAF.Name = "PARCELAF"
        Me.PARCELAF.ReadOnly = True
        Me.PARCELAF.Visible = False
        '
        'VALORF
        '
        Me.VALORF.HeaderText = "VALOR"
        Me.VALORF.Name = "VALORF"
        Me.VALORF.ReadOnly = True
        Me.VALORF.Visible = False
        '
        'FORMAF
        '
        Me.FORMAF.HeaderText = "FORMA"
        Me.FORMAF.Name = "FORMAF"
        Me.FORMAF.ReadOnly = True
        Me.FORMAF.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Location = New System.Drawing.Point(3, 101)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(766, 3)
        Me.Panel9.TabIndex = 71
        '
        'fraProdutor
        '
        Me.fraProdutor.Controls.Add(Me.cmbProdutor)
        Me.fraProdutor.Controls.Add(Me.chkProdutor)
        Me.fraProdutor.Location = New System.Drawing.Point(258, 42)
        Me.fraProdutor.Name = "fraProdutor"
        Me.fraProdutor.Size = New System.Drawing.Size(210, 59)
        Me.fraProdutor.TabIndex = 70
        Me.fraProdutor.TabStop = False
        Me.fraProdutor.Text = "Produtor"
        '
        'cmbProdutor
        '
        Me.cmbProdutor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProdutor.FormattingEnabled = True
        Me.cmbProdutor.Location = New System.Drawing.Point(27, 20)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Size = New System.Drawing.Size(177, 22)
        Me.cmbProdutor.TabIndex = 1
        '
        'chkProdutor
        '
        Me.chkProdutor.AutoSize = True
        Me.chkProdutor.Location = New System.Drawing.Point(6, 24)
        Me.chkProdutor.Name = "chkProdutor"
        Me.chkProdutor.Size = New System.Drawing.Size(15, 14)
        Me.chkProdutor.TabIndex = 0
        Me.chkProdutor.UseVisualStyleBackColor = True
        '
        'fraBase
        '
        Me.fraBase.Controls.Add(Me.cmbBase)
        Me.fraBase.Controls.Add(Me.chkBase)
        Me.fraBase.Location = New System.Drawing.Point(474, 42)
        Me.fraBase.Name = "fraBase"
        Me.fraBase.Size = New System.Drawing.Size(181, 59)
        Me.fraBase.TabIndex = 69
        Me.fraBase.TabStop = False
        Me.fraBase.Text = "Base de Dados"
        '
        'cmbBase
        '
        Me.cmbBase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBase.FormattingEnabled = True
        Me.cmbBase.Location = New System.Drawing.Point(25, 20)
        Me.cmbBase.Name = "cmbBase"
        Me.cmbBase.Size = New System.Drawing.Size(149, 22)
        Me.cmbBase.TabIndex = 7
        '
        'chkBase
        '
        Me.chkBase.AutoSize = True
        Me.chkBase.Location = New System.Drawing.Point(6, 24)
        Me.chkBase.Name = "chkBase"
        Me.chkBase.Size = New System.Drawing.Size(15, 14)
        Me.chkBase.TabIndex = 6
        Me.chkBase.UseVisualStyleBackColor = True
        '
        'pctHelp2
        '
        Me.pctHelp2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp2.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp2.Location = New System.Drawing.Point(578, 460)
        Me.pctHelp2.Name = "pctHelp2"
        Me.pctHelp2.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp2.TabIndex = 129
        Me.pctHelp2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.chkAssinatura)
        Me.GroupBox3.Controls.Add(Me.chkCabecalho)
        Me.GroupBox3.Controls.Add(Me.chkMoldura)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 433)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(261, 59)
        Me.GroupBox3.TabIndex = 124
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Configurações"
        '
        'chkAssinatura
        '
        Me.chkAssinatura.Checked = True
        Me.chkAssinatura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAssinatura.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssinatura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAssinatura.Location = New System.Drawing.Point(6, 34)
        Me.chkAssinatura.Name = "chkAssinatura"
        Me.chkAssinatura.Size = New System.Drawing.Size(102, 21)
        Me.chkAssinatura.TabIndex = 45
        Me.chkAssinatura.Text = "Exibir assinatura"
        Me.chkAssinatura.UseVisualStyleBackColor = True
        '
        'chkCabecalho
        '
        Me.chkCabecalho.Checked = True
        Me.chkCabecalho.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCabecalho.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCabecalho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCabecalho.Location = New System.Drawing.Point(6, 17)
        Me.chkCabecalho.Name = "chkCabecalho"
        Me.chkCabecalho.Size = New System.Drawing.Size(102, 15)
        Me.chkCabecalho.TabIndex = 42
        Me.chkCabecalho.Text = "Exibir cabeçalho"
        Me.chkCabecalho.UseVisualStyleBackColor = True
        '
        'chkMoldura
        '
        Me.chkMoldura.Checked = True
        Me.chkMoldura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMoldura.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMoldura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMoldura.Location = New System.Drawing.Point(110, 15)
        Me.chkMoldura.Name = "chkMoldura"
        Me.chkMoldura.Size = New System.Drawing.Size(120, 17)
        Me.chkMoldura.TabIndex = 44
        Me.chkMoldura.Text = "Exibir moldura"
        Me.chkMoldura.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmbCor)
        Me.GroupBox1.Controls.Add(Me.pnlColuna2)
        Me.GroupBox1.Controls.Add(Me.pnlColuna1)
        Me.GroupBox1.Controls.Add(Me.pnlLinha3)
        Me.GroupBox1.Controls.Add(Me.pnlLinha2)
        Me.GroupBox1.Controls.Add(Me.pnlLinha1)
        Me.GroupBox1.Controls.Add(Me.pnlTit)
        Me.GroupBox1.Controls.Add(Me.pnlDes)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 371)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(261, 60)
        Me.GroupBox1.TabIndex = 123
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cores"
        '
        'cmbCor
        '
        Me.cmbCor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCor.FormattingEnabled = True
        Me.cmbCor.Location = New System.Drawing.Point(6, 19)
        Me.cmbCor.Name = "cmbCor"
        Me.cmbCor.Size = New System.Drawing.Size(164, 22)
        Me.cmbCor.TabIndex = 8
        '
        'pnlColuna2
        '
        Me.pnlColuna2.BackColor = System.Drawing.Color.Black
        Me.pnlColuna2.Location = New System.Drawing.Point(252, 11)
        Me.pnlColuna2.Name = "pnlColuna2"
        Me.pnlColuna2.Size = New System.Drawing.Size(2, 44)
        Me.pnlColuna2.TabIndex = 41
        '
        'pnlColuna1
        '
        Me.pnlColuna1.BackColor = System.Drawing.Color.Black
        Me.pnlColuna1.Location = New System.Drawing.Point(177, 11)
        Me.pnlColuna1.Name = "pnlColuna1"
        Me.pnlColuna1.Size = New System.Drawing.Size(2, 44)
        Me.pnlColuna1.TabIndex = 40
        '
        'pnlLinha3
        '
        Me.pnlLinha3.BackColor = System.Drawing.Color.Black
        Me.pnlLinha3.Location = New System.Drawing.Point(178, 53)
        Me.pnlLinha3.Name = "pnlLinha3"
        Me.pnlLinha3.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha3.TabIndex = 39
        '
        'pnlLinha2
        '
        Me.pnlLinha2.BackColor = System.Drawing.Color.Black
        Me.pnlLinha2.Location = New System.Drawing.Point(178, 32)
        Me.pnlLinha2.Name = "pnlLinha2"
        Me.pnlLinha2.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha2.TabIndex = 38
        '
        'pnlLinha1
        '
        Me.pnlLinha1.BackColor = System.Drawing.Color.Black
        Me.pnlLinha1.Location = New System.Drawing.Point(178, 11)
        Me.pnlLinha1.Name = "pnlLinha1"
        Me.pnlLinha1.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha1.TabIndex = 37
        '
        'pnlTit
        '
        Me.pnlTit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlTit.Controls.Add(Me.lblTit)
        Me.pnlTit.Location = New System.Drawing.Point(178, 13)
        Me.pnlTit.Name = "pnlTit"
        Me.pnlTit.Size = New System.Drawing.Size(75, 20)
        Me.pnlTit.TabIndex = 36
        '
        'lblTit
        '
        Me.lblTit.AutoSize = True
        Me.lblTit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTit.Location = New System.Drawing.Point(7, 3)
        Me.lblTit.Name = "lblTit"
        Me.lblTit.Size = New System.Drawing.Size(51, 14)
        Me.lblTit.TabIndex = 35
        Me.lblTit.Text = "CLIENTE"
        '
        'pnlDes
        '
        Me.pnlDes.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlDes.Controls.Add(Me.lblDes)
        Me.pnlDes.Location = New System.Drawing.Point(178, 33)
        Me.pnlDes.Name = "pnlDes"
        Me.pnlDes.Size = New System.Drawing.Size(75, 21)
        Me.pnlDes.TabIndex = 37
        '
        'lblDes
        '
        Me.lblDes.AutoSize = True
        Me.lblDes.Location = New System.Drawing.Point(7, 3)
        Me.lblDes.Name = "lblDes"
        Me.lblDes.Size = New System.Drawing.Size(42, 14)
        Me.lblDes.TabIndex = 35
        Me.lblDes.Text = "CARTA"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblTipo)
        Me.GroupBox2.Controls.Add(Me.txtCarta)
        Me.GroupBox2.Controls.Add(Me.cmbCarta)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 54)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(261, 311)
        Me.GroupBox2.TabIndex = 122
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Carta"
        '
        'lblTipo
        '
        Me.lblTipo.AutoSize = True
        Me.lblTipo.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo.Location = New System.Drawing.Point(3, 16)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(91, 16)
        Me.lblTipo.TabIndex = 11
        Me.lblTipo.Text = "Tipo de Carta"
        '
        'txtCarta
        '
        Me.txtCarta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCarta.BackColor = System.Drawing.Color.White
        Me.txtCarta.Location = New System.Drawing.Point(6, 63)
        Me.txtCarta.MaxLength = 60
        Me.txtCarta.Multiline = True
        Me.txtCarta.Name = "txtCarta"
        Me.txtCarta.ReadOnly = True
        Me.txtCarta.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCarta.Size = New System.Drawing.Size(249, 242)
        Me.txtCarta.TabIndex = 10
        '
        'cmbCarta
        '
        Me.cmbCarta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCarta.FormattingEnabled = True
        Me.cmbCarta.Location = New System.Drawing.Point(6, 35)
        Me.cmbCarta.Name = "cmbCarta"
        Me.cmbCarta.Size = New System.Drawing.Size(249, 22)
        Me.cmbCarta.TabIndex = 9
        '
        'dbgEnvio
        '
        Me.dbgEnvio.AllowUserToAddRows = False
        Me.dbgEnvio.AllowUserToDeleteRows = False
        Me.dbgEnvio.AllowUserToOrderColumns = True
        Me.dbgEnvio.AllowUserToResizeColumns = False
        Me.dbgEnvio.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dbgEnvio.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dbgEnvio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbgEnvio.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgEnvio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgEnvio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLIENTE, Me.ENDERECO, Me.SEGURADORA, Me.BEM, Me.DATA, Me.DIVERSO, Me.PRODUTOR, Me.PRODUTORASSINA, Me.EMAILPRODUTOR, Me.FONEPRODUTOR, Me.ASSINATURAPRODUTOR, Me.CODCLIENTE, Me.DUPLICIDADE, Me.DUPLICIDADE2, Me.BAIRRO, Me.CIDADE, Me.ESTADO, Me.CEP, Me.PARCELA, Me.VALOR, Me.FORMA, Me.DATACARTA})
        Me.dbgEnvio.Location = New System.Drawing.Point(270, 3)
        Me.dbgEnvio.Name = "dbgEnvio"
        Me.dbgEnvio.ReadOnly = True
        Me.dbgEnvio.RowHeadersVisible = False
        Me.dbgEnvio.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbgEnvio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbgEnvio.Size = New System.Drawing.Size(499, 423)
        Me.dbgEnvio.TabIndex = 118
        '
        'CLIENTE
        '
        Me.CLIENTE.HeaderText = "Cliente"
        Me.CLIENTE.Name = "CLIENTE"
        Me.CLIENTE.ReadOnly = True
        Me.CLIENTE.Width = 200
        '
        'ENDERECO
        '
        Me.ENDERECO.HeaderText = "Endereço"
        Me.ENDERECO.Name = "ENDERECO"
        Me.ENDERECO.ReadOnly = True
        Me.ENDERECO.Width = 270
        '
        'SEGURADORA
        '
        Me.SEGURADORA.HeaderText = "Seguradora"
        Me.SEGURADORA.Name = "SEGURADORA"
        Me.SEGURADORA.ReadOnly = True
        Me.SEGURADORA.Visible = False
        '
        'BEM
        '
        Me.BEM.HeaderText = "Bem Segurado"
        Me.BEM.Name = "BEM"
        Me.BEM.ReadOnly = True
        Me.BEM.Visible = False
        '
        'DATA
        '
        Me.DATA.HeaderText = "Data"
        Me.DATA.Name = "DATA"
        Me.DATA.ReadOnly = True
        Me.DATA.Visible = False
        '
        'DIVERSO
        '
        Me.DIVERSO.HeaderText = "Diverso"
        Me.DIVERSO.Name = "DIVERSO"
        Me.DIVERSO.ReadOnly = True
        Me.DIVERSO.Visible = False
        '
        'PRODUTOR
        '
        Me.PRODUTOR.HeaderText = "Produtor"
        Me.PRODUTOR.Name = "PRODUTOR"
        Me.PRODUTOR.ReadOnly = True
        Me.PRODUTOR.Visible = False
        '
        'PRODUTORASSINA
        '
        Me.PRODUTORASSINA.HeaderText = "PRODUTORASSINAF"
        Me.PRODUTORASSINA.Name = "PRODUTORASSINA"
        Me.PRODUTORASSINA.ReadOnly = True
        Me.PRODUTORASSINA.Visible = False
        '
        'EMAILPRODUTOR
        '
        Me.EMAILPRODUTOR.HeaderText = "Email do Produtor"
        Me.EMAILPRODUTOR.Name = "EMAILPRODUTOR"
        Me.EMAILPRODUTOR.ReadOnly = True
        Me.EMAILPRODUTOR.Visible = False
        '
        'FONEPRODUTOR
        '
        Me.FONEPRODUTOR.HeaderText = "Fone do Produtor"
        Me.FONEPRODUTOR.Name = "FONEPRODUTOR"
        Me.FONEPRODUTOR.ReadOnly = True
        Me.FONEPRODUTOR.Visible = False
        '
        'ASSINATURAPRODUTOR
        '
        Me.ASSINATURAPRODUTOR.FillWeight = 500.0!
        Me.ASSINATURAPRODUTOR.HeaderText = "Assinatura Produtor"
        Me.ASSINATURAPRODUTOR.Name = "ASSINATURAPRODUTOR"
        Me.ASSINATURAPRODUTOR.ReadOnly = True
        Me.ASSINATURAPRODUTOR.Visible = False
        '
        'CODCLIENTE
        '
        Me.CODCLIENTE.HeaderText = "codcliente"
        Me.CODCLIENTE.Name = "CODCLIENTE"
        Me.CODCLIENTE.ReadOnly = True
        Me.CODCLIENTE.Visible = False
        '
        'DUPLICIDADE
        '
        Me.DUPLICIDADE.HeaderText = "DUPLICIDADEF"
        Me.DUPLICIDADE.Name = "DUPLICIDADE"
        Me.DUPLICIDADE.ReadOnly = True
        Me.DUPLICIDADE.Visible = False
        '
        'DUPLICIDADE2
        '
        Me.DUPLICIDADE2.HeaderText = "DUPLICIDADE2"
        Me.DUPLICIDADE2.Name = "DUPLICIDADE2"
        Me.DUPLICIDADE2.ReadOnly = True
        Me.DUPLICIDADE2.Visible = False
        '
        'BAIRRO
        '
        Me.BAIRRO.HeaderText = "BAIRRO"
        Me.BAIRRO.Name = "BAIRRO"
        Me.BAIRRO.ReadOnly = True
        Me.BAIRRO.Visible = False
        '
        'CIDADE
        '
        Me.CIDADE.HeaderText = "CIDADE"
        Me.CIDADE.Name = "CIDADE"
        Me.CIDADE.ReadOnly = True
        Me.CIDADE.Visible = False
        '
        'ESTADO
        '
        Me.ESTADO.HeaderText = "ESTADO"
        Me.ESTADO.Name = "ESTADO"
        Me.ESTADO.ReadOnly = True
        Me.ESTADO.Visible = False
        '
        'CEP
        '
        Me.CEP.HeaderText = "CEP"
        Me.CEP.Name = "CEP"
        Me.CEP.ReadOnly = True
        Me.CEP.Visible = False
        '
        'PARCELA
        '
        Me.PARCELA.HeaderText = "PARCELA"
        Me.PARCELA.Name = "PARCELA"
        Me.PARCELA.ReadOnly = True
        Me.PARCELA.Visible = False
        '
        'VALOR
        '
        Me.VALOR.HeaderText = "VALOR"
        Me.VALOR.Name = "VALOR"
        Me.VALOR.ReadOnly = True
        Me.VALOR.Visible = False
        '
        'FORMA
        '
        Me.FORMA.HeaderText = "FORMA"
        Me.FORMA.Name = "FORMA"
        Me.FORMA.ReadOnly = True
        Me.FORMA.Visible = False
        '
        'DATACARTA
        '
        Me.DATACARTA.HeaderText = "DATACARTA"
        Me.DATACARTA.Name = "DATACARTA"
        Me.DATACARTA.ReadOnly = True
        Me.DATACARTA.Visible = False
        '
        'fraPessoa
        '
        Me.fraPessoa.Controls.Add(Me.optCorretora)
        Me.fraPessoa.Controls.Add(Me.optProdutor)
        Me.fraPessoa.Location = New System.Drawing.Point(3, 0)
        Me.fraPessoa.Name = "fraPessoa"
        Me.fraPessoa.Size = New System.Drawing.Size(261, 51)
        Me.fraPessoa.TabIndex = 117
        Me.fraPessoa.TabStop = False
        Me.fraPessoa.Text = "Email/Telefone"
        '
        'optCorretora
        '
        Me.optCorretora.AutoSize = True
        Me.optCorretora.Checked = True
        Me.optCorretora.Location = New System.Drawing.Point(9, 19)
        Me.optCorretora.Name = "optCorretora"
        Me.optCorretora.Size = New System.Drawing.Size(71, 18)
        Me.optCorretora.TabIndex = 1
        Me.optCorretora.TabStop = True
        Me.optCorretora.Text = "Corretora"
        Me.optCorretora.UseVisualStyleBackColor = True
        '
        'optProdutor
        '
        Me.optProdutor.AutoSize = True
        Me.optProdutor.Location = New System.Drawing.Point(110, 19)
        Me.optProdutor.Name = "optProdutor"
        Me.optProdutor.Size = New System.Drawing.Size(78, 18)
        Me.optProdutor.TabIndex = 2
        Me.optProdutor.Text = "Produtores"
        Me.optProdutor.UseVisualStyleBackColor = True
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 8)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(780, 525)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupBox6)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.cmdFiltrar)
        Me.XtraTabPage1.Controls.Add(Me.cmdVoltar1)
        Me.XtraTabPage1.Controls.Add(Me.cmdIncluirTodos)
        Me.XtraTabPage1.Controls.Add(Me.cmdIncluir)
        Me.XtraTabPage1.Controls.Add(Me.pctHelp)
        Me.XtraTabPage1.Controls.Add(Me.fraPeriodo)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage1.Controls.Add(Me.fraBase)
        Me.XtraTabPage1.Controls.Add(Me.fraSeguradora)
        Me.XtraTabPage1.Controls.Add(Me.fraProdutor)
        Me.XtraTabPage1.Controls.Add(Me.fraRamo)
        Me.XtraTabPage1.Controls.Add(Me.Panel9)
        Me.XtraTabPage1.Controls.Add(Me.dbgFiltro)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(771, 494)
        Me.XtraTabPage1.Text = "Filtrar"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RelatoriolicenciamentoBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(6, 146)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(760, 238)
        Me.GridControl1.TabIndex = 130
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Visible = False
        '
        'RelatoriolicenciamentoBindingSource
        '
        Me.RelatoriolicenciamentoBindingSource.DataMember = "relatorio_licenciamento"
        Me.RelatoriolicenciamentoBindingSource.DataSource = Me.DsCarta
        '
        'DsCarta
        '
        Me.DsCarta.DataSetName = "dsCarta"
        Me.DsCarta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcliente, Me.colbem, Me.GridColumn1, Me.colendereco, Me.colbairro, Me.colcidade, Me.colestado, Me.colcep})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcliente
        '
        Me.colcliente.AppearanceCell.Options.UseTextOptions = True
        Me.colcliente.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcliente.AppearanceHeader.Options.UseTextOptions = True
        Me.colcliente.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcliente.Caption = "Cliente"
        Me.colcliente.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcliente.FieldName = "cliente"
        Me.colcliente.Name = "colcliente"
        Me.colcliente.OptionsColumn.AllowEdit = False
        Me.colcliente.OptionsColumn.AllowFocus = False
        Me.colcliente.Visible = True
        Me.colcliente.VisibleIndex = 0
        Me.colcliente.Width = 184
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colbem
        '
        Me.colbem.AppearanceCell.Options.UseTextOptions = True
        Me.colbem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbem.AppearanceHeader.Options.UseTextOptions = True
        Me.colbem.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbem.Caption = "Veículo"
        Me.colbem.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colbem.FieldName = "bem"
        Me.colbem.Name = "colbem"
        Me.colbem.OptionsColumn.AllowEdit = False
        Me.colbem.OptionsColumn.AllowFocus = False
        Me.colbem.Visible = True
        Me.colbem.VisibleIndex = 1
        Me.colbem.Width = 122
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Placa"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn1.FieldName = "placa"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 47
        '
        'colendereco
        '
        Me.colendereco.AppearanceCell.Options.UseTextOptions = True
        Me.colendereco.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colendereco.AppearanceHeader.Options.UseTextOptions = True
        Me.colendereco.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colendereco.Caption = "Endereço"
        Me.colendereco.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colendereco.FieldName = "endereco"
        Me.colendereco.Name = "colendereco"
        Me.colendereco.OptionsColumn.AllowEdit = False
        Me.colendereco.OptionsColumn.AllowFocus = False
        Me.colendereco.Visible = True
        Me.colendereco.VisibleIndex = 3
        Me.colendereco.Width = 114
        '
        'colbairro
        '
        Me.colbairro.AppearanceCell.Options.UseTextOptions = True
        Me.colbairro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbairro.AppearanceHeader.Options.UseTextOptions = True
        Me.colbairro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbairro.Caption = "Bairro"
        Me.colbairro.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colbairro.FieldName = "bairro"
        Me.colbairro.Name = "colbairro"
        Me.colbairro.OptionsColumn.AllowEdit = False
        Me.colbairro.OptionsColumn.AllowFocus = False
        Me.colbairro.Visible = True
        Me.colbairro.VisibleIndex = 4
        Me.colbairro.Width = 80
        '
        'colcidade
        '
        Me.colcidade.AppearanceCell.Options.UseTextOptions = True
        Me.colcidade.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcidade.AppearanceHeader.Options.UseTextOptions = True
        Me.colcidade.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcidade.Caption = "Cidade"
        Me.colcidade.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcidade.FieldName = "cidade"
        Me.colcidade.Name = "colcidade"
        Me.colcidade.OptionsColumn.AllowEdit = False
        Me.colcidade.OptionsColumn.AllowFocus = False
        Me.colcidade.Visible = True
        Me.colcidade.VisibleIndex = 5
        Me.colcidade.Width = 101
        '
        'colestado
        '
        Me.colestado.AppearanceCell.Options.UseTextOptions = True
        Me.colestado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestado.AppearanceHeader.Options.UseTextOptions = True
        Me.colestado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestado.Caption = "Estado"
        Me.colestado.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colestado.FieldName = "estado"
        Me.colestado.Name = "colestado"
        Me.colestado.OptionsColumn.AllowEdit = False
        Me.colestado.OptionsColumn.AllowFocus = False
        Me.colestado.Visible = True
        Me.colestado.VisibleIndex = 6
        Me.colestado.Width = 36
        '
        'colcep
        '
        Me.colcep.AppearanceCell.Options.UseTextOptions = True
        Me.colcep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcep.AppearanceHeader.Options.UseTextOptions = True
        Me.colcep.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcep.Caption = "CEP"
        Me.colcep.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcep.FieldName = "cep"
        Me.colcep.Name = "colcep"
        Me.colcep.OptionsColumn.AllowEdit = False
        Me.colcep.OptionsColumn.AllowFocus = False
        Me.colcep.Visible = True
        Me.colcep.VisibleIndex = 7
        Me.colcep.Width = 55
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltrar.Location = New System.Drawing.Point(696, 5)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(75, 38)
        Me.cmdFiltrar.TabIndex = 141
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'cmdVoltar1
        '
        Me.cmdVoltar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar1.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar1.Location = New System.Drawing.Point(714, 431)
        Me.cmdVoltar1.Name = "cmdVoltar1"
        Me.cmdVoltar1.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar1.TabIndex = 3
        Me.cmdVoltar1.Text = "Voltar"
        '
        'cmdIncluirTodos
        '
        Me.cmdIncluirTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluirTodos.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluirTodos.Appearance.Options.UseFont = True
        Me.cmdIncluirTodos.Appearance.Options.UseTextOptions = True
        Me.cmdIncluirTodos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluirTodos.Image = My.Resources.Resources.MaisAzul24
        Me.cmdIncluirTodos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdIncluirTodos.Location = New System.Drawing.Point(71, 431)
        Me.cmdIncluirTodos.Name = "cmdIncluirTodos"
        Me.cmdIncluirTodos.Size = New System.Drawing.Size(62, 60)
        Me.cmdIncluirTodos.TabIndex = 2
        Me.cmdIncluirTodos.Text = "Incluir Todos"
        '
        'cmdIncluir
        '
        Me.cmdIncluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluir.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluir.Appearance.Options.UseFont = True
        Me.cmdIncluir.Appearance.Options.UseTextOptions = True
        Me.cmdIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluir.Image = My.Resources.Resources.OK24
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdIncluir.Location = New System.Drawing.Point(3, 431)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(62, 60)
        Me.cmdIncluir.TabIndex = 1
        Me.cmdIncluir.Text = "Incluir Selecionado"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.cmdRelatorioLicenciamento)
        Me.XtraTabPage2.Controls.Add(Me.cmdImprimir)
        Me.XtraTabPage2.Controls.Add(Me.cmdEtiqueta)
        Me.XtraTabPage2.Controls.Add(Me.cmdEnvelope)
        Me.XtraTabPage2.Controls.Add(Me.cmdExcluir)
        Me.XtraTabPage2.Controls.Add(Me.cmdVoltar)
        Me.XtraTabPage2.Controls.Add(Me.pctHelp2)
        Me.XtraTabPage2.Controls.Add(Me.fraPessoa)
        Me.XtraTabPage2.Controls.Add(Me.dbgEnvio)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(771, 494)
        Me.XtraTabPage2.Text = "Imprimir"
        '
        'cmdRelatorioLicenciamento
        '
        Me.cmdRelatorioLicenciamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRelatorioLicenciamento.Image = My.Resources.Resources.Imprimir32
        Me.cmdRelatorioLicenciamento.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdRelatorioLicenciamento.Location = New System.Drawing.Point(514, 432)
        Me.cmdRelatorioLicenciamento.Name = "cmdRelatorioLicenciamento"
        Me.cmdRelatorioLicenciamento.Size = New System.Drawing.Size(55, 60)
        Me.cmdRelatorioLicenciamento.TabIndex = 131
        Me.cmdRelatorioLicenciamento.Text = "Relatório"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(270, 432)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 4
        Me.cmdImprimir.Text = "Cartas"
        '
        'cmdEtiqueta
        '
        Me.cmdEtiqueta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEtiqueta.Image = My.Resources.Resources.etiqueta
        Me.cmdEtiqueta.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEtiqueta.Location = New System.Drawing.Point(453, 432)
        Me.cmdEtiqueta.Name = "cmdEtiqueta"
        Me.cmdEtiqueta.Size = New System.Drawing.Size(55, 60)
        Me.cmdEtiqueta.TabIndex = 7
        Me.cmdEtiqueta.Text = "Etiqueta"
        '
        'cmdEnvelope
        '
        Me.cmdEnvelope.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEnvelope.Image = My.Resources.Resources.Envelope32Azul
        Me.cmdEnvelope.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEnvelope.Location = New System.Drawing.Point(392, 432)
        Me.cmdEnvelope.Name = "cmdEnvelope"
        Me.cmdEnvelope.Size = New System.Drawing.Size(55, 60)
        Me.cmdEnvelope.TabIndex = 6
        Me.cmdEnvelope.Text = "Envelope"
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(331, 432)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.TabIndex = 5
        Me.cmdExcluir.Text = "Excluir"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(714, 432)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 8
        Me.cmdVoltar.Text = "Voltar"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optJuridica)
        Me.GroupBox6.Controls.Add(Me.optFisica)
        Me.GroupBox6.Controls.Add(Me.optAmbas)
        Me.GroupBox6.Location = New System.Drawing.Point(660, 43)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(111, 58)
        Me.GroupBox6.TabIndex = 143
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Pessoa"
        '
        'optJuridica
        '
        Me.optJuridica.AutoSize = True
        Me.optJuridica.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optJuridica.Location = New System.Drawing.Point(54, 32)
        Me.optJuridica.Name = "optJuridica"
        Me.optJuridica.Size = New System.Drawing.Size(56, 16)
        Me.optJuridica.TabIndex = 2
        Me.optJuridica.TabStop = True
        Me.optJuridica.Text = "Jurídica"
        Me.optJuridica.UseVisualStyleBackColor = True
        '
        'optFisica
        '
        Me.optFisica.AutoSize = True
        Me.optFisica.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFisica.Location = New System.Drawing.Point(6, 32)
        Me.optFisica.Name = "optFisica"
        Me.optFisica.Size = New System.Drawing.Size(49, 16)
        Me.optFisica.TabIndex = 1
        Me.optFisica.TabStop = True
        Me.optFisica.Text = "Física"
        Me.optFisica.UseVisualStyleBackColor = True
        '
        'optAmbas
        '
        Me.optAmbas.AutoSize = True
        Me.optAmbas.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAmbas.Location = New System.Drawing.Point(6, 15)
        Me.optAmbas.Name = "optAmbas"
        Me.optAmbas.Size = New System.Drawing.Size(52, 16)
        Me.optAmbas.TabIndex = 0
        Me.optAmbas.TabStop = True
        Me.optAmbas.Text = "Ambas"
        Me.optAmbas.UseVisualStyleBackColor = True
        '
        'frmMalaPadraoI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 537)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.MaximumSize = New System.Drawing.Size(800, 1200)
        Me.MinimumSize = New System.Drawing.Size(800, 573)
        Me.Name = "frmMalaPadraoI"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Notificações Impressas"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPeriodo.ResumeLayout(False)
        Me.fraPeriodo.PerformLayout()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.fraSeguradora.ResumeLayout(False)
        Me.fraSeguradora.PerformLayout()
        Me.fraRamo.ResumeLayout(False)
        Me.fraRamo.PerformLayout()
        CType(Me.dbgFiltro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraProdutor.ResumeLayout(False)
        Me.fraProdutor.PerformLayout()
        Me.fraBase.ResumeLayout(False)
        Me.fraBase.PerformLayout()
        CType(Me.pctHelp2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlTit.ResumeLayout(False)
        Me.pnlTit.PerformLayout()
        Me.pnlDes.ResumeLayout(False)
        Me.pnlDes.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dbgEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPessoa.ResumeLayout(False)
        Me.fraPessoa.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelatoriolicenciamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
