Partial Class frmAberturaSinistro
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GridView4.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView4.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView4.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView4.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView4.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView4.Appearance.Empty.Options.UseBackColor = True
        Me.GridView4.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView4.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView4.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView4.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView4.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView4.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView4.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView4.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView4.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView4.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView4.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView4.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView4.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView4.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView4.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView4.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView4.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView4.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView4.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView4.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView4.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView4.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView4.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView4.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView4.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView4.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView4.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView4.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView4.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView4.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView4.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView4.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView4.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView4.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView4.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView4.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView4.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView4.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView4.Appearance.Preview.Options.UseBackColor = True
        Me.GridView4.Appearance.Preview.Options.UseForeColor = True
        Me.GridView4.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.Row.Options.UseBackColor = True
        Me.GridView4.Appearance.Row.Options.UseForeColor = True
        Me.GridView4.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView4.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView4.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView4.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTIPOENDERECO, Me.GridColumn1})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colTIPOENDERECO
        '
        Me.colTIPOENDERECO.Caption = "Tipo Endereço"
        Me.colTIPOENDERECO.FieldName = "TIPOENDERECO"
        Me.colTIPOENDERECO.Name = "colTIPOENDERECO"
        Me.colTIPOENDERECO.OptionsColumn.AllowEdit = False
        Me.colTIPOENDERECO.OptionsColumn.AllowFocus = False
        Me.colTIPOENDERECO.OptionsFilter.AllowAutoFilter = False
        Me.colTIPOENDERECO.OptionsFilter.AllowFilter = False
        Me.colTIPOENDERECO.Visible = True
        Me.colTIPOENDERECO.VisibleIndex = 0
        Me.colTIPOENDERECO.Width = 120
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Endereço"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn1.FieldName = "endereco_completo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 574
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.cmdEndCliente)
        Me.PanelControl15.Controls.Add(Me.cmdAlterarEndereco)
        Me.PanelControl15.Controls.Add(Me.cmdExcluirEndereco)
        Me.PanelControl15.Controls.Add(Me.cmdIncluirEndereco)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl15.Location = New System.Drawing.Point(2, 106)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(781, 41)
        Me.PanelControl15.TabIndex = 35
        '
        'cmdEndCliente
        '
        Me.cmdEndCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEndCliente.Appearance.Options.UseFont = True
        Me.cmdEndCliente.Appearance.Options.UseTextOptions = True
        Me.cmdEndCliente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdEndCliente.Image = My.Resources.Resources.i028
        Me.cmdEndCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdEndCliente.Location = New System.Drawing.Point(675, 5)
        Me.cmdEndCliente.Name = "cmdEndCliente"
        Me.cmdEndCliente.Size = New System.Drawing.Size(101, 33)
        Me.cmdEndCliente.TabIndex = 45
        Me.cmdEndCliente.Text = "Usar Endereço do Cliente"
        '
        'cmdAlterarEndereco
        '
        Me.cmdAlterarEndereco.Image = My.Resources.Resources.Alterar25
        Me.cmdAlterarEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdAlterarEndereco.Location = New System.Drawing.Point(91, 5)
        Me.cmdAlterarEndereco.Name = "cmdAlterarEndereco"
        Me.cmdAlterarEndereco.Size = New System.Drawing.Size(82, 33)
        Me.cmdAlterarEndereco.TabIndex = 43
        Me.cmdAlterarEndereco.Text = "Alterar"
        '
        'cmdExcluirEndereco
        '
        Me.cmdExcluirEndereco.Image = My.Resources.Resources.Lixeira25
        Me.cmdExcluirEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdExcluirEndereco.Location = New System.Drawing.Point(179, 5)
        Me.cmdExcluirEndereco.Name = "cmdExcluirEndereco"
        Me.cmdExcluirEndereco.Size = New System.Drawing.Size(82, 33)
        Me.cmdExcluirEndereco.TabIndex = 44
        Me.cmdExcluirEndereco.Text = "Excluir"
        '
        'cmdIncluirEndereco
        '
        Me.cmdIncluirEndereco.Image = My.Resources.Resources.Incluir25
        Me.cmdIncluirEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdIncluirEndereco.Location = New System.Drawing.Point(3, 5)
        Me.cmdIncluirEndereco.Name = "cmdIncluirEndereco"
        Me.cmdIncluirEndereco.Size = New System.Drawing.Size(82, 33)
        Me.cmdIncluirEndereco.TabIndex = 42
        Me.cmdIncluirEndereco.Text = "Incluir"
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.PanelControl14)
        Me.PanelControl13.Controls.Add(Me.cmdProprio)
        Me.PanelControl13.Controls.Add(Me.cmdCondutores)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(0, 104)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(785, 110)
        Me.PanelControl13.TabIndex = 218
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.GroupControl27)
        Me.PanelControl14.Controls.Add(Me.PanelControl12)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl14.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(593, 106)
        Me.PanelControl14.TabIndex = 219
        '
        'GroupControl27
        '
        Me.GroupControl27.Controls.Add(Me.txtFonesCondutor)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl27.Location = New System.Drawing.Point(2, 54)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(589, 50)
        Me.GroupControl27.TabIndex = 226
        Me.GroupControl27.Text = "Telefones do Condutor"
        '
        'txtFonesCondutor
        '
        Me.txtFonesCondutor.EnterMoveNextControl = True
        Me.txtFonesCondutor.Location = New System.Drawing.Point(5, 25)
        Me.txtFonesCondutor.Name = "txtFonesCondutor"
        Me.txtFonesCondutor.Properties.MaxLength = 100
        Me.txtFonesCondutor.Size = New System.Drawing.Size(580, 20)
        Me.txtFonesCondutor.TabIndex = 227
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.GroupControl28)
        Me.PanelControl12.Controls.Add(Me.GroupControl39)
        Me.PanelControl12.Controls.Add(Me.GroupControl38)
        Me.PanelControl12.Controls.Add(Me.GroupControl37)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(589, 52)
        Me.PanelControl12.TabIndex = 220
        '
        'GroupControl28
        '
        Me.GroupControl28.Controls.Add(Me.optMasculino)
        Me.GroupControl28.Controls.Add(Me.optFeminino)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl28.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(216, 48)
        Me.GroupControl28.TabIndex = 300
        Me.GroupControl28.Text = "Sexo"
        '
        'GroupControl39
        '
        Me.GroupControl39.Controls.Add(Me.txtCategoria)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(275, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(96, 48)
        Me.GroupControl39.TabIndex = 224
        Me.GroupControl39.Text = "Categoria CNH"
        '
        'txtCategoria
        '
        Me.txtCategoria.EditValue = ""
        Me.txtCategoria.EnterMoveNextControl = True
        Me.txtCategoria.Location = New System.Drawing.Point(6, 23)
        Me.txtCategoria.Name = "txtCategoria"
        Me.txtCategoria.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCategoria.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCategoria.Properties.Mask.EditMask = "999.999.999-99"
        Me.txtCategoria.Properties.MaxLength = 5
        Me.txtCategoria.Size = New System.Drawing.Size(84, 20)
        Me.txtCategoria.TabIndex = 225
        '
        'GroupControl38
        '
        Me.GroupControl38.Controls.Add(Me.dteCNH)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(157, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(118, 48)
        Me.GroupControl38.TabIndex = 222
        Me.GroupControl38.Text = "Validade CNH"
        '
        'dteCNH
        '
        Me.dteCNH.EditValue = Nothing
        Me.dteCNH.EnterMoveNextControl = True
        Me.dteCNH.Location = New System.Drawing.Point(5, 23)
        Me.dteCNH.Name = "dteCNH"
        Me.dteCNH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteCNH.Properties.Appearance.Options.UseFont = True
        Me.dteCNH.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteCNH.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteCNH.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteCNH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteCNH.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteCNH.Size = New System.Drawing.Size(107, 20)
        Me.dteCNH.TabIndex = 223
        '
        'GroupControl37
        '
        Me.GroupControl37.Controls.Add(Me.txtCNH)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl37.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(155, 48)
        Me.GroupControl37.TabIndex = 220
        Me.GroupControl37.Text = "Registro CNH"
        '
        'txtCNH
        '
        Me.txtCNH.EditValue = ""
        Me.txtCNH.EnterMoveNextControl = True
        Me.txtCNH.Location = New System.Drawing.Point(3, 22)
        Me.txtCNH.Name = "txtCNH"
        Me.txtCNH.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCNH.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCNH.Properties.Mask.EditMask = "999.999.999-99"
        Me.txtCNH.Properties.MaxLength = 20
        Me.txtCNH.Size = New System.Drawing.Size(148, 20)
        Me.txtCNH.TabIndex = 221
        '
        'cmdProprio
        '
        Me.cmdProprio.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProprio.Appearance.Options.UseFont = True
        Me.cmdProprio.Appearance.Options.UseTextOptions = True
        Me.cmdProprio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdProprio.Image = My.Resources.Resources.Pessoa32
        Me.cmdProprio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdProprio.Location = New System.Drawing.Point(643, 9)
        Me.cmdProprio.Name = "cmdProprio"
        Me.cmdProprio.Size = New System.Drawing.Size(105, 45)
        Me.cmdProprio.TabIndex = 500
        Me.cmdProprio.Text = "Próprio Segurado"
        '
        'cmdCondutores
        '
        Me.cmdCondutores.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCondutores.Appearance.Options.UseFont = True
        Me.cmdCondutores.Appearance.Options.UseTextOptions = True
        Me.cmdCondutores.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdCondutores.Image = My.Resources.Resources.Cliente32
        Me.cmdCondutores.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdCondutores.Location = New System.Drawing.Point(643, 56)
        Me.cmdCondutores.Name = "cmdCondutores"
        Me.cmdCondutores.Size = New System.Drawing.Size(105, 45)
        Me.cmdCondutores.TabIndex = 501
        Me.cmdCondutores.Text = "Possíveis Condutores"
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.GroupControl36)
        Me.PanelControl11.Controls.Add(Me.GroupControl35)
        Me.PanelControl11.Controls.Add(Me.GroupControl32)
        Me.PanelControl11.Controls.Add(Me.GroupControl31)
        Me.PanelControl11.Controls.Add(Me.GroupControl30)
        Me.PanelControl11.Controls.Add(Me.GroupControl29)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(785, 52)
        Me.PanelControl11.TabIndex = 205
        '
        'GroupControl36
        '
        Me.GroupControl36.Controls.Add(Me.cmbEcivil)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl36.Location = New System.Drawing.Point(595, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(188, 48)
        Me.GroupControl36.TabIndex = 216
        Me.GroupControl36.Text = "Estado Civil"
        '
        'cmbEcivil
        '
        Me.cmbEcivil.EnterMoveNextControl = True
        Me.cmbEcivil.Location = New System.Drawing.Point(6, 24)
        Me.cmbEcivil.Name = "cmbEcivil"
        Me.cmbEcivil.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbEcivil.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbEcivil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEcivil.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estado Civil", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cmbEcivil.Properties.DataSource = Me.ApoioecivilBindingSource
        Me.cmbEcivil.Properties.DisplayMember = "descricao"
        Me.cmbEcivil.Properties.NullText = ""
        Me.cmbEcivil.Properties.ValueMember = "codigo"
        Me.cmbEcivil.Size = New System.Drawing.Size(177, 20)
        Me.cmbEcivil.TabIndex = 217
        '
        'ApoioecivilBindingSource
        '
        Me.ApoioecivilBindingSource.DataMember = "apoioecivil"
        Me.ApoioecivilBindingSource.DataSource = Me.DsetApoio
        '
        'DsetApoio
        '
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl35
        '
        Me.GroupControl35.Controls.Add(Me.dteNascimento)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl35.Location = New System.Drawing.Point(488, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(107, 48)
        Me.GroupControl35.TabIndex = 214
        Me.GroupControl35.Text = "Nascimento"
        '
        'GroupControl32
        '
        Me.GroupControl32.Controls.Add(Me.dteEmissaoRG)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(375, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(113, 48)
        Me.GroupControl32.TabIndex = 212
        Me.GroupControl32.Text = "Data de Emissão"
        '
        'dteEmissaoRG
        '
        Me.dteEmissaoRG.EditValue = ""
        Me.dteEmissaoRG.EnterMoveNextControl = True
        Me.dteEmissaoRG.Location = New System.Drawing.Point(5, 24)
        Me.dteEmissaoRG.Name = "dteEmissaoRG"
        Me.dteEmissaoRG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteEmissaoRG.Properties.Appearance.Options.UseFont = True
        Me.dteEmissaoRG.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteEmissaoRG.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteEmissaoRG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteEmissaoRG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteEmissaoRG.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteEmissaoRG.Size = New System.Drawing.Size(103, 20)
        Me.dteEmissaoRG.TabIndex = 213
        '
        'GroupControl31
        '
        Me.GroupControl31.Controls.Add(Me.txtOrgaodoc)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(279, 2)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(96, 48)
        Me.GroupControl31.TabIndex = 210
        Me.GroupControl31.Text = "Orgão Emissor"
        '
        'txtOrgaodoc
        '
        Me.txtOrgaodoc.EditValue = ""
        Me.txtOrgaodoc.EnterMoveNextControl = True
        Me.txtOrgaodoc.Location = New System.Drawing.Point(6, 24)
        Me.txtOrgaodoc.Name = "txtOrgaodoc"
        Me.txtOrgaodoc.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtOrgaodoc.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOrgaodoc.Properties.MaxLength = 10
        Me.txtOrgaodoc.Size = New System.Drawing.Size(84, 20)
        Me.txtOrgaodoc.TabIndex = 211
        '
        'GroupControl30
        '
        Me.GroupControl30.Controls.Add(Me.txtNumdoc)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(161, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(118, 48)
        Me.GroupControl30.TabIndex = 208
        Me.GroupControl30.Text = "RG"
        '
        'txtNumdoc
        '
        Me.txtNumdoc.EditValue = ""
        Me.txtNumdoc.EnterMoveNextControl = True
        Me.txtNumdoc.Location = New System.Drawing.Point(5, 24)
        Me.txtNumdoc.Name = "txtNumdoc"
        Me.txtNumdoc.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNumdoc.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNumdoc.Properties.Mask.EditMask = "999.999.999-99"
        Me.txtNumdoc.Properties.MaxLength = 15
        Me.txtNumdoc.Size = New System.Drawing.Size(107, 20)
        Me.txtNumdoc.TabIndex = 209
        '
        'GroupControl29
        '
        Me.GroupControl29.Controls.Add(Me.mskCPF)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(159, 48)
        Me.GroupControl29.TabIndex = 206
        Me.GroupControl29.Text = "CPF"
        '
        'mskCPF
        '
        Me.mskCPF.EditValue = ""
        Me.mskCPF.EnterMoveNextControl = True
        Me.mskCPF.Location = New System.Drawing.Point(7, 24)
        Me.mskCPF.Name = "mskCPF"
        Me.mskCPF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.mskCPF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.mskCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.mskCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.mskCPF.Size = New System.Drawing.Size(148, 20)
        Me.mskCPF.TabIndex = 207
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.GroupControl34)
        Me.PanelControl10.Controls.Add(Me.GroupControl33)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(785, 52)
        Me.PanelControl10.TabIndex = 200
        '
        'GroupControl34
        '
        Me.GroupControl34.Controls.Add(Me.txtCondutor)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl34.Location = New System.Drawing.Point(161, 2)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(622, 48)
        Me.GroupControl34.TabIndex = 203
        Me.GroupControl34.Text = "Nome do Condutor"
        '
        'txtCondutor
        '
        Me.txtCondutor.EditValue = ""
        Me.txtCondutor.EnterMoveNextControl = True
        Me.txtCondutor.Location = New System.Drawing.Point(5, 23)
        Me.txtCondutor.Name = "txtCondutor"
        Me.txtCondutor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCondutor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCondutor.Properties.MaxLength = 60
        Me.txtCondutor.Size = New System.Drawing.Size(612, 20)
        Me.txtCondutor.TabIndex = 204
        '
        'GroupControl33
        '
        Me.GroupControl33.Controls.Add(Me.cmbRelacao)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(159, 48)
        Me.GroupControl33.TabIndex = 201
        Me.GroupControl33.Text = "Relação com Segurado"
        '
        'cmbRelacao
        '
        Me.cmbRelacao.EnterMoveNextControl = True
        Me.cmbRelacao.Location = New System.Drawing.Point(7, 23)
        Me.cmbRelacao.Name = "cmbRelacao"
        Me.cmbRelacao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbRelacao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbRelacao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRelacao.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Relação", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cmbRelacao.Properties.DataSource = Me.ApoiorelacaoBindingSource
        Me.cmbRelacao.Properties.DisplayMember = "descricao"
        Me.cmbRelacao.Properties.NullText = ""
        Me.cmbRelacao.Properties.ValueMember = "codigo"
        Me.cmbRelacao.Size = New System.Drawing.Size(148, 20)
        Me.cmbRelacao.TabIndex = 202
        '
        'ApoiorelacaoBindingSource
        '
        Me.ApoiorelacaoBindingSource.DataMember = "apoiorelacao"
        Me.ApoiorelacaoBindingSource.DataSource = Me.DsetApoio
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.VGridControl1)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl16)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage5.Text = "Oficina Segurado"
        '
        'VGridControl1
        '
        Me.VGridControl1.Appearance.ReadOnlyRecordValue.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.ReadOnlyRecordValue.Options.UseForeColor = True
        Me.VGridControl1.Appearance.ReadOnlyRow.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.ReadOnlyRow.Options.UseForeColor = True
        Me.VGridControl1.DataSource = Me.Oficinas1BindingSource
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridControl1.Location = New System.Drawing.Point(0, 64)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.RecordWidth = 578
        Me.VGridControl1.RowHeaderWidth = 200
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.Nome, Me.rowtipologradouro, Me.rowlogradouro, Me.rownumero, Me.rowcomplemento, Me.rowbairro, Me.rowcidade, Me.rowestado, Me.rowcep, Me.rowcontato, Me.rowfones, Me.rowemail, Me.rowobs})
        Me.VGridControl1.Size = New System.Drawing.Size(785, 299)
        Me.VGridControl1.TabIndex = 207
        '
        'Oficinas1BindingSource
        '
        Me.Oficinas1BindingSource.DataMember = "oficinas1"
        Me.Oficinas1BindingSource.DataSource = Me.DsSinistro
        '
        'Nome
        '
        Me.Nome.Height = 20
        Me.Nome.Name = "Nome"
        Me.Nome.Properties.Caption = "Nome da Oficina"
        Me.Nome.Properties.FieldName = "nomeoficina"
        Me.Nome.Properties.ReadOnly = True
        '
        'rowtipologradouro
        '
        Me.rowtipologradouro.Height = 20
        Me.rowtipologradouro.Name = "rowtipologradouro"
        Me.rowtipologradouro.Properties.Caption = "Tipo de Logradouro"
        Me.rowtipologradouro.Properties.FieldName = "tipologradouro"
        Me.rowtipologradouro.Properties.ReadOnly = True
        '
        'rowlogradouro
        '
        Me.rowlogradouro.Height = 20
        Me.rowlogradouro.Name = "rowlogradouro"
        Me.rowlogradouro.Properties.Caption = "Logradouro"
        Me.rowlogradouro.Properties.FieldName = "logradouro"
        Me.rowlogradouro.Properties.ReadOnly = True
        '
        'rownumero
        '
        Me.rownumero.Height = 20
        Me.rownumero.Name = "rownumero"
        Me.rownumero.Properties.Caption = "Número"
        Me.rownumero.Properties.FieldName = "numero"
        Me.rownumero.Properties.ReadOnly = True
        '
        'rowcomplemento
        '
        Me.rowcomplemento.Height = 20
        Me.rowcomplemento.Name = "rowcomplemento"
        Me.rowcomplemento.Properties.Caption = "Complemento"
        Me.rowcomplemento.Properties.FieldName = "complemento"
        Me.rowcomplemento.Properties.ReadOnly = True
        '
        'rowbairro
        '
        Me.rowbairro.Height = 20
        Me.rowbairro.Name = "rowbairro"
        Me.rowbairro.Properties.Caption = "Bairro"
        Me.rowbairro.Properties.FieldName = "bairro"
        Me.rowbairro.Properties.ReadOnly = True
        '
        'rowcidade
        '
        Me.rowcidade.Height = 20
        Me.rowcidade.Name = "rowcidade"
        Me.rowcidade.Properties.Caption = "Cidade"
        Me.rowcidade.Properties.FieldName = "cidade"
        Me.rowcidade.Properties.ReadOnly = True
        '
        'rowestado
        '
        Me.rowestado.Height = 20
        Me.rowestado.Name = "rowestado"
        Me.rowestado.Properties.Caption = "Estado"
        Me.rowestado.Properties.FieldName = "estado"
        Me.rowestado.Properties.ReadOnly = True
        '
        'rowcep
        '
        Me.rowcep.Height = 20
        Me.rowcep.Name = "rowcep"
        Me.rowcep.Properties.Caption = "CEP"
        Me.rowcep.Properties.FieldName = "cep"
        Me.rowcep.Properties.ReadOnly = True
        '
        'rowcontato
        '
        Me.rowcontato.Height = 20
        Me.rowcontato.Name = "rowcontato"
        Me.rowcontato.Properties.Caption = "Contato"
        Me.rowcontato.Properties.FieldName = "contato"
        Me.rowcontato.Properties.ReadOnly = True
        '
        'rowfones
        '
        Me.rowfones.Height = 20
        Me.rowfones.Name = "rowfones"
        Me.rowfones.Properties.Caption = "Telefones"
        Me.rowfones.Properties.FieldName = "fones"
        Me.rowfones.Properties.ReadOnly = True
        '
        'rowemail
        '
        Me.rowemail.Height = 20
        Me.rowemail.Name = "rowemail"
        Me.rowemail.Properties.Caption = "Email"
        Me.rowemail.Properties.FieldName = "email"
        Me.rowemail.Properties.ReadOnly = True
        '
        'rowobs
        '
        Me.rowobs.Height = 20
        Me.rowobs.Name = "rowobs"
        Me.rowobs.Properties.Caption = "Observações"
        Me.rowobs.Properties.FieldName = "obs"
        Me.rowobs.Properties.ReadOnly = True
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.GroupControl42)
        Me.PanelControl16.Controls.Add(Me.GroupControl41)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(785, 64)
        Me.PanelControl16.TabIndex = 400
        '
        'GroupControl42
        '
        Me.GroupControl42.Controls.Add(Me.txtContatoOficina)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl42.Location = New System.Drawing.Point(444, 2)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(339, 60)
        Me.GroupControl42.TabIndex = 403
        Me.GroupControl42.Text = "Contato"
        '
        'txtContatoOficina
        '
        Me.txtContatoOficina.Location = New System.Drawing.Point(6, 30)
        Me.txtContatoOficina.Name = "txtContatoOficina"
        Me.txtContatoOficina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtContatoOficina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtContatoOficina.Properties.MaxLength = 40
        Me.txtContatoOficina.Size = New System.Drawing.Size(328, 20)
        Me.txtContatoOficina.TabIndex = 404
        '
        'GroupControl41
        '
        Me.GroupControl41.Controls.Add(Me.cmbOficinas)
        Me.GroupControl41.Controls.Add(Me.cmdOficina)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl41.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(442, 60)
        Me.GroupControl41.TabIndex = 401
        Me.GroupControl41.Text = "Oficina"
        '
        'cmdOficina
        '
        Me.cmdOficina.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOficina.Appearance.Options.UseFont = True
        Me.cmdOficina.Appearance.Options.UseTextOptions = True
        Me.cmdOficina.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdOficina.Image = My.Resources.Resources.Incluir25
        Me.cmdOficina.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdOficina.Location = New System.Drawing.Point(363, 22)
        Me.cmdOficina.Name = "cmdOficina"
        Me.cmdOficina.Size = New System.Drawing.Size(74, 34)
        Me.cmdOficina.TabIndex = 206
        Me.cmdOficina.Text = "Nova Oficina"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GridControl2)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
    End Sub

End Class
