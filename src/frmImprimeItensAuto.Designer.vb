<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprimeItensAuto
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprimeItensAuto))
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.ItensautoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDevSeguros = New CydeVel.dsDevSeguros
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colano = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colzero = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colportas = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcombustivel = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colbonus = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplaca = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colchassi = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colblindado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colkitgas = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colrastreador = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.cmdTabela = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItensautoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDevSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.pctHelp.Location = New System.Drawing.Point(127, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 195
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Voltar
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(924, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 2
        Me.cmdCancela.Text = "Sair"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(5, 5)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Relatório"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ItensautoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1, Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(984, 594)
        Me.GridControl1.TabIndex = 196
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ItensautoBindingSource
        '
        Me.ItensautoBindingSource.DataMember = "itens_auto"
        Me.ItensautoBindingSource.DataSource = Me.DsDevSeguros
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
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem, Me.coldescricao, Me.colano, Me.colzero, Me.colportas, Me.colcombustivel, Me.colbonus, Me.colplaca, Me.colchassi, Me.colblindado, Me.colkitgas, Me.colrastreador})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colitem
        '
        Me.colitem.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colitem.AppearanceCell.Options.UseFont = True
        Me.colitem.AppearanceCell.Options.UseTextOptions = True
        Me.colitem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colitem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colitem.AppearanceHeader.Options.UseFont = True
        Me.colitem.AppearanceHeader.Options.UseTextOptions = True
        Me.colitem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colitem.Caption = "Item"
        Me.colitem.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colitem.FieldName = "item"
        Me.colitem.Name = "colitem"
        Me.colitem.OptionsColumn.AllowEdit = False
        Me.colitem.OptionsColumn.AllowFocus = False
        Me.colitem.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colitem.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.colitem.Visible = True
        Me.colitem.VisibleIndex = 0
        Me.colitem.Width = 40
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldescricao.AppearanceCell.Options.UseFont = True
        Me.coldescricao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldescricao.AppearanceHeader.Options.UseFont = True
        Me.coldescricao.Caption = "Veículo"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 260
        '
        'colano
        '
        Me.colano.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colano.AppearanceCell.Options.UseFont = True
        Me.colano.AppearanceCell.Options.UseTextOptions = True
        Me.colano.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colano.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colano.AppearanceHeader.Options.UseFont = True
        Me.colano.AppearanceHeader.Options.UseTextOptions = True
        Me.colano.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colano.Caption = "Ano"
        Me.colano.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colano.FieldName = "ano"
        Me.colano.Name = "colano"
        Me.colano.OptionsColumn.AllowEdit = False
        Me.colano.OptionsColumn.AllowFocus = False
        Me.colano.Visible = True
        Me.colano.VisibleIndex = 2
        Me.colano.Width = 74
        '
        'colzero
        '
        Me.colzero.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colzero.AppearanceCell.Options.UseFont = True
        Me.colzero.AppearanceCell.Options.UseTextOptions = True
        Me.colzero.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colzero.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colzero.AppearanceHeader.Options.UseFont = True
        Me.colzero.AppearanceHeader.Options.UseTextOptions = True
        Me.colzero.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colzero.Caption = "Zero"
        Me.colzero.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colzero.FieldName = "zero"
        Me.colzero.Name = "colzero"
        Me.colzero.OptionsColumn.AllowEdit = False
        Me.colzero.OptionsColumn.AllowFocus = False
        Me.colzero.Visible = True
        Me.colzero.VisibleIndex = 3
        Me.colzero.Width = 40
        '
        'colportas
        '
        Me.colportas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colportas.AppearanceCell.Options.UseFont = True
        Me.colportas.AppearanceCell.Options.UseTextOptions = True
        Me.colportas.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colportas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colportas.AppearanceHeader.Options.UseFont = True
        Me.colportas.AppearanceHeader.Options.UseTextOptions = True
        Me.colportas.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colportas.Caption = "Portas"
        Me.colportas.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colportas.FieldName = "portas"
        Me.colportas.Name = "colportas"
        Me.colportas.OptionsColumn.AllowEdit = False
        Me.colportas.OptionsColumn.AllowFocus = False
        Me.colportas.Visible = True
        Me.colportas.VisibleIndex = 4
        Me.colportas.Width = 51
        '
        'colcombustivel
        '
        Me.colcombustivel.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcombustivel.AppearanceCell.Options.UseFont = True
        Me.colcombustivel.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcombustivel.AppearanceHeader.Options.UseFont = True
        Me.colcombustivel.Caption = "Combustível"
        Me.colcombustivel.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcombustivel.FieldName = "combustivel"
        Me.colcombustivel.Name = "colcombustivel"
        Me.colcombustivel.OptionsColumn.AllowEdit = False
        Me.colcombustivel.OptionsColumn.AllowFocus = False
        Me.colcombustivel.Visible = True
        Me.colcombustivel.VisibleIndex = 5
        Me.colcombustivel.Width = 86
        '
        'colbonus
        '
        Me.colbonus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colbonus.AppearanceCell.Options.UseFont = True
        Me.colbonus.AppearanceCell.Options.UseTextOptions = True
        Me.colbonus.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colbonus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colbonus.AppearanceHeader.Options.UseFont = True
        Me.colbonus.AppearanceHeader.Options.UseTextOptions = True
        Me.colbonus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colbonus.Caption = "Bônus"
        Me.colbonus.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colbonus.FieldName = "bonus"
        Me.colbonus.Name = "colbonus"
        Me.colbonus.OptionsColumn.AllowEdit = False
        Me.colbonus.OptionsColumn.AllowFocus = False
        Me.colbonus.Visible = True
        Me.colbonus.VisibleIndex = 6
        Me.colbonus.Width = 53
        '
        'colplaca
        '
        Me.colplaca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colplaca.AppearanceCell.Options.UseFont = True
        Me.colplaca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colplaca.AppearanceHeader.Options.UseFont = True
        Me.colplaca.Caption = "Placa"
        Me.colplaca.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colplaca.FieldName = "placa"
        Me.colplaca.Name = "colplaca"
        Me.colplaca.OptionsColumn.AllowEdit = False
        Me.colplaca.OptionsColumn.AllowFocus = False
        Me.colplaca.Visible = True
        Me.colplaca.VisibleIndex = 7
        '
        'colchassi
        '
        Me.colchassi.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colchassi.AppearanceCell.Options.UseFont = True
        Me.colchassi.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colchassi.AppearanceHeader.Options.UseFont = True
        Me.colchassi.Caption = "Chassi"
        Me.colchassi.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colchassi.FieldName = "chassi"
        Me.colchassi.Name = "colchassi"
        Me.colchassi.OptionsColumn.AllowEdit = False
        Me.colchassi.OptionsColumn.AllowFocus = False
        Me.colchassi.Visible = True
        Me.colchassi.VisibleIndex = 8
        Me.colchassi.Width = 67
        '
        'colblindado
        '
        Me.colblindado.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colblindado.AppearanceCell.Options.UseFont = True
        Me.colblindado.AppearanceCell.Options.UseTextOptions = True
        Me.colblindado.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colblindado.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colblindado.AppearanceHeader.Options.UseFont = True
        Me.colblindado.AppearanceHeader.Options.UseTextOptions = True
        Me.colblindado.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colblindado.Caption = "Blindado"
        Me.colblindado.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colblindado.FieldName = "blindado"
        Me.colblindado.Name = "colblindado"
        Me.colblindado.OptionsColumn.AllowEdit = False
        Me.colblindado.OptionsColumn.AllowFocus = False
        Me.colblindado.Visible = True
        Me.colblindado.VisibleIndex = 9
        Me.colblindado.Width = 66
        '
        'colkitgas
        '
        Me.colkitgas.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colkitgas.AppearanceCell.Options.UseFont = True
        Me.colkitgas.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colkitgas.AppearanceHeader.Options.UseFont = True
        Me.colkitgas.Caption = "Kitgás"
        Me.colkitgas.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colkitgas.FieldName = "kitgas"
        Me.colkitgas.Name = "colkitgas"
        Me.colkitgas.OptionsColumn.AllowEdit = False
        Me.colkitgas.OptionsColumn.AllowFocus = False
        Me.colkitgas.Visible = True
        Me.colkitgas.VisibleIndex = 10
        Me.colkitgas.Width = 56
        '
        'colrastreador
        '
        Me.colrastreador.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colrastreador.AppearanceCell.Options.UseFont = True
        Me.colrastreador.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colrastreador.AppearanceHeader.Options.UseFont = True
        Me.colrastreador.Caption = "Rastreador"
        Me.colrastreador.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colrastreador.FieldName = "rastreador"
        Me.colrastreador.Name = "colrastreador"
        Me.colrastreador.OptionsColumn.AllowEdit = False
        Me.colrastreador.OptionsColumn.AllowFocus = False
        Me.colrastreador.Visible = True
        Me.colrastreador.VisibleIndex = 11
        Me.colrastreador.Width = 79
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'cmdTabela
        '
        Me.cmdTabela.Image = My.Resources.Resources.Imprimir32
        Me.cmdTabela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTabela.Location = New System.Drawing.Point(66, 5)
        Me.cmdTabela.Name = "cmdTabela"
        Me.cmdTabela.Size = New System.Drawing.Size(55, 60)
        Me.cmdTabela.TabIndex = 197
        Me.cmdTabela.Text = "Tabela"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdImprimir)
        Me.PanelControl1.Controls.Add(Me.cmdTabela)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 594)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 70)
        Me.PanelControl1.TabIndex = 198
        '
        'frmImprimeItensAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 664)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmImprimeItensAuto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Itens da Proposta"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItensautoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDevSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ItensautoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDevSeguros As CydeVel.dsDevSeguros
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colitem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colano As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colzero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colportas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcombustivel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbonus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplaca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colchassi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colblindado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkitgas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrastreador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents cmdTabela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
