Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Parcela"
        '
        'cmbForma01
        '
        Me.cmbForma01.EnterMoveNextControl = True
        Me.cmbForma01.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma01.Name = "cmbForma01"
        Me.cmbForma01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma01.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma01.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma01.Properties.DisplayMember = "descricao"
        Me.cmbForma01.Properties.NullText = ""
        Me.cmbForma01.Properties.ValueMember = "codigo"
        Me.cmbForma01.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma01.TabIndex = 4
        '
        'parcela01
        '
        Me.parcela01.EditValue = "1"
        Me.parcela01.Location = New System.Drawing.Point(7, 14)
        Me.parcela01.Name = "parcela01"
        Me.parcela01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.parcela01.Properties.Appearance.Options.UseFont = True
        Me.parcela01.Properties.Appearance.Options.UseTextOptions = True
        Me.parcela01.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.parcela01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.parcela01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.parcela01.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.parcela01.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.parcela01.Properties.ReadOnly = True
        Me.parcela01.Size = New System.Drawing.Size(36, 20)
        Me.parcela01.TabIndex = 6
        '
        'calValor01
        '
        Me.calValor01.EnterMoveNextControl = True
        Me.calValor01.Location = New System.Drawing.Point(135, 14)
        Me.calValor01.Name = "calValor01"
        Me.calValor01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor01.Properties.Mask.EditMask = "n2"
        Me.calValor01.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor01.Size = New System.Drawing.Size(90, 20)
        Me.calValor01.TabIndex = 3
        '
        'dteVencimento01
        '
        Me.dteVencimento01.EditValue = Nothing
        Me.dteVencimento01.EnterMoveNextControl = True
        Me.dteVencimento01.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento01.Name = "dteVencimento01"
        Me.dteVencimento01.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento01.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento01.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento01.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento01.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento01.TabIndex = 2
        '
        'fraB03
        '
        Me.fraB03.Controls.Add(Me.LabelControl70)
        Me.fraB03.Controls.Add(Me.LabelControl71)
        Me.fraB03.Controls.Add(Me.LabelControl72)
        Me.fraB03.Controls.Add(Me.LabelControl73)
        Me.fraB03.Controls.Add(Me.LabelControl74)
        Me.fraB03.Controls.Add(Me.txtCPFCNPJ03)
        Me.fraB03.Controls.Add(Me.cmbPessoa03)
        Me.fraB03.Controls.Add(Me.txtConta03)
        Me.fraB03.Controls.Add(Me.txtAgencia03)
        Me.fraB03.Controls.Add(Me.cmbBanco03)
        Me.fraB03.Location = New System.Drawing.Point(350, 78)
        Me.fraB03.Name = "fraB03"
        Me.fraB03.Size = New System.Drawing.Size(620, 37)
        Me.fraB03.TabIndex = 68
        '
        'LabelControl70
        '
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl70.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl70.Appearance.Options.UseFont = True
        Me.LabelControl70.Appearance.Options.UseForeColor = True
        Me.LabelControl70.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl70.TabIndex = 17
        Me.LabelControl70.Text = "CPF/CNPJ"
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl71.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.Appearance.Options.UseForeColor = True
        Me.LabelControl71.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl71.TabIndex = 16
        Me.LabelControl71.Text = "Pessoa"
        '
        'LabelControl72
        '
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl72.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl72.Appearance.Options.UseFont = True
        Me.LabelControl72.Appearance.Options.UseForeColor = True
        Me.LabelControl72.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl72.TabIndex = 15
        Me.LabelControl72.Text = "Conta"
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl73.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Appearance.Options.UseForeColor = True
        Me.LabelControl73.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl73.TabIndex = 14
        Me.LabelControl73.Text = "Agência"
        '
        'LabelControl74
        '
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl74.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.Appearance.Options.UseForeColor = True
        Me.LabelControl74.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl74.TabIndex = 13
        Me.LabelControl74.Text = "Banco"
        '
        'txtCPFCNPJ03
        '
        Me.txtCPFCNPJ03.EditValue = ""
        Me.txtCPFCNPJ03.EnterMoveNextControl = True
        Me.txtCPFCNPJ03.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ03.Name = "txtCPFCNPJ03"
        Me.txtCPFCNPJ03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ03.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ03.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ03.Properties.MaxLength = 18
        Me.txtCPFCNPJ03.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ03.TabIndex = 14
        '
        'cmbPessoa03
        '
        Me.cmbPessoa03.EnterMoveNextControl = True
        Me.cmbPessoa03.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa03.Name = "cmbPessoa03"
        Me.cmbPessoa03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa03.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa03.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbPessoa03.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa03.TabIndex = 13
        '
        'txtConta03
        '
        Me.txtConta03.EnterMoveNextControl = True
        Me.txtConta03.Location = New System.Drawing.Point(221, 14)
        Me.txtConta03.Name = "txtConta03"
        Me.txtConta03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta03.Properties.MaxLength = 15
        Me.txtConta03.Size = New System.Drawing.Size(98, 20)
        Me.txtConta03.TabIndex = 12
        '
        'txtAgencia03
        '
        Me.txtAgencia03.EnterMoveNextControl = True
        Me.txtAgencia03.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia03.Name = "txtAgencia03"
        Me.txtAgencia03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia03.Properties.MaxLength = 10
        Me.txtAgencia03.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia03.TabIndex = 11
        '
        'cmbBanco03
        '
        Me.cmbBanco03.EnterMoveNextControl = True
        Me.cmbBanco03.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco03.Name = "cmbBanco03"
        Me.cmbBanco03.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco03.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco03.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco03.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco03.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco03.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco03.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco03.Properties.DisplayMember = "descricao"
        Me.cmbBanco03.Properties.NullText = ""
        Me.cmbBanco03.Properties.ValueMember = "codigo"
        Me.cmbBanco03.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco03.TabIndex = 10
        '
        'ApoiobancoBindingSource
        '
        Me.ApoiobancoBindingSource.DataMember = "apoiobanco"
        Me.ApoiobancoBindingSource.DataSource = Me.DsetApoio
        '
        'fraB04
        '
        Me.fraB04.Controls.Add(Me.LabelControl79)
        Me.fraB04.Controls.Add(Me.LabelControl80)
        Me.fraB04.Controls.Add(Me.LabelControl81)
        Me.fraB04.Controls.Add(Me.LabelControl82)
        Me.fraB04.Controls.Add(Me.LabelControl83)
        Me.fraB04.Controls.Add(Me.txtCPFCNPJ04)
        Me.fraB04.Controls.Add(Me.cmbPessoa04)
        Me.fraB04.Controls.Add(Me.txtConta04)
        Me.fraB04.Controls.Add(Me.txtAgencia04)
        Me.fraB04.Controls.Add(Me.cmbBanco04)
        Me.fraB04.Location = New System.Drawing.Point(350, 116)
        Me.fraB04.Name = "fraB04"
        Me.fraB04.Size = New System.Drawing.Size(620, 37)
        Me.fraB04.TabIndex = 70
        '
        'LabelControl79
        '
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl79.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl79.Appearance.Options.UseFont = True
        Me.LabelControl79.Appearance.Options.UseForeColor = True
        Me.LabelControl79.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl79.TabIndex = 17
        Me.LabelControl79.Text = "CPF/CNPJ"
        '
        'LabelControl80
        '
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl80.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl80.Appearance.Options.UseFont = True
        Me.LabelControl80.Appearance.Options.UseForeColor = True
        Me.LabelControl80.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl80.TabIndex = 16
        Me.LabelControl80.Text = "Pessoa"
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl81.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.Appearance.Options.UseForeColor = True
        Me.LabelControl81.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl81.TabIndex = 15
        Me.LabelControl81.Text = "Conta"
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl82.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Appearance.Options.UseForeColor = True
        Me.LabelControl82.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl82.TabIndex = 14
        Me.LabelControl82.Text = "Agência"
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.Appearance.Options.UseForeColor = True
        Me.LabelControl83.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl83.TabIndex = 13
        Me.LabelControl83.Text = "Banco"
        '
        'txtCPFCNPJ04
        '
        Me.txtCPFCNPJ04.EditValue = ""
        Me.txtCPFCNPJ04.EnterMoveNextControl = True
        Me.txtCPFCNPJ04.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ04.Name = "txtCPFCNPJ04"
        Me.txtCPFCNPJ04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ04.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ04.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ04.Properties.MaxLength = 18
        Me.txtCPFCNPJ04.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ04.TabIndex = 14
        '
        'cmbPessoa04
        '
        Me.cmbPessoa04.EnterMoveNextControl = True
        Me.cmbPessoa04.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa04.Name = "cmbPessoa04"
        Me.cmbPessoa04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa04.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa04.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbPessoa04.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa04.TabIndex = 13
        '
        'txtConta04
        '
        Me.txtConta04.EnterMoveNextControl = True
        Me.txtConta04.Location = New System.Drawing.Point(221, 14)
        Me.txtConta04.Name = "txtConta04"
        Me.txtConta04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta04.Properties.MaxLength = 15
        Me.txtConta04.Size = New System.Drawing.Size(98, 20)
        Me.txtConta04.TabIndex = 12
        '
        'txtAgencia04
        '
        Me.txtAgencia04.EnterMoveNextControl = True
        Me.txtAgencia04.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia04.Name = "txtAgencia04"
        Me.txtAgencia04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia04.Properties.MaxLength = 10
        Me.txtAgencia04.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia04.TabIndex = 11
        '
        'cmbBanco04
        '
        Me.cmbBanco04.EnterMoveNextControl = True
        Me.cmbBanco04.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco04.Name = "cmbBanco04"
        Me.cmbBanco04.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco04.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco04.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco04.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco04.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco04.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco04.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco04.Properties.DisplayMember = "descricao"
        Me.cmbBanco04.Properties.NullText = ""
        Me.cmbBanco04.Properties.ValueMember = "codigo"
        Me.cmbBanco04.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco04.TabIndex = 10
        '
        'fraB05
        '
        Me.fraB05.Controls.Add(Me.LabelControl88)
        Me.fraB05.Controls.Add(Me.LabelControl89)
        Me.fraB05.Controls.Add(Me.LabelControl90)
        Me.fraB05.Controls.Add(Me.LabelControl91)
        Me.fraB05.Controls.Add(Me.LabelControl92)
        Me.fraB05.Controls.Add(Me.txtCPFCNPJ05)
        Me.fraB05.Controls.Add(Me.cmbPessoa05)
        Me.fraB05.Controls.Add(Me.txtConta05)
        Me.fraB05.Controls.Add(Me.txtAgencia05)
        Me.fraB05.Controls.Add(Me.cmbBanco05)
        Me.fraB05.Location = New System.Drawing.Point(350, 154)
        Me.fraB05.Name = "fraB05"
        Me.fraB05.Size = New System.Drawing.Size(620, 37)
        Me.fraB05.TabIndex = 72
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.Appearance.Options.UseForeColor = True
        Me.LabelControl88.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl88.TabIndex = 17
        Me.LabelControl88.Text = "CPF/CNPJ"
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Appearance.Options.UseForeColor = True
        Me.LabelControl89.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl89.TabIndex = 16
        Me.LabelControl89.Text = "Pessoa"
        '
        'LabelControl90
        '
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl90.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl90.Appearance.Options.UseFont = True
        Me.LabelControl90.Appearance.Options.UseForeColor = True
        Me.LabelControl90.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl90.TabIndex = 15
        Me.LabelControl90.Text = "Conta"
        '
        'LabelControl91
        '
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.Appearance.Options.UseForeColor = True
        Me.LabelControl91.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl91.TabIndex = 14
        Me.LabelControl91.Text = "Agência"
        '
        'LabelControl92
        '
        Me.LabelControl92.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl92.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl92.Appearance.Options.UseFont = True
        Me.LabelControl92.Appearance.Options.UseForeColor = True
        Me.LabelControl92.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl92.TabIndex = 13
        Me.LabelControl92.Text = "Banco"
        '
        'txtCPFCNPJ05
        '
        Me.txtCPFCNPJ05.EditValue = ""
        Me.txtCPFCNPJ05.EnterMoveNextControl = True
        Me.txtCPFCNPJ05.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ05.Name = "txtCPFCNPJ05"
        Me.txtCPFCNPJ05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ05.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ05.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ05.Properties.MaxLength = 18
        Me.txtCPFCNPJ05.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ05.TabIndex = 14
        '
        'cmbPessoa05
        '
        Me.cmbPessoa05.EnterMoveNextControl = True
        Me.cmbPessoa05.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa05.Name = "cmbPessoa05"
        Me.cmbPessoa05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa05.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa05.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbPessoa05.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa05.TabIndex = 13
        '
        'txtConta05
        '
        Me.txtConta05.EnterMoveNextControl = True
        Me.txtConta05.Location = New System.Drawing.Point(221, 14)
        Me.txtConta05.Name = "txtConta05"
        Me.txtConta05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta05.Properties.MaxLength = 15
        Me.txtConta05.Size = New System.Drawing.Size(98, 20)
        Me.txtConta05.TabIndex = 12
        '
        'txtAgencia05
        '
        Me.txtAgencia05.EnterMoveNextControl = True
        Me.txtAgencia05.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia05.Name = "txtAgencia05"
        Me.txtAgencia05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia05.Properties.MaxLength = 10
        Me.txtAgencia05.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia05.TabIndex = 11
        '
        'cmbBanco05
        '
        Me.cmbBanco05.EnterMoveNextControl = True
        Me.cmbBanco05.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco05.Name = "cmbBanco05"
        Me.cmbBanco05.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco05.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco05.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco05.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco05.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco05.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco05.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco05.Properties.DisplayMember = "descricao"
        Me.cmbBanco05.Properties.NullText = ""
        Me.cmbBanco05.Properties.ValueMember = "codigo"
        Me.cmbBanco05.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco05.TabIndex = 10
        '
        'fraB06
        '
        Me.fraB06.Controls.Add(Me.LabelControl97)
        Me.fraB06.Controls.Add(Me.LabelControl98)
        Me.fraB06.Controls.Add(Me.LabelControl99)
        Me.fraB06.Controls.Add(Me.LabelControl100)
        Me.fraB06.Controls.Add(Me.LabelControl101)
        Me.fraB06.Controls.Add(Me.txtCPFCNPJ06)
        Me.fraB06.Controls.Add(Me.cmbPessoa06)
        Me.fraB06.Controls.Add(Me.txtConta06)
        Me.fraB06.Controls.Add(Me.txtAgencia06)
        Me.fraB06.Controls.Add(Me.cmbBanco06)
        Me.fraB06.Location = New System.Drawing.Point(350, 192)
        Me.fraB06.Name = "fraB06"
        Me.fraB06.Size = New System.Drawing.Size(620, 37)
        Me.fraB06.TabIndex = 74
        '
        'LabelControl97
        '
        Me.LabelControl97.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl97.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl97.Appearance.Options.UseFont = True
        Me.LabelControl97.Appearance.Options.UseForeColor = True
        Me.LabelControl97.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl97.TabIndex = 17
        Me.LabelControl97.Text = "CPF/CNPJ"
        '
        'LabelControl98
        '
        Me.LabelControl98.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl98.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl98.Appearance.Options.UseFont = True
        Me.LabelControl98.Appearance.Options.UseForeColor = True
        Me.LabelControl98.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl98.TabIndex = 16
        Me.LabelControl98.Text = "Pessoa"
        '
        'LabelControl99
        '
        Me.LabelControl99.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl99.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl99.Appearance.Options.UseFont = True
        Me.LabelControl99.Appearance.Options.UseForeColor = True
        Me.LabelControl99.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl99.TabIndex = 15
        Me.LabelControl99.Text = "Conta"
        '
        'LabelControl100
        '
        Me.LabelControl100.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl100.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl100.Appearance.Options.UseFont = True
        Me.LabelControl100.Appearance.Options.UseForeColor = True
        Me.LabelControl100.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(33, 11)
    End Sub

End Class
