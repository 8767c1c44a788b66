Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.LabelControl100.TabIndex = 14
        Me.LabelControl100.Text = "Agência"
        Me.LabelControl101.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl101.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl101.Appearance.Options.UseFont = True
        Me.LabelControl101.Appearance.Options.UseForeColor = True
        Me.LabelControl101.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl101.TabIndex = 13
        Me.LabelControl101.Text = "Banco"
        Me.txtCPFCNPJ06.EditValue = ""
        Me.txtCPFCNPJ06.EnterMoveNextControl = True
        Me.txtCPFCNPJ06.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ06.Name = "txtCPFCNPJ06"
        Me.txtCPFCNPJ06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ06.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ06.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ06.Properties.MaxLength = 18
        Me.txtCPFCNPJ06.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ06.TabIndex = 14
        Me.cmbPessoa06.EnterMoveNextControl = True
        Me.cmbPessoa06.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa06.Name = "cmbPessoa06"
        Me.cmbPessoa06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa06.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa06.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa06.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa06.TabIndex = 13
        Me.txtConta06.EnterMoveNextControl = True
        Me.txtConta06.Location = New System.Drawing.Point(221, 14)
        Me.txtConta06.Name = "txtConta06"
        Me.txtConta06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta06.Properties.MaxLength = 15
        Me.txtConta06.Size = New System.Drawing.Size(98, 20)
        Me.txtConta06.TabIndex = 12
        Me.txtAgencia06.EnterMoveNextControl = True
        Me.txtAgencia06.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia06.Name = "txtAgencia06"
        Me.txtAgencia06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia06.Properties.MaxLength = 10
        Me.txtAgencia06.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia06.TabIndex = 11
        Me.cmbBanco06.EnterMoveNextControl = True
        Me.cmbBanco06.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco06.Name = "cmbBanco06"
        Me.cmbBanco06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco06.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco06.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco06.Properties.DisplayMember = "descricao"
        Me.cmbBanco06.Properties.NullText = ""
        Me.cmbBanco06.Properties.ValueMember = "codigo"
        Me.cmbBanco06.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco06.TabIndex = 10
        Me.fraB07.Controls.Add(Me.LabelControl106)
        Me.fraB07.Controls.Add(Me.LabelControl107)
        Me.fraB07.Controls.Add(Me.LabelControl108)
        Me.fraB07.Controls.Add(Me.LabelControl109)
        Me.fraB07.Controls.Add(Me.LabelControl110)
        Me.fraB07.Controls.Add(Me.txtCPFCNPJ07)
        Me.fraB07.Controls.Add(Me.cmbPessoa07)
        Me.fraB07.Controls.Add(Me.txtConta07)
        Me.fraB07.Controls.Add(Me.txtAgencia07)
        Me.fraB07.Controls.Add(Me.cmbBanco07)
        Me.fraB07.Location = New System.Drawing.Point(350, 230)
        Me.fraB07.Name = "fraB07"
        Me.fraB07.Size = New System.Drawing.Size(620, 37)
        Me.fraB07.TabIndex = 76
        Me.LabelControl106.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl106.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl106.Appearance.Options.UseFont = True
        Me.LabelControl106.Appearance.Options.UseForeColor = True
        Me.LabelControl106.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl106.Name = "LabelControl106"
        Me.LabelControl106.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl106.TabIndex = 17
        Me.LabelControl106.Text = "CPF/CNPJ"
        Me.LabelControl107.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl107.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl107.Appearance.Options.UseFont = True
        Me.LabelControl107.Appearance.Options.UseForeColor = True
        Me.LabelControl107.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl107.TabIndex = 16
        Me.LabelControl107.Text = "Pessoa"
        Me.LabelControl108.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl108.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl108.Appearance.Options.UseFont = True
        Me.LabelControl108.Appearance.Options.UseForeColor = True
        Me.LabelControl108.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl108.TabIndex = 15
        Me.LabelControl108.Text = "Conta"
        Me.LabelControl109.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl109.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl109.Appearance.Options.UseFont = True
        Me.LabelControl109.Appearance.Options.UseForeColor = True
        Me.LabelControl109.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl109.TabIndex = 14
        Me.LabelControl109.Text = "Agência"
        Me.LabelControl110.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl110.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl110.Appearance.Options.UseFont = True
        Me.LabelControl110.Appearance.Options.UseForeColor = True
        Me.LabelControl110.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl110.TabIndex = 13
        Me.LabelControl110.Text = "Banco"
        Me.txtCPFCNPJ07.EditValue = ""
        Me.txtCPFCNPJ07.EnterMoveNextControl = True
        Me.txtCPFCNPJ07.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ07.Name = "txtCPFCNPJ07"
        Me.txtCPFCNPJ07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ07.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ07.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ07.Properties.MaxLength = 18
        Me.txtCPFCNPJ07.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ07.TabIndex = 14
        Me.cmbPessoa07.EnterMoveNextControl = True
        Me.cmbPessoa07.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa07.Name = "cmbPessoa07"
        Me.cmbPessoa07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa07.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa07.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa07.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa07.TabIndex = 13
        Me.txtConta07.EnterMoveNextControl = True
        Me.txtConta07.Location = New System.Drawing.Point(221, 14)
        Me.txtConta07.Name = "txtConta07"
        Me.txtConta07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta07.Properties.MaxLength = 15
        Me.txtConta07.Size = New System.Drawing.Size(98, 20)
        Me.txtConta07.TabIndex = 12
        Me.txtAgencia07.EnterMoveNextControl = True
        Me.txtAgencia07.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia07.Name = "txtAgencia07"
        Me.txtAgencia07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia07.Properties.MaxLength = 10
        Me.txtAgencia07.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia07.TabIndex = 11
        Me.cmbBanco07.EnterMoveNextControl = True
        Me.cmbBanco07.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco07.Name = "cmbBanco07"
        Me.cmbBanco07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco07.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco07.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco07.Properties.DisplayMember = "descricao"
        Me.cmbBanco07.Properties.NullText = ""
        Me.cmbBanco07.Properties.ValueMember = "codigo"
        Me.cmbBanco07.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco07.TabIndex = 10
        Me.fraB08.Controls.Add(Me.LabelControl115)
        Me.fraB08.Controls.Add(Me.LabelControl116)
        Me.fraB08.Controls.Add(Me.LabelControl117)
        Me.fraB08.Controls.Add(Me.LabelControl118)
        Me.fraB08.Controls.Add(Me.LabelControl119)
        Me.fraB08.Controls.Add(Me.txtCPFCNPJ08)
        Me.fraB08.Controls.Add(Me.cmbPessoa08)
        Me.fraB08.Controls.Add(Me.txtConta08)
        Me.fraB08.Controls.Add(Me.txtAgencia08)
        Me.fraB08.Controls.Add(Me.cmbBanco08)
        Me.fraB08.Location = New System.Drawing.Point(350, 268)
        Me.fraB08.Name = "fraB08"
        Me.fraB08.Size = New System.Drawing.Size(620, 37)
        Me.fraB08.TabIndex = 78
        Me.LabelControl115.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl115.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl115.Appearance.Options.UseFont = True
        Me.LabelControl115.Appearance.Options.UseForeColor = True
        Me.LabelControl115.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl115.TabIndex = 17
        Me.LabelControl115.Text = "CPF/CNPJ"
        Me.LabelControl116.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl116.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl116.Appearance.Options.UseFont = True
        Me.LabelControl116.Appearance.Options.UseForeColor = True
        Me.LabelControl116.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl116.TabIndex = 16
        Me.LabelControl116.Text = "Pessoa"
        Me.LabelControl117.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl117.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl117.Appearance.Options.UseFont = True
        Me.LabelControl117.Appearance.Options.UseForeColor = True
        Me.LabelControl117.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl117.TabIndex = 15
        Me.LabelControl117.Text = "Conta"
        Me.LabelControl118.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl118.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl118.Appearance.Options.UseFont = True
        Me.LabelControl118.Appearance.Options.UseForeColor = True
        Me.LabelControl118.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl118.TabIndex = 14
        Me.LabelControl118.Text = "Agência"
        Me.LabelControl119.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl119.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl119.Appearance.Options.UseFont = True
        Me.LabelControl119.Appearance.Options.UseForeColor = True
        Me.LabelControl119.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl119.Name = "LabelControl119"
        Me.LabelControl119.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl119.TabIndex = 13
        Me.LabelControl119.Text = "Banco"
        Me.txtCPFCNPJ08.EditValue = ""
        Me.txtCPFCNPJ08.EnterMoveNextControl = True
        Me.txtCPFCNPJ08.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ08.Name = "txtCPFCNPJ08"
        Me.txtCPFCNPJ08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ08.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ08.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ08.Properties.MaxLength = 18
        Me.txtCPFCNPJ08.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ08.TabIndex = 14
        Me.cmbPessoa08.EnterMoveNextControl = True
        Me.cmbPessoa08.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa08.Name = "cmbPessoa08"
        Me.cmbPessoa08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa08.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa08.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa08.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa08.TabIndex = 13
        Me.txtConta08.EnterMoveNextControl = True
        Me.txtConta08.Location = New System.Drawing.Point(221, 14)
        Me.txtConta08.Name = "txtConta08"
        Me.txtConta08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta08.Properties.MaxLength = 15
        Me.txtConta08.Size = New System.Drawing.Size(98, 20)
        Me.txtConta08.TabIndex = 12
        Me.txtAgencia08.EnterMoveNextControl = True
        Me.txtAgencia08.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia08.Name = "txtAgencia08"
        Me.txtAgencia08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia08.Properties.MaxLength = 10
        Me.txtAgencia08.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia08.TabIndex = 11
        Me.cmbBanco08.EnterMoveNextControl = True
        Me.cmbBanco08.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco08.Name = "cmbBanco08"
        Me.cmbBanco08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco08.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco08.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco08.Properties.DisplayMember = "descricao"
        Me.cmbBanco08.Properties.NullText = ""
        Me.cmbBanco08.Properties.ValueMember = "codigo"
        Me.cmbBanco08.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco08.TabIndex = 10
        Me.fraB09.Controls.Add(Me.LabelControl124)
        Me.fraB09.Controls.Add(Me.LabelControl125)
        Me.fraB09.Controls.Add(Me.LabelControl126)
        Me.fraB09.Controls.Add(Me.LabelControl127)
        Me.fraB09.Controls.Add(Me.LabelControl128)
        Me.fraB09.Controls.Add(Me.txtCPFCNPJ09)
        Me.fraB09.Controls.Add(Me.cmbPessoa09)
        Me.fraB09.Controls.Add(Me.txtConta09)
        Me.fraB09.Controls.Add(Me.txtAgencia09)
        Me.fraB09.Controls.Add(Me.cmbBanco09)
        Me.fraB09.Location = New System.Drawing.Point(350, 306)
        Me.fraB09.Name = "fraB09"
        Me.fraB09.Size = New System.Drawing.Size(620, 37)
        Me.fraB09.TabIndex = 80
        Me.LabelControl124.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl124.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl124.Appearance.Options.UseFont = True
        Me.LabelControl124.Appearance.Options.UseForeColor = True
        Me.LabelControl124.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl124.Name = "LabelControl124"
        Me.LabelControl124.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl124.TabIndex = 17
        Me.LabelControl124.Text = "CPF/CNPJ"
        Me.LabelControl125.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl125.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl125.Appearance.Options.UseFont = True
        Me.LabelControl125.Appearance.Options.UseForeColor = True
        Me.LabelControl125.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl125.Name = "LabelControl125"
        Me.LabelControl125.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl125.TabIndex = 16
        Me.LabelControl125.Text = "Pessoa"
        Me.LabelControl126.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl126.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl126.Appearance.Options.UseFont = True
        Me.LabelControl126.Appearance.Options.UseForeColor = True
        Me.LabelControl126.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl126.Name = "LabelControl126"
        Me.LabelControl126.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl126.TabIndex = 15
        Me.LabelControl126.Text = "Conta"
        Me.LabelControl127.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl127.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl127.Appearance.Options.UseFont = True
        Me.LabelControl127.Appearance.Options.UseForeColor = True
        Me.LabelControl127.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl127.Name = "LabelControl127"
        Me.LabelControl127.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl127.TabIndex = 14
        Me.LabelControl127.Text = "Agência"
        Me.LabelControl128.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl128.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl128.Appearance.Options.UseFont = True
        Me.LabelControl128.Appearance.Options.UseForeColor = True
        Me.LabelControl128.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl128.Name = "LabelControl128"
        Me.LabelControl128.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl128.TabIndex = 13
        Me.LabelControl128.Text = "Banco"
        Me.txtCPFCNPJ09.EditValue = ""
        Me.txtCPFCNPJ09.EnterMoveNextControl = True
        Me.txtCPFCNPJ09.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ09.Name = "txtCPFCNPJ09"
        Me.txtCPFCNPJ09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ09.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ09.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ09.Properties.MaxLength = 18
        Me.txtCPFCNPJ09.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ09.TabIndex = 14
        Me.cmbPessoa09.EnterMoveNextControl = True
        Me.cmbPessoa09.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa09.Name = "cmbPessoa09"
        Me.cmbPessoa09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa09.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa09.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa09.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa09.TabIndex = 13
        Me.txtConta09.EnterMoveNextControl = True
        Me.txtConta09.Location = New System.Drawing.Point(221, 14)
        Me.txtConta09.Name = "txtConta09"
        Me.txtConta09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta09.Properties.MaxLength = 15
        Me.txtConta09.Size = New System.Drawing.Size(98, 20)
        Me.txtConta09.TabIndex = 12
        Me.txtAgencia09.EnterMoveNextControl = True
        Me.txtAgencia09.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia09.Name = "txtAgencia09"
        Me.txtAgencia09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia09.Properties.MaxLength = 10
        Me.txtAgencia09.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia09.TabIndex = 11
        Me.cmbBanco09.EnterMoveNextControl = True
        Me.cmbBanco09.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco09.Name = "cmbBanco09"
        Me.cmbBanco09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco09.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco09.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco09.Properties.DisplayMember = "descricao"
        Me.cmbBanco09.Properties.NullText = ""
        Me.cmbBanco09.Properties.ValueMember = "codigo"
        Me.cmbBanco09.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco09.TabIndex = 10
        Me.fraB10.Controls.Add(Me.LabelControl133)
        Me.fraB10.Controls.Add(Me.LabelControl134)
        Me.fraB10.Controls.Add(Me.LabelControl135)
        Me.fraB10.Controls.Add(Me.LabelControl136)
        Me.fraB10.Controls.Add(Me.LabelControl137)
        Me.fraB10.Controls.Add(Me.txtCPFCNPJ10)
        Me.fraB10.Controls.Add(Me.cmbPessoa10)
        Me.fraB10.Controls.Add(Me.txtConta10)
        Me.fraB10.Controls.Add(Me.txtAgencia10)
        Me.fraB10.Controls.Add(Me.cmbBanco10)
        Me.fraB10.Location = New System.Drawing.Point(350, 344)
        Me.fraB10.Name = "fraB10"
        Me.fraB10.Size = New System.Drawing.Size(620, 37)
        Me.fraB10.TabIndex = 82
        Me.LabelControl133.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl133.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl133.Appearance.Options.UseFont = True
        Me.LabelControl133.Appearance.Options.UseForeColor = True
        Me.LabelControl133.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl133.Name = "LabelControl133"
        Me.LabelControl133.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl133.TabIndex = 17
        Me.LabelControl133.Text = "CPF/CNPJ"
        Me.LabelControl134.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl134.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl134.Appearance.Options.UseFont = True
        Me.LabelControl134.Appearance.Options.UseForeColor = True
        Me.LabelControl134.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl134.Name = "LabelControl134"
        Me.LabelControl134.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl134.TabIndex = 16
        Me.LabelControl134.Text = "Pessoa"
        Me.LabelControl135.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl135.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl135.Appearance.Options.UseFont = True
        Me.LabelControl135.Appearance.Options.UseForeColor = True
        Me.LabelControl135.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl135.Name = "LabelControl135"
        Me.LabelControl135.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl135.TabIndex = 15
        Me.LabelControl135.Text = "Conta"
        Me.LabelControl136.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl136.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl136.Appearance.Options.UseFont = True
        Me.LabelControl136.Appearance.Options.UseForeColor = True
        Me.LabelControl136.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl136.Name = "LabelControl136"
        Me.LabelControl136.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl136.TabIndex = 14
    End Sub

End Class
