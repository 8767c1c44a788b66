Partial Class frmBaixaComissoes
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaixaComissoes))
        Me.chkFinal = New System.Windows.Forms.CheckBox
        Me.chkInicio = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.BaixacomissoesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDevFinanceiro = New CydeVel.dsDevFinanceiro
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.colramo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colseguradora = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colapolice = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltipoproposta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colparcela = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsegurado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnendosso = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldtiniciovig = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldtfinalvig = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colntitulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Baixa_comissoes_tbTableAdapter = New CydeVel.dsDevFinanceiroTableAdapters.baixa_comissoes_tbTableAdapter
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Baixa_comissao_extra_tbTableAdapter = New CydeVel.dsDevFinanceiroTableAdapters.baixa_comissao_extra_tbTableAdapter
        Me.chkSeguradora = New System.Windows.Forms.CheckBox
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup
        Me.baixar = New DevExpress.XtraNavBar.NavBarItem
        Me.cancelar = New DevExpress.XtraNavBar.NavBarItem
        Me.excluir = New DevExpress.XtraNavBar.NavBarItem
        Me.premios = New DevExpress.XtraNavBar.NavBarItem
        Me.parcelas = New DevExpress.XtraNavBar.NavBarItem
        Me.digital = New DevExpress.XtraNavBar.NavBarItem
        Me.imprimir = New DevExpress.XtraNavBar.NavBarItem
        Me.data = New DevExpress.XtraNavBar.NavBarItem
        Me.marcartodos = New DevExpress.XtraNavBar.NavBarItem
        Me.desmarcartodos = New DevExpress.XtraNavBar.NavBarItem
        Me.baixarmarcados = New DevExpress.XtraNavBar.NavBarItem
        Me.help = New DevExpress.XtraNavBar.NavBarItem
        Me.sair = New DevExpress.XtraNavBar.NavBarItem
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtCliente = New DevExpress.XtraEditors.TextEdit
        Me.chkCliente = New System.Windows.Forms.CheckBox
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.cmbSeguradora = New DevExpress.XtraEditors.LookUpEdit
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaixacomissoesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDevFinanceiro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkFinal
        '
        Me.chkFinal.AutoSize = True
        Me.chkFinal.Location = New System.Drawing.Point(135, 28)
        Me.chkFinal.Name = "chkFinal"
        Me.chkFinal.Size = New System.Drawing.Size(15, 14)
        Me.chkFinal.TabIndex = 7
        Me.chkFinal.UseVisualStyleBackColor = True
        '
        'chkInicio
        '
        Me.chkInicio.AutoSize = True
        Me.chkInicio.Location = New System.Drawing.Point(5, 28)
        Me.chkInicio.Name = "chkInicio"
        Me.chkInicio.Size = New System.Drawing.Size(15, 14)
        Me.chkInicio.TabIndex = 6
        Me.chkInicio.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(150, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Até"
        '
        'dteInicio
        '
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Location = New System.Drawing.Point(41, 24)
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "De"
        '
        'dteFinal
        '
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Location = New System.Drawing.Point(176, 24)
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
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Detalhe"
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 50
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdFiltrar.Location = New System.Drawing.Point(770, 10)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(75, 38)
        Me.cmdFiltrar.TabIndex = 142
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BaixacomissoesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(134, 54)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(850, 608)
        Me.GridControl1.TabIndex = 145
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BaixacomissoesBindingSource
        '
        Me.BaixacomissoesBindingSource.DataMember = "baixa_comissoes"
        Me.BaixacomissoesBindingSource.DataSource = Me.DsDevFinanceiro
        '
        'DsDevFinanceiro
        '
        Me.DsDevFinanceiro.DataSetName = "dsDevFinanceiro"
        Me.DsDevFinanceiro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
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
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Maroon
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.White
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
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.coldata, Me.colvalor, Me.coltipo, Me.colramo, Me.colseguradora, Me.colapolice, Me.coltipoproposta, Me.colparcela, Me.colsegurado, Me.coldescricao, Me.colnendosso, Me.coldtiniciovig, Me.coldtfinalvig, Me.colntitulo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coldata, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Baixa"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn1.FieldName = "baixa"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 36
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'coldata
        '
        Me.coldata.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldata.AppearanceCell.Options.UseFont = True
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldata.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldata.AppearanceHeader.Options.UseFont = True
        Me.coldata.AppearanceHeader.Options.UseTextOptions = True
        Me.coldata.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldata.Caption = "Data Prevista"
        Me.coldata.DisplayFormat.FormatString = "d"
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowEdit = False
        Me.coldata.OptionsColumn.AllowFocus = False
        Me.coldata.SummaryItem.DisplayFormat = "{0:n0}"
        Me.coldata.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.Width = 63
        '
        'colvalor
        '
        Me.colvalor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colvalor.AppearanceCell.Options.UseFont = True
        Me.colvalor.AppearanceCell.Options.UseTextOptions = True
        Me.colvalor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colvalor.AppearanceHeader.Options.UseFont = True
        Me.colvalor.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalor.Caption = "Valor Previsto"
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.OptionsColumn.AllowFocus = False
        Me.colvalor.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colvalor.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 2
        Me.colvalor.Width = 63
        '
        'coltipo
        '
        Me.coltipo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coltipo.AppearanceCell.Options.UseFont = True
        Me.coltipo.AppearanceCell.Options.UseTextOptions = True
        Me.coltipo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltipo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coltipo.AppearanceHeader.Options.UseFont = True
        Me.coltipo.AppearanceHeader.Options.UseTextOptions = True
        Me.coltipo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltipo.Caption = "Tipo"
        Me.coltipo.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coltipo.FieldName = "tipo"
        Me.coltipo.Name = "coltipo"
        Me.coltipo.OptionsColumn.AllowEdit = False
        Me.coltipo.OptionsColumn.AllowFocus = False
        Me.coltipo.Visible = True
        Me.coltipo.VisibleIndex = 3
        Me.coltipo.Width = 77
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.RepositoryItemMemoEdit1.ScrollBars = System.Windows.Forms.ScrollBars.None
        '
        'colramo
        '
        Me.colramo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colramo.AppearanceCell.Options.UseFont = True
        Me.colramo.AppearanceCell.Options.UseTextOptions = True
        Me.colramo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colramo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colramo.AppearanceHeader.Options.UseFont = True
        Me.colramo.AppearanceHeader.Options.UseTextOptions = True
        Me.colramo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colramo.Caption = "Ramo"
        Me.colramo.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colramo.FieldName = "ramo"
        Me.colramo.Name = "colramo"
        Me.colramo.OptionsColumn.AllowEdit = False
        Me.colramo.OptionsColumn.AllowFocus = False
        Me.colramo.Visible = True
        Me.colramo.VisibleIndex = 4
        Me.colramo.Width = 80
        '
        'colseguradora
        '
        Me.colseguradora.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colseguradora.AppearanceCell.Options.UseFont = True
        Me.colseguradora.AppearanceCell.Options.UseTextOptions = True
        Me.colseguradora.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colseguradora.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colseguradora.AppearanceHeader.Options.UseFont = True
        Me.colseguradora.AppearanceHeader.Options.UseTextOptions = True
        Me.colseguradora.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colseguradora.Caption = "Seguradora"
        Me.colseguradora.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colseguradora.FieldName = "seguradora"
        Me.colseguradora.Name = "colseguradora"
        Me.colseguradora.OptionsColumn.AllowEdit = False
        Me.colseguradora.OptionsColumn.AllowFocus = False
        Me.colseguradora.Visible = True
        Me.colseguradora.VisibleIndex = 5
        Me.colseguradora.Width = 72
        '
        'colapolice
        '
        Me.colapolice.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colapolice.AppearanceCell.Options.UseFont = True
        Me.colapolice.AppearanceCell.Options.UseTextOptions = True
        Me.colapolice.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colapolice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colapolice.AppearanceHeader.Options.UseFont = True
        Me.colapolice.AppearanceHeader.Options.UseTextOptions = True
        Me.colapolice.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colapolice.Caption = "Apólice"
        Me.colapolice.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colapolice.FieldName = "apolice"
        Me.colapolice.Name = "colapolice"
        Me.colapolice.OptionsColumn.AllowEdit = False
        Me.colapolice.OptionsColumn.AllowFocus = False
        Me.colapolice.Visible = True
        Me.colapolice.VisibleIndex = 6
        Me.colapolice.Width = 77
        '
        'coltipoproposta
        '
        Me.coltipoproposta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coltipoproposta.AppearanceCell.Options.UseFont = True
        Me.coltipoproposta.AppearanceCell.Options.UseTextOptions = True
        Me.coltipoproposta.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltipoproposta.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coltipoproposta.AppearanceHeader.Options.UseFont = True
        Me.coltipoproposta.AppearanceHeader.Options.UseTextOptions = True
        Me.coltipoproposta.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltipoproposta.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltipoproposta.Caption = "Tipo Proposta"
        Me.coltipoproposta.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coltipoproposta.FieldName = "tipoproposta"
        Me.coltipoproposta.Name = "coltipoproposta"
        Me.coltipoproposta.OptionsColumn.AllowEdit = False
        Me.coltipoproposta.OptionsColumn.AllowFocus = False
        Me.coltipoproposta.Visible = True
        Me.coltipoproposta.VisibleIndex = 7
        Me.coltipoproposta.Width = 82
        '
        'colparcela
        '
        Me.colparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colparcela.AppearanceCell.Options.UseFont = True
        Me.colparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colparcela.AppearanceHeader.Options.UseFont = True
        Me.colparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colparcela.Caption = "Parcela"
        Me.colparcela.FieldName = "parcela"
        Me.colparcela.Name = "colparcela"
        Me.colparcela.OptionsColumn.AllowEdit = False
        Me.colparcela.OptionsColumn.AllowFocus = False
        Me.colparcela.Visible = True
        Me.colparcela.VisibleIndex = 8
        Me.colparcela.Width = 53
        '
        'colsegurado
        '
        Me.colsegurado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colsegurado.AppearanceCell.Options.UseFont = True
        Me.colsegurado.AppearanceCell.Options.UseTextOptions = True
        Me.colsegurado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colsegurado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colsegurado.AppearanceHeader.Options.UseFont = True
        Me.colsegurado.AppearanceHeader.Options.UseTextOptions = True
        Me.colsegurado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colsegurado.Caption = "Segurado"
        Me.colsegurado.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colsegurado.FieldName = "segurado"
        Me.colsegurado.Name = "colsegurado"
        Me.colsegurado.OptionsColumn.AllowEdit = False
        Me.colsegurado.OptionsColumn.AllowFocus = False
        Me.colsegurado.Visible = True
        Me.colsegurado.VisibleIndex = 9
        Me.colsegurado.Width = 123
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 10
        Me.coldescricao.Width = 223
        '
        'colnendosso
        '
        Me.colnendosso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colnendosso.AppearanceCell.Options.UseFont = True
        Me.colnendosso.AppearanceCell.Options.UseTextOptions = True
        Me.colnendosso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colnendosso.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colnendosso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colnendosso.AppearanceHeader.Options.UseFont = True
        Me.colnendosso.Caption = "Endosso"
        Me.colnendosso.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colnendosso.FieldName = "nendosso"
        Me.colnendosso.Name = "colnendosso"
        Me.colnendosso.OptionsColumn.AllowEdit = False
        Me.colnendosso.OptionsColumn.AllowFocus = False
        '
        'coldtiniciovig
        '
        Me.coldtiniciovig.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtiniciovig.AppearanceCell.Options.UseFont = True
        Me.coldtiniciovig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtiniciovig.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtiniciovig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtiniciovig.AppearanceHeader.Options.UseFont = True
        Me.coldtiniciovig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtiniciovig.Caption = "Início Vigência"
        Me.coldtiniciovig.DisplayFormat.FormatString = "d"
        Me.coldtiniciovig.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtiniciovig.FieldName = "dtiniciovig"
        Me.coldtiniciovig.Name = "coldtiniciovig"
        Me.coldtiniciovig.OptionsColumn.AllowEdit = False
        Me.coldtiniciovig.OptionsColumn.AllowFocus = False
        '
        'coldtfinalvig
        '
        Me.coldtfinalvig.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtfinalvig.AppearanceCell.Options.UseFont = True
        Me.coldtfinalvig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfinalvig.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfinalvig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtfinalvig.AppearanceHeader.Options.UseFont = True
        Me.coldtfinalvig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfinalvig.Caption = "Final Vigência"
        Me.coldtfinalvig.DisplayFormat.FormatString = "d"
        Me.coldtfinalvig.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtfinalvig.FieldName = "dtfinalvig"
        Me.coldtfinalvig.Name = "coldtfinalvig"
        Me.coldtfinalvig.OptionsColumn.AllowEdit = False
        Me.coldtfinalvig.OptionsColumn.AllowFocus = False
        '
        'colntitulo
        '
        Me.colntitulo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colntitulo.AppearanceCell.Options.UseFont = True
        Me.colntitulo.AppearanceCell.Options.UseTextOptions = True
        Me.colntitulo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colntitulo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colntitulo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colntitulo.AppearanceHeader.Options.UseFont = True
        Me.colntitulo.AppearanceHeader.Options.UseTextOptions = True
        Me.colntitulo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colntitulo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colntitulo.Caption = "Título"
        Me.colntitulo.FieldName = "ntitulo"
        Me.colntitulo.Name = "colntitulo"
        Me.colntitulo.OptionsColumn.AllowEdit = False
        Me.colntitulo.OptionsColumn.AllowFocus = False
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "baixa_comissoes_tb"
        Me.BindingSource1.DataSource = Me.DsDevFinanceiro
        '
        'Baixa_comissoes_tbTableAdapter
        '
        Me.Baixa_comissoes_tbTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "baixa_comissao_extra_tb"
        Me.BindingSource2.DataSource = Me.DsDevFinanceiro
        '
        'Baixa_comissao_extra_tbTableAdapter
        '
        Me.Baixa_comissao_extra_tbTableAdapter.ClearBeforeFill = True
        '
        'chkSeguradora
        '
        Me.chkSeguradora.AutoSize = True
        Me.chkSeguradora.Location = New System.Drawing.Point(6, 28)
        Me.chkSeguradora.Name = "chkSeguradora"
        Me.chkSeguradora.Size = New System.Drawing.Size(15, 14)
        Me.chkSeguradora.TabIndex = 0
        Me.chkSeguradora.UseVisualStyleBackColor = True
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.AllowDrop = False
        Me.NavBarControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.NavBarControl1.ContentButtonHint = Nothing
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.baixar, Me.cancelar, Me.excluir, Me.premios, Me.parcelas, Me.digital, Me.imprimir, Me.data, Me.marcartodos, Me.desmarcartodos, Me.baixarmarcados, Me.help, Me.sair})
        Me.NavBarControl1.LargeImages = Me.ImageCollection1
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 123
        Me.NavBarControl1.Size = New System.Drawing.Size(134, 662)
        Me.NavBarControl1.SmallImages = Me.ImageCollection1
        Me.NavBarControl1.TabIndex = 201
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Black")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Opções"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.baixar), New DevExpress.XtraNavBar.NavBarItemLink(Me.cancelar), New DevExpress.XtraNavBar.NavBarItemLink(Me.excluir), New DevExpress.XtraNavBar.NavBarItemLink(Me.premios), New DevExpress.XtraNavBar.NavBarItemLink(Me.parcelas), New DevExpress.XtraNavBar.NavBarItemLink(Me.digital), New DevExpress.XtraNavBar.NavBarItemLink(Me.imprimir), New DevExpress.XtraNavBar.NavBarItemLink(Me.data), New DevExpress.XtraNavBar.NavBarItemLink(Me.marcartodos), New DevExpress.XtraNavBar.NavBarItemLink(Me.desmarcartodos), New DevExpress.XtraNavBar.NavBarItemLink(Me.baixarmarcados), New DevExpress.XtraNavBar.NavBarItemLink(Me.help), New DevExpress.XtraNavBar.NavBarItemLink(Me.sair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'baixar
        '
        Me.baixar.Caption = "Baixar"
        Me.baixar.Name = "baixar"
        Me.baixar.SmallImageIndex = 2
        '
        'cancelar
        '
        Me.cancelar.Caption = "Cancelar"
        Me.cancelar.Name = "cancelar"
        Me.cancelar.SmallImageIndex = 4
        '
        'excluir
        '
        Me.excluir.Caption = "Excluir"
        Me.excluir.Name = "excluir"
        Me.excluir.SmallImageIndex = 9
        '
        'premios
        '
        Me.premios.Caption = "Prêmios"
        Me.premios.Name = "premios"
        Me.premios.SmallImageIndex = 1
        '
        'parcelas
        '
        Me.parcelas.Caption = "Parcelas"
        Me.parcelas.Name = "parcelas"
        Me.parcelas.SmallImageIndex = 3
        '
        'digital
        '
        Me.digital.Caption = "Arquivo Digital"
        Me.digital.Name = "digital"
        Me.digital.SmallImageIndex = 6
        '
        'imprimir
        '
        Me.imprimir.Caption = "Imprimir"
        Me.imprimir.Name = "imprimir"
        Me.imprimir.SmallImageIndex = 5
        '
        'data
        '
        Me.data.Caption = "Alterar Data"
        Me.data.Name = "data"
        Me.data.SmallImageIndex = 0
        '
        'marcartodos
        '
        Me.marcartodos.Caption = "Marcar Todos"
        Me.marcartodos.Name = "marcartodos"
        Me.marcartodos.SmallImageIndex = 10
        '
        'desmarcartodos
        '
        Me.desmarcartodos.Caption = "Desmarcar Todos"
        Me.desmarcartodos.Name = "desmarcartodos"
        Me.desmarcartodos.SmallImageIndex = 11
        '
        'baixarmarcados
        '
        Me.baixarmarcados.Caption = "Baixar Marcados"
        Me.baixarmarcados.Name = "baixarmarcados"
        Me.baixarmarcados.SmallImageIndex = 12
        '
        'help
        '
        Me.help.Caption = "Help"
        Me.help.Name = "help"
        Me.help.SmallImageIndex = 7
        '
        'sair
        '
        Me.sair.Caption = "Sair"
        Me.sair.Name = "sair"
        Me.sair.SmallImageIndex = 8
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(20, 20)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.cmdFiltrar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(134, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(850, 54)
        Me.PanelControl1.TabIndex = 202
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtCliente)
        Me.GroupControl1.Controls.Add(Me.chkCliente)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(509, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(237, 50)
        Me.GroupControl1.TabIndex = 143
        Me.GroupControl1.Text = "Cliente"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New System.Drawing.Point(27, 24)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCliente.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCliente.Properties.MaxLength = 30
        Me.txtCliente.Size = New System.Drawing.Size(205, 20)
        Me.txtCliente.TabIndex = 1
        '
        'chkCliente
        '
        Me.chkCliente.AutoSize = True
        Me.chkCliente.Location = New System.Drawing.Point(6, 28)
        Me.chkCliente.Name = "chkCliente"
        Me.chkCliente.Size = New System.Drawing.Size(15, 14)
        Me.chkCliente.TabIndex = 0
        Me.chkCliente.UseVisualStyleBackColor = True
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl3.Controls.Add(Me.chkSeguradora)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(272, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(237, 50)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Seguradora"
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.Location = New System.Drawing.Point(27, 24)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSeguradora.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.ValueMember = "codseg"
        Me.cmbSeguradora.Size = New System.Drawing.Size(200, 20)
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
        Me.GroupControl2.Controls.Add(Me.chkFinal)
        Me.GroupControl2.Controls.Add(Me.chkInicio)
        Me.GroupControl2.Controls.Add(Me.dteFinal)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.dteInicio)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(270, 50)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Data Prevista para Recebimento"
        '
        'SeguradorasTableAdapter
        '
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        '
        'frmBaixaComissoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmBaixaComissoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Baixa de Comissões"
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaixacomissoesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDevFinanceiro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
