Partial Class frmMalaAniversario
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        resources = New System.ComponentModel.ComponentResourceManager(GetType(frmMalaAniversario))
        Me.colstatus = New DevExpress.XtraGrid.Columns.GridColumn
        Me.fraPeriodo = New System.Windows.Forms.GroupBox
        Me.cmbMes = New System.Windows.Forms.ComboBox
        Me.cmbDia = New System.Windows.Forms.ComboBox
        Me.chkDia = New System.Windows.Forms.CheckBox
        Me.chkAtivos = New System.Windows.Forms.CheckBox
        Me.fraBase = New System.Windows.Forms.GroupBox
        Me.chkCondutores = New System.Windows.Forms.CheckBox
        Me.chkClientes = New System.Windows.Forms.CheckBox
        Me.chkRelacionamentos = New System.Windows.Forms.CheckBox
        Me.fraProdutor = New System.Windows.Forms.GroupBox
        Me.cmbProdutor = New System.Windows.Forms.ComboBox
        Me.chkProdutor = New System.Windows.Forms.CheckBox
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.pnlTopo = New System.Windows.Forms.Panel
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.CnhBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCarta = New CydeVel.dsCarta
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colcheck = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldestinatario = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colrelacao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcliente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvencimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.colemail = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprodutor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colfones = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdCopiarEmail = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEnviar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimirRelatorio = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.fraPessoa = New System.Windows.Forms.GroupBox
        Me.optCorretora = New System.Windows.Forms.RadioButton
        Me.optProdutor = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkAssinatura = New System.Windows.Forms.CheckBox
        Me.chkLogo = New System.Windows.Forms.CheckBox
        Me.chkLeitura = New System.Windows.Forms.CheckBox
        Me.chkMoldura = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbCor = New System.Windows.Forms.ComboBox
        Me.pnlColuna2 = New System.Windows.Forms.Panel
        Me.pnlColuna1 = New System.Windows.Forms.Panel
        Me.pnlLinha3 = New System.Windows.Forms.Panel
        Me.pnlLinha2 = New System.Windows.Forms.Panel
        Me.pnlLinha1 = New System.Windows.Forms.Panel
        Me.pnlTit = New System.Windows.Forms.Panel
        Me.lblTit = New System.Windows.Forms.Label
        Me.pnlDes = New System.Windows.Forms.Panel
        Me.lblDes = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblTipo = New System.Windows.Forms.Label
        Me.txtCarta = New System.Windows.Forms.TextBox
        Me.cmbCarta = New System.Windows.Forms.ComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdImprimiGrid = New DevExpress.XtraEditors.SimpleButton
        Me.cmdTodos = New DevExpress.XtraEditors.SimpleButton
        Me.cmdNenhum = New DevExpress.XtraEditors.SimpleButton
        Me.fraMarca = New DevExpress.XtraEditors.GroupControl
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.fraPeriodo.SuspendLayout()
        Me.fraBase.SuspendLayout()
        Me.fraProdutor.SuspendLayout()
        Me.pnlTopo.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CnhBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.fraPessoa.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlTit.SuspendLayout()
        Me.pnlDes.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.fraMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraMarca.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colstatus
        '
        Me.colstatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colstatus.AppearanceCell.Options.UseFont = True
        Me.colstatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colstatus.AppearanceHeader.Options.UseFont = True
        Me.colstatus.Caption = "Status"
        Me.colstatus.FieldName = "status"
        Me.colstatus.Name = "colstatus"
        Me.colstatus.OptionsColumn.AllowEdit = False
        Me.colstatus.OptionsColumn.AllowFocus = False
        Me.colstatus.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colstatus.OptionsColumn.AllowIncrementalSearch = False
        Me.colstatus.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colstatus.OptionsColumn.AllowMove = False
        Me.colstatus.OptionsColumn.AllowSize = False
        Me.colstatus.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colstatus.OptionsColumn.FixedWidth = True
        Me.colstatus.OptionsColumn.ReadOnly = True
        Me.colstatus.OptionsFilter.AllowAutoFilter = False
        Me.colstatus.OptionsFilter.AllowFilter = False
        Me.colstatus.Visible = True
        Me.colstatus.VisibleIndex = 1
        Me.colstatus.Width = 39
        '
        'fraPeriodo
        '
        Me.fraPeriodo.Controls.Add(Me.cmbMes)
        Me.fraPeriodo.Controls.Add(Me.cmbDia)
        Me.fraPeriodo.Controls.Add(Me.chkDia)
        Me.fraPeriodo.Controls.Add(Me.chkAtivos)
        Me.fraPeriodo.Location = New System.Drawing.Point(7, 7)
        Me.fraPeriodo.Name = "fraPeriodo"
        Me.fraPeriodo.Size = New System.Drawing.Size(272, 74)
        Me.fraPeriodo.TabIndex = 77
        Me.fraPeriodo.TabStop = False
        Me.fraPeriodo.Text = "Período de Vencimento"
        '
        'cmbMes
        '
        Me.cmbMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMes.FormattingEnabled = True
        Me.cmbMes.Location = New System.Drawing.Point(6, 22)
        Me.cmbMes.Name = "cmbMes"
        Me.cmbMes.Size = New System.Drawing.Size(168, 22)
        Me.cmbMes.TabIndex = 115
        '
        'cmbDia
        '
        Me.cmbDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDia.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDia.FormattingEnabled = True
        Me.cmbDia.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cmbDia.Location = New System.Drawing.Point(219, 22)
        Me.cmbDia.Name = "cmbDia"
        Me.cmbDia.Size = New System.Drawing.Size(45, 22)
        Me.cmbDia.TabIndex = 117
        '
        'chkDia
        '
        Me.chkDia.AutoSize = True
        Me.chkDia.Location = New System.Drawing.Point(180, 24)
        Me.chkDia.Name = "chkDia"
        Me.chkDia.Size = New System.Drawing.Size(41, 18)
        Me.chkDia.TabIndex = 116
        Me.chkDia.Text = "Dia"
        Me.chkDia.UseVisualStyleBackColor = True
        '
        'chkAtivos
        '
        Me.chkAtivos.AutoSize = True
        Me.chkAtivos.Location = New System.Drawing.Point(6, 51)
        Me.chkAtivos.Name = "chkAtivos"
        Me.chkAtivos.Size = New System.Drawing.Size(136, 18)
        Me.chkAtivos.TabIndex = 1
        Me.chkAtivos.Text = "Apenas clientes ativos"
        Me.chkAtivos.UseVisualStyleBackColor = True
        '
        'fraBase
        '
        Me.fraBase.Controls.Add(Me.chkCondutores)
        Me.fraBase.Controls.Add(Me.chkClientes)
        Me.fraBase.Controls.Add(Me.chkRelacionamentos)
        Me.fraBase.Location = New System.Drawing.Point(285, 7)
        Me.fraBase.Name = "fraBase"
        Me.fraBase.Size = New System.Drawing.Size(119, 74)
        Me.fraBase.TabIndex = 80
        Me.fraBase.TabStop = False
        Me.fraBase.Text = "Base de Dados"
        '
        'chkCondutores
        '
        Me.chkCondutores.AutoSize = True
        Me.chkCondutores.Checked = True
        Me.chkCondutores.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCondutores.Location = New System.Drawing.Point(6, 34)
        Me.chkCondutores.Name = "chkCondutores"
        Me.chkCondutores.Size = New System.Drawing.Size(82, 18)
        Me.chkCondutores.TabIndex = 85
        Me.chkCondutores.Text = "Condutores"
        Me.chkCondutores.UseVisualStyleBackColor = True
        '
        'chkClientes
        '
        Me.chkClientes.AutoSize = True
        Me.chkClientes.Checked = True
        Me.chkClientes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClientes.Location = New System.Drawing.Point(6, 17)
        Me.chkClientes.Name = "chkClientes"
        Me.chkClientes.Size = New System.Drawing.Size(64, 18)
        Me.chkClientes.TabIndex = 83
        Me.chkClientes.Text = "Clientes"
        Me.chkClientes.UseVisualStyleBackColor = True
        '
        'chkRelacionamentos
        '
        Me.chkRelacionamentos.AutoSize = True
        Me.chkRelacionamentos.Checked = True
        Me.chkRelacionamentos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRelacionamentos.Location = New System.Drawing.Point(6, 51)
        Me.chkRelacionamentos.Name = "chkRelacionamentos"
        Me.chkRelacionamentos.Size = New System.Drawing.Size(108, 18)
        Me.chkRelacionamentos.TabIndex = 84
        Me.chkRelacionamentos.Text = "Relacionamentos"
        Me.chkRelacionamentos.UseVisualStyleBackColor = True
        '
        'fraProdutor
        '
        Me.fraProdutor.Controls.Add(Me.cmbProdutor)
        Me.fraProdutor.Controls.Add(Me.chkProdutor)
        Me.fraProdutor.Location = New System.Drawing.Point(410, 7)
        Me.fraProdutor.Name = "fraProdutor"
        Me.fraProdutor.Size = New System.Drawing.Size(188, 74)
        Me.fraProdutor.TabIndex = 81
        Me.fraProdutor.TabStop = False
        Me.fraProdutor.Text = "Produtor"
        '
        'cmbProdutor
        '
        Me.cmbProdutor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProdutor.FormattingEnabled = True
        Me.cmbProdutor.Location = New System.Drawing.Point(6, 42)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Size = New System.Drawing.Size(177, 22)
        Me.cmbProdutor.TabIndex = 1
        '
        'chkProdutor
        '
        Me.chkProdutor.AutoSize = True
        Me.chkProdutor.Location = New System.Drawing.Point(6, 22)
        Me.chkProdutor.Name = "chkProdutor"
        Me.chkProdutor.Size = New System.Drawing.Size(53, 18)
        Me.chkProdutor.TabIndex = 0
        Me.chkProdutor.Text = "Filtrar"
        Me.chkProdutor.UseVisualStyleBackColor = True
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFiltrar.Location = New System.Drawing.Point(604, 13)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(57, 65)
        Me.cmdFiltrar.TabIndex = 138
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'pnlTopo
        '
        Me.pnlTopo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTopo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlTopo.Controls.Add(Me.fraProdutor)
        Me.pnlTopo.Controls.Add(Me.cmdFiltrar)
        Me.pnlTopo.Controls.Add(Me.fraBase)
        Me.pnlTopo.Controls.Add(Me.fraPeriodo)
        Me.pnlTopo.Location = New System.Drawing.Point(-1, -1)
        Me.pnlTopo.Name = "pnlTopo"
        Me.pnlTopo.Size = New System.Drawing.Size(786, 85)
        Me.pnlTopo.TabIndex = 139
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CnhBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(762, 307)
        Me.GridControl1.TabIndex = 140
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'CnhBindingSource
        '
        Me.CnhBindingSource.DataMember = "cnh"
        Me.CnhBindingSource.DataSource = Me.DsCarta
        '
        'DsCarta
        '
        Me.DsCarta.DataSetName = "dsCarta"
        Me.DsCarta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcheck, Me.colstatus, Me.coldestinatario, Me.coltipo, Me.colrelacao, Me.colcliente, Me.colvencimento, Me.colemail, Me.colprodutor, Me.colfones})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.Green
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.White
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colstatus
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "Enviado"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.PeachPuff
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.Black
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.colstatus
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "Falha"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colcheck
        '
        Me.colcheck.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcheck.AppearanceHeader.Options.UseFont = True
        Me.colcheck.Caption = "Enviar"
        Me.colcheck.FieldName = "check"
        Me.colcheck.Name = "colcheck"
        Me.colcheck.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcheck.OptionsColumn.AllowIncrementalSearch = False
        Me.colcheck.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcheck.OptionsColumn.AllowMove = False
        Me.colcheck.OptionsColumn.AllowSize = False
        Me.colcheck.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcheck.OptionsColumn.FixedWidth = True
        Me.colcheck.OptionsFilter.AllowFilter = False
        Me.colcheck.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colcheck.Visible = True
        Me.colcheck.VisibleIndex = 0
        Me.colcheck.Width = 46
        '
        'coldestinatario
        '
        Me.coldestinatario.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldestinatario.AppearanceCell.Options.UseFont = True
        Me.coldestinatario.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldestinatario.AppearanceHeader.Options.UseFont = True
        Me.coldestinatario.Caption = "Destinatário"
        Me.coldestinatario.FieldName = "destinatario"
        Me.coldestinatario.Name = "coldestinatario"
        Me.coldestinatario.OptionsColumn.AllowEdit = False
        Me.coldestinatario.OptionsColumn.AllowFocus = False
        Me.coldestinatario.SummaryItem.DisplayFormat = "Total: {0:#,##0;}  "
        Me.coldestinatario.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.coldestinatario.Visible = True
        Me.coldestinatario.VisibleIndex = 2
        Me.coldestinatario.Width = 186
        '
        'coltipo
        '
        Me.coltipo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coltipo.AppearanceCell.Options.UseFont = True
        Me.coltipo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coltipo.AppearanceHeader.Options.UseFont = True
        Me.coltipo.Caption = "Tipo"
        Me.coltipo.FieldName = "tipo"
        Me.coltipo.Name = "coltipo"
        Me.coltipo.OptionsColumn.AllowEdit = False
        Me.coltipo.OptionsColumn.AllowFocus = False
        Me.coltipo.Visible = True
        Me.coltipo.VisibleIndex = 3
        Me.coltipo.Width = 68
        '
        'colrelacao
        '
        Me.colrelacao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colrelacao.AppearanceCell.Options.UseFont = True
        Me.colrelacao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colrelacao.AppearanceHeader.Options.UseFont = True
        Me.colrelacao.Caption = "Relação"
        Me.colrelacao.FieldName = "relacao"
        Me.colrelacao.Name = "colrelacao"
        Me.colrelacao.OptionsColumn.AllowEdit = False
        Me.colrelacao.OptionsColumn.AllowFocus = False
        Me.colrelacao.Visible = True
        Me.colrelacao.VisibleIndex = 4
        Me.colrelacao.Width = 69
        '
        'colcliente
        '
        Me.colcliente.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcliente.AppearanceCell.Options.UseFont = True
        Me.colcliente.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcliente.AppearanceHeader.Options.UseFont = True
        Me.colcliente.Caption = "Cliente"
        Me.colcliente.FieldName = "cliente"
        Me.colcliente.Name = "colcliente"
        Me.colcliente.OptionsColumn.AllowEdit = False
        Me.colcliente.OptionsColumn.AllowFocus = False
        Me.colcliente.Visible = True
        Me.colcliente.VisibleIndex = 5
        Me.colcliente.Width = 174
        '
        'colvencimento
        '
        Me.colvencimento.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colvencimento.AppearanceCell.Options.UseFont = True
        Me.colvencimento.AppearanceCell.Options.UseTextOptions = True
        Me.colvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvencimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colvencimento.AppearanceHeader.Options.UseFont = True
        Me.colvencimento.AppearanceHeader.Options.UseTextOptions = True
        Me.colvencimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvencimento.Caption = "Aniversário"
        Me.colvencimento.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.colvencimento.FieldName = "vencimento"
        Me.colvencimento.Name = "colvencimento"
        Me.colvencimento.OptionsColumn.AllowEdit = False
        Me.colvencimento.OptionsColumn.AllowFocus = False
        Me.colvencimento.Visible = True
        Me.colvencimento.VisibleIndex = 6
        Me.colvencimento.Width = 70
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'colemail
        '
        Me.colemail.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colemail.AppearanceCell.Options.UseFont = True
        Me.colemail.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colemail.AppearanceHeader.Options.UseFont = True
        Me.colemail.Caption = "Email"
        Me.colemail.FieldName = "email"
        Me.colemail.Name = "colemail"
        Me.colemail.OptionsColumn.AllowEdit = False
        Me.colemail.OptionsColumn.AllowFocus = False
        Me.colemail.Visible = True
        Me.colemail.VisibleIndex = 7
        Me.colemail.Width = 106
        '
        'colprodutor
        '
        Me.colprodutor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colprodutor.AppearanceCell.Options.UseFont = True
        Me.colprodutor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colprodutor.AppearanceHeader.Options.UseFont = True
        Me.colprodutor.Caption = "Produtor"
        Me.colprodutor.FieldName = "produtor"
        Me.colprodutor.Name = "colprodutor"
        Me.colprodutor.OptionsColumn.AllowEdit = False
        Me.colprodutor.OptionsColumn.AllowFocus = False
        Me.colprodutor.Width = 62
        '
        'colfones
        '
        Me.colfones.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colfones.AppearanceCell.Options.UseFont = True
        Me.colfones.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colfones.AppearanceHeader.Options.UseFont = True
        Me.colfones.Caption = "Telefones"
        Me.colfones.FieldName = "fones"
        Me.colfones.Name = "colfones"
        Me.colfones.OptionsColumn.AllowEdit = False
        Me.colfones.OptionsColumn.AllowFocus = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "035.png")
        Me.ImageList1.Images.SetKeyName(1, "033.png")
        '
        'cmdCopiarEmail
        '
        Me.cmdCopiarEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCopiarEmail.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCopiarEmail.Appearance.Options.UseFont = True
        Me.cmdCopiarEmail.Appearance.Options.UseTextOptions = True
        Me.cmdCopiarEmail.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdCopiarEmail.Image = My.Resources.Resources.Info32
        Me.cmdCopiarEmail.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCopiarEmail.Location = New System.Drawing.Point(67, 472)
        Me.cmdCopiarEmail.Name = "cmdCopiarEmail"
        Me.cmdCopiarEmail.Size = New System.Drawing.Size(55, 67)
        Me.cmdCopiarEmail.TabIndex = 142
        Me.cmdCopiarEmail.Text = "Copiar Lista"
        '
        'cmdEnviar
        '
        Me.cmdEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEnviar.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnviar.Appearance.Options.UseFont = True
        Me.cmdEnviar.Appearance.Options.UseTextOptions = True
        Me.cmdEnviar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdEnviar.Image = My.Resources.Resources.Arroba32
        Me.cmdEnviar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEnviar.Location = New System.Drawing.Point(6, 472)
        Me.cmdEnviar.Name = "cmdEnviar"
        Me.cmdEnviar.Size = New System.Drawing.Size(55, 67)
        Me.cmdEnviar.TabIndex = 141
        Me.cmdEnviar.Text = "Enviar Email"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVoltar.Appearance.Options.UseFont = True
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(722, 472)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 67)
        Me.cmdVoltar.TabIndex = 143
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdImprimirRelatorio
        '
        Me.cmdImprimirRelatorio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimirRelatorio.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImprimirRelatorio.Appearance.Options.UseFont = True
        Me.cmdImprimirRelatorio.Appearance.Options.UseTextOptions = True
        Me.cmdImprimirRelatorio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdImprimirRelatorio.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimirRelatorio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdImprimirRelatorio.Location = New System.Drawing.Point(128, 472)
        Me.cmdImprimirRelatorio.Name = "cmdImprimirRelatorio"
        Me.cmdImprimirRelatorio.Size = New System.Drawing.Size(55, 67)
        Me.cmdImprimirRelatorio.TabIndex = 144
        Me.cmdImprimirRelatorio.Text = "Imprimir Relatório"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 90)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(771, 338)
        Me.XtraTabControl1.TabIndex = 145
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(762, 307)
        Me.XtraTabPage1.Text = "Seleção e Envio"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.fraPessoa)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(762, 307)
        Me.XtraTabPage2.Text = "Preferências"
        '
        'fraPessoa
        '
        Me.fraPessoa.Controls.Add(Me.optCorretora)
        Me.fraPessoa.Controls.Add(Me.optProdutor)
        Me.fraPessoa.Location = New System.Drawing.Point(366, 9)
        Me.fraPessoa.Name = "fraPessoa"
        Me.fraPessoa.Size = New System.Drawing.Size(261, 51)
        Me.fraPessoa.TabIndex = 133
        Me.fraPessoa.TabStop = False
        Me.fraPessoa.Text = "Email de Remetente"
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
        Me.optProdutor.Location = New System.Drawing.Point(92, 19)
        Me.optProdutor.Name = "optProdutor"
        Me.optProdutor.Size = New System.Drawing.Size(78, 18)
        Me.optProdutor.TabIndex = 2
        Me.optProdutor.Text = "Produtores"
        Me.optProdutor.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkAssinatura)
        Me.GroupBox3.Controls.Add(Me.chkLogo)
        Me.GroupBox3.Controls.Add(Me.chkLeitura)
        Me.GroupBox3.Controls.Add(Me.chkMoldura)
        Me.GroupBox3.Location = New System.Drawing.Point(366, 132)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(261, 65)
        Me.GroupBox3.TabIndex = 132
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Configurações"
        '
        'chkAssinatura
        '
        Me.chkAssinatura.Checked = True
        Me.chkAssinatura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAssinatura.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssinatura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAssinatura.Location = New System.Drawing.Point(6, 38)
        Me.chkAssinatura.Name = "chkAssinatura"
        Me.chkAssinatura.Size = New System.Drawing.Size(102, 21)
        Me.chkAssinatura.TabIndex = 45
        Me.chkAssinatura.Text = "Exibir assinatura"
        Me.chkAssinatura.UseVisualStyleBackColor = True
        '
        'chkLogo
        '
        Me.chkLogo.Checked = True
        Me.chkLogo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogo.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLogo.Location = New System.Drawing.Point(6, 21)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.Size = New System.Drawing.Size(102, 15)
        Me.chkLogo.TabIndex = 42
        Me.chkLogo.Text = "Exibir logotipo"
        Me.chkLogo.UseVisualStyleBackColor = True
        '
        'chkLeitura
        '
        Me.chkLeitura.Checked = True
        Me.chkLeitura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLeitura.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLeitura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLeitura.Location = New System.Drawing.Point(110, 41)
        Me.chkLeitura.Name = "chkLeitura"
        Me.chkLeitura.Size = New System.Drawing.Size(120, 15)
        Me.chkLeitura.TabIndex = 43
        Me.chkLeitura.Text = "Confirmação de leitura"
        Me.chkLeitura.UseVisualStyleBackColor = True
        '
        'chkMoldura
        '
        Me.chkMoldura.Checked = True
        Me.chkMoldura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMoldura.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMoldura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMoldura.Location = New System.Drawing.Point(110, 20)
        Me.chkMoldura.Name = "chkMoldura"
        Me.chkMoldura.Size = New System.Drawing.Size(120, 17)
        Me.chkMoldura.TabIndex = 44
        Me.chkMoldura.Text = "Exibir moldura"
        Me.chkMoldura.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbCor)
        Me.GroupBox1.Controls.Add(Me.pnlColuna2)
        Me.GroupBox1.Controls.Add(Me.pnlColuna1)
        Me.GroupBox1.Controls.Add(Me.pnlLinha3)
        Me.GroupBox1.Controls.Add(Me.pnlLinha2)
        Me.GroupBox1.Controls.Add(Me.pnlLinha1)
        Me.GroupBox1.Controls.Add(Me.pnlTit)
        Me.GroupBox1.Controls.Add(Me.pnlDes)
        Me.GroupBox1.Location = New System.Drawing.Point(366, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(261, 60)
        Me.GroupBox1.TabIndex = 131
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cores"
        '
        'cmbCor
        '
        Me.cmbCor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCor.FormattingEnabled = True
        Me.cmbCor.Location = New System.Drawing.Point(6, 23)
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
        Me.lblDes.Size = New System.Drawing.Size(43, 14)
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
        Me.GroupBox2.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(356, 301)
        Me.GroupBox2.TabIndex = 129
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
        Me.txtCarta.Size = New System.Drawing.Size(344, 232)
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
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.ProgressBar1)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 429)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(771, 35)
        Me.GroupBox5.TabIndex = 146
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Status do Envio"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 14)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(757, 14)
        Me.ProgressBar1.TabIndex = 0
        '
        'cmdImprimiGrid
        '
        Me.cmdImprimiGrid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimiGrid.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImprimiGrid.Appearance.Options.UseFont = True
        Me.cmdImprimiGrid.Appearance.Options.UseTextOptions = True
        Me.cmdImprimiGrid.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdImprimiGrid.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimiGrid.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdImprimiGrid.Location = New System.Drawing.Point(189, 472)
        Me.cmdImprimiGrid.Name = "cmdImprimiGrid"
        Me.cmdImprimiGrid.Size = New System.Drawing.Size(55, 67)
        Me.cmdImprimiGrid.TabIndex = 147
        Me.cmdImprimiGrid.Text = "Imprimir Tabela"
        '
        'cmdTodos
        '
        Me.cmdTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTodos.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTodos.Appearance.Options.UseFont = True
        Me.cmdTodos.Appearance.Options.UseTextOptions = True
        Me.cmdTodos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdTodos.Image = My.Resources.Resources.Mais24
        Me.cmdTodos.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTodos.Location = New System.Drawing.Point(6, 27)
        Me.cmdTodos.Name = "cmdTodos"
        Me.cmdTodos.Size = New System.Drawing.Size(76, 33)
        Me.cmdTodos.TabIndex = 148
        Me.cmdTodos.Text = "Todos"
        '
        'cmdNenhum
        '
        Me.cmdNenhum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdNenhum.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNenhum.Appearance.Options.UseFont = True
        Me.cmdNenhum.Appearance.Options.UseTextOptions = True
        Me.cmdNenhum.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdNenhum.Image = My.Resources.Resources.Menos24
        Me.cmdNenhum.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdNenhum.Location = New System.Drawing.Point(88, 27)
        Me.cmdNenhum.Name = "cmdNenhum"
        Me.cmdNenhum.Size = New System.Drawing.Size(76, 33)
        Me.cmdNenhum.TabIndex = 149
        Me.cmdNenhum.Text = "Nenhum"
        '
        'fraMarca
        '
        Me.fraMarca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fraMarca.Controls.Add(Me.cmdTodos)
        Me.fraMarca.Controls.Add(Me.cmdNenhum)
        Me.fraMarca.Location = New System.Drawing.Point(252, 472)
        Me.fraMarca.Name = "fraMarca"
        Me.fraMarca.Size = New System.Drawing.Size(170, 66)
        Me.fraMarca.TabIndex = 150
        Me.fraMarca.Text = "Marcar/Desmarcar"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = CType(resources.GetObject("pctHelp.Image"), System.Drawing.Image)
        Me.pctHelp.Location = New System.Drawing.Point(428, 507)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 198
        Me.pctHelp.TabStop = False
        '
        'frmMalaAniversario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 544)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.fraMarca)
        Me.Controls.Add(Me.cmdImprimiGrid)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdImprimirRelatorio)
        Me.Controls.Add(Me.cmdCopiarEmail)
        Me.Controls.Add(Me.cmdEnviar)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.pnlTopo)
        Me.Controls.Add(Me.GroupBox5)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 450)
        Me.Name = "frmMalaAniversario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aviso de Aniversário"
        Me.fraPeriodo.ResumeLayout(False)
        Me.fraPeriodo.PerformLayout()
        Me.fraBase.ResumeLayout(False)
        Me.fraBase.PerformLayout()
        Me.fraProdutor.ResumeLayout(False)
        Me.fraProdutor.PerformLayout()
        Me.pnlTopo.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CnhBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.fraPessoa.ResumeLayout(False)
        Me.fraPessoa.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlTit.ResumeLayout(False)
        Me.pnlTit.PerformLayout()
        Me.pnlDes.ResumeLayout(False)
        Me.pnlDes.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.fraMarca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMarca.ResumeLayout(False)
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
