Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'txtValidade07
        '
        Me.txtValidade07.TabIndex = 8
        '
        'txtCartao07
        '
        Me.txtCartao07.EditValue = ""
        Me.txtCartao07.EnterMoveNextControl = True
        Me.txtCartao07.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao07.Name = "txtCartao07"
        Me.txtCartao07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao07.Properties.MaxLength = 20
        Me.txtCartao07.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao07.TabIndex = 7
        '
        'cmbBandeira07
        '
        Me.cmbBandeira07.EnterMoveNextControl = True
        Me.cmbBandeira07.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira07.Name = "cmbBandeira07"
        Me.cmbBandeira07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira07.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira07.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira07.Properties.DisplayMember = "descricao"
        Me.cmbBandeira07.Properties.NullText = ""
        Me.cmbBandeira07.Properties.ValueMember = "codigo"
        Me.cmbBandeira07.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira07.TabIndex = 6
        '
        'fraC08
        '
        Me.fraC08.Controls.Add(Me.LabelControl188)
        Me.fraC08.Controls.Add(Me.txtObs08)
        Me.fraC08.Controls.Add(Me.LabelControl189)
        Me.fraC08.Controls.Add(Me.LabelControl190)
        Me.fraC08.Controls.Add(Me.LabelControl191)
        Me.fraC08.Controls.Add(Me.txtValidade08)
        Me.fraC08.Controls.Add(Me.txtCartao08)
        Me.fraC08.Controls.Add(Me.cmbBandeira08)
        Me.fraC08.Location = New System.Drawing.Point(350, 268)
        Me.fraC08.Name = "fraC08"
        Me.fraC08.Size = New System.Drawing.Size(620, 37)
        Me.fraC08.TabIndex = 93
        '
        'LabelControl188
        '
        Me.LabelControl188.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl188.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl188.Appearance.Options.UseFont = True
        Me.LabelControl188.Appearance.Options.UseForeColor = True
        Me.LabelControl188.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl188.Name = "LabelControl188"
        Me.LabelControl188.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl188.TabIndex = 21
        Me.LabelControl188.Text = "Observações"
        '
        'txtObs08
        '
        Me.txtObs08.EnterMoveNextControl = True
        Me.txtObs08.Location = New System.Drawing.Point(392, 14)
        Me.txtObs08.Name = "txtObs08"
        Me.txtObs08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs08.Properties.Mask.EditMask = "00/00"
        Me.txtObs08.Properties.MaxLength = 20
        Me.txtObs08.Size = New System.Drawing.Size(140, 20)
        Me.txtObs08.TabIndex = 9
        '
        'LabelControl189
        '
        Me.LabelControl189.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl189.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl189.Appearance.Options.UseFont = True
        Me.LabelControl189.Appearance.Options.UseForeColor = True
        Me.LabelControl189.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl189.Name = "LabelControl189"
        Me.LabelControl189.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl189.TabIndex = 17
        Me.LabelControl189.Text = "Validade"
        '
        'LabelControl190
        '
        Me.LabelControl190.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl190.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl190.Appearance.Options.UseFont = True
        Me.LabelControl190.Appearance.Options.UseForeColor = True
        Me.LabelControl190.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl190.Name = "LabelControl190"
        Me.LabelControl190.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl190.TabIndex = 14
        Me.LabelControl190.Text = "Nº do Cartão"
        '
        'LabelControl191
        '
        Me.LabelControl191.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl191.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl191.Appearance.Options.UseFont = True
        Me.LabelControl191.Appearance.Options.UseForeColor = True
        Me.LabelControl191.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl191.Name = "LabelControl191"
        Me.LabelControl191.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl191.TabIndex = 13
        Me.LabelControl191.Text = "Bandeira"
        '
        'txtValidade08
        '
        Me.txtValidade08.EnterMoveNextControl = True
        Me.txtValidade08.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade08.Name = "txtValidade08"
        Me.txtValidade08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade08.Properties.Mask.EditMask = "00/00"
        Me.txtValidade08.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade08.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade08.TabIndex = 8
        '
        'txtCartao08
        '
        Me.txtCartao08.EditValue = ""
        Me.txtCartao08.EnterMoveNextControl = True
        Me.txtCartao08.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao08.Name = "txtCartao08"
        Me.txtCartao08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao08.Properties.MaxLength = 20
        Me.txtCartao08.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao08.TabIndex = 7
        '
        'cmbBandeira08
        '
        Me.cmbBandeira08.EnterMoveNextControl = True
        Me.cmbBandeira08.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira08.Name = "cmbBandeira08"
        Me.cmbBandeira08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira08.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira08.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira08.Properties.DisplayMember = "descricao"
        Me.cmbBandeira08.Properties.NullText = ""
        Me.cmbBandeira08.Properties.ValueMember = "codigo"
        Me.cmbBandeira08.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira08.TabIndex = 6
        '
        'fraC09
        '
        Me.fraC09.Controls.Add(Me.LabelControl192)
        Me.fraC09.Controls.Add(Me.txtObs09)
        Me.fraC09.Controls.Add(Me.LabelControl193)
        Me.fraC09.Controls.Add(Me.LabelControl194)
        Me.fraC09.Controls.Add(Me.LabelControl195)
        Me.fraC09.Controls.Add(Me.txtValidade09)
        Me.fraC09.Controls.Add(Me.txtCartao09)
        Me.fraC09.Controls.Add(Me.cmbBandeira09)
        Me.fraC09.Location = New System.Drawing.Point(350, 306)
        Me.fraC09.Name = "fraC09"
        Me.fraC09.Size = New System.Drawing.Size(620, 37)
        Me.fraC09.TabIndex = 94
        '
        'LabelControl192
        '
        Me.LabelControl192.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl192.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl192.Appearance.Options.UseFont = True
        Me.LabelControl192.Appearance.Options.UseForeColor = True
        Me.LabelControl192.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl192.Name = "LabelControl192"
        Me.LabelControl192.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl192.TabIndex = 21
        Me.LabelControl192.Text = "Observações"
        '
        'txtObs09
        '
        Me.txtObs09.EnterMoveNextControl = True
        Me.txtObs09.Location = New System.Drawing.Point(392, 14)
        Me.txtObs09.Name = "txtObs09"
        Me.txtObs09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs09.Properties.Mask.EditMask = "00/00"
        Me.txtObs09.Properties.MaxLength = 20
        Me.txtObs09.Size = New System.Drawing.Size(140, 20)
        Me.txtObs09.TabIndex = 9
        '
        'LabelControl193
        '
        Me.LabelControl193.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl193.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl193.Appearance.Options.UseFont = True
        Me.LabelControl193.Appearance.Options.UseForeColor = True
        Me.LabelControl193.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl193.Name = "LabelControl193"
        Me.LabelControl193.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl193.TabIndex = 17
        Me.LabelControl193.Text = "Validade"
        '
        'LabelControl194
        '
        Me.LabelControl194.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl194.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl194.Appearance.Options.UseFont = True
        Me.LabelControl194.Appearance.Options.UseForeColor = True
        Me.LabelControl194.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl194.Name = "LabelControl194"
        Me.LabelControl194.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl194.TabIndex = 14
        Me.LabelControl194.Text = "Nº do Cartão"
        '
        'LabelControl195
        '
        Me.LabelControl195.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl195.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl195.Appearance.Options.UseFont = True
        Me.LabelControl195.Appearance.Options.UseForeColor = True
        Me.LabelControl195.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl195.Name = "LabelControl195"
        Me.LabelControl195.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl195.TabIndex = 13
        Me.LabelControl195.Text = "Bandeira"
        '
        'txtValidade09
        '
        Me.txtValidade09.EnterMoveNextControl = True
        Me.txtValidade09.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade09.Name = "txtValidade09"
        Me.txtValidade09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade09.Properties.Mask.EditMask = "00/00"
        Me.txtValidade09.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade09.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade09.TabIndex = 8
        '
        'txtCartao09
        '
        Me.txtCartao09.EditValue = ""
        Me.txtCartao09.EnterMoveNextControl = True
        Me.txtCartao09.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao09.Name = "txtCartao09"
        Me.txtCartao09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao09.Properties.MaxLength = 20
        Me.txtCartao09.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao09.TabIndex = 7
        '
        'cmbBandeira09
        '
        Me.cmbBandeira09.EnterMoveNextControl = True
        Me.cmbBandeira09.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira09.Name = "cmbBandeira09"
        Me.cmbBandeira09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira09.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira09.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira09.Properties.DisplayMember = "descricao"
        Me.cmbBandeira09.Properties.NullText = ""
        Me.cmbBandeira09.Properties.ValueMember = "codigo"
        Me.cmbBandeira09.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira09.TabIndex = 6
        '
        'fraC10
        '
        Me.fraC10.Controls.Add(Me.LabelControl196)
        Me.fraC10.Controls.Add(Me.txtObs10)
        Me.fraC10.Controls.Add(Me.LabelControl197)
        Me.fraC10.Controls.Add(Me.LabelControl198)
        Me.fraC10.Controls.Add(Me.LabelControl199)
        Me.fraC10.Controls.Add(Me.txtValidade10)
        Me.fraC10.Controls.Add(Me.txtCartao10)
        Me.fraC10.Controls.Add(Me.cmbBandeira10)
        Me.fraC10.Location = New System.Drawing.Point(350, 344)
        Me.fraC10.Name = "fraC10"
        Me.fraC10.Size = New System.Drawing.Size(620, 37)
        Me.fraC10.TabIndex = 95
        '
        'LabelControl196
        '
        Me.LabelControl196.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl196.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl196.Appearance.Options.UseFont = True
        Me.LabelControl196.Appearance.Options.UseForeColor = True
        Me.LabelControl196.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl196.Name = "LabelControl196"
        Me.LabelControl196.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl196.TabIndex = 21
        Me.LabelControl196.Text = "Observações"
        '
        'txtObs10
        '
        Me.txtObs10.EnterMoveNextControl = True
        Me.txtObs10.Location = New System.Drawing.Point(392, 14)
        Me.txtObs10.Name = "txtObs10"
        Me.txtObs10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs10.Properties.Mask.EditMask = "00/00"
        Me.txtObs10.Properties.MaxLength = 20
        Me.txtObs10.Size = New System.Drawing.Size(140, 20)
        Me.txtObs10.TabIndex = 9
        '
        'LabelControl197
        '
        Me.LabelControl197.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl197.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl197.Appearance.Options.UseFont = True
        Me.LabelControl197.Appearance.Options.UseForeColor = True
        Me.LabelControl197.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl197.Name = "LabelControl197"
        Me.LabelControl197.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl197.TabIndex = 17
        Me.LabelControl197.Text = "Validade"
        '
        'LabelControl198
        '
        Me.LabelControl198.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl198.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl198.Appearance.Options.UseFont = True
        Me.LabelControl198.Appearance.Options.UseForeColor = True
        Me.LabelControl198.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl198.Name = "LabelControl198"
        Me.LabelControl198.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl198.TabIndex = 14
        Me.LabelControl198.Text = "Nº do Cartão"
        '
        'LabelControl199
        '
        Me.LabelControl199.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl199.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl199.Appearance.Options.UseFont = True
        Me.LabelControl199.Appearance.Options.UseForeColor = True
        Me.LabelControl199.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl199.Name = "LabelControl199"
        Me.LabelControl199.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl199.TabIndex = 13
        Me.LabelControl199.Text = "Bandeira"
        '
        'txtValidade10
        '
        Me.txtValidade10.EnterMoveNextControl = True
        Me.txtValidade10.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade10.Name = "txtValidade10"
        Me.txtValidade10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade10.Properties.Mask.EditMask = "00/00"
        Me.txtValidade10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade10.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade10.TabIndex = 8
        '
        'txtCartao10
        '
        Me.txtCartao10.EditValue = ""
        Me.txtCartao10.EnterMoveNextControl = True
        Me.txtCartao10.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao10.Name = "txtCartao10"
        Me.txtCartao10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao10.Properties.MaxLength = 20
        Me.txtCartao10.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao10.TabIndex = 7
        '
        'cmbBandeira10
        '
        Me.cmbBandeira10.EnterMoveNextControl = True
        Me.cmbBandeira10.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira10.Name = "cmbBandeira10"
        Me.cmbBandeira10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira10.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira10.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira10.Properties.DisplayMember = "descricao"
        Me.cmbBandeira10.Properties.NullText = ""
        Me.cmbBandeira10.Properties.ValueMember = "codigo"
        Me.cmbBandeira10.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira10.TabIndex = 6
        '
        'fraC11
        '
        Me.fraC11.Controls.Add(Me.LabelControl200)
        Me.fraC11.Controls.Add(Me.txtObs11)
        Me.fraC11.Controls.Add(Me.LabelControl201)
        Me.fraC11.Controls.Add(Me.LabelControl202)
        Me.fraC11.Controls.Add(Me.LabelControl203)
        Me.fraC11.Controls.Add(Me.txtValidade11)
        Me.fraC11.Controls.Add(Me.txtCartao11)
        Me.fraC11.Controls.Add(Me.cmbBandeira11)
        Me.fraC11.Location = New System.Drawing.Point(350, 382)
        Me.fraC11.Name = "fraC11"
        Me.fraC11.Size = New System.Drawing.Size(620, 37)
        Me.fraC11.TabIndex = 96
        '
        'LabelControl200
        '
        Me.LabelControl200.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl200.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl200.Appearance.Options.UseFont = True
        Me.LabelControl200.Appearance.Options.UseForeColor = True
        Me.LabelControl200.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl200.Name = "LabelControl200"
        Me.LabelControl200.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl200.TabIndex = 21
        Me.LabelControl200.Text = "Observações"
        '
        'txtObs11
        '
        Me.txtObs11.EnterMoveNextControl = True
        Me.txtObs11.Location = New System.Drawing.Point(392, 14)
        Me.txtObs11.Name = "txtObs11"
        Me.txtObs11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs11.Properties.Mask.EditMask = "00/00"
        Me.txtObs11.Properties.MaxLength = 20
        Me.txtObs11.Size = New System.Drawing.Size(140, 20)
        Me.txtObs11.TabIndex = 9
        '
        'LabelControl201
        '
        Me.LabelControl201.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl201.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl201.Appearance.Options.UseFont = True
        Me.LabelControl201.Appearance.Options.UseForeColor = True
        Me.LabelControl201.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl201.Name = "LabelControl201"
        Me.LabelControl201.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl201.TabIndex = 17
        Me.LabelControl201.Text = "Validade"
        '
        'LabelControl202
        '
        Me.LabelControl202.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl202.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl202.Appearance.Options.UseFont = True
        Me.LabelControl202.Appearance.Options.UseForeColor = True
        Me.LabelControl202.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl202.Name = "LabelControl202"
        Me.LabelControl202.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl202.TabIndex = 14
        Me.LabelControl202.Text = "Nº do Cartão"
        '
        'LabelControl203
        '
        Me.LabelControl203.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl203.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl203.Appearance.Options.UseFont = True
        Me.LabelControl203.Appearance.Options.UseForeColor = True
        Me.LabelControl203.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl203.Name = "LabelControl203"
        Me.LabelControl203.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl203.TabIndex = 13
        Me.LabelControl203.Text = "Bandeira"
        '
        'txtValidade11
        '
        Me.txtValidade11.EnterMoveNextControl = True
        Me.txtValidade11.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade11.Name = "txtValidade11"
        Me.txtValidade11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade11.Properties.Mask.EditMask = "00/00"
        Me.txtValidade11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade11.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade11.TabIndex = 8
        '
        'txtCartao11
        '
        Me.txtCartao11.EditValue = ""
        Me.txtCartao11.EnterMoveNextControl = True
        Me.txtCartao11.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao11.Name = "txtCartao11"
        Me.txtCartao11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao11.Properties.MaxLength = 20
        Me.txtCartao11.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao11.TabIndex = 7
        '
        'cmbBandeira11
        '
        Me.cmbBandeira11.EnterMoveNextControl = True
        Me.cmbBandeira11.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira11.Name = "cmbBandeira11"
        Me.cmbBandeira11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira11.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira11.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira11.Properties.DisplayMember = "descricao"
        Me.cmbBandeira11.Properties.NullText = ""
        Me.cmbBandeira11.Properties.ValueMember = "codigo"
        Me.cmbBandeira11.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira11.TabIndex = 6
        '
        'fraC12
        '
        Me.fraC12.Controls.Add(Me.LabelControl204)
        Me.fraC12.Controls.Add(Me.txtObs12)
        Me.fraC12.Controls.Add(Me.LabelControl205)
        Me.fraC12.Controls.Add(Me.LabelControl206)
        Me.fraC12.Controls.Add(Me.LabelControl207)
        Me.fraC12.Controls.Add(Me.txtValidade12)
        Me.fraC12.Controls.Add(Me.txtCartao12)
        Me.fraC12.Controls.Add(Me.cmbBandeira12)
        Me.fraC12.Location = New System.Drawing.Point(350, 420)
        Me.fraC12.Name = "fraC12"
        Me.fraC12.Size = New System.Drawing.Size(620, 37)
        Me.fraC12.TabIndex = 97
        '
        'LabelControl204
        '
        Me.LabelControl204.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl204.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl204.Appearance.Options.UseFont = True
        Me.LabelControl204.Appearance.Options.UseForeColor = True
        Me.LabelControl204.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl204.Name = "LabelControl204"
        Me.LabelControl204.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl204.TabIndex = 21
        Me.LabelControl204.Text = "Observações"
        '
        'txtObs12
        '
        Me.txtObs12.EnterMoveNextControl = True
        Me.txtObs12.Location = New System.Drawing.Point(392, 14)
        Me.txtObs12.Name = "txtObs12"
        Me.txtObs12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs12.Properties.Mask.EditMask = "00/00"
        Me.txtObs12.Properties.MaxLength = 20
        Me.txtObs12.Size = New System.Drawing.Size(140, 20)
        Me.txtObs12.TabIndex = 9
        '
        'LabelControl205
        '
        Me.LabelControl205.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl205.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl205.Appearance.Options.UseFont = True
        Me.LabelControl205.Appearance.Options.UseForeColor = True
        Me.LabelControl205.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl205.Name = "LabelControl205"
        Me.LabelControl205.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl205.TabIndex = 17
        Me.LabelControl205.Text = "Validade"
        '
        'LabelControl206
        '
        Me.LabelControl206.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl206.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl206.Appearance.Options.UseFont = True
        Me.LabelControl206.Appearance.Options.UseForeColor = True
        Me.LabelControl206.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl206.Name = "LabelControl206"
        Me.LabelControl206.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl206.TabIndex = 14
        Me.LabelControl206.Text = "Nº do Cartão"
        '
        'LabelControl207
        '
        Me.LabelControl207.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl207.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl207.Appearance.Options.UseFont = True
        Me.LabelControl207.Appearance.Options.UseForeColor = True
        Me.LabelControl207.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl207.Name = "LabelControl207"
        Me.LabelControl207.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl207.TabIndex = 13
        Me.LabelControl207.Text = "Bandeira"
        '
        'txtValidade12
        '
        Me.txtValidade12.EnterMoveNextControl = True
        Me.txtValidade12.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade12.Name = "txtValidade12"
        Me.txtValidade12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade12.Properties.Mask.EditMask = "00/00"
        Me.txtValidade12.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade12.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade12.TabIndex = 8
        '
        'txtCartao12
        '
        Me.txtCartao12.EditValue = ""
        Me.txtCartao12.EnterMoveNextControl = True
        Me.txtCartao12.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao12.Name = "txtCartao12"
        Me.txtCartao12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao12.Properties.MaxLength = 20
        Me.txtCartao12.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao12.TabIndex = 7
        '
        'cmbBandeira12
        '
        Me.cmbBandeira12.EnterMoveNextControl = True
        Me.cmbBandeira12.Location = New System.Drawing.Point(5, 14)
    End Sub

End Class
