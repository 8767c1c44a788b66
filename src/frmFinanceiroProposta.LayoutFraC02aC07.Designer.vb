Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me.LabelControl167.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl167.Name = "LabelControl167"
        Me.LabelControl167.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl167.TabIndex = 13
        Me.LabelControl167.Text = "Bandeira"
        '
        'txtValidade02
        '
        Me.txtValidade02.EnterMoveNextControl = True
        Me.txtValidade02.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade02.Name = "txtValidade02"
        Me.txtValidade02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade02.Properties.Mask.EditMask = "00/00"
        Me.txtValidade02.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade02.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade02.TabIndex = 8
        '
        'txtCartao02
        '
        Me.txtCartao02.EditValue = ""
        Me.txtCartao02.EnterMoveNextControl = True
        Me.txtCartao02.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao02.Name = "txtCartao02"
        Me.txtCartao02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao02.Properties.MaxLength = 20
        Me.txtCartao02.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao02.TabIndex = 7
        '
        'cmbBandeira02
        '
        Me.cmbBandeira02.EnterMoveNextControl = True
        Me.cmbBandeira02.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira02.Name = "cmbBandeira02"
        Me.cmbBandeira02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira02.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira02.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira02.Properties.DisplayMember = "descricao"
        Me.cmbBandeira02.Properties.NullText = ""
        Me.cmbBandeira02.Properties.ValueMember = "codigo"
        Me.cmbBandeira02.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira02.TabIndex = 6
        '
        'fraC03
        '
        Me.fraC03.Controls.Add(Me.LabelControl168)
        Me.fraC03.Controls.Add(Me.txtObs03)
        Me.fraC03.Controls.Add(Me.LabelControl169)
        Me.fraC03.Controls.Add(Me.LabelControl170)
        Me.fraC03.Controls.Add(Me.LabelControl171)
        Me.fraC03.Controls.Add(Me.txtValidade03)
        Me.fraC03.Controls.Add(Me.txtCartao03)
        Me.fraC03.Controls.Add(Me.cmbBandeira03)
        Me.fraC03.Location = New System.Drawing.Point(350, 78)
        Me.fraC03.Name = "fraC03"
        Me.fraC03.Size = New System.Drawing.Size(620, 37)
        Me.fraC03.TabIndex = 88
        '
        'LabelControl168
        '
        Me.LabelControl168.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl168.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl168.Appearance.Options.UseFont = True
        Me.LabelControl168.Appearance.Options.UseForeColor = True
        Me.LabelControl168.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl168.Name = "LabelControl168"
        Me.LabelControl168.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl168.TabIndex = 21
        Me.LabelControl168.Text = "Observações"
        '
        'txtObs03
        '
        Me.txtObs03.EnterMoveNextControl = True
        Me.txtObs03.Location = New System.Drawing.Point(392, 14)
        Me.txtObs03.Name = "txtObs03"
        Me.txtObs03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs03.Properties.Mask.EditMask = "00/00"
        Me.txtObs03.Properties.MaxLength = 20
        Me.txtObs03.Size = New System.Drawing.Size(140, 20)
        Me.txtObs03.TabIndex = 9
        '
        'LabelControl169
        '
        Me.LabelControl169.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl169.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl169.Appearance.Options.UseFont = True
        Me.LabelControl169.Appearance.Options.UseForeColor = True
        Me.LabelControl169.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl169.Name = "LabelControl169"
        Me.LabelControl169.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl169.TabIndex = 17
        Me.LabelControl169.Text = "Validade"
        '
        'LabelControl170
        '
        Me.LabelControl170.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl170.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl170.Appearance.Options.UseFont = True
        Me.LabelControl170.Appearance.Options.UseForeColor = True
        Me.LabelControl170.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl170.Name = "LabelControl170"
        Me.LabelControl170.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl170.TabIndex = 14
        Me.LabelControl170.Text = "Nº do Cartão"
        '
        'LabelControl171
        '
        Me.LabelControl171.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl171.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl171.Appearance.Options.UseFont = True
        Me.LabelControl171.Appearance.Options.UseForeColor = True
        Me.LabelControl171.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl171.Name = "LabelControl171"
        Me.LabelControl171.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl171.TabIndex = 13
        Me.LabelControl171.Text = "Bandeira"
        '
        'txtValidade03
        '
        Me.txtValidade03.EnterMoveNextControl = True
        Me.txtValidade03.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade03.Name = "txtValidade03"
        Me.txtValidade03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade03.Properties.Mask.EditMask = "00/00"
        Me.txtValidade03.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade03.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade03.TabIndex = 8
        '
        'txtCartao03
        '
        Me.txtCartao03.EditValue = ""
        Me.txtCartao03.EnterMoveNextControl = True
        Me.txtCartao03.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao03.Name = "txtCartao03"
        Me.txtCartao03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao03.Properties.MaxLength = 20
        Me.txtCartao03.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao03.TabIndex = 7
        '
        'cmbBandeira03
        '
        Me.cmbBandeira03.EnterMoveNextControl = True
        Me.cmbBandeira03.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira03.Name = "cmbBandeira03"
        Me.cmbBandeira03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira03.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira03.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira03.Properties.DisplayMember = "descricao"
        Me.cmbBandeira03.Properties.NullText = ""
        Me.cmbBandeira03.Properties.ValueMember = "codigo"
        Me.cmbBandeira03.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira03.TabIndex = 6
        '
        'fraC04
        '
        Me.fraC04.Controls.Add(Me.LabelControl172)
        Me.fraC04.Controls.Add(Me.txtObs04)
        Me.fraC04.Controls.Add(Me.LabelControl173)
        Me.fraC04.Controls.Add(Me.LabelControl174)
        Me.fraC04.Controls.Add(Me.LabelControl175)
        Me.fraC04.Controls.Add(Me.txtValidade04)
        Me.fraC04.Controls.Add(Me.txtCartao04)
        Me.fraC04.Controls.Add(Me.cmbBandeira04)
        Me.fraC04.Location = New System.Drawing.Point(350, 116)
        Me.fraC04.Name = "fraC04"
        Me.fraC04.Size = New System.Drawing.Size(620, 37)
        Me.fraC04.TabIndex = 89
        '
        'LabelControl172
        '
        Me.LabelControl172.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl172.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl172.Appearance.Options.UseFont = True
        Me.LabelControl172.Appearance.Options.UseForeColor = True
        Me.LabelControl172.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl172.Name = "LabelControl172"
        Me.LabelControl172.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl172.TabIndex = 21
        Me.LabelControl172.Text = "Observações"
        '
        'txtObs04
        '
        Me.txtObs04.EnterMoveNextControl = True
        Me.txtObs04.Location = New System.Drawing.Point(392, 14)
        Me.txtObs04.Name = "txtObs04"
        Me.txtObs04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs04.Properties.Mask.EditMask = "00/00"
        Me.txtObs04.Properties.MaxLength = 20
        Me.txtObs04.Size = New System.Drawing.Size(140, 20)
        Me.txtObs04.TabIndex = 9
        '
        'LabelControl173
        '
        Me.LabelControl173.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl173.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl173.Appearance.Options.UseFont = True
        Me.LabelControl173.Appearance.Options.UseForeColor = True
        Me.LabelControl173.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl173.Name = "LabelControl173"
        Me.LabelControl173.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl173.TabIndex = 17
        Me.LabelControl173.Text = "Validade"
        '
        'LabelControl174
        '
        Me.LabelControl174.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl174.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl174.Appearance.Options.UseFont = True
        Me.LabelControl174.Appearance.Options.UseForeColor = True
        Me.LabelControl174.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl174.Name = "LabelControl174"
        Me.LabelControl174.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl174.TabIndex = 14
        Me.LabelControl174.Text = "Nº do Cartão"
        '
        'LabelControl175
        '
        Me.LabelControl175.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl175.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl175.Appearance.Options.UseFont = True
        Me.LabelControl175.Appearance.Options.UseForeColor = True
        Me.LabelControl175.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl175.Name = "LabelControl175"
        Me.LabelControl175.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl175.TabIndex = 13
        Me.LabelControl175.Text = "Bandeira"
        '
        'txtValidade04
        '
        Me.txtValidade04.EnterMoveNextControl = True
        Me.txtValidade04.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade04.Name = "txtValidade04"
        Me.txtValidade04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade04.Properties.Mask.EditMask = "00/00"
        Me.txtValidade04.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade04.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade04.TabIndex = 8
        '
        'txtCartao04
        '
        Me.txtCartao04.EditValue = ""
        Me.txtCartao04.EnterMoveNextControl = True
        Me.txtCartao04.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao04.Name = "txtCartao04"
        Me.txtCartao04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao04.Properties.MaxLength = 20
        Me.txtCartao04.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao04.TabIndex = 7
        '
        'cmbBandeira04
        '
        Me.cmbBandeira04.EnterMoveNextControl = True
        Me.cmbBandeira04.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira04.Name = "cmbBandeira04"
        Me.cmbBandeira04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira04.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira04.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira04.Properties.DisplayMember = "descricao"
        Me.cmbBandeira04.Properties.NullText = ""
        Me.cmbBandeira04.Properties.ValueMember = "codigo"
        Me.cmbBandeira04.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira04.TabIndex = 6
        '
        'fraC05
        '
        Me.fraC05.Controls.Add(Me.LabelControl176)
        Me.fraC05.Controls.Add(Me.txtObs05)
        Me.fraC05.Controls.Add(Me.LabelControl177)
        Me.fraC05.Controls.Add(Me.LabelControl178)
        Me.fraC05.Controls.Add(Me.LabelControl179)
        Me.fraC05.Controls.Add(Me.txtValidade05)
        Me.fraC05.Controls.Add(Me.txtCartao05)
        Me.fraC05.Controls.Add(Me.cmbBandeira05)
        Me.fraC05.Location = New System.Drawing.Point(350, 154)
        Me.fraC05.Name = "fraC05"
        Me.fraC05.Size = New System.Drawing.Size(620, 37)
        Me.fraC05.TabIndex = 90
        '
        'LabelControl176
        '
        Me.LabelControl176.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl176.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl176.Appearance.Options.UseFont = True
        Me.LabelControl176.Appearance.Options.UseForeColor = True
        Me.LabelControl176.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl176.Name = "LabelControl176"
        Me.LabelControl176.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl176.TabIndex = 21
        Me.LabelControl176.Text = "Observações"
        '
        'txtObs05
        '
        Me.txtObs05.EnterMoveNextControl = True
        Me.txtObs05.Location = New System.Drawing.Point(392, 14)
        Me.txtObs05.Name = "txtObs05"
        Me.txtObs05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs05.Properties.Mask.EditMask = "00/00"
        Me.txtObs05.Properties.MaxLength = 20
        Me.txtObs05.Size = New System.Drawing.Size(140, 20)
        Me.txtObs05.TabIndex = 9
        '
        'LabelControl177
        '
        Me.LabelControl177.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl177.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl177.Appearance.Options.UseFont = True
        Me.LabelControl177.Appearance.Options.UseForeColor = True
        Me.LabelControl177.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl177.Name = "LabelControl177"
        Me.LabelControl177.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl177.TabIndex = 17
        Me.LabelControl177.Text = "Validade"
        '
        'LabelControl178
        '
        Me.LabelControl178.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl178.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl178.Appearance.Options.UseFont = True
        Me.LabelControl178.Appearance.Options.UseForeColor = True
        Me.LabelControl178.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl178.Name = "LabelControl178"
        Me.LabelControl178.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl178.TabIndex = 14
        Me.LabelControl178.Text = "Nº do Cartão"
        '
        'LabelControl179
        '
        Me.LabelControl179.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl179.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl179.Appearance.Options.UseFont = True
        Me.LabelControl179.Appearance.Options.UseForeColor = True
        Me.LabelControl179.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl179.Name = "LabelControl179"
        Me.LabelControl179.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl179.TabIndex = 13
        Me.LabelControl179.Text = "Bandeira"
        '
        'txtValidade05
        '
        Me.txtValidade05.EnterMoveNextControl = True
        Me.txtValidade05.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade05.Name = "txtValidade05"
        Me.txtValidade05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade05.Properties.Mask.EditMask = "00/00"
        Me.txtValidade05.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade05.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade05.TabIndex = 8
        '
        'txtCartao05
        '
        Me.txtCartao05.EditValue = ""
        Me.txtCartao05.EnterMoveNextControl = True
        Me.txtCartao05.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao05.Name = "txtCartao05"
        Me.txtCartao05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao05.Properties.MaxLength = 20
        Me.txtCartao05.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao05.TabIndex = 7
        '
        'cmbBandeira05
        '
        Me.cmbBandeira05.EnterMoveNextControl = True
        Me.cmbBandeira05.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira05.Name = "cmbBandeira05"
        Me.cmbBandeira05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira05.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira05.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira05.Properties.DisplayMember = "descricao"
        Me.cmbBandeira05.Properties.NullText = ""
        Me.cmbBandeira05.Properties.ValueMember = "codigo"
        Me.cmbBandeira05.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira05.TabIndex = 6
        '
        'fraC06
        '
        Me.fraC06.Controls.Add(Me.LabelControl180)
        Me.fraC06.Controls.Add(Me.txtObs06)
        Me.fraC06.Controls.Add(Me.LabelControl181)
        Me.fraC06.Controls.Add(Me.LabelControl182)
        Me.fraC06.Controls.Add(Me.LabelControl183)
        Me.fraC06.Controls.Add(Me.txtValidade06)
        Me.fraC06.Controls.Add(Me.txtCartao06)
        Me.fraC06.Controls.Add(Me.cmbBandeira06)
        Me.fraC06.Location = New System.Drawing.Point(350, 192)
        Me.fraC06.Name = "fraC06"
        Me.fraC06.Size = New System.Drawing.Size(620, 37)
        Me.fraC06.TabIndex = 91
        '
        'LabelControl180
        '
        Me.LabelControl180.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl180.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl180.Appearance.Options.UseFont = True
        Me.LabelControl180.Appearance.Options.UseForeColor = True
        Me.LabelControl180.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl180.Name = "LabelControl180"
        Me.LabelControl180.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl180.TabIndex = 21
        Me.LabelControl180.Text = "Observações"
        '
        'txtObs06
        '
        Me.txtObs06.EnterMoveNextControl = True
        Me.txtObs06.Location = New System.Drawing.Point(392, 14)
        Me.txtObs06.Name = "txtObs06"
        Me.txtObs06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs06.Properties.Mask.EditMask = "00/00"
        Me.txtObs06.Properties.MaxLength = 20
        Me.txtObs06.Size = New System.Drawing.Size(140, 20)
        Me.txtObs06.TabIndex = 9
        '
        'LabelControl181
        '
        Me.LabelControl181.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl181.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl181.Appearance.Options.UseFont = True
        Me.LabelControl181.Appearance.Options.UseForeColor = True
        Me.LabelControl181.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl181.Name = "LabelControl181"
        Me.LabelControl181.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl181.TabIndex = 17
        Me.LabelControl181.Text = "Validade"
        '
        'LabelControl182
        '
        Me.LabelControl182.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl182.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl182.Appearance.Options.UseFont = True
        Me.LabelControl182.Appearance.Options.UseForeColor = True
        Me.LabelControl182.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl182.Name = "LabelControl182"
        Me.LabelControl182.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl182.TabIndex = 14
        Me.LabelControl182.Text = "Nº do Cartão"
        '
        'LabelControl183
        '
        Me.LabelControl183.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl183.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl183.Appearance.Options.UseFont = True
        Me.LabelControl183.Appearance.Options.UseForeColor = True
        Me.LabelControl183.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl183.Name = "LabelControl183"
        Me.LabelControl183.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl183.TabIndex = 13
        Me.LabelControl183.Text = "Bandeira"
        '
        'txtValidade06
        '
        Me.txtValidade06.EnterMoveNextControl = True
        Me.txtValidade06.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade06.Name = "txtValidade06"
        Me.txtValidade06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade06.Properties.Mask.EditMask = "00/00"
        Me.txtValidade06.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade06.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade06.TabIndex = 8
        '
        'txtCartao06
        '
        Me.txtCartao06.EditValue = ""
        Me.txtCartao06.EnterMoveNextControl = True
        Me.txtCartao06.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao06.Name = "txtCartao06"
        Me.txtCartao06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao06.Properties.MaxLength = 20
        Me.txtCartao06.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao06.TabIndex = 7
        '
        'cmbBandeira06
        '
        Me.cmbBandeira06.EnterMoveNextControl = True
        Me.cmbBandeira06.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira06.Name = "cmbBandeira06"
        Me.cmbBandeira06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira06.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira06.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira06.Properties.DisplayMember = "descricao"
        Me.cmbBandeira06.Properties.NullText = ""
        Me.cmbBandeira06.Properties.ValueMember = "codigo"
        Me.cmbBandeira06.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira06.TabIndex = 6
        '
        'fraC07
        '
        Me.fraC07.Controls.Add(Me.LabelControl184)
        Me.fraC07.Controls.Add(Me.txtObs07)
        Me.fraC07.Controls.Add(Me.LabelControl185)
        Me.fraC07.Controls.Add(Me.LabelControl186)
        Me.fraC07.Controls.Add(Me.LabelControl187)
        Me.fraC07.Controls.Add(Me.txtValidade07)
        Me.fraC07.Controls.Add(Me.txtCartao07)
        Me.fraC07.Controls.Add(Me.cmbBandeira07)
        Me.fraC07.Location = New System.Drawing.Point(350, 230)
        Me.fraC07.Name = "fraC07"
        Me.fraC07.Size = New System.Drawing.Size(620, 37)
        Me.fraC07.TabIndex = 92
        '
        'LabelControl184
        '
        Me.LabelControl184.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl184.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl184.Appearance.Options.UseFont = True
        Me.LabelControl184.Appearance.Options.UseForeColor = True
        Me.LabelControl184.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl184.Name = "LabelControl184"
        Me.LabelControl184.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl184.TabIndex = 21
        Me.LabelControl184.Text = "Observações"
        '
        'txtObs07
        '
        Me.txtObs07.EnterMoveNextControl = True
        Me.txtObs07.Location = New System.Drawing.Point(392, 14)
        Me.txtObs07.Name = "txtObs07"
        Me.txtObs07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs07.Properties.Mask.EditMask = "00/00"
        Me.txtObs07.Properties.MaxLength = 20
        Me.txtObs07.Size = New System.Drawing.Size(140, 20)
        Me.txtObs07.TabIndex = 9
        '
        'LabelControl185
        '
        Me.LabelControl185.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl185.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl185.Appearance.Options.UseFont = True
        Me.LabelControl185.Appearance.Options.UseForeColor = True
        Me.LabelControl185.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl185.Name = "LabelControl185"
        Me.LabelControl185.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl185.TabIndex = 17
        Me.LabelControl185.Text = "Validade"
        '
        'LabelControl186
        '
        Me.LabelControl186.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl186.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl186.Appearance.Options.UseFont = True
        Me.LabelControl186.Appearance.Options.UseForeColor = True
        Me.LabelControl186.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl186.Name = "LabelControl186"
        Me.LabelControl186.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl186.TabIndex = 14
        Me.LabelControl186.Text = "Nº do Cartão"
        '
        'LabelControl187
        '
        Me.LabelControl187.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl187.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl187.Appearance.Options.UseFont = True
        Me.LabelControl187.Appearance.Options.UseForeColor = True
        Me.LabelControl187.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl187.Name = "LabelControl187"
        Me.LabelControl187.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl187.TabIndex = 13
        Me.LabelControl187.Text = "Bandeira"
        '
        'txtValidade07
        '
        Me.txtValidade07.EnterMoveNextControl = True
        Me.txtValidade07.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade07.Name = "txtValidade07"
        Me.txtValidade07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade07.Properties.Mask.EditMask = "00/00"
        Me.txtValidade07.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade07.Size = New System.Drawing.Size(52, 20)
    End Sub

End Class
