Partial Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropostaAuto))
        Me.GridView10.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView10.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView10.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView10.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView10.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView10.Appearance.Preview.Options.UseBackColor = True
        Me.GridView10.Appearance.Preview.Options.UseForeColor = True
        Me.GridView10.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView10.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView10.Appearance.Row.Options.UseBackColor = True
        Me.GridView10.Appearance.Row.Options.UseForeColor = True
        Me.GridView10.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView10.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView10.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView10.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView10.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView10.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView10.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView10.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView10.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView10.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescr4, Me.coldescricao_agrupo})
        Me.GridView10.GridControl = Me.GridControl10
        Me.GridView10.Name = "GridView10"
        Me.GridView10.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView10.OptionsView.EnableAppearanceOddRow = True
        Me.GridView10.OptionsView.ShowAutoFilterRow = True
        Me.GridView10.OptionsView.ShowGroupPanel = False
        '
        'coldescr4
        '
        Me.coldescr4.Caption = "Acessório"
        Me.coldescr4.FieldName = "descr"
        Me.coldescr4.Name = "coldescr4"
        Me.coldescr4.OptionsColumn.AllowEdit = False
        Me.coldescr4.OptionsColumn.AllowFocus = False
        Me.coldescr4.Visible = True
        Me.coldescr4.VisibleIndex = 0
        Me.coldescr4.Width = 160
        '
        'coldescricao_agrupo
        '
        Me.coldescricao_agrupo.Caption = "Grupo"
        Me.coldescricao_agrupo.FieldName = "descricao_grupo"
        Me.coldescricao_agrupo.Name = "coldescricao_agrupo"
        Me.coldescricao_agrupo.OptionsColumn.AllowEdit = False
        Me.coldescricao_agrupo.OptionsColumn.AllowFocus = False
        Me.coldescricao_agrupo.Visible = True
        Me.coldescricao_agrupo.VisibleIndex = 1
        Me.coldescricao_agrupo.Width = 86
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.cmdIncluirAcessorio)
        Me.PanelControl15.Controls.Add(Me.LabelControl27)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl15.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(267, 46)
        Me.PanelControl15.TabIndex = 4
        '
        'cmdIncluirAcessorio
        '
        Me.cmdIncluirAcessorio.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluirAcessorio.Appearance.Options.UseFont = True
        Me.cmdIncluirAcessorio.Appearance.Options.UseTextOptions = True
        Me.cmdIncluirAcessorio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluirAcessorio.Image = My.Resources.i086
        Me.cmdIncluirAcessorio.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluirAcessorio.Name = "cmdIncluirAcessorio"
        Me.cmdIncluirAcessorio.Size = New System.Drawing.Size(79, 35)
        Me.cmdIncluirAcessorio.TabIndex = 1
        Me.cmdIncluirAcessorio.Text = "Incluir Acessório"
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl27.Location = New System.Drawing.Point(141, 26)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(118, 14)
        Me.LabelControl27.TabIndex = 3
        Me.LabelControl27.Text = "Acessórios Disponíveis"
        '
        'XtraTabPage15
        '
        Me.XtraTabPage15.Controls.Add(Me.GridControl11)
        Me.XtraTabPage15.Controls.Add(Me.PanelControl16)
        Me.XtraTabPage15.Name = "XtraTabPage15"
        Me.XtraTabPage15.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage15.Text = "Campos Extras do Item"
        '
        'GridControl11
        '
        Me.GridControl11.DataSource = Me.ApoiocamposseguroitemBindingSource
        Me.GridControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl11.Location = New System.Drawing.Point(0, 48)
        Me.GridControl11.MainView = Me.GridView11
        Me.GridControl11.Name = "GridControl11"
        Me.GridControl11.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit2, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemComboBox2})
        Me.GridControl11.Size = New System.Drawing.Size(706, 507)
        Me.GridControl11.TabIndex = 3
        Me.GridControl11.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView11})
        '
        'ApoiocamposseguroitemBindingSource
        '
        Me.ApoiocamposseguroitemBindingSource.DataMember = "apoiocamposseguroitem"
        Me.ApoiocamposseguroitemBindingSource.DataSource = Me.DsetPropostas
        '
        'GridView11
        '
        Me.GridView11.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView11.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView11.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView11.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView11.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView11.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView11.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView11.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView11.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView11.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView11.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView11.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView11.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView11.Appearance.Empty.Options.UseBackColor = True
        Me.GridView11.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView11.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView11.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView11.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView11.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView11.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView11.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView11.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView11.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView11.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView11.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView11.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView11.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView11.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView11.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView11.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView11.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView11.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView11.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView11.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView11.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView11.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView11.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView11.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView11.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView11.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView11.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView11.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView11.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView11.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView11.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView11.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView11.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView11.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView11.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView11.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView11.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView11.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView11.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView11.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView11.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView11.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView11.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView11.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView11.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView11.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView11.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView11.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView11.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView11.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView11.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView11.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView11.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView11.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView11.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView11.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView11.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView11.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView11.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView11.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView11.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView11.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView11.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView11.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView11.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView11.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView11.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView11.Appearance.Preview.Options.UseBackColor = True
        Me.GridView11.Appearance.Preview.Options.UseForeColor = True
        Me.GridView11.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView11.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.Row.Options.UseBackColor = True
        Me.GridView11.Appearance.Row.Options.UseForeColor = True
        Me.GridView11.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView11.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView11.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView11.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView11.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView11.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView11.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView11.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView11.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView11.ColumnPanelRowHeight = 35
        Me.GridView11.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GridView11.GridControl = Me.GridControl11
        Me.GridView11.Name = "GridView11"
        Me.GridView11.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView11.OptionsView.EnableAppearanceOddRow = True
        Me.GridView11.OptionsView.ShowDetailButtons = False
        Me.GridView11.OptionsView.ShowGroupPanel = False
        Me.GridView11.RowHeight = 25
        Me.GridView11.RowSeparatorHeight = 2
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Nome do Campo"
        Me.GridColumn9.FieldName = "descricao"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn9.OptionsColumn.AllowMove = False
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn9.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn9.OptionsFilter.AllowFilter = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 399
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Descrição"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemComboBox2
        Me.GridColumn10.FieldName = "unb_descricao"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn10.OptionsColumn.AllowMove = False
        Me.GridColumn10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn10.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn10.OptionsFilter.AllowFilter = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 443
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.MaxLength = 30
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "Data"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemDateEdit2
        Me.GridColumn11.DisplayFormat.FormatString = "d"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn11.FieldName = "unb_data"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn11.OptionsColumn.AllowMove = False
        Me.GridColumn11.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn11.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn11.OptionsFilter.AllowFilter = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 127
        '
        'RepositoryItemDateEdit2
        '
        Me.RepositoryItemDateEdit2.AutoHeight = False
        Me.RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        Me.RepositoryItemDateEdit2.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.MaxLength = 30
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 64, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.cmdNovoCampoItem)
        Me.PanelControl16.Controls.Add(Me.cmdLimparCampoItem)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(706, 48)
        Me.PanelControl16.TabIndex = 2
        '
        'cmdNovoCampoItem
        '
        Me.cmdNovoCampoItem.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNovoCampoItem.Appearance.Options.UseFont = True
        Me.cmdNovoCampoItem.Appearance.Options.UseTextOptions = True
        Me.cmdNovoCampoItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdNovoCampoItem.Image = My.Resources.Incluir25
        Me.cmdNovoCampoItem.Location = New System.Drawing.Point(5, 7)
        Me.cmdNovoCampoItem.Name = "cmdNovoCampoItem"
        Me.cmdNovoCampoItem.Size = New System.Drawing.Size(79, 35)
        Me.cmdNovoCampoItem.TabIndex = 4
        Me.cmdNovoCampoItem.Text = "Novo Campo"
        '
        'cmdLimparCampoItem
        '
        Me.cmdLimparCampoItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLimparCampoItem.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLimparCampoItem.Appearance.Options.UseFont = True
        Me.cmdLimparCampoItem.Appearance.Options.UseTextOptions = True
        Me.cmdLimparCampoItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdLimparCampoItem.Image = My.Resources.Lixeira25
        Me.cmdLimparCampoItem.Location = New System.Drawing.Point(622, 7)
        Me.cmdLimparCampoItem.Name = "cmdLimparCampoItem"
        Me.cmdLimparCampoItem.Size = New System.Drawing.Size(79, 35)
        Me.cmdLimparCampoItem.TabIndex = 2
        Me.cmdLimparCampoItem.Text = "Limpar Conteúdo"
        '
        'SegitenscoberturaBindingSource
        '
        Me.SegitenscoberturaBindingSource.DataMember = "seg_itenscobertura"
        Me.SegitenscoberturaBindingSource.DataSource = Me.DsetAuto
        '
        'PerfilBindingSource1
        '
        Me.PerfilBindingSource1.DataMember = "perfil"
        Me.PerfilBindingSource1.DataSource = Me.DsetAuto
        '
        'ItensexcluirBindingSource
        '
        Me.ItensexcluirBindingSource.DataMember = "itens_excluir"
        Me.ItensexcluirBindingSource.DataSource = Me.DsetPropostas
        '
        'AcessoriosBindingSource
        '
        Me.AcessoriosBindingSource.DataMember = "acessorios"
        Me.AcessoriosBindingSource.DataSource = Me.DsetAuto
        '
        'SegitenscondutorBindingSource
        '
        Me.SegitenscondutorBindingSource.DataMember = "seg_itenscondutor"
        Me.SegitenscondutorBindingSource.DataSource = Me.DsetAuto
        '
        'CamposcapaBindingSource
        '
        Me.CamposcapaBindingSource.DataMember = "campos_capa"
        Me.CamposcapaBindingSource.DataSource = Me.DsetPropostas
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdImportarProposta)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdSair)
        Me.PanelControl2.Controls.Add(Me.cmdSalvar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 668)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1008, 62)
        Me.PanelControl2.TabIndex = 2
        '
        'cmdImportarProposta
        '
        Me.cmdImportarProposta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImportarProposta.Appearance.Options.UseTextOptions = True
        Me.cmdImportarProposta.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdImportarProposta.Image = My.Resources.FlashGetSZ
        Me.cmdImportarProposta.Location = New System.Drawing.Point(106, 6)
        Me.cmdImportarProposta.Name = "cmdImportarProposta"
        Me.cmdImportarProposta.Size = New System.Drawing.Size(121, 51)
        Me.cmdImportarProposta.TabIndex = 194
        Me.cmdImportarProposta.Text = "Importar da Proposta"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(233, 25)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 193
        Me.pctHelp.TabStop = False
        '
        'cmdSair
        '
        Me.cmdSair.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSair.Appearance.Options.UseTextOptions = True
        Me.cmdSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSair.Image = My.Resources.Desliga
        Me.cmdSair.Location = New System.Drawing.Point(908, 6)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(94, 51)
        Me.cmdSair.TabIndex = 1
        Me.cmdSair.Text = "Cancelar e Sair"
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Appearance.Options.UseTextOptions = True
        Me.cmdSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSalvar.Image = My.Resources.Floppy
        Me.cmdSalvar.Location = New System.Drawing.Point(6, 6)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(94, 51)
        Me.cmdSalvar.TabIndex = 0
        Me.cmdSalvar.Text = "Salvar Proposta"
        '
        'Seg_itensautoTableAdapter
        '
        Me.Seg_itensautoTableAdapter.ClearBeforeFill = True
        '
        'Seg_itenscoberturaTableAdapter
        '
        Me.Seg_itenscoberturaTableAdapter.ClearBeforeFill = True
        '
        'cmdCalculadora
        '
        Me.cmdCalculadora.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdCalculadora.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCalculadora.Image = My.Resources.CalculadoraTopo
        Me.cmdCalculadora.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdCalculadora.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCalculadora.Name = "cmdCalculadora"
        Me.cmdCalculadora.Size = New System.Drawing.Size(34, 36)
        Me.cmdCalculadora.Text = "Calculadora do Windows"
        '
        'strCadastroUsuarios
        '
        Me.strCadastroUsuarios.BackColor = System.Drawing.Color.Transparent
        Me.strCadastroUsuarios.BackgroundImage = CType(resources.GetObject("strCadastroUsuarios.BackgroundImage"), System.Drawing.Image)
        Me.strCadastroUsuarios.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strCadastroUsuarios.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strCadastroUsuarios.ForeColor = System.Drawing.Color.White
        Me.strCadastroUsuarios.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strCadastroUsuarios.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strCadastroUsuarios.Name = "strCadastroUsuarios"
        Me.strCadastroUsuarios.Size = New System.Drawing.Size(56, 36)
        Me.strCadastroUsuarios.Text = "Usuários"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        '
        'strControleAcesso
        '
        Me.strControleAcesso.BackColor = System.Drawing.Color.Transparent
        Me.strControleAcesso.BackgroundImage = CType(resources.GetObject("strControleAcesso.BackgroundImage"), System.Drawing.Image)
        Me.strControleAcesso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strControleAcesso.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strControleAcesso.ForeColor = System.Drawing.Color.White
        Me.strControleAcesso.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strControleAcesso.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strControleAcesso.Name = "strControleAcesso"
        Me.strControleAcesso.Size = New System.Drawing.Size(46, 36)
        Me.strControleAcesso.Text = "Acesso"
        Me.strControleAcesso.ToolTipText = "Controle de Acesso ao Sistema"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 39)
        '
        'strTrocaUsuario
        '
        Me.strTrocaUsuario.BackColor = System.Drawing.Color.Transparent
        Me.strTrocaUsuario.BackgroundImage = CType(resources.GetObject("strTrocaUsuario.BackgroundImage"), System.Drawing.Image)
        Me.strTrocaUsuario.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strTrocaUsuario.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strTrocaUsuario.ForeColor = System.Drawing.Color.White
        Me.strTrocaUsuario.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strTrocaUsuario.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strTrocaUsuario.Name = "strTrocaUsuario"
        Me.strTrocaUsuario.Size = New System.Drawing.Size(101, 36)
        Me.strTrocaUsuario.Text = "Trocar de Usuário"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'strUsuario
        '
        Me.strUsuario.BackColor = System.Drawing.Color.Transparent
        Me.strUsuario.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strUsuario.ForeColor = System.Drawing.Color.White
        Me.strUsuario.Name = "strUsuario"
        Me.strUsuario.Size = New System.Drawing.Size(82, 36)
        Me.strUsuario.Text = "nomeusuario"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        '
        'strMaquina
        '
        Me.strMaquina.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.strMaquina.BackColor = System.Drawing.Color.Transparent
        Me.strMaquina.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strMaquina.ForeColor = System.Drawing.Color.White
        Me.strMaquina.Name = "strMaquina"
        Me.strMaquina.Size = New System.Drawing.Size(78, 36)
        Me.strMaquina.Text = "tipomaquina"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 39)
        '
        'strLocal
        '
        Me.strLocal.BackColor = System.Drawing.Color.Transparent
        Me.strLocal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strLocal.ForeColor = System.Drawing.Color.Yellow
        Me.strLocal.Name = "strLocal"
        Me.strLocal.Size = New System.Drawing.Size(107, 36)
        Me.strLocal.Text = "SISTEMA LOCAL"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.lblNomeCliente, Me.lblDataCadastro, Me.ToolStripSeparator3, Me.lblOperacao, Me.ToolStripSeparator2, Me.lblRamo, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 39)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.CalculadoraTopo
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(34, 36)
        Me.ToolStripButton1.Text = "Calculadora do Windows"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'lblNomeCliente
        '
        Me.lblNomeCliente.BackColor = System.Drawing.Color.Transparent
        Me.lblNomeCliente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeCliente.ForeColor = System.Drawing.Color.White
        Me.lblNomeCliente.Name = "lblNomeCliente"
        Me.lblNomeCliente.Size = New System.Drawing.Size(110, 36)
        Me.lblNomeCliente.Text = "Nome_do_Cliente"
        '
        'lblDataCadastro
        '
        Me.lblDataCadastro.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblDataCadastro.BackColor = System.Drawing.Color.Transparent
        Me.lblDataCadastro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataCadastro.ForeColor = System.Drawing.Color.White
        Me.lblDataCadastro.Name = "lblDataCadastro"
        Me.lblDataCadastro.Size = New System.Drawing.Size(94, 36)
        Me.lblDataCadastro.Text = "Data_Cadastro"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'lblOperacao
        '
        Me.lblOperacao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblOperacao.BackColor = System.Drawing.Color.Transparent
        Me.lblOperacao.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperacao.ForeColor = System.Drawing.Color.White
        Me.lblOperacao.Name = "lblOperacao"
        Me.lblOperacao.Size = New System.Drawing.Size(64, 36)
        Me.lblOperacao.Text = "Operação"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'lblRamo
        '
        Me.lblRamo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblRamo.BackColor = System.Drawing.Color.Transparent
        Me.lblRamo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRamo.ForeColor = System.Drawing.Color.White
        Me.lblRamo.Name = "lblRamo"
        Me.lblRamo.Size = New System.Drawing.Size(42, 36)
        Me.lblRamo.Text = "Ramo"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'apoiooperacaopropostaBindingSource
        '
        Me.apoiooperacaopropostaBindingSource.DataMember = "apoiooperacaoproposta"
        Me.apoiooperacaopropostaBindingSource.DataSource = Me.DsetApoio
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        '
        'LabelControl160
        '
        Me.LabelControl160.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl160.Appearance.Options.UseFont = True
        Me.LabelControl160.Location = New System.Drawing.Point(392, 3)
        Me.LabelControl160.Name = "LabelControl160"
        Me.LabelControl160.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl160.TabIndex = 21
        Me.LabelControl160.Text = "Observações"
        '
        'LabelControl161
        '
        Me.LabelControl161.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl161.Appearance.Options.UseFont = True
        Me.LabelControl161.Location = New System.Drawing.Point(334, 3)
        Me.LabelControl161.Name = "LabelControl161"
        Me.LabelControl161.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl161.TabIndex = 17
        Me.LabelControl161.Text = "Validade"
        '
        'LabelControl162
        '
        Me.LabelControl162.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl162.Appearance.Options.UseFont = True
        Me.LabelControl162.Location = New System.Drawing.Point(201, 3)
        Me.LabelControl162.Name = "LabelControl162"
        Me.LabelControl162.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl162.TabIndex = 14
        Me.LabelControl162.Text = "Nº do Cartão"
        '
        'LabelControl163
        '
        Me.LabelControl163.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl163.Appearance.Options.UseFont = True
        Me.LabelControl163.Location = New System.Drawing.Point(5, 3)
        Me.LabelControl163.Name = "LabelControl163"
        Me.LabelControl163.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl163.TabIndex = 13
        Me.LabelControl163.Text = "Bandeira"
        '
        'CoberturasTableAdapter
        '
        Me.CoberturasTableAdapter.ClearBeforeFill = True
        '
        'ApoiooperacaopropostaTableAdapter
        '
        Me.ApoiooperacaopropostaTableAdapter.ClearBeforeFill = True
        '
        'RamosTableAdapter
        '
        Me.RamosTableAdapter.ClearBeforeFill = True
        '
        'GrupospropostaTableAdapter
        '
        Me.GrupospropostaTableAdapter.ClearBeforeFill = True
        '
        'ApoiotipoendossoTableAdapter
        '
        Me.ApoiotipoendossoTableAdapter.ClearBeforeFill = True
        '
        'ApoiotipopropostaTableAdapter
        '
        Me.ApoiotipopropostaTableAdapter.ClearBeforeFill = True
        '
        'SeguradorasTableAdapter
        '
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        '
        'ProdutoresTableAdapter
        '
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        '
        'PropostaTableAdapter
        '
        Me.PropostaTableAdapter.ClearBeforeFill = True
        '
        'ApoiocampossegurocapaTableAdapter
        '
        Me.ApoiocampossegurocapaTableAdapter.ClearBeforeFill = True
        '
        'Campos_capaTableAdapter
        '
        Me.Campos_capaTableAdapter.ClearBeforeFill = True
        '
        'campos_respostasBindingSource
        '
        Me.campos_respostasBindingSource.DataMember = "campos_resposta"
        Me.campos_respostasBindingSource.DataSource = Me.DsetPropostas
        '
        'Campos_respostaTableAdapter
        '
        Me.Campos_respostaTableAdapter.ClearBeforeFill = True
        '
        'CoresTableAdapter
        '
        Me.CoresTableAdapter.ClearBeforeFill = True
        '
        'UsoveiculoTableAdapter
        '
        Me.UsoveiculoTableAdapter.ClearBeforeFill = True
        '
        'CombustivelTableAdapter
        '
        Me.CombustivelTableAdapter.ClearBeforeFill = True
        '
        'ApoiotipofranquiaTableAdapter
        '
        Me.ApoiotipofranquiaTableAdapter.ClearBeforeFill = True
        '
        'ApoiokitgasTableAdapter
        '
        Me.ApoiokitgasTableAdapter.ClearBeforeFill = True
        '
        'ApoiorastreadorTableAdapter
        '
        Me.ApoiorastreadorTableAdapter.ClearBeforeFill = True
        '
        'ApoiolicenciaTableAdapter
        '
        Me.ApoiolicenciaTableAdapter.ClearBeforeFill = True
        '
        'Seg_itensclausulaTableAdapter
        '
        Me.Seg_itensclausulaTableAdapter.ClearBeforeFill = True
        '
        'ClausulasTableAdapter
        '
        Me.ClausulasTableAdapter.ClearBeforeFill = True
        '
        'Seg_itenscondutorTableAdapter
        '
        Me.Seg_itenscondutorTableAdapter.ClearBeforeFill = True
        '
        'PerguntasTableAdapter
        '
        Me.PerguntasTableAdapter.ClearBeforeFill = True
        '
        'questionarioBindingSource
        '
        Me.questionarioBindingSource.DataMember = "questionario"
        Me.questionarioBindingSource.DataSource = Me.DsetAuto
        '
        'QuestionarioTableAdapter
        '
        Me.QuestionarioTableAdapter.ClearBeforeFill = True
        '
        'perfilBindingSource
        '
        Me.perfilBindingSource.DataMember = "perfil"
        Me.perfilBindingSource.DataSource = Me.DsetAuto
        '
        'PerfilTableAdapter
        '
        Me.PerfilTableAdapter.ClearBeforeFill = True
        '
        'respostasBindingSource
        '
        Me.respostasBindingSource.DataMember = "resposta"
        Me.respostasBindingSource.DataSource = Me.DsetAuto
        '
        'RespostaTableAdapter
        '
        Me.RespostaTableAdapter.ClearBeforeFill = True
        '
        'AcessoriosTableAdapter
        '
        Me.AcessoriosTableAdapter.ClearBeforeFill = True
        '
        'TodosacessoriosTableAdapter
        '
        Me.TodosacessoriosTableAdapter.ClearBeforeFill = True
        '
        'ApoiocamposseguroitemTableAdapter
        '
        Me.ApoiocamposseguroitemTableAdapter.ClearBeforeFill = True
        '
        'campositemBindingSource
        '
        Me.campositemBindingSource.DataMember = "camposseguroitem"
        Me.campositemBindingSource.DataSource = Me.DsetPropostas
        '
        'CamposseguroitemTableAdapter
        '
        Me.CamposseguroitemTableAdapter.ClearBeforeFill = True
        '
        'campos_respostaitemBindingSource
        '
        Me.campos_respostaitemBindingSource.DataMember = "campos_resposta_item"
        Me.campos_respostaitemBindingSource.DataSource = Me.DsetPropostas
        '
        'Campos_resposta_itemTableAdapter
        '
        Me.Campos_resposta_itemTableAdapter.ClearBeforeFill = True
        '
        'frmPropostaAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.MinimumSize = New System.Drawing.Size(790, 580)
        Me.Name = "frmPropostaAuto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Proposta Auto"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropostasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetPropostas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupospropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.chkEmitido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEndosso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEndosso.ResumeLayout(False)
        Me.fraEndosso.PerformLayout()
        CType(Me.txtEndosso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMotivoEndosso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiotipoendossoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtProposta.Properties, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
