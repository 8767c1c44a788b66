Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'LabelControl136
        '
        Me.LabelControl136.Text = "Agência"
        '
        'LabelControl137
        '
        Me.LabelControl137.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl137.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl137.Appearance.Options.UseFont = True
        Me.LabelControl137.Appearance.Options.UseForeColor = True
        Me.LabelControl137.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl137.Name = "LabelControl137"
        Me.LabelControl137.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl137.TabIndex = 13
        Me.LabelControl137.Text = "Banco"
        '
        'txtCPFCNPJ10
        '
        Me.txtCPFCNPJ10.EditValue = ""
        Me.txtCPFCNPJ10.EnterMoveNextControl = True
        Me.txtCPFCNPJ10.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ10.Name = "txtCPFCNPJ10"
        '
        'txtCPFCNPJ10.Properties
        '
        Me.txtCPFCNPJ10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ10.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ10.Properties.MaxLength = 18
        Me.txtCPFCNPJ10.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ10.TabIndex = 14
        '
        'cmbPessoa10
        '
        Me.cmbPessoa10.EnterMoveNextControl = True
        Me.cmbPessoa10.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa10.Name = "cmbPessoa10"
        '
        'cmbPessoa10.Properties
        '
        Me.cmbPessoa10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa10.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa10.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa10.TabIndex = 13
        '
        'txtConta10
        '
        Me.txtConta10.EnterMoveNextControl = True
        Me.txtConta10.Location = New System.Drawing.Point(221, 14)
        Me.txtConta10.Name = "txtConta10"
        '
        'txtConta10.Properties
        '
        Me.txtConta10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta10.Properties.MaxLength = 15
        Me.txtConta10.Size = New System.Drawing.Size(98, 20)
        Me.txtConta10.TabIndex = 12
        '
        'txtAgencia10
        '
        Me.txtAgencia10.EnterMoveNextControl = True
        Me.txtAgencia10.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia10.Name = "txtAgencia10"
        '
        'txtAgencia10.Properties
        '
        Me.txtAgencia10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia10.Properties.MaxLength = 10
        Me.txtAgencia10.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia10.TabIndex = 11
        '
        'cmbBanco10
        '
        Me.cmbBanco10.EnterMoveNextControl = True
        Me.cmbBanco10.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco10.Name = "cmbBanco10"
        '
        'cmbBanco10.Properties
        '
        Me.cmbBanco10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco10.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco10.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco10.Properties.DisplayMember = "descricao"
        Me.cmbBanco10.Properties.NullText = ""
        Me.cmbBanco10.Properties.ValueMember = "codigo"
        Me.cmbBanco10.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco10.TabIndex = 10
        '
        'fraB11
        '
        Me.fraB11.Controls.Add(Me.LabelControl142)
        Me.fraB11.Controls.Add(Me.LabelControl143)
        Me.fraB11.Controls.Add(Me.LabelControl144)
        Me.fraB11.Controls.Add(Me.LabelControl145)
        Me.fraB11.Controls.Add(Me.LabelControl146)
        Me.fraB11.Controls.Add(Me.txtCPFCNPJ11)
        Me.fraB11.Controls.Add(Me.cmbPessoa11)
        Me.fraB11.Controls.Add(Me.txtConta11)
        Me.fraB11.Controls.Add(Me.txtAgencia11)
        Me.fraB11.Controls.Add(Me.cmbBanco11)
        Me.fraB11.Location = New System.Drawing.Point(350, 382)
        Me.fraB11.Name = "fraB11"
        Me.fraB11.Size = New System.Drawing.Size(620, 37)
        Me.fraB11.TabIndex = 84
        '
        'LabelControl142
        '
        Me.LabelControl142.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl142.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl142.Appearance.Options.UseFont = True
        Me.LabelControl142.Appearance.Options.UseForeColor = True
        Me.LabelControl142.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl142.Name = "LabelControl142"
        Me.LabelControl142.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl142.TabIndex = 17
        Me.LabelControl142.Text = "CPF/CNPJ"
        '
        'LabelControl143
        '
        Me.LabelControl143.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl143.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl143.Appearance.Options.UseFont = True
        Me.LabelControl143.Appearance.Options.UseForeColor = True
        Me.LabelControl143.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl143.Name = "LabelControl143"
        Me.LabelControl143.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl143.TabIndex = 16
        Me.LabelControl143.Text = "Pessoa"
        '
        'LabelControl144
        '
        Me.LabelControl144.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl144.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl144.Appearance.Options.UseFont = True
        Me.LabelControl144.Appearance.Options.UseForeColor = True
        Me.LabelControl144.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl144.Name = "LabelControl144"
        Me.LabelControl144.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl144.TabIndex = 15
        Me.LabelControl144.Text = "Conta"
        '
        'LabelControl145
        '
        Me.LabelControl145.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl145.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl145.Appearance.Options.UseFont = True
        Me.LabelControl145.Appearance.Options.UseForeColor = True
        Me.LabelControl145.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl145.Name = "LabelControl145"
        Me.LabelControl145.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl145.TabIndex = 14
        Me.LabelControl145.Text = "Agência"
        '
        'LabelControl146
        '
        Me.LabelControl146.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl146.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl146.Appearance.Options.UseFont = True
        Me.LabelControl146.Appearance.Options.UseForeColor = True
        Me.LabelControl146.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl146.Name = "LabelControl146"
        Me.LabelControl146.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl146.TabIndex = 13
        Me.LabelControl146.Text = "Banco"
        '
        'txtCPFCNPJ11
        '
        Me.txtCPFCNPJ11.EditValue = ""
        Me.txtCPFCNPJ11.EnterMoveNextControl = True
        Me.txtCPFCNPJ11.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ11.Name = "txtCPFCNPJ11"
        '
        'txtCPFCNPJ11.Properties
        '
        Me.txtCPFCNPJ11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ11.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ11.Properties.MaxLength = 18
        Me.txtCPFCNPJ11.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ11.TabIndex = 14
        '
        'cmbPessoa11
        '
        Me.cmbPessoa11.EnterMoveNextControl = True
        Me.cmbPessoa11.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa11.Name = "cmbPessoa11"
        '
        'cmbPessoa11.Properties
        '
        Me.cmbPessoa11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa11.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa11.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa11.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa11.TabIndex = 13
        '
        'txtConta11
        '
        Me.txtConta11.EnterMoveNextControl = True
        Me.txtConta11.Location = New System.Drawing.Point(221, 14)
        Me.txtConta11.Name = "txtConta11"
        '
        'txtConta11.Properties
        '
        Me.txtConta11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta11.Properties.MaxLength = 15
        Me.txtConta11.Size = New System.Drawing.Size(98, 20)
        Me.txtConta11.TabIndex = 12
        '
        'txtAgencia11
        '
        Me.txtAgencia11.EnterMoveNextControl = True
        Me.txtAgencia11.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia11.Name = "txtAgencia11"
        '
        'txtAgencia11.Properties
        '
        Me.txtAgencia11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia11.Properties.MaxLength = 10
        Me.txtAgencia11.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia11.TabIndex = 11
        '
        'cmbBanco11
        '
        Me.cmbBanco11.EnterMoveNextControl = True
        Me.cmbBanco11.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco11.Name = "cmbBanco11"
        '
        'cmbBanco11.Properties
        '
        Me.cmbBanco11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco11.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco11.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco11.Properties.DisplayMember = "descricao"
        Me.cmbBanco11.Properties.NullText = ""
        Me.cmbBanco11.Properties.ValueMember = "codigo"
        Me.cmbBanco11.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco11.TabIndex = 10
        '
        'fraB12
        '
        Me.fraB12.Controls.Add(Me.LabelControl151)
        Me.fraB12.Controls.Add(Me.LabelControl152)
        Me.fraB12.Controls.Add(Me.LabelControl153)
        Me.fraB12.Controls.Add(Me.LabelControl154)
        Me.fraB12.Controls.Add(Me.LabelControl155)
        Me.fraB12.Controls.Add(Me.txtCPFCNPJ12)
        Me.fraB12.Controls.Add(Me.cmbPessoa12)
        Me.fraB12.Controls.Add(Me.txtConta12)
        Me.fraB12.Controls.Add(Me.txtAgencia12)
        Me.fraB12.Controls.Add(Me.cmbBanco12)
        Me.fraB12.Location = New System.Drawing.Point(350, 420)
        Me.fraB12.Name = "fraB12"
        Me.fraB12.Size = New System.Drawing.Size(620, 37)
        Me.fraB12.TabIndex = 86
        '
        'LabelControl151
        '
        Me.LabelControl151.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl151.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl151.Appearance.Options.UseFont = True
        Me.LabelControl151.Appearance.Options.UseForeColor = True
        Me.LabelControl151.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl151.Name = "LabelControl151"
        Me.LabelControl151.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl151.TabIndex = 17
        Me.LabelControl151.Text = "CPF/CNPJ"
        '
        'LabelControl152
        '
        Me.LabelControl152.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl152.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl152.Appearance.Options.UseFont = True
        Me.LabelControl152.Appearance.Options.UseForeColor = True
        Me.LabelControl152.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl152.Name = "LabelControl152"
        Me.LabelControl152.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl152.TabIndex = 16
        Me.LabelControl152.Text = "Pessoa"
        '
        'LabelControl153
        '
        Me.LabelControl153.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl153.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl153.Appearance.Options.UseFont = True
        Me.LabelControl153.Appearance.Options.UseForeColor = True
        Me.LabelControl153.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl153.Name = "LabelControl153"
        Me.LabelControl153.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl153.TabIndex = 15
        Me.LabelControl153.Text = "Conta"
        '
        'LabelControl154
        '
        Me.LabelControl154.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl154.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl154.Appearance.Options.UseFont = True
        Me.LabelControl154.Appearance.Options.UseForeColor = True
        Me.LabelControl154.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl154.Name = "LabelControl154"
        Me.LabelControl154.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl154.TabIndex = 14
        Me.LabelControl154.Text = "Agência"
        '
        'LabelControl155
        '
        Me.LabelControl155.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl155.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl155.Appearance.Options.UseFont = True
        Me.LabelControl155.Appearance.Options.UseForeColor = True
        Me.LabelControl155.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl155.Name = "LabelControl155"
        Me.LabelControl155.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl155.TabIndex = 13
        Me.LabelControl155.Text = "Banco"
        '
        'txtCPFCNPJ12
        '
        Me.txtCPFCNPJ12.EditValue = ""
        Me.txtCPFCNPJ12.EnterMoveNextControl = True
        Me.txtCPFCNPJ12.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ12.Name = "txtCPFCNPJ12"
        '
        'txtCPFCNPJ12.Properties
        '
        Me.txtCPFCNPJ12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ12.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ12.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ12.Properties.MaxLength = 18
        Me.txtCPFCNPJ12.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ12.TabIndex = 14
        '
        'cmbPessoa12
        '
        Me.cmbPessoa12.EnterMoveNextControl = True
        Me.cmbPessoa12.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa12.Name = "cmbPessoa12"
        '
        'cmbPessoa12.Properties
        '
        Me.cmbPessoa12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa12.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa12.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa12.TabIndex = 13
        '
        'txtConta12
        '
        Me.txtConta12.EnterMoveNextControl = True
        Me.txtConta12.Location = New System.Drawing.Point(221, 14)
        Me.txtConta12.Name = "txtConta12"
        '
        'txtConta12.Properties
        '
        Me.txtConta12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta12.Properties.MaxLength = 15
        Me.txtConta12.Size = New System.Drawing.Size(98, 20)
        Me.txtConta12.TabIndex = 12
        '
        'txtAgencia12
        '
        Me.txtAgencia12.EnterMoveNextControl = True
        Me.txtAgencia12.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia12.Name = "txtAgencia12"
        '
        'txtAgencia12.Properties
        '
        Me.txtAgencia12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia12.Properties.MaxLength = 10
        Me.txtAgencia12.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia12.TabIndex = 11
        '
        'cmbBanco12
        '
        Me.cmbBanco12.EnterMoveNextControl = True
        Me.cmbBanco12.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco12.Name = "cmbBanco12"
        '
        'cmbBanco12.Properties
        '
        Me.cmbBanco12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco12.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco12.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco12.Properties.DisplayMember = "descricao"
        Me.cmbBanco12.Properties.NullText = ""
        Me.cmbBanco12.Properties.ValueMember = "codigo"
        Me.cmbBanco12.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco12.TabIndex = 10
        '
        'fraC01
        '
        Me.fraC01.Controls.Add(Me.LabelControl12)
        Me.fraC01.Controls.Add(Me.txtObs01)
        Me.fraC01.Controls.Add(Me.cmdBuscarCartao01)
        Me.fraC01.Controls.Add(Me.LabelControl56)
        Me.fraC01.Controls.Add(Me.LabelControl59)
        Me.fraC01.Controls.Add(Me.LabelControl60)
        Me.fraC01.Controls.Add(Me.txtValidade01)
        Me.fraC01.Controls.Add(Me.txtCartao01)
        Me.fraC01.Controls.Add(Me.cmbBandeira01)
        Me.fraC01.Location = New System.Drawing.Point(350, 2)
        Me.fraC01.Name = "fraC01"
        Me.fraC01.Size = New System.Drawing.Size(620, 37)
        Me.fraC01.TabIndex = 5
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl12.TabIndex = 21
        Me.LabelControl12.Text = "Observações"
        '
        'txtObs01
        '
        Me.txtObs01.EditValue = ""
        Me.txtObs01.EnterMoveNextControl = True
        Me.txtObs01.Location = New System.Drawing.Point(392, 14)
        Me.txtObs01.Name = "txtObs01"
        '
        'txtObs01.Properties
        '
        Me.txtObs01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs01.Properties.Mask.EditMask = "00/00"
        Me.txtObs01.Properties.MaxLength = 20
        Me.txtObs01.Size = New System.Drawing.Size(140, 20)
        Me.txtObs01.TabIndex = 9
        '
        'cmdBuscarCartao01
        '
        Me.cmdBuscarCartao01.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuscarCartao01.Appearance.Options.UseFont = True
        Me.cmdBuscarCartao01.Appearance.Options.UseTextOptions = True
        Me.cmdBuscarCartao01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBuscarCartao01.Image = My.Resources.Resources.Lupa24
        Me.cmdBuscarCartao01.Location = New System.Drawing.Point(538, 3)
        Me.cmdBuscarCartao01.Name = "cmdBuscarCartao01"
        Me.cmdBuscarCartao01.Size = New System.Drawing.Size(79, 32)
        Me.cmdBuscarCartao01.TabIndex = 10
        Me.cmdBuscarCartao01.Text = "Buscar Cartão"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseForeColor = True
        Me.LabelControl56.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl56.TabIndex = 17
        Me.LabelControl56.Text = "Validade"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseForeColor = True
        Me.LabelControl59.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl59.TabIndex = 14
        Me.LabelControl59.Text = "Nº do Cartão"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseForeColor = True
        Me.LabelControl60.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl60.TabIndex = 13
        Me.LabelControl60.Text = "Bandeira"
        '
        'txtValidade01
        '
        Me.txtValidade01.EnterMoveNextControl = True
        Me.txtValidade01.Location = New System.Drawing.Point(334, 14)
        Me.txtValidade01.Name = "txtValidade01"
        '
        'txtValidade01.Properties
        '
        Me.txtValidade01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade01.Properties.Mask.EditMask = "00/00"
        Me.txtValidade01.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade01.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade01.TabIndex = 8
        '
        'txtCartao01
        '
        Me.txtCartao01.EditValue = ""
        Me.txtCartao01.EnterMoveNextControl = True
        Me.txtCartao01.Location = New System.Drawing.Point(201, 14)
        Me.txtCartao01.Name = "txtCartao01"
        '
        'txtCartao01.Properties
        '
        Me.txtCartao01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao01.Properties.MaxLength = 20
        Me.txtCartao01.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao01.TabIndex = 7
        '
        'cmbBandeira01
        '
        Me.cmbBandeira01.EnterMoveNextControl = True
        Me.cmbBandeira01.Location = New System.Drawing.Point(5, 14)
        Me.cmbBandeira01.Name = "cmbBandeira01"
        '
        'cmbBandeira01.Properties
        '
        Me.cmbBandeira01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira01.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira01.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira01.Properties.DisplayMember = "descricao"
        Me.cmbBandeira01.Properties.NullText = ""
        Me.cmbBandeira01.Properties.ValueMember = "codigo"
        Me.cmbBandeira01.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira01.TabIndex = 6
        '
        'ApoiobandeiracartaoBindingSource
        '
        Me.ApoiobandeiracartaoBindingSource.DataMember = "apoiobandeiracartao"
        Me.ApoiobandeiracartaoBindingSource.DataSource = Me.DsetApoio
        '
        'fraC02
        '
        Me.fraC02.Controls.Add(Me.LabelControl164)
        Me.fraC02.Controls.Add(Me.txtObs02)
        Me.fraC02.Controls.Add(Me.cmdBuscarCartao02)
        Me.fraC02.Controls.Add(Me.LabelControl165)
        Me.fraC02.Controls.Add(Me.LabelControl166)
        Me.fraC02.Controls.Add(Me.LabelControl167)
        Me.fraC02.Controls.Add(Me.txtValidade02)
        Me.fraC02.Controls.Add(Me.txtCartao02)
        Me.fraC02.Controls.Add(Me.cmbBandeira02)
        Me.fraC02.Location = New System.Drawing.Point(350, 40)
        Me.fraC02.Name = "fraC02"
        Me.fraC02.Size = New System.Drawing.Size(620, 37)
        Me.fraC02.TabIndex = 87
        '
        'LabelControl164
        '
        Me.LabelControl164.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl164.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl164.Appearance.Options.UseFont = True
        Me.LabelControl164.Appearance.Options.UseForeColor = True
        Me.LabelControl164.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl164.Name = "LabelControl164"
        Me.LabelControl164.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl164.TabIndex = 21
        Me.LabelControl164.Text = "Observações"
        '
        'txtObs02
        '
        Me.txtObs02.EnterMoveNextControl = True
        Me.txtObs02.Location = New System.Drawing.Point(392, 14)
        Me.txtObs02.Name = "txtObs02"
        '
        'txtObs02.Properties
        '
        Me.txtObs02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs02.Properties.Mask.EditMask = "00/00"
        Me.txtObs02.Properties.MaxLength = 20
        Me.txtObs02.Size = New System.Drawing.Size(140, 20)
        Me.txtObs02.TabIndex = 9
        '
        'cmdBuscarCartao02
        '
        Me.cmdBuscarCartao02.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuscarCartao02.Appearance.Options.UseFont = True
        Me.cmdBuscarCartao02.Appearance.Options.UseTextOptions = True
        Me.cmdBuscarCartao02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBuscarCartao02.Image = My.Resources.Resources.Lupa24
        Me.cmdBuscarCartao02.Location = New System.Drawing.Point(538, 3)
        Me.cmdBuscarCartao02.Name = "cmdBuscarCartao02"
        Me.cmdBuscarCartao02.Size = New System.Drawing.Size(79, 32)
        Me.cmdBuscarCartao02.TabIndex = 10
        Me.cmdBuscarCartao02.Text = "Buscar Cartão"
        '
        'LabelControl165
        '
        Me.LabelControl165.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl165.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl165.Appearance.Options.UseFont = True
        Me.LabelControl165.Appearance.Options.UseForeColor = True
        Me.LabelControl165.Location = New System.Drawing.Point(334, 2)
        Me.LabelControl165.Name = "LabelControl165"
        Me.LabelControl165.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl165.TabIndex = 17
        Me.LabelControl165.Text = "Validade"
        '
        'LabelControl166
        '
        Me.LabelControl166.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl166.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl166.Appearance.Options.UseFont = True
        Me.LabelControl166.Appearance.Options.UseForeColor = True
        Me.LabelControl166.Location = New System.Drawing.Point(201, 2)
        Me.LabelControl166.Name = "LabelControl166"
        Me.LabelControl166.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl166.TabIndex = 14
        Me.LabelControl166.Text = "Nº do Cartão"
        '
        'LabelControl167
        '
        Me.LabelControl167.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl167.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl167.Appearance.Options.UseFont = True
        Me.LabelControl167.Appearance.Options.UseForeColor = True
    End Sub

End Class
