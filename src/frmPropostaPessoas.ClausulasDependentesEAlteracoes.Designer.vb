Partial Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        '
        'GridView6
        '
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
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GridControl7)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage4.Text = "Dependentes"
        '
        'GridControl7
        '
        Me.GridControl7.DataSource = Me.SegitenspessoassegdependentesBindingSource
        Me.GridControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl7.Location = New System.Drawing.Point(0, 46)
        Me.GridControl7.MainView = Me.GridView7
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemCalcEdit3})
        Me.GridControl7.Size = New System.Drawing.Size(706, 509)
        Me.GridControl7.TabIndex = 0
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'SegitenspessoassegdependentesBindingSource
        '
        Me.SegitenspessoassegdependentesBindingSource.DataMember = "seg_itenspessoas_seg_dependentes"
        Me.SegitenspessoassegdependentesBindingSource.DataSource = Me.SegitenspessoasBindingSource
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
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colrelacao, Me.coldependente, Me.colnascimento, Me.colsexo, Me.colstatus, Me.colvalor, Me.colecivil, Me.coldtinclusao, Me.coldtiniciovig, Me.coldtexclusao, Me.coldtfinalvig, Me.colnomemae, Me.GridColumn6})
        StyleFormatCondition3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StyleFormatCondition3.Appearance.ForeColor = System.Drawing.Color.White
        StyleFormatCondition3.Appearance.Options.HighPriority = True
        StyleFormatCondition3.Appearance.Options.UseBackColor = True
        StyleFormatCondition3.Appearance.Options.UseForeColor = True
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.colstatus
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "I"
        Me.GridView7.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition3})
        Me.GridView7.GridControl = Me.GridControl7
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView7.OptionsView.EnableAppearanceOddRow = True
        Me.GridView7.OptionsView.ShowFooter = True
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'colrelacao
        '
        Me.colrelacao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colrelacao.AppearanceHeader.Options.UseFont = True
        Me.colrelacao.Caption = "Relação"
        Me.colrelacao.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colrelacao.FieldName = "relacao"
        Me.colrelacao.Name = "colrelacao"
        Me.colrelacao.OptionsColumn.AllowEdit = False
        Me.colrelacao.OptionsColumn.AllowFocus = False
        Me.colrelacao.Visible = True
        Me.colrelacao.VisibleIndex = 0
        Me.colrelacao.Width = 80
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Relação", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ApoiorelacaoBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "codigo"
        '
        'ApoiorelacaoBindingSource
        '
        Me.ApoiorelacaoBindingSource.DataMember = "apoiorelacao"
        Me.ApoiorelacaoBindingSource.DataSource = Me.DsetApoio
        '
        'coldependente
        '
        Me.coldependente.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldependente.AppearanceHeader.Options.UseFont = True
        Me.coldependente.Caption = "Dependente"
        Me.coldependente.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.coldependente.FieldName = "dependente"
        Me.coldependente.Name = "coldependente"
        Me.coldependente.OptionsColumn.AllowEdit = False
        Me.coldependente.OptionsColumn.AllowFocus = False
        Me.coldependente.Visible = True
        Me.coldependente.VisibleIndex = 1
        Me.coldependente.Width = 310
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'colnascimento
        '
        Me.colnascimento.AppearanceCell.Options.UseTextOptions = True
        Me.colnascimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnascimento.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnascimento.AppearanceHeader.Options.UseFont = True
        Me.colnascimento.AppearanceHeader.Options.UseTextOptions = True
        Me.colnascimento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnascimento.Caption = "Nascimento"
        Me.colnascimento.DisplayFormat.FormatString = "d"
        Me.colnascimento.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colnascimento.FieldName = "nascimento"
        Me.colnascimento.Name = "colnascimento"
        Me.colnascimento.OptionsColumn.AllowEdit = False
        Me.colnascimento.OptionsColumn.AllowFocus = False
        Me.colnascimento.Visible = True
        Me.colnascimento.VisibleIndex = 2
        Me.colnascimento.Width = 82
        '
        'colsexo
        '
        Me.colsexo.AppearanceCell.Options.UseTextOptions = True
        Me.colsexo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsexo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsexo.AppearanceHeader.Options.UseFont = True
        Me.colsexo.AppearanceHeader.Options.UseTextOptions = True
        Me.colsexo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsexo.Caption = "Sexo"
        Me.colsexo.FieldName = "sexo"
        Me.colsexo.Name = "colsexo"
        Me.colsexo.OptionsColumn.AllowEdit = False
        Me.colsexo.OptionsColumn.AllowFocus = False
        Me.colsexo.Visible = True
        Me.colsexo.VisibleIndex = 3
        Me.colsexo.Width = 59
        '
        'colvalor
        '
        Me.colvalor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvalor.AppearanceHeader.Options.UseFont = True
        Me.colvalor.Caption = "Contribuição"
        Me.colvalor.ColumnEdit = Me.RepositoryItemCalcEdit3
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.OptionsColumn.AllowFocus = False
        Me.colvalor.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colvalor.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 5
        Me.colvalor.Width = 90
        '
        'RepositoryItemCalcEdit3
        '
        Me.RepositoryItemCalcEdit3.AutoHeight = False
        Me.RepositoryItemCalcEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit3.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit3.Name = "RepositoryItemCalcEdit3"
        '
        'colecivil
        '
        Me.colecivil.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colecivil.AppearanceHeader.Options.UseFont = True
        Me.colecivil.Caption = "Estado Civil"
        Me.colecivil.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.colecivil.FieldName = "ecivil"
        Me.colecivil.Name = "colecivil"
        Me.colecivil.OptionsColumn.AllowEdit = False
        Me.colecivil.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estado Civil", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.ApoioecivilBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'coldtinclusao
        '
        Me.coldtinclusao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtinclusao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtinclusao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtinclusao.AppearanceHeader.Options.UseFont = True
        Me.coldtinclusao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtinclusao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtinclusao.Caption = "Data Inclusão"
        Me.coldtinclusao.DisplayFormat.FormatString = "d"
        Me.coldtinclusao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtinclusao.FieldName = "dtinclusao"
        Me.coldtinclusao.Name = "coldtinclusao"
        Me.coldtinclusao.OptionsColumn.AllowEdit = False
        Me.coldtinclusao.OptionsColumn.AllowFocus = False
        '
        'coldtiniciovig
        '
        Me.coldtiniciovig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtiniciovig.AppearanceHeader.Options.UseFont = True
        Me.coldtiniciovig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtiniciovig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtiniciovig.Caption = "Início Vigência"
        Me.coldtiniciovig.DisplayFormat.FormatString = "d"
        Me.coldtiniciovig.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtiniciovig.FieldName = "dtiniciovig"
        Me.coldtiniciovig.Name = "coldtiniciovig"
        Me.coldtiniciovig.OptionsColumn.AllowEdit = False
        Me.coldtiniciovig.OptionsColumn.AllowFocus = False
        '
        'coldtexclusao
        '
        Me.coldtexclusao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtexclusao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtexclusao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtexclusao.AppearanceHeader.Options.UseFont = True
        Me.coldtexclusao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtexclusao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtexclusao.Caption = "Data Exclusão"
        Me.coldtexclusao.DisplayFormat.FormatString = "d"
        Me.coldtexclusao.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtexclusao.FieldName = "dtexclusao"
        Me.coldtexclusao.Name = "coldtexclusao"
        Me.coldtexclusao.OptionsColumn.AllowEdit = False
        Me.coldtexclusao.OptionsColumn.AllowFocus = False
        '
        'coldtfinalvig
        '
        Me.coldtfinalvig.AppearanceCell.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtfinalvig.AppearanceHeader.Options.UseFont = True
        Me.coldtfinalvig.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtfinalvig.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtfinalvig.Caption = "Final Vigência"
        Me.coldtfinalvig.DisplayFormat.FormatString = "d"
        Me.coldtfinalvig.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldtfinalvig.FieldName = "dtfinalvig"
        Me.coldtfinalvig.Name = "coldtfinalvig"
        Me.coldtfinalvig.OptionsColumn.AllowEdit = False
        Me.coldtfinalvig.OptionsColumn.AllowFocus = False
        '
        'colnomemae
        '
        Me.colnomemae.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colnomemae.AppearanceHeader.Options.UseFont = True
        Me.colnomemae.Caption = "Nome da Mãe"
        Me.colnomemae.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colnomemae.FieldName = "nomemae"
        Me.colnomemae.Name = "colnomemae"
        Me.colnomemae.OptionsColumn.AllowEdit = False
        Me.colnomemae.OptionsColumn.AllowFocus = False
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Ordem"
        Me.GridColumn6.FieldName = "ordem"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.cmdCima)
        Me.PanelControl12.Controls.Add(Me.cmdBaixo)
        Me.PanelControl12.Controls.Add(Me.cmdExcluirDep)
        Me.PanelControl12.Controls.Add(Me.cmdAlterarDep)
        Me.PanelControl12.Controls.Add(Me.cmdIncluirDep)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(706, 46)
        Me.PanelControl12.TabIndex = 1
        '
        'cmdCima
        '
        Me.cmdCima.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCima.Image = My.Resources.Resources.CimaPAzul
        Me.cmdCima.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCima.Location = New System.Drawing.Point(638, 10)
        Me.cmdCima.Name = "cmdCima"
        Me.cmdCima.Size = New System.Drawing.Size(30, 30)
        Me.cmdCima.TabIndex = 7
        '
        'cmdBaixo
        '
        Me.cmdBaixo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBaixo.Image = My.Resources.Resources.BaixoPAzul
        Me.cmdBaixo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdBaixo.Location = New System.Drawing.Point(670, 10)
        Me.cmdBaixo.Name = "cmdBaixo"
        Me.cmdBaixo.Size = New System.Drawing.Size(30, 30)
        Me.cmdBaixo.TabIndex = 8
        '
        'cmdExcluirDep
        '
        Me.cmdExcluirDep.Image = My.Resources.Resources.Lixeira25
        Me.cmdExcluirDep.Location = New System.Drawing.Point(151, 5)
        Me.cmdExcluirDep.Name = "cmdExcluirDep"
        Me.cmdExcluirDep.Size = New System.Drawing.Size(72, 37)
        Me.cmdExcluirDep.TabIndex = 2
        Me.cmdExcluirDep.Text = "Excluir"
        '
        'cmdAlterarDep
        '
        Me.cmdAlterarDep.Image = My.Resources.Resources.Alterar25
        Me.cmdAlterarDep.Location = New System.Drawing.Point(77, 5)
        Me.cmdAlterarDep.Name = "cmdAlterarDep"
        Me.cmdAlterarDep.Size = New System.Drawing.Size(72, 37)
        Me.cmdAlterarDep.TabIndex = 1
        Me.cmdAlterarDep.Text = "Alterar"
        '
        'cmdIncluirDep
        '
        Me.cmdIncluirDep.Image = My.Resources.Resources.Incluir25
        Me.cmdIncluirDep.Location = New System.Drawing.Point(3, 5)
        Me.cmdIncluirDep.Name = "cmdIncluirDep"
        Me.cmdIncluirDep.Size = New System.Drawing.Size(72, 37)
        Me.cmdIncluirDep.TabIndex = 0
        Me.cmdIncluirDep.Text = "Incluir"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.GridControl8)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage5.Text = "Alterações"
        '
        'GridControl8
        '
        Me.GridControl8.DataSource = Me.SegitenspessoassegmovimentoBindingSource
        Me.GridControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl8.Location = New System.Drawing.Point(0, 46)
        Me.GridControl8.MainView = Me.GridView8
        Me.GridControl8.Name = "GridControl8"
        Me.GridControl8.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemLookUpEdit6, Me.RepositoryItemCalcEdit4, Me.RepositoryItemMemoEdit4})
        Me.GridControl8.Size = New System.Drawing.Size(706, 509)
        Me.GridControl8.TabIndex = 2
        Me.GridControl8.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'SegitenspessoassegmovimentoBindingSource
        '
        Me.SegitenspessoassegmovimentoBindingSource.DataMember = "seg_itenspessoas_seg_movimento"
        Me.SegitenspessoassegmovimentoBindingSource.DataSource = Me.SegitenspessoasBindingSource
        '
        'GridView8
        '
        Me.GridView8.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView8.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView8.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView8.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView8.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView8.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView8.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView8.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView8.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView8.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView8.Appearance.Empty.Options.UseBackColor = True
        Me.GridView8.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView8.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView8.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView8.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView8.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView8.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView8.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView8.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView8.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView8.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView8.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView8.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView8.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView8.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView8.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView8.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView8.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView8.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView8.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView8.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView8.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView8.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView8.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView8.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView8.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView8.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView8.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView8.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView8.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView8.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView8.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView8.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView8.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView8.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView8.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView8.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView8.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView8.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView8.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView8.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView8.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView8.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView8.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView8.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView8.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView8.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView8.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView8.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView8.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView8.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView8.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView8.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView8.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView8.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView8.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView8.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView8.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView8.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView8.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView8.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView8.Appearance.OddRow.BackColor = System.Drawing.Color.White
    End Sub

End Class
