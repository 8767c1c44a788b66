Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'ATENÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        '
        'cmbBandeira12
        '
        Me.cmbBandeira12.Name = "cmbBandeira12"
        Me.cmbBandeira12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira12.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira12.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira12.Properties.DisplayMember = "descricao"
        Me.cmbBandeira12.Properties.NullText = ""
        Me.cmbBandeira12.Properties.ValueMember = "codigo"
        Me.cmbBandeira12.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira12.TabIndex = 6
        '
        'fraB01
        '
        Me.fraB01.Controls.Add(Me.cmdBuscarCPFCNPJ01)
        Me.fraB01.Controls.Add(Me.LabelControl7)
        Me.fraB01.Controls.Add(Me.LabelControl6)
        Me.fraB01.Controls.Add(Me.LabelControl5)
        Me.fraB01.Controls.Add(Me.LabelControl4)
        Me.fraB01.Controls.Add(Me.LabelControl3)
        Me.fraB01.Controls.Add(Me.txtCPFCNPJ01)
        Me.fraB01.Controls.Add(Me.cmbPessoa01)
        Me.fraB01.Controls.Add(Me.txtConta01)
        Me.fraB01.Controls.Add(Me.txtAgencia01)
        Me.fraB01.Controls.Add(Me.cmbBanco01)
        Me.fraB01.Location = New System.Drawing.Point(350, 2)
        Me.fraB01.Name = "fraB01"
        Me.fraB01.Size = New System.Drawing.Size(620, 37)
        Me.fraB01.TabIndex = 9
        '
        'cmdBuscarCPFCNPJ01
        '
        Me.cmdBuscarCPFCNPJ01.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuscarCPFCNPJ01.Appearance.Options.UseFont = True
        Me.cmdBuscarCPFCNPJ01.Appearance.Options.UseTextOptions = True
        Me.cmdBuscarCPFCNPJ01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBuscarCPFCNPJ01.Image = Global.CydeVel.My.Resources.Resources.Lupa24
        Me.cmdBuscarCPFCNPJ01.Location = New System.Drawing.Point(538, 3)
        Me.cmdBuscarCPFCNPJ01.Name = "cmdBuscarCPFCNPJ01"
        Me.cmdBuscarCPFCNPJ01.Size = New System.Drawing.Size(79, 32)
        Me.cmdBuscarCPFCNPJ01.TabIndex = 19
        Me.cmdBuscarCPFCNPJ01.Text = "Buscar Conta"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl7.TabIndex = 17
        Me.LabelControl7.Text = "CPF/CNPJ"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl6.TabIndex = 16
        Me.LabelControl6.Text = "Pessoa"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "Conta"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "Agência"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "Banco"
        '
        'txtCPFCNPJ01
        '
        Me.txtCPFCNPJ01.EditValue = ""
        Me.txtCPFCNPJ01.EnterMoveNextControl = True
        Me.txtCPFCNPJ01.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ01.Name = "txtCPFCNPJ01"
        Me.txtCPFCNPJ01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ01.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ01.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ01.Properties.MaxLength = 18
        Me.txtCPFCNPJ01.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ01.TabIndex = 14
        '
        'cmbPessoa01
        '
        Me.cmbPessoa01.EditValue = ""
        Me.cmbPessoa01.EnterMoveNextControl = True
        Me.cmbPessoa01.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa01.Name = "cmbPessoa01"
        Me.cmbPessoa01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa01.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa01.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa01.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa01.TabIndex = 13
        '
        'txtConta01
        '
        Me.txtConta01.EnterMoveNextControl = True
        Me.txtConta01.Location = New System.Drawing.Point(221, 14)
        Me.txtConta01.Name = "txtConta01"
        Me.txtConta01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta01.Properties.MaxLength = 15
        Me.txtConta01.Size = New System.Drawing.Size(98, 20)
        Me.txtConta01.TabIndex = 12
        '
        'txtAgencia01
        '
        Me.txtAgencia01.EnterMoveNextControl = True
        Me.txtAgencia01.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia01.Name = "txtAgencia01"
        Me.txtAgencia01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia01.Properties.MaxLength = 10
        Me.txtAgencia01.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia01.TabIndex = 11
        '
        'cmbBanco01
        '
        Me.cmbBanco01.EnterMoveNextControl = True
        Me.cmbBanco01.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco01.Name = "cmbBanco01"
        Me.cmbBanco01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco01.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco01.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco01.Properties.DisplayMember = "descricao"
        Me.cmbBanco01.Properties.NullText = ""
        Me.cmbBanco01.Properties.ValueMember = "codigo"
        Me.cmbBanco01.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco01.TabIndex = 10
        '
        'fraB02
        '
        Me.fraB02.Controls.Add(Me.cmdBuscarCPFCNPJ02)
        Me.fraB02.Controls.Add(Me.LabelControl61)
        Me.fraB02.Controls.Add(Me.LabelControl62)
        Me.fraB02.Controls.Add(Me.LabelControl63)
        Me.fraB02.Controls.Add(Me.LabelControl64)
        Me.fraB02.Controls.Add(Me.LabelControl65)
        Me.fraB02.Controls.Add(Me.txtCPFCNPJ02)
        Me.fraB02.Controls.Add(Me.cmbPessoa02)
        Me.fraB02.Controls.Add(Me.txtConta02)
        Me.fraB02.Controls.Add(Me.txtAgencia02)
        Me.fraB02.Controls.Add(Me.cmbBanco02)
        Me.fraB02.Location = New System.Drawing.Point(350, 40)
        Me.fraB02.Name = "fraB02"
        Me.fraB02.Size = New System.Drawing.Size(620, 37)
        Me.fraB02.TabIndex = 66
        '
        'cmdBuscarCPFCNPJ02
        '
        Me.cmdBuscarCPFCNPJ02.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuscarCPFCNPJ02.Appearance.Options.UseFont = True
        Me.cmdBuscarCPFCNPJ02.Appearance.Options.UseTextOptions = True
        Me.cmdBuscarCPFCNPJ02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBuscarCPFCNPJ02.Image = Global.CydeVel.My.Resources.Resources.Lupa24
        Me.cmdBuscarCPFCNPJ02.Location = New System.Drawing.Point(538, 3)
        Me.cmdBuscarCPFCNPJ02.Name = "cmdBuscarCPFCNPJ02"
        Me.cmdBuscarCPFCNPJ02.Size = New System.Drawing.Size(79, 32)
        Me.cmdBuscarCPFCNPJ02.TabIndex = 19
        Me.cmdBuscarCPFCNPJ02.Text = "Buscar  Conta"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseForeColor = True
        Me.LabelControl61.Location = New System.Drawing.Point(392, 2)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(46, 11)
        Me.LabelControl61.TabIndex = 17
        Me.LabelControl61.Text = "CPF/CNPJ"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseForeColor = True
        Me.LabelControl62.Location = New System.Drawing.Point(325, 2)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(29, 11)
        Me.LabelControl62.TabIndex = 16
        Me.LabelControl62.Text = "Pessoa"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseForeColor = True
        Me.LabelControl63.Location = New System.Drawing.Point(221, 2)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl63.TabIndex = 15
        Me.LabelControl63.Text = "Conta"
        '
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl64.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.Appearance.Options.UseForeColor = True
        Me.LabelControl64.Location = New System.Drawing.Point(160, 2)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(33, 11)
        Me.LabelControl64.TabIndex = 14
        Me.LabelControl64.Text = "Agência"
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Appearance.Options.UseForeColor = True
        Me.LabelControl65.Location = New System.Drawing.Point(5, 2)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(25, 11)
        Me.LabelControl65.TabIndex = 13
        Me.LabelControl65.Text = "Banco"
        '
        'txtCPFCNPJ02
        '
        Me.txtCPFCNPJ02.EditValue = ""
        Me.txtCPFCNPJ02.EnterMoveNextControl = True
        Me.txtCPFCNPJ02.Location = New System.Drawing.Point(392, 14)
        Me.txtCPFCNPJ02.Name = "txtCPFCNPJ02"
        Me.txtCPFCNPJ02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCPFCNPJ02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCPFCNPJ02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ02.Properties.Mask.EditMask = "000.000.000-00"
        Me.txtCPFCNPJ02.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCPFCNPJ02.Properties.MaxLength = 18
        Me.txtCPFCNPJ02.Size = New System.Drawing.Size(140, 20)
        Me.txtCPFCNPJ02.TabIndex = 14
        '
        'cmbPessoa02
        '
        Me.cmbPessoa02.EnterMoveNextControl = True
        Me.cmbPessoa02.Location = New System.Drawing.Point(325, 14)
        Me.cmbPessoa02.Name = "cmbPessoa02"
        Me.cmbPessoa02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbPessoa02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbPessoa02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPessoa02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbPessoa02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa02.Properties.Items.AddRange(New Object() {"Física", "Jurídica"})
        Me.cmbPessoa02.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa02.Size = New System.Drawing.Size(61, 20)
        Me.cmbPessoa02.TabIndex = 13
        '
        'txtConta02
        '
        Me.txtConta02.EnterMoveNextControl = True
        Me.txtConta02.Location = New System.Drawing.Point(221, 14)
        Me.txtConta02.Name = "txtConta02"
        Me.txtConta02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtConta02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtConta02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtConta02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtConta02.Properties.MaxLength = 15
        Me.txtConta02.Size = New System.Drawing.Size(98, 20)
        Me.txtConta02.TabIndex = 12
        '
        'txtAgencia02
        '
        Me.txtAgencia02.EnterMoveNextControl = True
        Me.txtAgencia02.Location = New System.Drawing.Point(160, 14)
        Me.txtAgencia02.Name = "txtAgencia02"
        Me.txtAgencia02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtAgencia02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtAgencia02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAgencia02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAgencia02.Properties.MaxLength = 10
        Me.txtAgencia02.Size = New System.Drawing.Size(55, 20)
        Me.txtAgencia02.TabIndex = 11
        '
        'cmbBanco02
        '
        Me.cmbBanco02.EnterMoveNextControl = True
        Me.cmbBanco02.Location = New System.Drawing.Point(5, 14)
        Me.cmbBanco02.Name = "cmbBanco02"
        Me.cmbBanco02.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBanco02.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBanco02.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBanco02.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBanco02.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco02.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo", "Código", 30, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco02.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco02.Properties.DisplayMember = "descricao"
        Me.cmbBanco02.Properties.NullText = ""
        Me.cmbBanco02.Properties.ValueMember = "codigo"
        Me.cmbBanco02.Size = New System.Drawing.Size(149, 20)
        Me.cmbBanco02.TabIndex = 10
        '
        'fraMovimento
        '
        Me.fraMovimento.Controls.Add(Me.cmbTipoMovimento)
        Me.fraMovimento.Location = New System.Drawing.Point(0, 2)
        Me.fraMovimento.Name = "fraMovimento"
        Me.fraMovimento.Size = New System.Drawing.Size(349, 45)
        Me.fraMovimento.TabIndex = 0
        Me.fraMovimento.Text = "Tipo de Movimento"
        '
        'cmbTipoMovimento
        '
        Me.cmbTipoMovimento.EnterMoveNextControl = True
        Me.cmbTipoMovimento.Location = New System.Drawing.Point(6, 21)
        Me.cmbTipoMovimento.Name = "cmbTipoMovimento"
        Me.cmbTipoMovimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoMovimento.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTipoMovimento.Properties.Appearance.Options.UseFont = True
        Me.cmbTipoMovimento.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTipoMovimento.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbTipoMovimento.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbTipoMovimento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbTipoMovimento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbTipoMovimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoMovimento.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descrtipomovimento", "Tipo de Movimento", 117, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbTipoMovimento.Properties.DataSource = Me.ApoiotipomovimentoBindingSource
        Me.cmbTipoMovimento.Properties.DisplayMember = "descrtipomovimento"
        Me.cmbTipoMovimento.Properties.NullText = ""
        Me.cmbTipoMovimento.Properties.ValueMember = "codtipomovimento"
        Me.cmbTipoMovimento.Size = New System.Drawing.Size(338, 21)
        Me.cmbTipoMovimento.TabIndex = 7
        '
        'ApoiotipomovimentoBindingSource
        '
        Me.ApoiotipomovimentoBindingSource.DataMember = "apoiotipomovimento"
        Me.ApoiotipomovimentoBindingSource.DataSource = Me.DsetApoio
        '
        'fraCalculo
        '
        Me.fraCalculo.Controls.Add(Me.cmbCalculoVencimento)
        Me.fraCalculo.Location = New System.Drawing.Point(431, 2)
        Me.fraCalculo.Name = "fraCalculo"
        Me.fraCalculo.Size = New System.Drawing.Size(282, 45)
        Me.fraCalculo.TabIndex = 2
        Me.fraCalculo.Text = "Cálculo do Vencimento"
        '
        'cmbCalculoVencimento
        '
        Me.cmbCalculoVencimento.EnterMoveNextControl = True
        Me.cmbCalculoVencimento.Location = New System.Drawing.Point(5, 21)
        Me.cmbCalculoVencimento.Name = "cmbCalculoVencimento"
        Me.cmbCalculoVencimento.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbCalculoVencimento.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbCalculoVencimento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCalculoVencimento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbCalculoVencimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCalculoVencimento.Properties.Items.AddRange(New Object() {"MESMO DIA DO PRÓXIMO MÊS", "A CADA 30 DIAS"})
        Me.cmbCalculoVencimento.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalculoVencimento.Size = New System.Drawing.Size(272, 20)
        Me.cmbCalculoVencimento.TabIndex = 9
        '
        'fraParcelas
        '
        Me.fraParcelas.Controls.Add(Me.cmbParcelasCliente)
        Me.fraParcelas.Location = New System.Drawing.Point(350, 2)
        Me.fraParcelas.Name = "fraParcelas"
        Me.fraParcelas.Size = New System.Drawing.Size(80, 45)
        Me.fraParcelas.TabIndex = 1
        Me.fraParcelas.Text = "Qtd. Parcelas"
        '
        'cmbParcelasCliente
        '
        Me.cmbParcelasCliente.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelasCliente.EnterMoveNextControl = True
        Me.cmbParcelasCliente.Location = New System.Drawing.Point(5, 21)
        Me.cmbParcelasCliente.Name = "cmbParcelasCliente"
        Me.cmbParcelasCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParcelasCliente.Properties.Appearance.Options.UseFont = True
        Me.cmbParcelasCliente.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbParcelasCliente.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbParcelasCliente.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbParcelasCliente.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbParcelasCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbParcelasCliente.Properties.DisplayFormat.FormatString = "n0"
        Me.cmbParcelasCliente.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbParcelasCliente.Properties.EditFormat.FormatString = "n0"
        Me.cmbParcelasCliente.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbParcelasCliente.Properties.Mask.EditMask = "n0"
        Me.cmbParcelasCliente.Properties.MaxLength = 2
        Me.cmbParcelasCliente.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.cmbParcelasCliente.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelasCliente.Size = New System.Drawing.Size(70, 21)
        Me.cmbParcelasCliente.TabIndex = 8
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.SplitComissao)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(974, 527)
        Me.XtraTabPage5.Text = "Comissão"
        '
        'SplitComissao
        '
        Me.SplitComissao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitComissao.Location = New System.Drawing.Point(0, 0)
        Me.SplitComissao.Name = "SplitComissao"
        '
        'SplitComissao.Panel1
        '
        Me.SplitComissao.Panel1.Controls.Add(Me.SplitContainerControl3)
        Me.SplitComissao.Panel1.MinSize = 456
        Me.SplitComissao.Panel1.Text = "Panel1"
        '
        'SplitComissao.Panel2
        '
        Me.SplitComissao.Panel2.Controls.Add(Me.GroupControl4)
        Me.SplitComissao.Panel2.Text = "Panel2"
        Me.SplitComissao.Size = New System.Drawing.Size(974, 527)
        Me.SplitComissao.SplitterPosition = 462
        Me.SplitComissao.TabIndex = 113
        Me.SplitComissao.Text = "SplitContainerControl1"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.fraPremios)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.fraRateio)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(458, 523)
        Me.SplitContainerControl3.SplitterPosition = 287
        Me.SplitContainerControl3.TabIndex = 124
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'fraPremios
        '
        Me.fraPremios.Controls.Add(Me.PanelControl13)
        Me.fraPremios.Controls.Add(Me.PanelControl14)
        Me.fraPremios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPremios.Location = New System.Drawing.Point(0, 0)
        Me.fraPremios.Name = "fraPremios"
        Me.fraPremios.Size = New System.Drawing.Size(454, 283)
        Me.fraPremios.TabIndex = 112
        Me.fraPremios.Text = "Valores da Proposta"
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.GroupControl1)
        Me.PanelControl13.Controls.Add(Me.GroupControl2)
        Me.PanelControl13.Controls.Add(Me.cmdFluxoLivre)
        Me.PanelControl13.Controls.Add(Me.cmdCalcularComissao)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl13.Location = New System.Drawing.Point(249, 20)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(197, 261)
        Me.PanelControl13.TabIndex = 108
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GroupControl1.Controls.Add(Me.chkRecalculo)
        Me.GroupControl1.Controls.Add(Me.cmdRecalculo)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.PictureBox1)
        Me.GroupControl1.Controls.Add(Me.chkComissaoSobreAdicional)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 94)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(193, 125)
        Me.GroupControl1.TabIndex = 127
        Me.GroupControl1.Text = "Comissão sobre Adicional (Produtores)"
        '
        'chkRecalculo
        '
        Me.chkRecalculo.Location = New System.Drawing.Point(3, 66)
        Me.chkRecalculo.Name = "chkRecalculo"
        Me.chkRecalculo.Properties.Caption = "Habilitar botão de Recálculo"
        Me.chkRecalculo.Size = New System.Drawing.Size(164, 19)
        Me.chkRecalculo.TabIndex = 197
        '
        'cmdRecalculo
        '
        Me.cmdRecalculo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRecalculo.Appearance.Options.UseFont = True
        Me.cmdRecalculo.Image = Global.CydeVel.My.Resources.Resources._095
        Me.cmdRecalculo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdRecalculo.Location = New System.Drawing.Point(3, 86)
        Me.cmdRecalculo.Name = "cmdRecalculo"
        Me.cmdRecalculo.Size = New System.Drawing.Size(161, 34)
        Me.cmdRecalculo.TabIndex = 196
        Me.cmdRecalculo.Text = "Recalcular Percentuais"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 45)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(162, 11)
        Me.LabelControl2.TabIndex = 195
        Me.LabelControl2.Text = "Gera parcela a débito automaticamente"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.CydeVel.My.Resources.Resources._017
        Me.PictureBox1.Location = New System.Drawing.Point(167, 103)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 194
        Me.PictureBox1.TabStop = False
        '
        'chkComissaoSobreAdicional
        '
        Me.chkComissaoSobreAdicional.Location = New System.Drawing.Point(3, 26)
        Me.chkComissaoSobreAdicional.Name = "chkComissaoSobreAdicional"
        Me.chkComissaoSobreAdicional.Properties.Caption = "Não pagar Sobre Adicional"
        Me.chkComissaoSobreAdicional.Size = New System.Drawing.Size(164, 19)
        Me.chkComissaoSobreAdicional.TabIndex = 126
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.calPremioTotal)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 42)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 52)
        Me.GroupControl2.TabIndex = 128
        Me.GroupControl2.Text = "Prêmio Total"
        '
        'calPremioTotal
        '
        Me.calPremioTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calPremioTotal.EnterMoveNextControl = True
        Me.calPremioTotal.Location = New System.Drawing.Point(2, 22)
        Me.calPremioTotal.Name = "calPremioTotal"
        Me.calPremioTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calPremioTotal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.calPremioTotal.Properties.Appearance.Options.UseFont = True
        Me.calPremioTotal.Properties.Appearance.Options.UseForeColor = True
        Me.calPremioTotal.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calPremioTotal.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calPremioTotal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.calPremioTotal.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Navy
        Me.calPremioTotal.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.calPremioTotal.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.calPremioTotal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.calPremioTotal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing)})
        Me.calPremioTotal.Properties.Mask.EditMask = "n2"
        Me.calPremioTotal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calPremioTotal.Properties.ReadOnly = True
        Me.calPremioTotal.Size = New System.Drawing.Size(189, 26)
        Me.calPremioTotal.TabIndex = 110

    End Sub

End Class
