Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colporcentagem, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colnome
        '
        Me.colnome.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colnome.AppearanceCell.Options.UseFont = True
        Me.colnome.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colnome.AppearanceHeader.Options.UseFont = True
        Me.colnome.Caption = "Produtor"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colnome.OptionsFilter.AllowAutoFilter = False
        Me.colnome.OptionsFilter.AllowFilter = False
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 242
        '
        'colporcentagem
        '
        Me.colporcentagem.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colporcentagem.AppearanceCell.Options.UseFont = True
        Me.colporcentagem.AppearanceCell.Options.UseTextOptions = True
        Me.colporcentagem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colporcentagem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colporcentagem.AppearanceHeader.Options.UseFont = True
        Me.colporcentagem.AppearanceHeader.Options.UseTextOptions = True
        Me.colporcentagem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colporcentagem.Caption = "%"
        Me.colporcentagem.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colporcentagem.DisplayFormat.FormatString = "n2"
        Me.colporcentagem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colporcentagem.FieldName = "porcentagem"
        Me.colporcentagem.GroupFormat.FormatString = "n2"
        Me.colporcentagem.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colporcentagem.Name = "colporcentagem"
        Me.colporcentagem.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colporcentagem.OptionsFilter.AllowAutoFilter = False
        Me.colporcentagem.OptionsFilter.AllowFilter = False
        Me.colporcentagem.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colporcentagem.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colporcentagem.Visible = True
        Me.colporcentagem.VisibleIndex = 1
        Me.colporcentagem.Width = 77
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.Caption = "Valor"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "valor"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 115
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.GridControl2)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(502, 523)
        Me.GroupControl4.TabIndex = 129
        Me.GroupControl4.Text = "Fluxo da Comissão"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ComparcelasoficialBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 20)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemCalcEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(498, 501)
        Me.GridControl2.TabIndex = 130
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ComparcelasoficialBindingSource
        '
        Me.ComparcelasoficialBindingSource.DataMember = "com_parcelas_oficial"
        Me.ComparcelasoficialBindingSource.DataSource = Me.DsetFinanceiroProposta
        '
        'GridView2
        '
        Me.GridView2.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView2.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView2.Appearance.Empty.Options.UseBackColor = True
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView2.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView2.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView2.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView2.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView2.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView2.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView2.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView2.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView2.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView2.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView2.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView2.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.Preview.Options.UseBackColor = True
        Me.GridView2.Appearance.Preview.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.Row.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView2.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView2.ColumnPanelRowHeight = 35
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldata, Me.colvalor, Me.coldtrecebimento, Me.colvlrecebido, Me.colstatus_parcela})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowRowSizing = True
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'coldata
        '
        Me.coldata.AppearanceCell.Options.UseTextOptions = True
        Me.coldata.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldata.AppearanceHeader.Options.UseFont = True
        Me.coldata.AppearanceHeader.Options.UseTextOptions = True
        Me.coldata.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldata.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldata.Caption = "Data Prevista"
        Me.coldata.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldata.OptionsFilter.AllowAutoFilter = False
        Me.coldata.OptionsFilter.AllowFilter = False
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 0
        Me.coldata.Width = 93
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'RepositoryItemDateEdit1.VistaTimeProperties
        '
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'colvalor
        '
        Me.colvalor.AppearanceCell.Options.UseTextOptions = True
        Me.colvalor.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceHeader.Options.UseFont = True
        Me.colvalor.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colvalor.Caption = "Valor Previsto"
        Me.colvalor.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalor.OptionsFilter.AllowAutoFilter = False
        Me.colvalor.OptionsFilter.AllowFilter = False
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 1
        Me.colvalor.Width = 73
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'coldtrecebimento
        '
        Me.coldtrecebimento.AppearanceCell.Options.UseTextOptions = True
        Me.coldtrecebimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtrecebimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtrecebimento.AppearanceHeader.Options.UseFont = True
        Me.coldtrecebimento.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtrecebimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtrecebimento.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldtrecebimento.Caption = "Data Recebimento"
        Me.coldtrecebimento.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.coldtrecebimento.FieldName = "dtrecebimento"
        Me.coldtrecebimento.Name = "coldtrecebimento"
        Me.coldtrecebimento.OptionsColumn.AllowEdit = False
        Me.coldtrecebimento.OptionsColumn.AllowFocus = False
        Me.coldtrecebimento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtrecebimento.OptionsFilter.AllowAutoFilter = False
        Me.coldtrecebimento.OptionsFilter.AllowFilter = False
        Me.coldtrecebimento.Visible = True
        Me.coldtrecebimento.VisibleIndex = 2
        Me.coldtrecebimento.Width = 84
        '
        'colvlrecebido
        '
        Me.colvlrecebido.AppearanceCell.Options.UseTextOptions = True
        Me.colvlrecebido.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlrecebido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvlrecebido.AppearanceHeader.Options.UseFont = True
        Me.colvlrecebido.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlrecebido.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlrecebido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colvlrecebido.Caption = "Valor Recebido"
        Me.colvlrecebido.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colvlrecebido.FieldName = "vlrecebido"
        Me.colvlrecebido.Name = "colvlrecebido"
        Me.colvlrecebido.OptionsColumn.AllowEdit = False
        Me.colvlrecebido.OptionsColumn.AllowFocus = False
        Me.colvlrecebido.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlrecebido.OptionsFilter.AllowAutoFilter = False
        Me.colvlrecebido.OptionsFilter.AllowFilter = False
        Me.colvlrecebido.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colvlrecebido.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colvlrecebido.Visible = True
        Me.colvlrecebido.VisibleIndex = 3
        Me.colvlrecebido.Width = 69
        '
        'colstatus_parcela
        '
        Me.colstatus_parcela.AppearanceCell.Options.UseTextOptions = True
        Me.colstatus_parcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstatus_parcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colstatus_parcela.AppearanceHeader.Options.UseFont = True
        Me.colstatus_parcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colstatus_parcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstatus_parcela.Caption = "Status"
        Me.colstatus_parcela.FieldName = "status_parcela"
        Me.colstatus_parcela.Name = "colstatus_parcela"
        Me.colstatus_parcela.OptionsColumn.AllowEdit = False
        Me.colstatus_parcela.OptionsColumn.AllowFocus = False
        Me.colstatus_parcela.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colstatus_parcela.OptionsFilter.AllowAutoFilter = False
        Me.colstatus_parcela.OptionsFilter.AllowFilter = False
        Me.colstatus_parcela.Visible = True
        Me.colstatus_parcela.VisibleIndex = 4
        Me.colstatus_parcela.Width = 87
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GridControl3)
        Me.XtraTabPage6.Controls.Add(Me.pnlComissaoExtra)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(974, 527)
        Me.XtraTabPage6.Text = "Comissão Extra"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ComparcelasextraBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 51)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit3})
        Me.GridControl3.Size = New System.Drawing.Size(974, 476)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'ComparcelasextraBindingSource
        '
        Me.ComparcelasextraBindingSource.DataMember = "com_parcelas_extra"
        Me.ComparcelasextraBindingSource.DataSource = Me.DsetFinanceiroProposta
        '
        'GridView3
        '
        Me.GridView3.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView3.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView3.Appearance.Empty.Options.UseBackColor = True
        Me.GridView3.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView3.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView3.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView3.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView3.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView3.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView3.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView3.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView3.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView3.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView3.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView3.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView3.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView3.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView3.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView3.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView3.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView3.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView3.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView3.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView3.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView3.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView3.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView3.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView3.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView3.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView3.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView3.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.Preview.Options.UseBackColor = True
        Me.GridView3.Appearance.Preview.Options.UseForeColor = True
        Me.GridView3.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.Row.Options.UseBackColor = True
        Me.GridView3.Appearance.Row.Options.UseForeColor = True
        Me.GridView3.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView3.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView3.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView3.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView3.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView3.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView3.ColumnPanelRowHeight = 35
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnparcelaextra, Me.coldataextra, Me.colvlbruto, Me.colvlliquido, Me.coldescricaoextra, Me.colrateio, Me.coldatarecebe, Me.GridColumn2})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colnparcelaextra
        '
        Me.colnparcelaextra.AppearanceCell.Options.UseTextOptions = True
        Me.colnparcelaextra.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcelaextra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colnparcelaextra.AppearanceHeader.Options.UseFont = True
        Me.colnparcelaextra.AppearanceHeader.Options.UseTextOptions = True
        Me.colnparcelaextra.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnparcelaextra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colnparcelaextra.Caption = "Parcela"
        Me.colnparcelaextra.FieldName = "nparcela"
        Me.colnparcelaextra.Name = "colnparcelaextra"
        Me.colnparcelaextra.OptionsColumn.AllowEdit = False
        Me.colnparcelaextra.OptionsColumn.AllowFocus = False
        Me.colnparcelaextra.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colnparcelaextra.OptionsFilter.AllowAutoFilter = False
        Me.colnparcelaextra.OptionsFilter.AllowFilter = False
        Me.colnparcelaextra.Visible = True
        Me.colnparcelaextra.VisibleIndex = 0
        Me.colnparcelaextra.Width = 56
        '
        'coldataextra
        '
        Me.coldataextra.AppearanceCell.Options.UseTextOptions = True
        Me.coldataextra.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldataextra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.coldataextra.AppearanceHeader.Options.UseFont = True
        Me.coldataextra.AppearanceHeader.Options.UseTextOptions = True
        Me.coldataextra.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldataextra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldataextra.Caption = "Data Prevista"
        Me.coldataextra.DisplayFormat.FormatString = "d"
        Me.coldataextra.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldataextra.FieldName = "data"
        Me.coldataextra.Name = "coldataextra"
        Me.coldataextra.OptionsColumn.AllowEdit = False
        Me.coldataextra.OptionsColumn.AllowFocus = False
        Me.coldataextra.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldataextra.OptionsFilter.AllowAutoFilter = False
        Me.coldataextra.OptionsFilter.AllowFilter = False
        Me.coldataextra.Visible = True
        Me.coldataextra.VisibleIndex = 1
        Me.coldataextra.Width = 79
        '
        'colvlbruto
        '
        Me.colvlbruto.AppearanceCell.Options.UseTextOptions = True
        Me.colvlbruto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colvlbruto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colvlbruto.AppearanceHeader.Options.UseFont = True
        Me.colvlbruto.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlbruto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colvlbruto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colvlbruto.Caption = "Valor Bruto"
        Me.colvlbruto.DisplayFormat.FormatString = "n2"
        Me.colvlbruto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlbruto.FieldName = "unb_vlbruto"
        Me.colvlbruto.Name = "colvlbruto"
        Me.colvlbruto.OptionsColumn.AllowEdit = False
        Me.colvlbruto.OptionsColumn.AllowFocus = False
        Me.colvlbruto.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlbruto.OptionsFilter.AllowAutoFilter = False
        Me.colvlbruto.OptionsFilter.AllowFilter = False
        Me.colvlbruto.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colvlbruto.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colvlbruto.Visible = True
        Me.colvlbruto.VisibleIndex = 2
        Me.colvlbruto.Width = 79
        '
        'colvlliquido
        '
        Me.colvlliquido.AppearanceCell.Options.UseTextOptions = True
        Me.colvlliquido.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colvlliquido.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colvlliquido.AppearanceHeader.Options.UseFont = True
        Me.colvlliquido.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlliquido.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colvlliquido.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colvlliquido.Caption = "Valor Líquido"
        Me.colvlliquido.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.colvlliquido.DisplayFormat.FormatString = "n2"
        Me.colvlliquido.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colvlliquido.FieldName = "valor"
        Me.colvlliquido.Name = "colvlliquido"
        Me.colvlliquido.OptionsColumn.AllowEdit = False
        Me.colvlliquido.OptionsColumn.AllowFocus = False
        Me.colvlliquido.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlliquido.OptionsFilter.AllowAutoFilter = False
        Me.colvlliquido.OptionsFilter.AllowFilter = False
        Me.colvlliquido.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colvlliquido.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colvlliquido.Visible = True
        Me.colvlliquido.VisibleIndex = 3
        Me.colvlliquido.Width = 79
        '
        'RepositoryItemCalcEdit3
        '
        Me.RepositoryItemCalcEdit3.AutoHeight = False
        Me.RepositoryItemCalcEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit3.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit3.Name = "RepositoryItemCalcEdit3"
        '
        'coldescricaoextra
        '
        Me.coldescricaoextra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.coldescricaoextra.AppearanceHeader.Options.UseFont = True
        Me.coldescricaoextra.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescricaoextra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescricaoextra.Caption = "Descrição"
        Me.coldescricaoextra.FieldName = "refextra"
        Me.coldescricaoextra.Name = "coldescricaoextra"
        Me.coldescricaoextra.OptionsColumn.AllowEdit = False
        Me.coldescricaoextra.OptionsColumn.AllowFocus = False
        Me.coldescricaoextra.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricaoextra.OptionsFilter.AllowAutoFilter = False
        Me.coldescricaoextra.OptionsFilter.AllowFilter = False
        Me.coldescricaoextra.Visible = True
        Me.coldescricaoextra.VisibleIndex = 4
        Me.coldescricaoextra.Width = 391
        '
        'colrateio
        '
        Me.colrateio.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colrateio.AppearanceHeader.Options.UseFont = True
        Me.colrateio.AppearanceHeader.Options.UseTextOptions = True
        Me.colrateio.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colrateio.Caption = "Rateio"
        Me.colrateio.FieldName = "unb_rateio"
        Me.colrateio.Name = "colrateio"
        Me.colrateio.OptionsColumn.AllowEdit = False
        Me.colrateio.OptionsColumn.AllowFocus = False
        Me.colrateio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colrateio.OptionsFilter.AllowAutoFilter = False
        Me.colrateio.OptionsFilter.AllowFilter = False
        Me.colrateio.Visible = True
        Me.colrateio.VisibleIndex = 5
        Me.colrateio.Width = 177
        '
        'coldatarecebe
        '
        Me.coldatarecebe.AppearanceCell.Options.UseTextOptions = True
        Me.coldatarecebe.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatarecebe.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.coldatarecebe.AppearanceHeader.Options.UseFont = True
        Me.coldatarecebe.AppearanceHeader.Options.UseTextOptions = True
        Me.coldatarecebe.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatarecebe.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldatarecebe.Caption = "Data Recebimento"
        Me.coldatarecebe.DisplayFormat.FormatString = "d"
        Me.coldatarecebe.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldatarecebe.FieldName = "dtrecebimento"
        Me.coldatarecebe.Name = "coldatarecebe"
        Me.coldatarecebe.OptionsColumn.AllowEdit = False
        Me.coldatarecebe.OptionsColumn.AllowFocus = False
        Me.coldatarecebe.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldatarecebe.OptionsFilter.AllowAutoFilter = False
        Me.coldatarecebe.OptionsFilter.AllowFilter = False
        Me.coldatarecebe.Visible = True
        Me.coldatarecebe.VisibleIndex = 6
        Me.coldatarecebe.Width = 92
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GridColumn2.Caption = "Status Recebimento"
        Me.GridColumn2.FieldName = "unb_status"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 7
        Me.GridColumn2.Width = 100
        '
        'pnlComissaoExtra
        '
        Me.pnlComissaoExtra.Controls.Add(Me.cmdExtraBradesco)
        Me.pnlComissaoExtra.Controls.Add(Me.cmdAlterarExtra)
        Me.pnlComissaoExtra.Controls.Add(Me.cmdExcluirExtra)
        Me.pnlComissaoExtra.Controls.Add(Me.cmdIncluirExtra)
        Me.pnlComissaoExtra.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlComissaoExtra.Location = New System.Drawing.Point(0, 0)
        Me.pnlComissaoExtra.Name = "pnlComissaoExtra"
        Me.pnlComissaoExtra.Size = New System.Drawing.Size(974, 51)
        Me.pnlComissaoExtra.TabIndex = 1
        '
        'cmdExtraBradesco
        '
        Me.cmdExtraBradesco.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExtraBradesco.Image = My.Resources.Resources.Bradesco25
        Me.cmdExtraBradesco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdExtraBradesco.Location = New System.Drawing.Point(616, 10)
        Me.cmdExtraBradesco.Name = "cmdExtraBradesco"
        Me.cmdExtraBradesco.Size = New System.Drawing.Size(89, 35)
        Me.cmdExtraBradesco.TabIndex = 112
        Me.cmdExtraBradesco.Text = "Residência"
        '
        'cmdAlterarExtra
        '
        Me.cmdAlterarExtra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAlterarExtra.Image = My.Resources.Resources.Alterar25
        Me.cmdAlterarExtra.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAlterarExtra.Location = New System.Drawing.Point(799, 10)
        Me.cmdAlterarExtra.Name = "cmdAlterarExtra"
        Me.cmdAlterarExtra.Size = New System.Drawing.Size(82, 35)
        Me.cmdAlterarExtra.TabIndex = 114
        Me.cmdAlterarExtra.Text = "Alterar"
        '
        'cmdExcluirExtra
        '
        Me.cmdExcluirExtra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluirExtra.Image = My.Resources.Resources.Lixeira25
        Me.cmdExcluirExtra.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdExcluirExtra.Location = New System.Drawing.Point(887, 10)
        Me.cmdExcluirExtra.Name = "cmdExcluirExtra"
        Me.cmdExcluirExtra.Size = New System.Drawing.Size(82, 35)
        Me.cmdExcluirExtra.TabIndex = 115
        Me.cmdExcluirExtra.Text = "Excluir"
        '
        'cmdIncluirExtra
        '
        Me.cmdIncluirExtra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluirExtra.Image = My.Resources.Resources.Incluir25
        Me.cmdIncluirExtra.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdIncluirExtra.Location = New System.Drawing.Point(711, 10)
        Me.cmdIncluirExtra.Name = "cmdIncluirExtra"
        Me.cmdIncluirExtra.Size = New System.Drawing.Size(82, 35)
        Me.cmdIncluirExtra.TabIndex = 113
        Me.cmdIncluirExtra.Text = "Incluir"
        '
        'SegRamosFluxoBindingSource
        '
        Me.SegRamosFluxoBindingSource.DataMember = "seguradorasramosfluxo"
        Me.SegRamosFluxoBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

    End Sub

End Class
