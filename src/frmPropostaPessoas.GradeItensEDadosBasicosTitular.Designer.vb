Partial Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        '
        'GridView1
        '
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescr, Me.GridColumn4})
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.White
        StyleFormatCondition2.Appearance.Options.HighPriority = True
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.GridColumn4
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "I"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'coldescr
        '
        Me.coldescr.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.coldescr.AppearanceCell.Options.UseFont = True
        Me.coldescr.AppearanceCell.Options.UseTextOptions = True
        Me.coldescr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescr.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.coldescr.AppearanceHeader.Options.UseFont = True
        Me.coldescr.Caption = "Nome do Titular"
        Me.coldescr.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescr.FieldName = "titular"
        Me.coldescr.Name = "coldescr"
        Me.coldescr.OptionsColumn.AllowEdit = False
        Me.coldescr.OptionsColumn.AllowFocus = False
        Me.coldescr.SummaryItem.DisplayFormat = "Total de Itens: {0:n0}"
        Me.coldescr.SummaryItem.FieldName = "descr"
        Me.coldescr.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.coldescr.Visible = True
        Me.coldescr.VisibleIndex = 0
        Me.coldescr.Width = 214
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.pnlBotoesItem)
        Me.PanelControl1.Controls.Add(Me.PanelControl17)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 540)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(270, 46)
        Me.PanelControl1.TabIndex = 1
        '
        'pnlBotoesItem
        '
        Me.pnlBotoesItem.Controls.Add(Me.cmdExcluirItem)
        Me.pnlBotoesItem.Controls.Add(Me.cmdIncluirItem)
        Me.pnlBotoesItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBotoesItem.Location = New System.Drawing.Point(81, 2)
        Me.pnlBotoesItem.Name = "pnlBotoesItem"
        Me.pnlBotoesItem.Size = New System.Drawing.Size(187, 42)
        Me.pnlBotoesItem.TabIndex = 21
        '
        'cmdExcluirItem
        '
        Me.cmdExcluirItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluirItem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcluirItem.Appearance.Options.UseFont = True
        Me.cmdExcluirItem.Appearance.Options.UseTextOptions = True
        Me.cmdExcluirItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdExcluirItem.Image = My.Resources.Resources.Lixeira25
        Me.cmdExcluirItem.Location = New System.Drawing.Point(97, 4)
        Me.cmdExcluirItem.Name = "cmdExcluirItem"
        Me.cmdExcluirItem.Size = New System.Drawing.Size(87, 35)
        Me.cmdExcluirItem.TabIndex = 4
        Me.cmdExcluirItem.Text = "Excluir Item"
        '
        'cmdIncluirItem
        '
        Me.cmdIncluirItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluirItem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluirItem.Appearance.Options.UseFont = True
        Me.cmdIncluirItem.Appearance.Options.UseTextOptions = True
        Me.cmdIncluirItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluirItem.Image = My.Resources.Resources.Incluir25
        Me.cmdIncluirItem.Location = New System.Drawing.Point(6, 4)
        Me.cmdIncluirItem.Name = "cmdIncluirItem"
        Me.cmdIncluirItem.Size = New System.Drawing.Size(87, 35)
        Me.cmdIncluirItem.TabIndex = 3
        Me.cmdIncluirItem.Text = "Incluir Item"
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.optFrota)
        Me.PanelControl17.Controls.Add(Me.optIndividual)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl17.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(79, 42)
        Me.PanelControl17.TabIndex = 20
        '
        'optFrota
        '
        Me.optFrota.AutoSize = True
        Me.optFrota.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFrota.Location = New System.Drawing.Point(5, 21)
        Me.optFrota.Name = "optFrota"
        Me.optFrota.Size = New System.Drawing.Size(64, 17)
        Me.optFrota.TabIndex = 1
        Me.optFrota.Text = "Coletivo"
        Me.optFrota.UseVisualStyleBackColor = True
        '
        'optIndividual
        '
        Me.optIndividual.AutoSize = True
        Me.optIndividual.Checked = True
        Me.optIndividual.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIndividual.Location = New System.Drawing.Point(5, 3)
        Me.optIndividual.Name = "optIndividual"
        Me.optIndividual.Size = New System.Drawing.Size(71, 17)
        Me.optIndividual.TabIndex = 0
        Me.optIndividual.TabStop = True
        Me.optIndividual.Text = "Individual"
        Me.optIndividual.UseVisualStyleBackColor = True
        '
        'tabItens
        '
        Me.tabItens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabItens.Location = New System.Drawing.Point(0, 0)
        Me.tabItens.Name = "tabItens"
        Me.tabItens.SelectedTabPage = Me.XtraTabPage9
        Me.tabItens.Size = New System.Drawing.Size(715, 586)
        Me.tabItens.TabIndex = 1
        Me.tabItens.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage7, Me.XtraTabPage15})
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.AutoScroll = True
        Me.XtraTabPage9.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage9.Controls.Add(Me.fraExclusao)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage9.Text = "Dados Básicos"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.MemoEdit1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 218)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(706, 337)
        Me.GroupControl3.TabIndex = 165
        Me.GroupControl3.Text = "Observações do Titular"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitenspessoasBindingSource, "obsitem", True))
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit1.EnterMoveNextControl = True
        Me.MemoEdit1.Location = New System.Drawing.Point(2, 20)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.MemoEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MemoEdit1.Size = New System.Drawing.Size(702, 315)
        Me.MemoEdit1.TabIndex = 166
        '
        'fraExclusao
        '
        Me.fraExclusao.Controls.Add(Me.GroupControl21)
        Me.fraExclusao.Controls.Add(Me.GroupControl22)
        Me.fraExclusao.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraExclusao.Location = New System.Drawing.Point(0, 164)
        Me.fraExclusao.Name = "fraExclusao"
        Me.fraExclusao.Size = New System.Drawing.Size(706, 54)
        Me.fraExclusao.TabIndex = 160
        '
        'GroupControl21
        '
        Me.GroupControl21.Controls.Add(Me.DateEdit4)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(112, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl21.TabIndex = 163
        Me.GroupControl21.Text = "Final de Vigência"
        '
        'DateEdit4
        '
        Me.DateEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitenspessoasBindingSource, "dtfinalvig", True))
        Me.DateEdit4.EditValue = Nothing
        Me.DateEdit4.EnterMoveNextControl = True
        Me.DateEdit4.Location = New System.Drawing.Point(6, 23)
        Me.DateEdit4.Name = "DateEdit4"
        Me.DateEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit4.Properties.Appearance.Options.UseFont = True
        Me.DateEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DateEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DateEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit4.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateEdit4.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.DateEdit4.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit4.Size = New System.Drawing.Size(97, 20)
        Me.DateEdit4.TabIndex = 164
        '
        'GroupControl22
        '
        Me.GroupControl22.Controls.Add(Me.dteExclusao)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl22.TabIndex = 161
        Me.GroupControl22.Text = "Data da Exclusão"
        '
        'dteExclusao
        '
        Me.dteExclusao.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitenspessoasBindingSource, "dtexclusao", True))
        Me.dteExclusao.EditValue = Nothing
        Me.dteExclusao.EnterMoveNextControl = True
        Me.dteExclusao.Location = New System.Drawing.Point(5, 23)
        Me.dteExclusao.Name = "dteExclusao"
        Me.dteExclusao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteExclusao.Properties.Appearance.Options.UseFont = True
        Me.dteExclusao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteExclusao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteExclusao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteExclusao.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteExclusao.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.dteExclusao.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dteExclusao.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteExclusao.Size = New System.Drawing.Size(97, 20)
        Me.dteExclusao.TabIndex = 162
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl18)
        Me.PanelControl6.Controls.Add(Me.cmdTitularSegurado)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Controls.Add(Me.GroupControl16)
        Me.PanelControl6.Controls.Add(Me.GroupControl10)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 110)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(706, 54)
        Me.PanelControl6.TabIndex = 151
        '
        'GroupControl18
        '
        Me.GroupControl18.Controls.Add(Me.TextEdit3)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(381, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(160, 50)
        Me.GroupControl18.TabIndex = 158
        Me.GroupControl18.Text = "C.I."
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitenspessoasBindingSource, "ci", True))
        Me.TextEdit3.EnterMoveNextControl = True
        Me.TextEdit3.Location = New System.Drawing.Point(5, 24)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit3.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit3.Properties.Mask.EditMask = "\p{Lu}\p{Lu}\p{Lu}-\d\d\d\d"
        Me.TextEdit3.Properties.MaxLength = 20
        Me.TextEdit3.Size = New System.Drawing.Size(148, 20)
        Me.TextEdit3.TabIndex = 159
        '
        'cmdTitularSegurado
        '
        Me.cmdTitularSegurado.Appearance.Options.UseTextOptions = True
        Me.cmdTitularSegurado.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdTitularSegurado.Image = My.Resources.Resources.Cliente32
        Me.cmdTitularSegurado.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdTitularSegurado.Location = New System.Drawing.Point(547, 5)
        Me.cmdTitularSegurado.Name = "cmdTitularSegurado"
        Me.cmdTitularSegurado.Size = New System.Drawing.Size(95, 43)
        Me.cmdTitularSegurado.TabIndex = 202
        Me.cmdTitularSegurado.Text = "Próprio Segurado"
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.cmbStatus)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(222, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(159, 50)
        Me.GroupControl17.TabIndex = 156
        Me.GroupControl17.Text = "Status do Titular"
        '
        'cmbStatus
        '
        Me.cmbStatus.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitenspessoasBindingSource, "status", True))
        Me.cmbStatus.EnterMoveNextControl = True
        Me.cmbStatus.Location = New System.Drawing.Point(5, 23)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStatus.Properties.Appearance.Options.UseFont = True
        Me.cmbStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbStatus.Properties.DataSource = Me.ApoiostatustitularBindingSource
        Me.cmbStatus.Properties.DisplayMember = "descricao"
        Me.cmbStatus.Properties.NullText = ""
        Me.cmbStatus.Properties.ValueMember = "codigo"
        Me.cmbStatus.Size = New System.Drawing.Size(147, 20)
        Me.cmbStatus.TabIndex = 157
        '
        'ApoiostatustitularBindingSource
        '
        Me.ApoiostatustitularBindingSource.DataMember = "apoiostatustitular"
        Me.ApoiostatustitularBindingSource.DataSource = Me.DsetApoio
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.DateEdit2)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(112, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl16.TabIndex = 154
        Me.GroupControl16.Text = "Início de Vigência"
        '
        'DateEdit2
        '
        Me.DateEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitenspessoasBindingSource, "dtiniciovig", True))
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.EnterMoveNextControl = True
        Me.DateEdit2.Location = New System.Drawing.Point(6, 23)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DateEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit2.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateEdit2.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.DateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Size = New System.Drawing.Size(97, 20)
        Me.DateEdit2.TabIndex = 155
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.DateEdit1)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl10.TabIndex = 152
        Me.GroupControl10.Text = "Data da Inclusão"
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitenspessoasBindingSource, "dtinclusao", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.EnterMoveNextControl = True
        Me.DateEdit1.Location = New System.Drawing.Point(5, 23)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DateEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.DateEdit1.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateEdit1.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Size = New System.Drawing.Size(97, 20)
        Me.DateEdit1.TabIndex = 153
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl15)
        Me.PanelControl8.Controls.Add(Me.GroupControl13)
        Me.PanelControl8.Controls.Add(Me.GroupControl14)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(706, 56)
        Me.PanelControl8.TabIndex = 144
        '
        'GroupControl15
        '
        Me.GroupControl15.Controls.Add(Me.txtCPF)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl15.Location = New System.Drawing.Point(541, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(163, 52)
        Me.GroupControl15.TabIndex = 149
        Me.GroupControl15.Text = "CPF"
        '
        'txtCPF
        '
        Me.txtCPF.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitenspessoasBindingSource, "cpftitular", True))
        Me.txtCPF.EditValue = ""
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(6, 23)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.txtCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Size = New System.Drawing.Size(152, 20)
        Me.txtCPF.TabIndex = 150
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.cmbSexo)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(433, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(108, 52)
        Me.GroupControl13.TabIndex = 147
        Me.GroupControl13.Text = "Sexo"
        '
        'cmbSexo
        '
        Me.cmbSexo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitenspessoasBindingSource, "sexo", True))
        Me.cmbSexo.EnterMoveNextControl = True
        Me.cmbSexo.Location = New System.Drawing.Point(5, 23)
        Me.cmbSexo.Name = "cmbSexo"
        Me.cmbSexo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSexo.Properties.Appearance.Options.UseFont = True
        Me.cmbSexo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSexo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbSexo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSexo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Sexo", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbSexo.Properties.DataSource = Me.ApoiosexotitularBindingSource
        Me.cmbSexo.Properties.DisplayMember = "descricao"
        Me.cmbSexo.Properties.NullText = ""
        Me.cmbSexo.Properties.ValueMember = "codigo"
        Me.cmbSexo.Size = New System.Drawing.Size(97, 19)
        Me.cmbSexo.TabIndex = 148
        '
        'ApoiosexotitularBindingSource
        '
        Me.ApoiosexotitularBindingSource.DataMember = "apoiosexotitular"
        Me.ApoiosexotitularBindingSource.DataSource = Me.DsetApoio
        '
        'GroupControl14
        '
        Me.GroupControl14.Controls.Add(Me.TextEdit2)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(431, 52)
        Me.GroupControl14.TabIndex = 145
        Me.GroupControl14.Text = "Nome da Mãe"
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitenspessoasBindingSource, "nomemae", True))
        Me.TextEdit2.EditValue = ""
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(5, 23)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit2.Properties.MaxLength = 60
        Me.TextEdit2.Size = New System.Drawing.Size(420, 20)
        Me.TextEdit2.TabIndex = 146
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl12)
        Me.PanelControl7.Controls.Add(Me.GroupControl11)
        Me.PanelControl7.Controls.Add(Me.GroupControl8)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(706, 54)
        Me.PanelControl7.TabIndex = 137
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.cmbEcivil)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(541, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(163, 50)
        Me.GroupControl12.TabIndex = 142
        Me.GroupControl12.Text = "Estado Civil"
        '
        'cmbEcivil
        '
        Me.cmbEcivil.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitenspessoasBindingSource, "ecivil", True))
        Me.cmbEcivil.EnterMoveNextControl = True
        Me.cmbEcivil.Location = New System.Drawing.Point(6, 23)
        Me.cmbEcivil.Name = "cmbEcivil"
        Me.cmbEcivil.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbEcivil.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbEcivil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEcivil.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estado Civil", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbEcivil.Properties.DataSource = Me.ApoioecivilBindingSource
        Me.cmbEcivil.Properties.DisplayMember = "descricao"
        Me.cmbEcivil.Properties.NullText = ""
        Me.cmbEcivil.Properties.ValueMember = "codigo"
        Me.cmbEcivil.Size = New System.Drawing.Size(152, 20)
        Me.cmbEcivil.TabIndex = 143
        '
        'ApoioecivilBindingSource
        '
        Me.ApoioecivilBindingSource.DataMember = "apoioecivil"
        Me.ApoioecivilBindingSource.DataSource = Me.DsetApoio
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.dteNascimento)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(433, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(108, 50)
        Me.GroupControl11.TabIndex = 140
        Me.GroupControl11.Text = "Nascimento"
        '
        'dteNascimento
        '
        Me.dteNascimento.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitenspessoasBindingSource, "nascimento", True))
        Me.dteNascimento.EditValue = Nothing
        Me.dteNascimento.EnterMoveNextControl = True
        Me.dteNascimento.Location = New System.Drawing.Point(5, 23)
        Me.dteNascimento.Name = "dteNascimento"
        Me.dteNascimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteNascimento.Properties.Appearance.Options.UseFont = True
        Me.dteNascimento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteNascimento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteNascimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteNascimento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteNascimento.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.dteNascimento.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dteNascimento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteNascimento.Size = New System.Drawing.Size(97, 20)
        Me.dteNascimento.TabIndex = 141
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.txtTitular)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(431, 50)
        Me.GroupControl8.TabIndex = 138
        Me.GroupControl8.Text = "Nome do Titular"
        '
        'txtTitular
        '
        Me.txtTitular.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitenspessoasBindingSource, "titular", True))
        Me.txtTitular.EditValue = ""
        Me.txtTitular.EnterMoveNextControl = True
        Me.txtTitular.Location = New System.Drawing.Point(5, 23)
        Me.txtTitular.Name = "txtTitular"
        Me.txtTitular.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtTitular.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTitular.Properties.MaxLength = 60
        Me.txtTitular.Size = New System.Drawing.Size(420, 20)
        Me.txtTitular.TabIndex = 139
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage10.Text = "Coberturas"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.PanelControl3)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GridControl3)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.PanelControl4)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.PanelControl18)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(706, 555)
        Me.SplitContainerControl2.SplitterPosition = 271
        Me.SplitContainerControl2.TabIndex = 1
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.SegitenspessoassegitenscoberturaBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 46)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
    End Sub

End Class
