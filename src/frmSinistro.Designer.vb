<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSinistro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSinistro))
        Dim ImageComboBoxItem1 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 0, 0)
        Dim ImageComboBoxItem2 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 1, 1)
        Dim ImageComboBoxItem3 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 2, 2)
        Dim ImageComboBoxItem4 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 3, 3)
        Dim ImageComboBoxItem5 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 4, 8)
        Dim ImageComboBoxItem6 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 0, 0)
        Dim ImageComboBoxItem7 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 1, 1)
        Dim ImageComboBoxItem8 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 2, 2)
        Dim ImageComboBoxItem9 As DevExpress.XtraEditors.Controls.ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 3, 3)
        Me.ImageComboBoxEdit1 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDevSeguros = New CydeVel.dsDevSeguros()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcolchete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colemitido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colbloqueio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtiniciovig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtfinalvig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colseguradora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipoproposta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldocumentos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsinistros = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ImageComboBoxEdit2 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ImageCollection3 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdPAjuda = New DevExpress.XtraNavBar.NavBarItem()
        Me.cmdPSair = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem6 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem7 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem8 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem9 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem10 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem11 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem13 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem14 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem15 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem16 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem17 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem21 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem22 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem23 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem24 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItem12 = New DevExpress.XtraNavBar.NavBarItem()
        CType(Me.ImageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDevSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageComboBoxEdit1
        '
        Me.ImageComboBoxEdit1.Location = New System.Drawing.Point(155, 177)
        Me.ImageComboBoxEdit1.Name = "ImageComboBoxEdit1"
        Me.ImageComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ImageComboBoxEdit1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {ImageComboBoxItem1, ImageComboBoxItem2, ImageComboBoxItem3, ImageComboBoxItem4, ImageComboBoxItem5})
        Me.ImageComboBoxEdit1.Properties.LargeImages = Me.ImageCollection1
        Me.ImageComboBoxEdit1.Properties.SmallImages = Me.ImageCollection1
        Me.ImageComboBoxEdit1.Size = New System.Drawing.Size(100, 34)
        Me.ImageComboBoxEdit1.TabIndex = 7
        Me.ImageComboBoxEdit1.Visible = False
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PropostaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(123, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageEdit1, Me.RepositoryItemImageComboBox1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBox2})
        Me.GridControl1.Size = New System.Drawing.Size(861, 664)
        Me.GridControl1.TabIndex = 198
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PropostaBindingSource
        '
        Me.PropostaBindingSource.DataMember = "proposta"
        Me.PropostaBindingSource.DataSource = Me.DsDevSeguros
        '
        'DsDevSeguros
        '
        Me.DsDevSeguros.DataSetName = "dsDevSeguros"
        Me.DsDevSeguros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcolchete, Me.colstatus, Me.colemitido, Me.colbloqueio, Me.coldtiniciovig, Me.coldtfinalvig, Me.colseguradora, Me.coltipoproposta, Me.coldescricao, Me.coldocumentos, Me.colsinistros})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.RowHeight = 50
        '
        'colcolchete
        '
        Me.colcolchete.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcolchete.AppearanceCell.Options.UseFont = True
        Me.colcolchete.AppearanceCell.Options.UseTextOptions = True
        Me.colcolchete.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcolchete.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcolchete.AppearanceHeader.Options.UseFont = True
        Me.colcolchete.AppearanceHeader.Options.UseTextOptions = True
        Me.colcolchete.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcolchete.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcolchete.ColumnEdit = Me.RepositoryItemImageComboBox2
        Me.colcolchete.FieldName = "codchave"
        Me.colcolchete.ImageAlignment = System.Drawing.StringAlignment.Far
        Me.colcolchete.Name = "colcolchete"
        Me.colcolchete.OptionsColumn.AllowEdit = False
        Me.colcolchete.OptionsColumn.AllowFocus = False
        Me.colcolchete.OptionsColumn.AllowSize = False
        Me.colcolchete.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcolchete.OptionsColumn.FixedWidth = True
        Me.colcolchete.Visible = True
        Me.colcolchete.VisibleIndex = 0
        Me.colcolchete.Width = 29
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing)})
        Me.RepositoryItemImageComboBox2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        Me.RepositoryItemImageComboBox2.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        '
        'colstatus
        '
        Me.colstatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colstatus.AppearanceCell.Options.UseFont = True
        Me.colstatus.AppearanceCell.Options.UseTextOptions = True
        Me.colstatus.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colstatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colstatus.AppearanceHeader.Options.UseFont = True
        Me.colstatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colstatus.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colstatus.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colstatus.Caption = "Status"
        Me.colstatus.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colstatus.FieldName = "status"
        Me.colstatus.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colstatus.Name = "colstatus"
        Me.colstatus.OptionsColumn.AllowEdit = False
        Me.colstatus.OptionsColumn.AllowFocus = False
        Me.colstatus.OptionsColumn.AllowSize = False
        Me.colstatus.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colstatus.OptionsColumn.FixedWidth = True
        Me.colstatus.Visible = True
        Me.colstatus.VisibleIndex = 1
        Me.colstatus.Width = 37
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing)})
        Me.RepositoryItemImageComboBox1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        '
        'colemitido
        '
        Me.colemitido.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colemitido.AppearanceCell.Options.UseFont = True
        Me.colemitido.AppearanceCell.Options.UseTextOptions = True
        Me.colemitido.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemitido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colemitido.AppearanceHeader.Options.UseFont = True
        Me.colemitido.AppearanceHeader.Options.UseTextOptions = True
        Me.colemitido.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colemitido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colemitido.Caption = "Emitido"
        Me.colemitido.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colemitido.FieldName = "emitido"
        Me.colemitido.Name = "colemitido"
        Me.colemitido.OptionsColumn.AllowEdit = False
        Me.colemitido.OptionsColumn.AllowFocus = False
        Me.colemitido.OptionsColumn.AllowSize = False
        Me.colemitido.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colemitido.OptionsColumn.FixedWidth = True
        Me.colemitido.Visible = True
        Me.colemitido.VisibleIndex = 2
        Me.colemitido.Width = 42
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colbloqueio
        '
        Me.colbloqueio.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colbloqueio.AppearanceCell.Options.UseFont = True
        Me.colbloqueio.AppearanceCell.Options.UseTextOptions = True
        Me.colbloqueio.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbloqueio.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colbloqueio.AppearanceHeader.Options.UseFont = True
        Me.colbloqueio.AppearanceHeader.Options.UseTextOptions = True
        Me.colbloqueio.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colbloqueio.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbloqueio.Caption = "Bloqueio"
        Me.colbloqueio.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colbloqueio.FieldName = "bloqueio"
        Me.colbloqueio.Name = "colbloqueio"
        Me.colbloqueio.OptionsColumn.AllowEdit = False
        Me.colbloqueio.OptionsColumn.AllowFocus = False
        Me.colbloqueio.OptionsColumn.AllowSize = False
        Me.colbloqueio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colbloqueio.OptionsColumn.FixedWidth = True
        Me.colbloqueio.Visible = True
        Me.colbloqueio.VisibleIndex = 3
        Me.colbloqueio.Width = 45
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
        Me.coldtiniciovig.Caption = "Início Vigência"
        Me.coldtiniciovig.FieldName = "dtiniciovig"
        Me.coldtiniciovig.Name = "coldtiniciovig"
        Me.coldtiniciovig.OptionsColumn.AllowEdit = False
        Me.coldtiniciovig.OptionsColumn.AllowFocus = False
        Me.coldtiniciovig.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtiniciovig.OptionsColumn.FixedWidth = True
        Me.coldtiniciovig.Visible = True
        Me.coldtiniciovig.VisibleIndex = 4
        Me.coldtiniciovig.Width = 58
        '
        'coldtfinalvig
        '
        Me.coldtfinalvig.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtfinalvig.AppearanceCell.Options.UseFont = True
        Me.coldtfinalvig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtfinalvig.AppearanceHeader.Options.UseFont = True
        Me.coldtfinalvig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtfinalvig.Caption = "Final Vigência"
        Me.coldtfinalvig.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldtfinalvig.FieldName = "dtfinalvig"
        Me.coldtfinalvig.Name = "coldtfinalvig"
        Me.coldtfinalvig.OptionsColumn.AllowEdit = False
        Me.coldtfinalvig.OptionsColumn.AllowFocus = False
        Me.coldtfinalvig.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtfinalvig.OptionsColumn.FixedWidth = True
        Me.coldtfinalvig.Visible = True
        Me.coldtfinalvig.VisibleIndex = 5
        Me.coldtfinalvig.Width = 57
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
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
        Me.colseguradora.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colseguradora.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colseguradora.Caption = "Seguradora"
        Me.colseguradora.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colseguradora.FieldName = "seguradora"
        Me.colseguradora.Name = "colseguradora"
        Me.colseguradora.OptionsColumn.AllowEdit = False
        Me.colseguradora.OptionsColumn.AllowFocus = False
        Me.colseguradora.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colseguradora.Visible = True
        Me.colseguradora.VisibleIndex = 6
        Me.colseguradora.Width = 88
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
        Me.coltipoproposta.Caption = "Tipo de Proposta"
        Me.coltipoproposta.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coltipoproposta.FieldName = "tipoproposta"
        Me.coltipoproposta.Name = "coltipoproposta"
        Me.coltipoproposta.OptionsColumn.AllowEdit = False
        Me.coltipoproposta.OptionsColumn.AllowFocus = False
        Me.coltipoproposta.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coltipoproposta.Visible = True
        Me.coltipoproposta.VisibleIndex = 7
        Me.coltipoproposta.Width = 63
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
        Me.coldescricao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescricao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 8
        Me.coldescricao.Width = 162
        '
        'coldocumentos
        '
        Me.coldocumentos.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldocumentos.AppearanceCell.Options.UseFont = True
        Me.coldocumentos.AppearanceCell.Options.UseTextOptions = True
        Me.coldocumentos.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldocumentos.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldocumentos.AppearanceHeader.Options.UseFont = True
        Me.coldocumentos.AppearanceHeader.Options.UseTextOptions = True
        Me.coldocumentos.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldocumentos.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldocumentos.Caption = "Documentos"
        Me.coldocumentos.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldocumentos.FieldName = "documentos"
        Me.coldocumentos.Name = "coldocumentos"
        Me.coldocumentos.OptionsColumn.AllowEdit = False
        Me.coldocumentos.OptionsColumn.AllowFocus = False
        Me.coldocumentos.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldocumentos.Visible = True
        Me.coldocumentos.VisibleIndex = 9
        Me.coldocumentos.Width = 112
        '
        'colsinistros
        '
        Me.colsinistros.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.colsinistros.AppearanceCell.Options.UseFont = True
        Me.colsinistros.AppearanceCell.Options.UseTextOptions = True
        Me.colsinistros.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsinistros.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colsinistros.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colsinistros.AppearanceHeader.Options.UseFont = True
        Me.colsinistros.AppearanceHeader.Options.UseTextOptions = True
        Me.colsinistros.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsinistros.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colsinistros.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colsinistros.Caption = "Sinistros"
        Me.colsinistros.FieldName = "sinistros"
        Me.colsinistros.Name = "colsinistros"
        Me.colsinistros.OptionsColumn.AllowEdit = False
        Me.colsinistros.OptionsColumn.AllowFocus = False
        Me.colsinistros.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colsinistros.OptionsColumn.FixedWidth = True
        Me.colsinistros.Visible = True
        Me.colsinistros.VisibleIndex = 10
        Me.colsinistros.Width = 50
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing)})
        Me.RepositoryItemImageEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemImageEdit1.Images = Me.ImageCollection1
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        Me.RepositoryItemImageEdit1.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.RepositoryItemImageEdit1.ShowMenu = False
        Me.RepositoryItemImageEdit1.ShowPopupShadow = False
        Me.RepositoryItemImageEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageSize = New System.Drawing.Size(25, 50)
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'ImageComboBoxEdit2
        '
        Me.ImageComboBoxEdit2.Location = New System.Drawing.Point(155, 217)
        Me.ImageComboBoxEdit2.Name = "ImageComboBoxEdit2"
        Me.ImageComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ImageComboBoxEdit2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {ImageComboBoxItem6, ImageComboBoxItem7, ImageComboBoxItem8, ImageComboBoxItem9})
        Me.ImageComboBoxEdit2.Properties.LargeImages = Me.ImageCollection2
        Me.ImageComboBoxEdit2.Properties.SmallImages = Me.ImageCollection2
        Me.ImageComboBoxEdit2.Size = New System.Drawing.Size(100, 52)
        Me.ImageComboBoxEdit2.TabIndex = 199
        Me.ImageComboBoxEdit2.Visible = False
        '
        'ImageCollection3
        '
        Me.ImageCollection3.ImageSize = New System.Drawing.Size(20, 20)
        Me.ImageCollection3.ImageStream = CType(resources.GetObject("ImageCollection3.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'RibbonGalleryBarItem1
        '
        Me.RibbonGalleryBarItem1.Caption = "InplaceGallery1"
        Me.RibbonGalleryBarItem1.Id = -1
        Me.RibbonGalleryBarItem1.Name = "RibbonGalleryBarItem1"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.KeyTip = ""
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.AllowDrop = False
        Me.NavBarControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.NavBarControl1.ContentButtonHint = Nothing
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem1, Me.NavBarItem6, Me.NavBarItem7, Me.NavBarItem8, Me.NavBarItem9, Me.NavBarItem10, Me.NavBarItem11, Me.NavBarItem13, Me.NavBarItem14, Me.NavBarItem15, Me.NavBarItem16, Me.NavBarItem17, Me.cmdPAjuda, Me.cmdPSair, Me.NavBarItem21, Me.NavBarItem22, Me.NavBarItem23, Me.NavBarItem24})
        Me.NavBarControl1.LargeImages = Me.ImageCollection3
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 123
        Me.NavBarControl1.Size = New System.Drawing.Size(123, 664)
        Me.NavBarControl1.SmallImages = Me.ImageCollection3
        Me.NavBarControl1.TabIndex = 200
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator("Black")
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Principal"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdPAjuda), New DevExpress.XtraNavBar.NavBarItemLink(Me.cmdPSair)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "Sinistro"
        Me.NavBarItem1.Name = "NavBarItem1"
        Me.NavBarItem1.SmallImageIndex = 0
        '
        'cmdPAjuda
        '
        Me.cmdPAjuda.Caption = "Ajuda"
        Me.cmdPAjuda.Name = "cmdPAjuda"
        Me.cmdPAjuda.SmallImageIndex = 1
        '
        'cmdPSair
        '
        Me.cmdPSair.Caption = "Sair"
        Me.cmdPSair.Name = "cmdPSair"
        Me.cmdPSair.SmallImageIndex = 2
        '
        'NavBarItem6
        '
        Me.NavBarItem6.Caption = "Anteriores"
        Me.NavBarItem6.Name = "NavBarItem6"
        Me.NavBarItem6.SmallImageIndex = 5
        '
        'NavBarItem7
        '
        Me.NavBarItem7.Caption = "Altera Status"
        Me.NavBarItem7.Name = "NavBarItem7"
        Me.NavBarItem7.SmallImageIndex = 6
        '
        'NavBarItem8
        '
        Me.NavBarItem8.Caption = "Gera Pendência"
        Me.NavBarItem8.Name = "NavBarItem8"
        Me.NavBarItem8.SmallImageIndex = 9
        '
        'NavBarItem9
        '
        Me.NavBarItem9.Caption = "Excluir"
        Me.NavBarItem9.Name = "NavBarItem9"
        Me.NavBarItem9.SmallImageIndex = 10
        '
        'NavBarItem10
        '
        Me.NavBarItem10.Caption = "Salvar Cópia"
        Me.NavBarItem10.Name = "NavBarItem10"
        Me.NavBarItem10.SmallImageIndex = 7
        '
        'NavBarItem11
        '
        Me.NavBarItem11.Caption = "Relatório"
        Me.NavBarItem11.Name = "NavBarItem11"
        Me.NavBarItem11.SmallImageIndex = 8
        '
        'NavBarItem13
        '
        Me.NavBarItem13.Caption = "Itens/Grupo"
        Me.NavBarItem13.Name = "NavBarItem13"
        Me.NavBarItem13.SmallImageIndex = 8
        '
        'NavBarItem14
        '
        Me.NavBarItem14.Caption = "Recibo Apólice"
        Me.NavBarItem14.Name = "NavBarItem14"
        Me.NavBarItem14.SmallImageIndex = 8
        '
        'NavBarItem15
        '
        Me.NavBarItem15.Caption = "Ficha Seguro"
        Me.NavBarItem15.Name = "NavBarItem15"
        Me.NavBarItem15.SmallImageIndex = 8
        '
        'NavBarItem16
        '
        Me.NavBarItem16.Caption = "Emitido"
        Me.NavBarItem16.Name = "NavBarItem16"
        Me.NavBarItem16.SmallImageIndex = 12
        '
        'NavBarItem17
        '
        Me.NavBarItem17.Caption = "Bloqueio"
        Me.NavBarItem17.Name = "NavBarItem17"
        Me.NavBarItem17.SmallImageIndex = 16
        '
        'NavBarItem21
        '
        Me.NavBarItem21.Caption = "Ajuda"
        Me.NavBarItem21.Name = "NavBarItem21"
        Me.NavBarItem21.SmallImageIndex = 14
        '
        'NavBarItem22
        '
        Me.NavBarItem22.Caption = "Sair"
        Me.NavBarItem22.Name = "NavBarItem22"
        Me.NavBarItem22.SmallImageIndex = 15
        '
        'NavBarItem23
        '
        Me.NavBarItem23.Caption = "Ajuda"
        Me.NavBarItem23.Name = "NavBarItem23"
        Me.NavBarItem23.SmallImageIndex = 14
        '
        'NavBarItem24
        '
        Me.NavBarItem24.Caption = "Sair"
        Me.NavBarItem24.Name = "NavBarItem24"
        Me.NavBarItem24.SmallImageIndex = 15
        '
        'NavBarItem12
        '
        Me.NavBarItem12.Caption = "Arquivo Digital"
        Me.NavBarItem12.Name = "NavBarItem12"
        Me.NavBarItem12.SmallImageIndex = 13
        '
        'frmSinistro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 664)
        Me.Controls.Add(Me.ImageComboBoxEdit2)
        Me.Controls.Add(Me.ImageComboBoxEdit1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.NavBarControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmSinistro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Propostas"
        CType(Me.ImageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDevSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PropostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDevSeguros As CydeVel.dsDevSeguros
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcolchete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemitido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbloqueio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtiniciovig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtfinalvig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colseguradora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipoproposta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldocumentos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsinistros As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageComboBoxEdit1 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents ImageComboBoxEdit2 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageCollection3 As DevExpress.Utils.ImageCollection
    Friend WithEvents RibbonGalleryBarItem1 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem6 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem7 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem8 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem9 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem10 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem11 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem13 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem14 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem15 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem16 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem17 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdPAjuda As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem23 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem24 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents cmdPSair As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem21 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem22 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem12 As DevExpress.XtraNavBar.NavBarItem
End Class
