Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl26.TabIndex = 17
        Me.LabelControl26.Text = "Forma de Pagamento"
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl27.TabIndex = 16
        Me.LabelControl27.Text = "Valor"
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl28.TabIndex = 15
        Me.LabelControl28.Text = "Vencimento"
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl29.TabIndex = 14
        Me.LabelControl29.Text = "Parcela"
        Me.cmbForma05.EnterMoveNextControl = True
        Me.cmbForma05.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma05.Name = "cmbForma05"
        Me.cmbForma05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma05.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma05.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma05.Properties.DisplayMember = "descricao"
        Me.cmbForma05.Properties.NullText = ""
        Me.cmbForma05.Properties.ValueMember = "codigo"
        Me.cmbForma05.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma05.TabIndex = 4
        Me.TextEdit4.EditValue = "5"
        Me.TextEdit4.Location = New System.Drawing.Point(7, 14)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit4.TabIndex = 6
        Me.calValor05.EnterMoveNextControl = True
        Me.calValor05.Location = New System.Drawing.Point(135, 15)
        Me.calValor05.Name = "calValor05"
        Me.calValor05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor05.Properties.EditFormat.FormatString = "n2"
        Me.calValor05.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor05.Properties.Mask.EditMask = "n2"
        Me.calValor05.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor05.Size = New System.Drawing.Size(90, 20)
        Me.calValor05.TabIndex = 3
        Me.dteVencimento05.EditValue = Nothing
        Me.dteVencimento05.EnterMoveNextControl = True
        Me.dteVencimento05.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento05.Name = "dteVencimento05"
        Me.dteVencimento05.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento05.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento05.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento05.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento05.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento05.TabIndex = 2
        Me.fraE04.Controls.Add(Me.LabelControl22)
        Me.fraE04.Controls.Add(Me.LabelControl23)
        Me.fraE04.Controls.Add(Me.LabelControl24)
        Me.fraE04.Controls.Add(Me.LabelControl25)
        Me.fraE04.Controls.Add(Me.cmbForma04)
        Me.fraE04.Controls.Add(Me.TextEdit3)
        Me.fraE04.Controls.Add(Me.calValor04)
        Me.fraE04.Controls.Add(Me.dteVencimento04)
        Me.fraE04.Location = New System.Drawing.Point(6, 116)
        Me.fraE04.Name = "fraE04"
        Me.fraE04.Size = New System.Drawing.Size(343, 37)
        Me.fraE04.TabIndex = 12
        Me.fraE04.Visible = False
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl22.TabIndex = 17
        Me.LabelControl22.Text = "Forma de Pagamento"
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl23.TabIndex = 16
        Me.LabelControl23.Text = "Valor"
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl24.TabIndex = 15
        Me.LabelControl24.Text = "Vencimento"
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl25.TabIndex = 14
        Me.LabelControl25.Text = "Parcela"
        Me.cmbForma04.EnterMoveNextControl = True
        Me.cmbForma04.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma04.Name = "cmbForma04"
        Me.cmbForma04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma04.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma04.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma04.Properties.DisplayMember = "descricao"
        Me.cmbForma04.Properties.NullText = ""
        Me.cmbForma04.Properties.ValueMember = "codigo"
        Me.cmbForma04.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma04.TabIndex = 4
        Me.TextEdit3.EditValue = "4"
        Me.TextEdit3.Location = New System.Drawing.Point(7, 14)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit3.TabIndex = 6
        Me.calValor04.EnterMoveNextControl = True
        Me.calValor04.Location = New System.Drawing.Point(135, 14)
        Me.calValor04.Name = "calValor04"
        Me.calValor04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor04.Properties.EditFormat.FormatString = "n2"
        Me.calValor04.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor04.Properties.Mask.EditMask = "n2"
        Me.calValor04.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor04.Size = New System.Drawing.Size(90, 20)
        Me.calValor04.TabIndex = 3
        Me.dteVencimento04.EditValue = Nothing
        Me.dteVencimento04.EnterMoveNextControl = True
        Me.dteVencimento04.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento04.Name = "dteVencimento04"
        Me.dteVencimento04.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento04.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento04.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento04.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento04.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento04.TabIndex = 2
        Me.fraE03.Controls.Add(Me.LabelControl18)
        Me.fraE03.Controls.Add(Me.LabelControl19)
        Me.fraE03.Controls.Add(Me.LabelControl20)
        Me.fraE03.Controls.Add(Me.LabelControl21)
        Me.fraE03.Controls.Add(Me.cmbForma03)
        Me.fraE03.Controls.Add(Me.TextEdit2)
        Me.fraE03.Controls.Add(Me.calValor03)
        Me.fraE03.Controls.Add(Me.dteVencimento03)
        Me.fraE03.Location = New System.Drawing.Point(6, 78)
        Me.fraE03.Name = "fraE03"
        Me.fraE03.Size = New System.Drawing.Size(343, 37)
        Me.fraE03.TabIndex = 11
        Me.fraE03.Visible = False
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl18.TabIndex = 17
        Me.LabelControl18.Text = "Forma de Pagamento"
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl19.TabIndex = 16
        Me.LabelControl19.Text = "Valor"
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl20.TabIndex = 15
        Me.LabelControl20.Text = "Vencimento"
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl21.TabIndex = 14
        Me.LabelControl21.Text = "Parcela"
        Me.cmbForma03.EnterMoveNextControl = True
        Me.cmbForma03.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma03.Name = "cmbForma03"
        Me.cmbForma03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma03.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma03.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma03.Properties.DisplayMember = "descricao"
        Me.cmbForma03.Properties.NullText = ""
        Me.cmbForma03.Properties.ValueMember = "codigo"
        Me.cmbForma03.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma03.TabIndex = 4
        Me.TextEdit2.EditValue = "3"
        Me.TextEdit2.Location = New System.Drawing.Point(7, 14)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit2.TabIndex = 6
        Me.calValor03.EnterMoveNextControl = True
        Me.calValor03.Location = New System.Drawing.Point(135, 15)
        Me.calValor03.Name = "calValor03"
        Me.calValor03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor03.Properties.EditFormat.FormatString = "n2"
        Me.calValor03.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor03.Properties.Mask.EditMask = "n2"
        Me.calValor03.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor03.Size = New System.Drawing.Size(90, 20)
        Me.calValor03.TabIndex = 3
        Me.dteVencimento03.EditValue = Nothing
        Me.dteVencimento03.EnterMoveNextControl = True
        Me.dteVencimento03.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento03.Name = "dteVencimento03"
        Me.dteVencimento03.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento03.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento03.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento03.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento03.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento03.TabIndex = 2
        Me.fraE02.Controls.Add(Me.LabelControl14)
        Me.fraE02.Controls.Add(Me.LabelControl15)
        Me.fraE02.Controls.Add(Me.LabelControl16)
        Me.fraE02.Controls.Add(Me.LabelControl17)
        Me.fraE02.Controls.Add(Me.cmbForma02)
        Me.fraE02.Controls.Add(Me.TextEdit1)
        Me.fraE02.Controls.Add(Me.calValor02)
        Me.fraE02.Controls.Add(Me.dteVencimento02)
        Me.fraE02.Location = New System.Drawing.Point(6, 40)
        Me.fraE02.Name = "fraE02"
        Me.fraE02.Size = New System.Drawing.Size(343, 37)
        Me.fraE02.TabIndex = 10
        Me.fraE02.Visible = False
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl14.TabIndex = 17
        Me.LabelControl14.Text = "Forma de Pagamento"
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl15.TabIndex = 16
        Me.LabelControl15.Text = "Valor"
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl16.TabIndex = 15
        Me.LabelControl16.Text = "Vencimento"
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl17.TabIndex = 14
        Me.LabelControl17.Text = "Parcela"
        Me.cmbForma02.EnterMoveNextControl = True
        Me.cmbForma02.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma02.Name = "cmbForma02"
        Me.cmbForma02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma02.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma02.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma02.Properties.DisplayMember = "descricao"
        Me.cmbForma02.Properties.NullText = ""
        Me.cmbForma02.Properties.ValueMember = "codigo"
        Me.cmbForma02.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma02.TabIndex = 4
        Me.TextEdit1.EditValue = "2"
        Me.TextEdit1.Location = New System.Drawing.Point(7, 14)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit1.TabIndex = 6
        Me.calValor02.EnterMoveNextControl = True
        Me.calValor02.Location = New System.Drawing.Point(135, 14)
        Me.calValor02.Name = "calValor02"
        Me.calValor02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor02.Properties.EditFormat.FormatString = "n2"
        Me.calValor02.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor02.Properties.Mask.EditMask = "n2"
        Me.calValor02.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor02.Size = New System.Drawing.Size(90, 20)
        Me.calValor02.TabIndex = 3
        Me.dteVencimento02.EditValue = Nothing
        Me.dteVencimento02.EnterMoveNextControl = True
        Me.dteVencimento02.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento02.Name = "dteVencimento02"
        Me.dteVencimento02.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento02.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento02.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento02.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento02.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento02.TabIndex = 2
        Me.fraE01.Controls.Add(Me.LabelControl11)
        Me.fraE01.Controls.Add(Me.LabelControl10)
        Me.fraE01.Controls.Add(Me.LabelControl9)
        Me.fraE01.Controls.Add(Me.LabelControl8)
        Me.fraE01.Controls.Add(Me.cmbForma01)
        Me.fraE01.Controls.Add(Me.parcela01)
        Me.fraE01.Controls.Add(Me.calValor01)
        Me.fraE01.Controls.Add(Me.dteVencimento01)
        Me.fraE01.Location = New System.Drawing.Point(6, 2)
        Me.fraE01.Name = "fraE01"
        Me.fraE01.Size = New System.Drawing.Size(343, 37)
        Me.fraE01.TabIndex = 0
        Me.fraE01.Visible = False
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl11.TabIndex = 17
        Me.LabelControl11.Text = "Forma de Pagamento"
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl10.TabIndex = 16
        Me.LabelControl10.Text = "Valor"
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl9.TabIndex = 15
        Me.LabelControl9.Text = "Vencimento"
    End Sub
End Class
