Partial Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    'NOTA: a procedura a seguire è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'GridView1
        '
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnitem, Me.coldescr, Me.colanofab, Me.colanomod, Me.colplaca, Me.colchassi})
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
        'colnitem
        '
        Me.colnitem.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colnitem.AppearanceCell.Options.UseFont = True
        Me.colnitem.AppearanceCell.Options.UseTextOptions = True
        Me.colnitem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnitem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colnitem.AppearanceHeader.Options.UseFont = True
        Me.colnitem.AppearanceHeader.Options.UseTextOptions = True
        Me.colnitem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnitem.Caption = "Nº"
        Me.colnitem.FieldName = "nitem"
        Me.colnitem.Name = "colnitem"
        Me.colnitem.OptionsColumn.AllowEdit = False
        Me.colnitem.OptionsColumn.AllowFocus = False
        Me.colnitem.Visible = True
        Me.colnitem.VisibleIndex = 0
        Me.colnitem.Width = 33
        '
        'coldescr
        '
        Me.coldescr.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.coldescr.AppearanceCell.Options.UseFont = True
        Me.coldescr.AppearanceCell.Options.UseTextOptions = True
        Me.coldescr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescr.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.coldescr.AppearanceHeader.Options.UseFont = True
        Me.coldescr.Caption = "Descrição"
        Me.coldescr.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescr.FieldName = "descr"
        Me.coldescr.Name = "coldescr"
        Me.coldescr.OptionsColumn.AllowEdit = False
        Me.coldescr.OptionsColumn.AllowFocus = False
        Me.coldescr.SummaryItem.DisplayFormat = "Total de Itens: {0:n0}"
        Me.coldescr.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.coldescr.Visible = True
        Me.coldescr.VisibleIndex = 1
        Me.coldescr.Width = 171
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colanofab
        '
        Me.colanofab.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colanofab.AppearanceCell.Options.UseFont = True
        Me.colanofab.AppearanceCell.Options.UseTextOptions = True
        Me.colanofab.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colanofab.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colanofab.AppearanceHeader.Options.UseFont = True
        Me.colanofab.AppearanceHeader.Options.UseTextOptions = True
        Me.colanofab.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colanofab.Caption = "Fabricação"
        Me.colanofab.FieldName = "anofab"
        Me.colanofab.Name = "colanofab"
        Me.colanofab.OptionsColumn.AllowEdit = False
        Me.colanofab.OptionsColumn.AllowFocus = False
        '
        'colanomod
        '
        Me.colanomod.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colanomod.AppearanceCell.Options.UseFont = True
        Me.colanomod.AppearanceCell.Options.UseTextOptions = True
        Me.colanomod.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colanomod.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colanomod.AppearanceHeader.Options.UseFont = True
        Me.colanomod.AppearanceHeader.Options.UseTextOptions = True
        Me.colanomod.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colanomod.Caption = "Modelo"
        Me.colanomod.FieldName = "anomod"
        Me.colanomod.Name = "colanomod"
        Me.colanomod.OptionsColumn.AllowEdit = False
        Me.colanomod.OptionsColumn.AllowFocus = False
        '
        'colplaca
        '
        Me.colplaca.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colplaca.AppearanceCell.Options.UseFont = True
        Me.colplaca.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colplaca.AppearanceHeader.Options.UseFont = True
        Me.colplaca.Caption = "Placa"
        Me.colplaca.FieldName = "placa"
        Me.colplaca.Name = "colplaca"
        Me.colplaca.OptionsColumn.AllowEdit = False
        Me.colplaca.OptionsColumn.AllowFocus = False
        Me.colplaca.Visible = True
        Me.colplaca.VisibleIndex = 2
        Me.colplaca.Width = 62
        '
        'colchassi
        '
        Me.colchassi.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colchassi.AppearanceCell.Options.UseFont = True
        Me.colchassi.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.colchassi.AppearanceHeader.Options.UseFont = True
        Me.colchassi.Caption = "Chassi"
        Me.colchassi.FieldName = "chassi"
        Me.colchassi.Name = "colchassi"
        Me.colchassi.OptionsColumn.AllowEdit = False
        Me.colchassi.OptionsColumn.AllowFocus = False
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
        Me.optFrota.Size = New System.Drawing.Size(51, 17)
        Me.optFrota.TabIndex = 1
        Me.optFrota.Text = "Frota"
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
        Me.tabItens.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11, Me.XtraTabPage12, Me.XtraTabPage13, Me.XtraTabPage14, Me.XtraTabPage15})
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.AutoScroll = True
        Me.XtraTabPage9.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl9)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(706, 555)
        Me.XtraTabPage9.Text = "Dados Básicos"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.MemoEdit1)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 195)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(700, 357)
        Me.GroupControl3.TabIndex = 27
        Me.GroupControl3.Text = "Observações do Item"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensautoBindingSource, "obsitem", True))
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit1.Location = New System.Drawing.Point(2, 20)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.MemoEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MemoEdit1.Size = New System.Drawing.Size(696, 335)
        Me.MemoEdit1.TabIndex = 28
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.LookUpEdit3)
        Me.PanelControl9.Controls.Add(Me.LabelControl13)
        Me.PanelControl9.Controls.Add(Me.LookUpEdit7)
        Me.PanelControl9.Controls.Add(Me.LabelControl20)
        Me.PanelControl9.Controls.Add(Me.TextEdit4)
        Me.PanelControl9.Controls.Add(Me.CheckEdit2)
        Me.PanelControl9.Controls.Add(Me.LabelControl21)
        Me.PanelControl9.Controls.Add(Me.LabelControl23)
        Me.PanelControl9.Controls.Add(Me.SpinEdit7)
        Me.PanelControl9.Controls.Add(Me.CalcEdit1)
        Me.PanelControl9.Controls.Add(Me.LabelControl22)
        Me.PanelControl9.Location = New System.Drawing.Point(3, 147)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(700, 45)
        Me.PanelControl9.TabIndex = 21
        '
        'LookUpEdit3
        '
        Me.LookUpEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "uso", True))
        Me.LookUpEdit3.EnterMoveNextControl = True
        Me.LookUpEdit3.Location = New System.Drawing.Point(5, 20)
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descruso", "Utilização", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit3.Properties.DataSource = Me.UsoveiculoBindingSource
        Me.LookUpEdit3.Properties.DisplayMember = "descruso"
        Me.LookUpEdit3.Properties.NullText = ""
        Me.LookUpEdit3.Properties.ValueMember = "coduso"
        Me.LookUpEdit3.Size = New System.Drawing.Size(134, 20)
        Me.LookUpEdit3.TabIndex = 22
        '
        'UsoveiculoBindingSource
        '
        Me.UsoveiculoBindingSource.DataMember = "usoveiculo"
        Me.UsoveiculoBindingSource.DataSource = Me.DsetAuto
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(5, 5)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl13.TabIndex = 13
        Me.LabelControl13.Text = "Utilização"
        '
        'LookUpEdit7
        '
        Me.LookUpEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "licenciamento", True))
        Me.LookUpEdit7.EnterMoveNextControl = True
        Me.LookUpEdit7.Location = New System.Drawing.Point(145, 20)
        Me.LookUpEdit7.Name = "LookUpEdit7"
        Me.LookUpEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit7.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Veículo", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit7.Properties.DataSource = Me.ApoiolicenciaBindingSource
        Me.LookUpEdit7.Properties.DisplayMember = "descricao"
        Me.LookUpEdit7.Properties.NullText = ""
        Me.LookUpEdit7.Properties.ValueMember = "codigo"
        Me.LookUpEdit7.Size = New System.Drawing.Size(148, 20)
        Me.LookUpEdit7.TabIndex = 23
        '
        'ApoiolicenciaBindingSource
        '
        Me.ApoiolicenciaBindingSource.DataMember = "apoiolicencia"
        Me.ApoiolicenciaBindingSource.DataSource = Me.DsetAuto
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(145, 5)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl20.TabIndex = 37
        Me.LabelControl20.Text = "Licenciamento"
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensautoBindingSource, "ci", True))
        Me.TextEdit4.EnterMoveNextControl = True
        Me.TextEdit4.Location = New System.Drawing.Point(299, 20)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit4.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit4.Properties.Mask.EditMask = "\p{Lu}\p{Lu}\p{Lu}-\d\d\d\d"
        Me.TextEdit4.Properties.MaxLength = 20
        Me.TextEdit4.Size = New System.Drawing.Size(148, 20)
        Me.TextEdit4.TabIndex = 24
        '
        'CheckEdit2
        '
        Me.CheckEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "blindadovf", True))
        Me.CheckEdit2.Location = New System.Drawing.Point(634, 21)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.AutoWidth = True
        Me.CheckEdit2.Properties.Caption = "Blindado"
        Me.CheckEdit2.Size = New System.Drawing.Size(63, 19)
        Me.CheckEdit2.TabIndex = 127
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(299, 5)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl21.TabIndex = 39
        Me.LabelControl21.Text = "C.I."
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(545, 5)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl23.TabIndex = 43
        Me.LabelControl23.Text = "Valor FIPE"
        '
        'SpinEdit7
        '
        Me.SpinEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "codigofipe", True))
        Me.SpinEdit7.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit7.EnterMoveNextControl = True
        Me.SpinEdit7.Location = New System.Drawing.Point(453, 20)
        Me.SpinEdit7.Name = "SpinEdit7"
        Me.SpinEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.SpinEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SpinEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit7.Properties.DisplayFormat.FormatString = "f0"
        Me.SpinEdit7.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit7.Properties.EditFormat.FormatString = "f0"
        Me.SpinEdit7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit7.Properties.Mask.EditMask = "f0"
        Me.SpinEdit7.Properties.MaxLength = 7
        Me.SpinEdit7.Properties.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.SpinEdit7.Size = New System.Drawing.Size(87, 20)
        Me.SpinEdit7.TabIndex = 25
        '
        'CalcEdit1
        '
        Me.CalcEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "valorfipe", True))
        Me.CalcEdit1.EnterMoveNextControl = True
        Me.CalcEdit1.Location = New System.Drawing.Point(545, 20)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcEdit1.Properties.Appearance.Options.UseFont = True
        Me.CalcEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CalcEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit1.Properties.Mask.EditMask = "n2"
        Me.CalcEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEdit1.Properties.Precision = 2
        Me.CalcEdit1.Size = New System.Drawing.Size(85, 20)
        Me.CalcEdit1.TabIndex = 26
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(453, 5)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl22.TabIndex = 40
        Me.LabelControl22.Text = "Código FIPE"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.cmbPassagerios)
        Me.PanelControl8.Controls.Add(Me.LabelControl14)
        Me.PanelControl8.Controls.Add(Me.SpinEdit6)
        Me.PanelControl8.Controls.Add(Me.LabelControl19)
        Me.PanelControl8.Controls.Add(Me.LookUpEdit4)
        Me.PanelControl8.Controls.Add(Me.LabelControl15)
        Me.PanelControl8.Controls.Add(Me.calFranquia)
        Me.PanelControl8.Controls.Add(Me.LabelControl18)
        Me.PanelControl8.Controls.Add(Me.LookUpEdit5)
        Me.PanelControl8.Controls.Add(Me.LabelControl16)
        Me.PanelControl8.Controls.Add(Me.LookUpEdit6)
        Me.PanelControl8.Controls.Add(Me.LabelControl17)
        Me.PanelControl8.Location = New System.Drawing.Point(3, 99)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(700, 45)
        Me.PanelControl8.TabIndex = 14
        '
        'cmbPassagerios
        '
        Me.cmbPassagerios.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "passageiros", True))
        Me.cmbPassagerios.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.cmbPassagerios.EnterMoveNextControl = True
        Me.cmbPassagerios.Location = New System.Drawing.Point(5, 20)
        Me.cmbPassagerios.Name = "cmbPassagerios"
        Me.cmbPassagerios.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPassagerios.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPassagerios.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbPassagerios.Properties.DisplayFormat.FormatString = "f0"
        Me.cmbPassagerios.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbPassagerios.Properties.EditFormat.FormatString = "f0"
        Me.cmbPassagerios.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbPassagerios.Properties.Mask.EditMask = "n0"
        Me.cmbPassagerios.Properties.MaxLength = 2
        Me.cmbPassagerios.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.cmbPassagerios.Size = New System.Drawing.Size(55, 20)
        Me.cmbPassagerios.TabIndex = 15
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(5, 5)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl14.TabIndex = 14
        Me.LabelControl14.Text = "Passag."
        '
        'SpinEdit6
        '
        Me.SpinEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "bonus", True))
        Me.SpinEdit6.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit6.EnterMoveNextControl = True
        Me.SpinEdit6.Location = New System.Drawing.Point(67, 20)
        Me.SpinEdit6.Name = "SpinEdit6"
        Me.SpinEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.SpinEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.SpinEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit6.Properties.DisplayFormat.FormatString = "f0"
        Me.SpinEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit6.Properties.EditFormat.FormatString = "f0"
        Me.SpinEdit6.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit6.Properties.Mask.EditMask = "f0"
        Me.SpinEdit6.Properties.MaxLength = 2
        Me.SpinEdit6.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.SpinEdit6.Size = New System.Drawing.Size(72, 20)
        Me.SpinEdit6.TabIndex = 16
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(67, 5)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl19.TabIndex = 34
        Me.LabelControl19.Text = "Cl.Bônus"
        '
        'LookUpEdit4
        '
        Me.LookUpEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "tipofranquia", True))
        Me.LookUpEdit4.EnterMoveNextControl = True
        Me.LookUpEdit4.Location = New System.Drawing.Point(145, 20)
        Me.LookUpEdit4.Name = "LookUpEdit4"
        Me.LookUpEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit4.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descrfranquia", "Tipo de Franquia", 72, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit4.Properties.DataSource = Me.ApoiotipofranquiaBindingSource
        Me.LookUpEdit4.Properties.DisplayMember = "descrfranquia"
        Me.LookUpEdit4.Properties.NullText = ""
        Me.LookUpEdit4.Properties.ValueMember = "codfranquia"
        Me.LookUpEdit4.Size = New System.Drawing.Size(148, 20)
        Me.LookUpEdit4.TabIndex = 17
        '
        'ApoiotipofranquiaBindingSource
        '
        Me.ApoiotipofranquiaBindingSource.DataMember = "apoiotipofranquia"
        Me.ApoiotipofranquiaBindingSource.DataSource = Me.DsetAuto
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(145, 5)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl15.TabIndex = 17
        Me.LabelControl15.Text = "Tipo de Franquia"
        '
        'calFranquia
        '
        Me.calFranquia.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "vlfranquia", True))
        Me.calFranquia.EnterMoveNextControl = True
        Me.calFranquia.Location = New System.Drawing.Point(299, 20)
        Me.calFranquia.Name = "calFranquia"
        Me.calFranquia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calFranquia.Properties.Appearance.Options.UseFont = True
        Me.calFranquia.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calFranquia.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calFranquia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calFranquia.Properties.Mask.EditMask = "n2"
        Me.calFranquia.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calFranquia.Properties.Precision = 2
        Me.calFranquia.Size = New System.Drawing.Size(85, 20)
        Me.calFranquia.TabIndex = 18
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(299, 5)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl18.TabIndex = 33
        Me.LabelControl18.Text = "Franquia"
        '
        'LookUpEdit5
        '
        Me.LookUpEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "kitgas", True))
        Me.LookUpEdit5.EnterMoveNextControl = True
        Me.LookUpEdit5.Location = New System.Drawing.Point(390, 20)
        Me.LookUpEdit5.Name = "LookUpEdit5"
        Me.LookUpEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit5.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descrkit", "Kitgás", 43, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit5.Properties.DataSource = Me.ApoiokitgasBindingSource
        Me.LookUpEdit5.Properties.DisplayMember = "descrkit"
        Me.LookUpEdit5.Properties.NullText = ""
        Me.LookUpEdit5.Properties.ValueMember = "codkit"
        Me.LookUpEdit5.Size = New System.Drawing.Size(150, 20)
        Me.LookUpEdit5.TabIndex = 19
        '
        'ApoiokitgasBindingSource
        '
        Me.ApoiokitgasBindingSource.DataMember = "apoiokitgas"
        Me.ApoiokitgasBindingSource.DataSource = Me.DsetAuto
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(390, 5)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl16.TabIndex = 19
        Me.LabelControl16.Text = "Kitgás"
        '
        'LookUpEdit6
        '
        Me.LookUpEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "rastreador", True))
        Me.LookUpEdit6.EnterMoveNextControl = True
        Me.LookUpEdit6.Location = New System.Drawing.Point(545, 20)
        Me.LookUpEdit6.Name = "LookUpEdit6"
        Me.LookUpEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit6.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Rastreador", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit6.Properties.DataSource = Me.ApoiorastreadorBindingSource
        Me.LookUpEdit6.Properties.DisplayMember = "descricao"
        Me.LookUpEdit6.Properties.NullText = ""
        Me.LookUpEdit6.Properties.ValueMember = "codigo"
        Me.LookUpEdit6.Size = New System.Drawing.Size(150, 20)
        Me.LookUpEdit6.TabIndex = 20
        '
        'ApoiorastreadorBindingSource
        '
        Me.ApoiorastreadorBindingSource.DataMember = "apoiorastreador"
        Me.ApoiorastreadorBindingSource.DataSource = Me.DsetAuto
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(545, 5)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl17.TabIndex = 21
        Me.LabelControl17.Text = "Rastreador"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.cmbItem)
        Me.PanelControl7.Controls.Add(Me.txtPlaca)
        Me.PanelControl7.Controls.Add(Me.LabelControl8)
        Me.PanelControl7.Controls.Add(Me.txtChassi)
        Me.PanelControl7.Controls.Add(Me.LabelControl9)
        Me.PanelControl7.Controls.Add(Me.TextEdit3)
        Me.PanelControl7.Controls.Add(Me.LabelControl10)
        Me.PanelControl7.Controls.Add(Me.cmbCombustivel)
        Me.PanelControl7.Controls.Add(Me.LabelControl11)
        Me.PanelControl7.Controls.Add(Me.LookUpEdit2)
        Me.PanelControl7.Controls.Add(Me.LabelControl12)
        Me.PanelControl7.Controls.Add(Me.LabelControl3)
        Me.PanelControl7.Location = New System.Drawing.Point(3, 51)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(700, 45)
        Me.PanelControl7.TabIndex = 7
        '
        'cmbItem
        '
        Me.cmbItem.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SegitensautoBindingSource, "nitem", True))
        Me.cmbItem.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.cmbItem.EnterMoveNextControl = True
        Me.cmbItem.Location = New System.Drawing.Point(5, 20)
        Me.cmbItem.Name = "cmbItem"
        Me.cmbItem.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbItem.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbItem.Properties.DisplayFormat.FormatString = "f0"
        Me.cmbItem.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbItem.Properties.EditFormat.FormatString = "f0"
        Me.cmbItem.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbItem.Properties.Mask.EditMask = "n0"
        Me.cmbItem.Size = New System.Drawing.Size(55, 20)
        Me.cmbItem.TabIndex = 8
        '
        'txtPlaca
        '
        Me.txtPlaca.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensautoBindingSource, "placa", True))
        Me.txtPlaca.EditValue = ""
        Me.txtPlaca.EnterMoveNextControl = True
        Me.txtPlaca.Location = New System.Drawing.Point(67, 20)
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPlaca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPlaca.Properties.Mask.EditMask = "\p{Lu}\p{Lu}\p{Lu}-\d[A-Z0-9]\d\d"
        Me.txtPlaca.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPlaca.Properties.MaxLength = 9
        Me.txtPlaca.Size = New System.Drawing.Size(72, 20)
        Me.txtPlaca.TabIndex = 9
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(67, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl8.TabIndex = 8
        Me.LabelControl8.Text = "Placa"
        '
        'txtChassi
        '
        Me.txtChassi.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegitensautoBindingSource, "chassi", True))
        Me.txtChassi.EditValue = ""
    End Sub

End Class
