<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmissaoApolice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmissaoApolice))
    Me.chkFinal = New System.Windows.Forms.CheckBox
    Me.chkInicio = New System.Windows.Forms.CheckBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.dteInicio = New DevExpress.XtraEditors.DateEdit
    Me.Label1 = New System.Windows.Forms.Label
    Me.dteFinal = New DevExpress.XtraEditors.DateEdit
    Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
    Me.pctHelp = New System.Windows.Forms.PictureBox
    Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
    Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
    Me.cmdFiltar = New DevExpress.XtraEditors.SimpleButton
    Me.GridControl1 = New DevExpress.XtraGrid.GridControl
    Me.EmissaoapolicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsDevFinanceiro = New CydeVel.dsDevFinanceiro
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
    Me.coldtemissao = New DevExpress.XtraGrid.Columns.GridColumn
    Me.coldtiniciovig = New DevExpress.XtraGrid.Columns.GridColumn
    Me.coldescricaotipoproposta = New DevExpress.XtraGrid.Columns.GridColumn
    Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Me.colnomeramo = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colnomeseguradora = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colnomeprodutor = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colnomecliente = New DevExpress.XtraGrid.Columns.GridColumn
    Me.coldescricaoseguro = New DevExpress.XtraGrid.Columns.GridColumn
    Me.coldescricaoemitido = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colnapolice = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colnendosso = New DevExpress.XtraGrid.Columns.GridColumn
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
    Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
    Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
    Me.Emissao_apolicesTableAdapter = New CydeVel.dsDevFinanceiroTableAdapters.emissao_apolicesTableAdapter
    Me.cmdDigital = New DevExpress.XtraEditors.SimpleButton
    Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
    Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
    Me.cmbData = New DevExpress.XtraEditors.ComboBoxEdit
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
    Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
    CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmissaoapolicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsDevFinanceiro, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl1.SuspendLayout()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl2.SuspendLayout()
    CType(Me.cmbData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl2.SuspendLayout()
    Me.SuspendLayout()
    '
    'chkFinal
    '
    Me.chkFinal.AutoSize = True
    Me.chkFinal.Location = New System.Drawing.Point(132, 27)
    Me.chkFinal.Name = "chkFinal"
    Me.chkFinal.Size = New System.Drawing.Size(15, 14)
    Me.chkFinal.TabIndex = 7
    Me.chkFinal.UseVisualStyleBackColor = True
    '
    'chkInicio
    '
    Me.chkInicio.AutoSize = True
    Me.chkInicio.Location = New System.Drawing.Point(10, 27)
    Me.chkInicio.Name = "chkInicio"
    Me.chkInicio.Size = New System.Drawing.Size(15, 14)
    Me.chkInicio.TabIndex = 6
    Me.chkInicio.UseVisualStyleBackColor = True
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(146, 27)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(24, 14)
    Me.Label2.TabIndex = 4
    Me.Label2.Text = "Até"
    '
    'dteInicio
    '
    Me.dteInicio.EditValue = Nothing
    Me.dteInicio.Location = New System.Drawing.Point(43, 23)
    Me.dteInicio.Name = "dteInicio"
    Me.dteInicio.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
    Me.dteInicio.Properties.Appearance.Options.UseBackColor = True
    Me.dteInicio.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.dteInicio.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.dteInicio.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.dteInicio.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
    Me.dteInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.dteInicio.Size = New System.Drawing.Size(86, 20)
    Me.dteInicio.TabIndex = 1
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(23, 26)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(20, 14)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "De"
    '
    'dteFinal
    '
    Me.dteFinal.EditValue = Nothing
    Me.dteFinal.Location = New System.Drawing.Point(170, 23)
    Me.dteFinal.Name = "dteFinal"
    Me.dteFinal.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
    Me.dteFinal.Properties.Appearance.Options.UseBackColor = True
    Me.dteFinal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.dteFinal.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.dteFinal.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.dteFinal.Properties.AppearanceFocused.Options.UseBackColor = True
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
    'pctHelp
    '
    Me.pctHelp.Image = My.Resources.Resources.Interrogacao
    Me.pctHelp.Location = New System.Drawing.Point(127, 42)
    Me.pctHelp.Name = "pctHelp"
    Me.pctHelp.Size = New System.Drawing.Size(32, 32)
    Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.pctHelp.TabIndex = 154
    Me.pctHelp.TabStop = False
    '
    'cmdCancela
    '
    Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmdCancela.Image = My.Resources.Resources.Voltar
    Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
    Me.cmdCancela.Location = New System.Drawing.Point(924, 5)
    Me.cmdCancela.Name = "cmdCancela"
    Me.cmdCancela.Size = New System.Drawing.Size(55, 69)
    Me.cmdCancela.TabIndex = 2
    Me.cmdCancela.Text = "Voltar"
    '
    'cmdImprimir
    '
    Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
    Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
    Me.cmdImprimir.Location = New System.Drawing.Point(5, 5)
    Me.cmdImprimir.Name = "cmdImprimir"
    Me.cmdImprimir.Size = New System.Drawing.Size(55, 69)
    Me.cmdImprimir.TabIndex = 1
    Me.cmdImprimir.Text = "Imprimir"
    '
    'cmdFiltar
    '
    Me.cmdFiltar.Image = My.Resources.Resources.Lupa
    Me.cmdFiltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
    Me.cmdFiltar.Location = New System.Drawing.Point(437, 7)
    Me.cmdFiltar.Name = "cmdFiltar"
    Me.cmdFiltar.Size = New System.Drawing.Size(76, 38)
    Me.cmdFiltar.TabIndex = 159
    Me.cmdFiltar.Text = "Filtrar"
    '
    'GridControl1
    '
    Me.GridControl1.DataSource = Me.EmissaoapolicesBindingSource
    Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GridControl1.Location = New System.Drawing.Point(0, 54)
    Me.GridControl1.MainView = Me.GridView1
    Me.GridControl1.Name = "GridControl1"
    Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
    Me.GridControl1.Size = New System.Drawing.Size(984, 531)
    Me.GridControl1.TabIndex = 160
    Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
    '
    'EmissaoapolicesBindingSource
    '
    Me.EmissaoapolicesBindingSource.DataMember = "emissao_apolices"
    Me.EmissaoapolicesBindingSource.DataSource = Me.DsDevFinanceiro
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
    Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Maroon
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
    Me.GridView1.ColumnPanelRowHeight = 40
    Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtemissao, Me.coldtiniciovig, Me.coldescricaotipoproposta, Me.colnomeramo, Me.colnomeseguradora, Me.colnomeprodutor, Me.colnomecliente, Me.coldescricaoseguro, Me.coldescricaoemitido, Me.colnapolice, Me.colnendosso, Me.GridColumn1, Me.GridColumn2})
    Me.GridView1.GridControl = Me.GridControl1
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
    Me.GridView1.OptionsView.EnableAppearanceOddRow = True
    Me.GridView1.OptionsView.RowAutoHeight = True
    Me.GridView1.OptionsView.ShowAutoFilterRow = True
    Me.GridView1.OptionsView.ShowFooter = True
    '
    'coldtemissao
    '
    Me.coldtemissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldtemissao.AppearanceCell.Options.UseFont = True
    Me.coldtemissao.AppearanceCell.Options.UseTextOptions = True
    Me.coldtemissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.coldtemissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldtemissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldtemissao.AppearanceHeader.Options.UseFont = True
    Me.coldtemissao.AppearanceHeader.Options.UseTextOptions = True
    Me.coldtemissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.coldtemissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldtemissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.coldtemissao.Caption = "Data de Emissão"
    Me.coldtemissao.FieldName = "dtemissao"
    Me.coldtemissao.Name = "coldtemissao"
    Me.coldtemissao.OptionsColumn.AllowEdit = False
    Me.coldtemissao.OptionsColumn.AllowFocus = False
    Me.coldtemissao.SummaryItem.DisplayFormat = "{0:n0}"
    Me.coldtemissao.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
    Me.coldtemissao.Visible = True
    Me.coldtemissao.VisibleIndex = 0
    Me.coldtemissao.Width = 66
    '
    'coldtiniciovig
    '
    Me.coldtiniciovig.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldtiniciovig.AppearanceCell.Options.UseFont = True
    Me.coldtiniciovig.AppearanceCell.Options.UseTextOptions = True
    Me.coldtiniciovig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.coldtiniciovig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldtiniciovig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldtiniciovig.AppearanceHeader.Options.UseFont = True
    Me.coldtiniciovig.AppearanceHeader.Options.UseTextOptions = True
    Me.coldtiniciovig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.coldtiniciovig.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldtiniciovig.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.coldtiniciovig.Caption = "Início de Vigência"
    Me.coldtiniciovig.FieldName = "dtiniciovig"
    Me.coldtiniciovig.Name = "coldtiniciovig"
    Me.coldtiniciovig.OptionsColumn.AllowEdit = False
    Me.coldtiniciovig.OptionsColumn.AllowFocus = False
    Me.coldtiniciovig.Visible = True
    Me.coldtiniciovig.VisibleIndex = 1
    Me.coldtiniciovig.Width = 74
    '
    'coldescricaotipoproposta
    '
    Me.coldescricaotipoproposta.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldescricaotipoproposta.AppearanceCell.Options.UseFont = True
    Me.coldescricaotipoproposta.AppearanceCell.Options.UseTextOptions = True
    Me.coldescricaotipoproposta.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldescricaotipoproposta.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.coldescricaotipoproposta.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldescricaotipoproposta.AppearanceHeader.Options.UseFont = True
    Me.coldescricaotipoproposta.AppearanceHeader.Options.UseTextOptions = True
    Me.coldescricaotipoproposta.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldescricaotipoproposta.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.coldescricaotipoproposta.Caption = "Tipo de Proposta"
    Me.coldescricaotipoproposta.ColumnEdit = Me.RepositoryItemMemoEdit1
    Me.coldescricaotipoproposta.FieldName = "descricaotipoproposta"
    Me.coldescricaotipoproposta.Name = "coldescricaotipoproposta"
    Me.coldescricaotipoproposta.OptionsColumn.AllowEdit = False
    Me.coldescricaotipoproposta.OptionsColumn.AllowFocus = False
    Me.coldescricaotipoproposta.Visible = True
    Me.coldescricaotipoproposta.VisibleIndex = 2
    Me.coldescricaotipoproposta.Width = 103
    '
    'RepositoryItemMemoEdit1
    '
    Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
    '
    'colnomeramo
    '
    Me.colnomeramo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnomeramo.AppearanceCell.Options.UseFont = True
    Me.colnomeramo.AppearanceCell.Options.UseTextOptions = True
    Me.colnomeramo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnomeramo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnomeramo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnomeramo.AppearanceHeader.Options.UseFont = True
    Me.colnomeramo.AppearanceHeader.Options.UseTextOptions = True
    Me.colnomeramo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnomeramo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnomeramo.Caption = "Ramo"
    Me.colnomeramo.ColumnEdit = Me.RepositoryItemMemoEdit1
    Me.colnomeramo.FieldName = "nomeramo"
    Me.colnomeramo.Name = "colnomeramo"
    Me.colnomeramo.OptionsColumn.AllowEdit = False
    Me.colnomeramo.OptionsColumn.AllowFocus = False
    Me.colnomeramo.Visible = True
    Me.colnomeramo.VisibleIndex = 3
    Me.colnomeramo.Width = 103
    '
    'colnomeseguradora
    '
    Me.colnomeseguradora.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnomeseguradora.AppearanceCell.Options.UseFont = True
    Me.colnomeseguradora.AppearanceCell.Options.UseTextOptions = True
    Me.colnomeseguradora.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnomeseguradora.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnomeseguradora.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnomeseguradora.AppearanceHeader.Options.UseFont = True
    Me.colnomeseguradora.AppearanceHeader.Options.UseTextOptions = True
    Me.colnomeseguradora.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnomeseguradora.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnomeseguradora.Caption = "Seguradora"
    Me.colnomeseguradora.ColumnEdit = Me.RepositoryItemMemoEdit1
    Me.colnomeseguradora.FieldName = "nomeseguradora"
    Me.colnomeseguradora.Name = "colnomeseguradora"
    Me.colnomeseguradora.OptionsColumn.AllowEdit = False
    Me.colnomeseguradora.OptionsColumn.AllowFocus = False
    Me.colnomeseguradora.Visible = True
    Me.colnomeseguradora.VisibleIndex = 4
    Me.colnomeseguradora.Width = 97
    '
    'colnomeprodutor
    '
    Me.colnomeprodutor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnomeprodutor.AppearanceCell.Options.UseFont = True
    Me.colnomeprodutor.AppearanceCell.Options.UseTextOptions = True
    Me.colnomeprodutor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnomeprodutor.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnomeprodutor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnomeprodutor.AppearanceHeader.Options.UseFont = True
    Me.colnomeprodutor.AppearanceHeader.Options.UseTextOptions = True
    Me.colnomeprodutor.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnomeprodutor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnomeprodutor.Caption = "Produtor"
    Me.colnomeprodutor.ColumnEdit = Me.RepositoryItemMemoEdit1
    Me.colnomeprodutor.FieldName = "nomeprodutor"
    Me.colnomeprodutor.Name = "colnomeprodutor"
    Me.colnomeprodutor.OptionsColumn.AllowEdit = False
    Me.colnomeprodutor.OptionsColumn.AllowFocus = False
    Me.colnomeprodutor.Visible = True
    Me.colnomeprodutor.VisibleIndex = 5
    Me.colnomeprodutor.Width = 103
    '
    'colnomecliente
    '
    Me.colnomecliente.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnomecliente.AppearanceCell.Options.UseFont = True
    Me.colnomecliente.AppearanceCell.Options.UseTextOptions = True
    Me.colnomecliente.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnomecliente.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnomecliente.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnomecliente.AppearanceHeader.Options.UseFont = True
    Me.colnomecliente.AppearanceHeader.Options.UseTextOptions = True
    Me.colnomecliente.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnomecliente.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnomecliente.Caption = "Cliente"
    Me.colnomecliente.ColumnEdit = Me.RepositoryItemMemoEdit1
    Me.colnomecliente.FieldName = "nomecliente"
    Me.colnomecliente.Name = "colnomecliente"
    Me.colnomecliente.OptionsColumn.AllowEdit = False
    Me.colnomecliente.OptionsColumn.AllowFocus = False
    Me.colnomecliente.Visible = True
    Me.colnomecliente.VisibleIndex = 6
    Me.colnomecliente.Width = 159
    '
    'coldescricaoseguro
    '
    Me.coldescricaoseguro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldescricaoseguro.AppearanceCell.Options.UseFont = True
    Me.coldescricaoseguro.AppearanceCell.Options.UseTextOptions = True
    Me.coldescricaoseguro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldescricaoseguro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.coldescricaoseguro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldescricaoseguro.AppearanceHeader.Options.UseFont = True
    Me.coldescricaoseguro.AppearanceHeader.Options.UseTextOptions = True
    Me.coldescricaoseguro.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldescricaoseguro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.coldescricaoseguro.Caption = "Descrição do Seguro"
    Me.coldescricaoseguro.ColumnEdit = Me.RepositoryItemMemoEdit1
    Me.coldescricaoseguro.FieldName = "descricaoseguro"
    Me.coldescricaoseguro.Name = "coldescricaoseguro"
    Me.coldescricaoseguro.OptionsColumn.AllowEdit = False
    Me.coldescricaoseguro.OptionsColumn.AllowFocus = False
    Me.coldescricaoseguro.Visible = True
    Me.coldescricaoseguro.VisibleIndex = 7
    Me.coldescricaoseguro.Width = 169
    '
    'coldescricaoemitido
    '
    Me.coldescricaoemitido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldescricaoemitido.AppearanceCell.Options.UseFont = True
    Me.coldescricaoemitido.AppearanceCell.Options.UseTextOptions = True
    Me.coldescricaoemitido.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.coldescricaoemitido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldescricaoemitido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.coldescricaoemitido.AppearanceHeader.Options.UseFont = True
    Me.coldescricaoemitido.AppearanceHeader.Options.UseTextOptions = True
    Me.coldescricaoemitido.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.coldescricaoemitido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.coldescricaoemitido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.coldescricaoemitido.Caption = "Emitido"
    Me.coldescricaoemitido.FieldName = "descricaoemitido"
    Me.coldescricaoemitido.Name = "coldescricaoemitido"
    Me.coldescricaoemitido.OptionsColumn.AllowEdit = False
    Me.coldescricaoemitido.OptionsColumn.AllowFocus = False
    Me.coldescricaoemitido.Visible = True
    Me.coldescricaoemitido.VisibleIndex = 8
    Me.coldescricaoemitido.Width = 74
    '
    'colnapolice
    '
    Me.colnapolice.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnapolice.AppearanceCell.Options.UseFont = True
    Me.colnapolice.AppearanceCell.Options.UseTextOptions = True
    Me.colnapolice.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnapolice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnapolice.AppearanceHeader.Options.UseFont = True
    Me.colnapolice.AppearanceHeader.Options.UseTextOptions = True
    Me.colnapolice.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnapolice.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnapolice.Caption = "Nº Apólice"
    Me.colnapolice.FieldName = "napolice"
    Me.colnapolice.Name = "colnapolice"
    Me.colnapolice.OptionsColumn.AllowEdit = False
    Me.colnapolice.OptionsColumn.AllowFocus = False
    '
    'colnendosso
    '
    Me.colnendosso.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnendosso.AppearanceCell.Options.UseFont = True
    Me.colnendosso.AppearanceCell.Options.UseTextOptions = True
    Me.colnendosso.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnendosso.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.colnendosso.AppearanceHeader.Options.UseFont = True
    Me.colnendosso.AppearanceHeader.Options.UseTextOptions = True
    Me.colnendosso.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.colnendosso.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.colnendosso.Caption = "Nº Endosso"
    Me.colnendosso.FieldName = "nendosso"
    Me.colnendosso.Name = "colnendosso"
    Me.colnendosso.OptionsColumn.AllowEdit = False
    Me.colnendosso.OptionsColumn.AllowFocus = False
    '
    'GridColumn1
    '
    Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.GridColumn1.AppearanceCell.Options.UseFont = True
    Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.GridColumn1.AppearanceHeader.Options.UseFont = True
    Me.GridColumn1.Caption = "Status"
    Me.GridColumn1.FieldName = "descricao_status"
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.OptionsColumn.AllowEdit = False
    Me.GridColumn1.OptionsColumn.AllowFocus = False
    '
    'GridColumn2
    '
    Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.GridColumn2.AppearanceCell.Options.UseFont = True
    Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
    Me.GridColumn2.AppearanceHeader.Options.UseFont = True
    Me.GridColumn2.Caption = "Grupo"
    Me.GridColumn2.FieldName = "descricaogrupo"
    Me.GridColumn2.Name = "GridColumn2"
    Me.GridColumn2.OptionsColumn.AllowEdit = False
    Me.GridColumn2.OptionsColumn.AllowFocus = False
    '
    'GridView2
    '
    Me.GridView2.GridControl = Me.GridControl1
    Me.GridView2.Name = "GridView2"
    '
    'Emissao_apolicesTableAdapter
    '
    Me.Emissao_apolicesTableAdapter.ClearBeforeFill = True
    '
    'cmdDigital
    '
    Me.cmdDigital.Appearance.Options.UseTextOptions = True
    Me.cmdDigital.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.cmdDigital.Image = My.Resources.Resources.CDg
    Me.cmdDigital.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
    Me.cmdDigital.Location = New System.Drawing.Point(66, 5)
    Me.cmdDigital.Name = "cmdDigital"
    Me.cmdDigital.Size = New System.Drawing.Size(55, 69)
    Me.cmdDigital.TabIndex = 161
    Me.cmdDigital.Text = "Arquivo Digital"
    '
    'PanelControl1
    '
    Me.PanelControl1.Controls.Add(Me.GroupControl2)
    Me.PanelControl1.Controls.Add(Me.GroupControl1)
    Me.PanelControl1.Controls.Add(Me.cmdFiltar)
    Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
    Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
    Me.PanelControl1.Name = "PanelControl1"
    Me.PanelControl1.Size = New System.Drawing.Size(984, 54)
    Me.PanelControl1.TabIndex = 162
    '
    'GroupControl2
    '
    Me.GroupControl2.Controls.Add(Me.cmbData)
    Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
    Me.GroupControl2.Location = New System.Drawing.Point(268, 2)
    Me.GroupControl2.Name = "GroupControl2"
    Me.GroupControl2.Size = New System.Drawing.Size(163, 50)
    Me.GroupControl2.TabIndex = 1
    Me.GroupControl2.Text = "Considerar Data"
    '
    'cmbData
    '
    Me.cmbData.Location = New System.Drawing.Point(6, 23)
    Me.cmbData.Name = "cmbData"
    Me.cmbData.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.cmbData.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.cmbData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbData.Properties.Items.AddRange(New Object() {"Data de Emissão", "Início de Vigência"})
    Me.cmbData.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
    Me.cmbData.Size = New System.Drawing.Size(151, 20)
    Me.cmbData.TabIndex = 0
    '
    'GroupControl1
    '
    Me.GroupControl1.Controls.Add(Me.chkFinal)
    Me.GroupControl1.Controls.Add(Me.dteInicio)
    Me.GroupControl1.Controls.Add(Me.chkInicio)
    Me.GroupControl1.Controls.Add(Me.dteFinal)
    Me.GroupControl1.Controls.Add(Me.Label2)
    Me.GroupControl1.Controls.Add(Me.Label1)
    Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
    Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(266, 50)
    Me.GroupControl1.TabIndex = 0
    Me.GroupControl1.Text = "Período"
    '
    'PanelControl2
    '
    Me.PanelControl2.Controls.Add(Me.cmdImprimir)
    Me.PanelControl2.Controls.Add(Me.pctHelp)
    Me.PanelControl2.Controls.Add(Me.cmdDigital)
    Me.PanelControl2.Controls.Add(Me.cmdCancela)
    Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.PanelControl2.Location = New System.Drawing.Point(0, 585)
    Me.PanelControl2.Name = "PanelControl2"
    Me.PanelControl2.Size = New System.Drawing.Size(984, 79)
    Me.PanelControl2.TabIndex = 163
    '
    'frmEmissaoApolice
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(984, 664)
    Me.Controls.Add(Me.GridControl1)
    Me.Controls.Add(Me.PanelControl2)
    Me.Controls.Add(Me.PanelControl1)
    Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.MinimumSize = New System.Drawing.Size(800, 600)
    Me.Name = "frmEmissaoApolice"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Emissão de Apólices"
    CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmissaoapolicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsDevFinanceiro, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl1.ResumeLayout(False)
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl2.ResumeLayout(False)
    CType(Me.cmbData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    Me.GroupControl1.PerformLayout()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl2.ResumeLayout(False)
    Me.PanelControl2.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents chkFinal As System.Windows.Forms.CheckBox
  Friend WithEvents chkInicio As System.Windows.Forms.CheckBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
  Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
  Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
  Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents cmdFiltar As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents EmissaoapolicesBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents DsDevFinanceiro As CydeVel.dsDevFinanceiro
  Friend WithEvents colnomeseguradora As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colnomeprodutor As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colnomecliente As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents coldtemissao As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents coldtiniciovig As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colnapolice As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colnendosso As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colnomeramo As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents coldescricaotipoproposta As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents Emissao_apolicesTableAdapter As CydeVel.dsDevFinanceiroTableAdapters.emissao_apolicesTableAdapter
  Friend WithEvents coldescricaoseguro As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
  Friend WithEvents coldescricaoemitido As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents cmdDigital As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
  Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents cmbData As DevExpress.XtraEditors.ComboBoxEdit
  Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
  Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
