Partial Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(141, 26)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(121, 14)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Coberturas Disponíveis"
        '
        'PanelControl18
        '
        Me.PanelControl18.Controls.Add(Me.cmdNovaCobertura)
        Me.PanelControl18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl18.Location = New System.Drawing.Point(0, 505)
        Me.PanelControl18.Name = "PanelControl18"
        Me.PanelControl18.Size = New System.Drawing.Size(267, 46)
        Me.PanelControl18.TabIndex = 5
        '
        'cmdNovaCobertura
        '
        Me.cmdNovaCobertura.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNovaCobertura.Appearance.Options.UseFont = True
        Me.cmdNovaCobertura.Appearance.Options.UseTextOptions = True
        Me.cmdNovaCobertura.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdNovaCobertura.Image = My.Resources.Resources.Incluir25
        Me.cmdNovaCobertura.Location = New System.Drawing.Point(5, 5)
        Me.cmdNovaCobertura.Name = "cmdNovaCobertura"
        Me.cmdNovaCobertura.Size = New System.Drawing.Size(79, 35)
        Me.cmdNovaCobertura.TabIndex = 2
        Me.cmdNovaCobertura.Text = "Nova Cobertura"
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Controls.Add(Me.SplitContainerControl3)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage11.Text = "Cláusulas"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GridControl5)
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.PanelControl10)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.GridControl6)
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.PanelControl11)
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.PanelControl19)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(706, 555)
        Me.SplitContainerControl3.SplitterPosition = 271
        Me.SplitContainerControl3.TabIndex = 2
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.SegitensautosegitensclausulaBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 46)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit2})
        Me.GridControl5.Size = New System.Drawing.Size(425, 505)
        Me.GridControl5.TabIndex = 0
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'SegitensautosegitensclausulaBindingSource
        '
        Me.SegitensautosegitensclausulaBindingSource.DataMember = "seg_itensauto_seg_itensclausula"
        Me.SegitensautosegitensclausulaBindingSource.DataSource = Me.SegitensautoBindingSource
        '
        'GridView5
        '
        Me.GridView5.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView5.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView5.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView5.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView5.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView5.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView5.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView5.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView5.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView5.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView5.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView5.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView5.Appearance.Empty.Options.UseBackColor = True
        Me.GridView5.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView5.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView5.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView5.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView5.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView5.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView5.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView5.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView5.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView5.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView5.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView5.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView5.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView5.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView5.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView5.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView5.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView5.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView5.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView5.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView5.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView5.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView5.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView5.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView5.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView5.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView5.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView5.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView5.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView5.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView5.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView5.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView5.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView5.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView5.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView5.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView5.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView5.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView5.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView5.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView5.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView5.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView5.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView5.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView5.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView5.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView5.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView5.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView5.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView5.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView5.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView5.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView5.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView5.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView5.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView5.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView5.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView5.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView5.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView5.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView5.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView5.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView5.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView5.Appearance.Preview.Options.UseBackColor = True
        Me.GridView5.Appearance.Preview.Options.UseForeColor = True
        Me.GridView5.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView5.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.Row.Options.UseBackColor = True
        Me.GridView5.Appearance.Row.Options.UseForeColor = True
        Me.GridView5.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView5.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView5.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView5.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView5.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView5.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView5.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView5.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView5.ColumnPanelRowHeight = 40
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescr3, Me.colchaveclausula})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsCustomization.AllowRowSizing = True
        Me.GridView5.OptionsMenu.EnableColumnMenu = False
        Me.GridView5.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView5.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView5.OptionsView.EnableAppearanceOddRow = True
        Me.GridView5.OptionsView.RowAutoHeight = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'coldescr3
        '
        Me.coldescr3.Caption = "Descrição"
        Me.coldescr3.FieldName = "descr"
        Me.coldescr3.Name = "coldescr3"
        Me.coldescr3.OptionsColumn.AllowEdit = False
        Me.coldescr3.OptionsColumn.AllowFocus = False
        Me.coldescr3.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescr3.OptionsColumn.AllowMove = False
        Me.coldescr3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescr3.OptionsFilter.AllowAutoFilter = False
        Me.coldescr3.OptionsFilter.AllowFilter = False
        Me.coldescr3.Visible = True
        Me.coldescr3.VisibleIndex = 0
        '
        'colchaveclausula
        '
        Me.colchaveclausula.Caption = "chaveclausula"
        Me.colchaveclausula.FieldName = "chaveclausula"
        Me.colchaveclausula.Name = "colchaveclausula"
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
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.cmdExcluirClausula)
        Me.PanelControl10.Controls.Add(Me.LabelControl24)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(425, 46)
        Me.PanelControl10.TabIndex = 3
        '
        'cmdExcluirClausula
        '
        Me.cmdExcluirClausula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluirClausula.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcluirClausula.Appearance.Options.UseFont = True
        Me.cmdExcluirClausula.Appearance.Options.UseTextOptions = True
        Me.cmdExcluirClausula.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdExcluirClausula.Image = My.Resources.Resources.Cancela24
        Me.cmdExcluirClausula.Location = New System.Drawing.Point(341, 5)
        Me.cmdExcluirClausula.Name = "cmdExcluirClausula"
        Me.cmdExcluirClausula.Size = New System.Drawing.Size(79, 35)
        Me.cmdExcluirClausula.TabIndex = 1
        Me.cmdExcluirClausula.Text = "Excluir Cláusula"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(5, 26)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(116, 14)
        Me.LabelControl24.TabIndex = 2
        Me.LabelControl24.Text = "Cláusulas Contratadas"
        '
        'GridControl6
        '
        Me.GridControl6.DataSource = Me.ClausulasBindingSource
        Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl6.Location = New System.Drawing.Point(0, 46)
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Size = New System.Drawing.Size(267, 459)
        Me.GridControl6.TabIndex = 0
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'ClausulasBindingSource
        '
        Me.ClausulasBindingSource.DataMember = "clausulas"
        Me.ClausulasBindingSource.DataSource = Me.DsetCadastro
        '
        'GridView6
        '
        Me.GridView6.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView6.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView6.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView6.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView6.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView6.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView6.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView6.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView6.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView6.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView6.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView6.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView6.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView6.Appearance.Empty.Options.UseBackColor = True
        Me.GridView6.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView6.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView6.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView6.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView6.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView6.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView6.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView6.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView6.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView6.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView6.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView6.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView6.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView6.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView6.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView6.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView6.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView6.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView6.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView6.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView6.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView6.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView6.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView6.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView6.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView6.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView6.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView6.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView6.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView6.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView6.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView6.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView6.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView6.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView6.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView6.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView6.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView6.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView6.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView6.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView6.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView6.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView6.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView6.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView6.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView6.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView6.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView6.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView6.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView6.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView6.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView6.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView6.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView6.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView6.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView6.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView6.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView6.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView6.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView6.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView6.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView6.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView6.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView6.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView6.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView6.Appearance.Preview.Options.UseBackColor = True
        Me.GridView6.Appearance.Preview.Options.UseForeColor = True
        Me.GridView6.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView6.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.Row.Options.UseBackColor = True
        Me.GridView6.Appearance.Row.Options.UseForeColor = True
        Me.GridView6.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView6.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView6.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView6.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView6.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView6.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView6.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView6.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView6.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7})
        Me.GridView6.GridControl = Me.GridControl6
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView6.OptionsView.EnableAppearanceOddRow = True
        Me.GridView6.OptionsView.ShowAutoFilterRow = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Descrição"
        Me.GridColumn7.FieldName = "descr"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.cmdIncluiClausula)
        Me.PanelControl11.Controls.Add(Me.LabelControl25)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(267, 46)
        Me.PanelControl11.TabIndex = 4
        '
        'cmdIncluiClausula
        '
        Me.cmdIncluiClausula.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluiClausula.Appearance.Options.UseFont = True
        Me.cmdIncluiClausula.Appearance.Options.UseTextOptions = True
        Me.cmdIncluiClausula.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluiClausula.Image = My.Resources.Resources.i086
        Me.cmdIncluiClausula.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluiClausula.Name = "cmdIncluiClausula"
        Me.cmdIncluiClausula.Size = New System.Drawing.Size(79, 35)
        Me.cmdIncluiClausula.TabIndex = 1
        Me.cmdIncluiClausula.Text = "Contratar Cláusula"
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl25.Location = New System.Drawing.Point(153, 26)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(109, 14)
        Me.LabelControl25.TabIndex = 3
        Me.LabelControl25.Text = "Cláusulas Disponíveis"
        '
        'PanelControl19
        '
        Me.PanelControl19.Controls.Add(Me.cmdNovaClausula)
        Me.PanelControl19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl19.Location = New System.Drawing.Point(0, 505)
        Me.PanelControl19.Name = "PanelControl19"
        Me.PanelControl19.Size = New System.Drawing.Size(267, 46)
        Me.PanelControl19.TabIndex = 6
        '
        'cmdNovaClausula
        '
        Me.cmdNovaClausula.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNovaClausula.Appearance.Options.UseFont = True
        Me.cmdNovaClausula.Appearance.Options.UseTextOptions = True
        Me.cmdNovaClausula.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdNovaClausula.Image = My.Resources.Resources.Incluir25
        Me.cmdNovaClausula.Location = New System.Drawing.Point(5, 5)
        Me.cmdNovaClausula.Name = "cmdNovaClausula"
        Me.cmdNovaClausula.Size = New System.Drawing.Size(79, 35)
        Me.cmdNovaClausula.TabIndex = 2
        Me.cmdNovaClausula.Text = "Nova Cláusula"
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Controls.Add(Me.GridControl7)
        Me.XtraTabPage12.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage12.Text = "Condutores"
        '
        'GridControl7
        '
        Me.GridControl7.DataSource = Me.SegitensautosegitenscondutorBindingSource
        Me.GridControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl7.Location = New System.Drawing.Point(0, 46)
        Me.GridControl7.MainView = Me.GridView7
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.Size = New System.Drawing.Size(706, 509)
        Me.GridControl7.TabIndex = 1
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'SegitensautosegitenscondutorBindingSource
        '
        Me.SegitensautosegitenscondutorBindingSource.DataMember = "seg_itensauto_seg_itenscondutor"
        Me.SegitensautosegitenscondutorBindingSource.DataSource = Me.SegitensautoBindingSource
        '
        'GridView7
        '
        Me.GridView7.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView7.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView7.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView7.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView7.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView7.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView7.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView7.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView7.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView7.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView7.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView7.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView7.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView7.Appearance.Empty.Options.UseBackColor = True
        Me.GridView7.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView7.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView7.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView7.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView7.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView7.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView7.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView7.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView7.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView7.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView7.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView7.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView7.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView7.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView7.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView7.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView7.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView7.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView7.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView7.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView7.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView7.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView7.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView7.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView7.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView7.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView7.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView7.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView7.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView7.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView7.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView7.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView7.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView7.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView7.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView7.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView7.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView7.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView7.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView7.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView7.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView7.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView7.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView7.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView7.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView7.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView7.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView7.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView7.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView7.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView7.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView7.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView7.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView7.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView7.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView7.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView7.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView7.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView7.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView7.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView7.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView7.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView7.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView7.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView7.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView7.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView7.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView7.Appearance.Preview.Options.UseBackColor = True
        Me.GridView7.Appearance.Preview.Options.UseForeColor = True
        Me.GridView7.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView7.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView7.Appearance.Row.Options.UseBackColor = True
        Me.GridView7.Appearance.Row.Options.UseForeColor = True
        Me.GridView7.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView7.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView7.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView7.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView7.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView7.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView7.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView7.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView7.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao_apoiorelacao, Me.colnome, Me.colcpf, Me.colrg, Me.colnascimento, Me.colsexo, Me.coldescricao_apoioecivil, Me.colnumerocnh, Me.colvalidadecnh, Me.colcategoriacnh, Me.colprimeiracnh, Me.colemail, Me.GridColumn4})
        Me.GridView7.GridControl = Me.GridControl7
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView7.OptionsView.EnableAppearanceOddRow = True
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'coldescricao_apoiorelacao
        '
        Me.coldescricao_apoiorelacao.Caption = "Relação"
        Me.coldescricao_apoiorelacao.FieldName = "descricao_apoiorelacao"
        Me.coldescricao_apoiorelacao.Name = "coldescricao_apoiorelacao"
        Me.coldescricao_apoiorelacao.OptionsColumn.AllowEdit = False
        Me.coldescricao_apoiorelacao.OptionsColumn.AllowFocus = False
        Me.coldescricao_apoiorelacao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao_apoiorelacao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao_apoiorelacao.OptionsFilter.AllowFilter = False
        Me.coldescricao_apoiorelacao.Visible = True
        Me.coldescricao_apoiorelacao.VisibleIndex = 0
        Me.coldescricao_apoiorelacao.Width = 91
        '
        'colnome
        '
        Me.colnome.Caption = "Nome"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colnome.OptionsFilter.AllowAutoFilter = False
        Me.colnome.OptionsFilter.AllowFilter = False
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 1
        Me.colnome.Width = 370
        '
        'colcpf
        '
        Me.colcpf.Caption = "CPF"
        Me.colcpf.FieldName = "cpf"
        Me.colcpf.Name = "colcpf"
        Me.colcpf.OptionsColumn.AllowEdit = False
        Me.colcpf.OptionsColumn.AllowFocus = False
        Me.colcpf.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcpf.OptionsFilter.AllowAutoFilter = False
        Me.colcpf.OptionsFilter.AllowFilter = False
        Me.colcpf.Visible = True
        Me.colcpf.VisibleIndex = 2
        Me.colcpf.Width = 121
        '
        'colrg
        '
        Me.colrg.Caption = "RG"
        Me.colrg.FieldName = "rg"
        Me.colrg.Name = "colrg"
        Me.colrg.OptionsColumn.AllowEdit = False
        Me.colrg.OptionsColumn.AllowFocus = False
        Me.colrg.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colrg.OptionsFilter.AllowAutoFilter = False
        Me.colrg.OptionsFilter.AllowFilter = False
        Me.colrg.Width = 96
        '
        'colnascimento
        '
        Me.colnascimento.AppearanceCell.Options.UseTextOptions = True
        Me.colnascimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnascimento.AppearanceHeader.Options.UseTextOptions = True
        Me.colnascimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnascimento.Caption = "Nascimento"
        Me.colnascimento.FieldName = "nascimento"
        Me.colnascimento.Name = "colnascimento"
        Me.colnascimento.OptionsColumn.AllowEdit = False
        Me.colnascimento.OptionsColumn.AllowFocus = False
        Me.colnascimento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colnascimento.OptionsFilter.AllowAutoFilter = False
        Me.colnascimento.OptionsFilter.AllowFilter = False
        Me.colnascimento.Visible = True
        Me.colnascimento.VisibleIndex = 3
        Me.colnascimento.Width = 103
        '
        'colsexo
        '
        Me.colsexo.AppearanceCell.Options.UseTextOptions = True
        Me.colsexo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsexo.AppearanceHeader.Options.UseTextOptions = True
        Me.colsexo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsexo.Caption = "Sexo"
        Me.colsexo.FieldName = "sexo"
        Me.colsexo.Name = "colsexo"
        Me.colsexo.OptionsColumn.AllowEdit = False
        Me.colsexo.OptionsColumn.AllowFocus = False
        Me.colsexo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colsexo.OptionsFilter.AllowAutoFilter = False
        Me.colsexo.OptionsFilter.AllowFilter = False
        Me.colsexo.Width = 39
        '
        'coldescricao_apoioecivil
        '
        Me.coldescricao_apoioecivil.Caption = "E.Civil"
        Me.coldescricao_apoioecivil.FieldName = "descricao_apoioecivil"
        Me.coldescricao_apoioecivil.Name = "coldescricao_apoioecivil"
        Me.coldescricao_apoioecivil.OptionsColumn.AllowEdit = False
        Me.coldescricao_apoioecivil.OptionsColumn.AllowFocus = False
        Me.coldescricao_apoioecivil.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao_apoioecivil.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao_apoioecivil.OptionsFilter.AllowFilter = False
        Me.coldescricao_apoioecivil.Width = 96
        '
        'colnumerocnh
        '
        Me.colnumerocnh.Caption = "CNH"
        Me.colnumerocnh.FieldName = "numerocnh"
        Me.colnumerocnh.Name = "colnumerocnh"
        Me.colnumerocnh.OptionsColumn.AllowEdit = False
        Me.colnumerocnh.OptionsColumn.AllowFocus = False
        Me.colnumerocnh.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colnumerocnh.OptionsFilter.AllowAutoFilter = False
        Me.colnumerocnh.OptionsFilter.AllowFilter = False
        '
        'colvalidadecnh
        '
        Me.colvalidadecnh.AppearanceCell.Options.UseTextOptions = True
        Me.colvalidadecnh.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalidadecnh.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalidadecnh.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvalidadecnh.Caption = "Validade CNH"
        Me.colvalidadecnh.FieldName = "validadecnh"
        Me.colvalidadecnh.Name = "colvalidadecnh"
        Me.colvalidadecnh.OptionsColumn.AllowEdit = False
        Me.colvalidadecnh.OptionsColumn.AllowFocus = False
        Me.colvalidadecnh.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalidadecnh.OptionsFilter.AllowAutoFilter = False
        Me.colvalidadecnh.OptionsFilter.AllowFilter = False
        '
        'colcategoriacnh
        '
        Me.colcategoriacnh.AppearanceCell.Options.UseTextOptions = True
        Me.colcategoriacnh.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcategoriacnh.AppearanceHeader.Options.UseTextOptions = True
        Me.colcategoriacnh.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcategoriacnh.Caption = "Categoria CNH"
        Me.colcategoriacnh.FieldName = "categoriacnh"
        Me.colcategoriacnh.Name = "colcategoriacnh"
    End Sub

End Class
