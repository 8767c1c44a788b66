Imports DevExpress.XtraEditors.Repository

Imports DevExpress.XtraEditors.Controls

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.dteVencimento10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento10.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento10.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento10.TabIndex = 2
        Me.fraE09.Controls.Add(Me.LabelControl42)
        Me.fraE09.Controls.Add(Me.LabelControl43)
        Me.fraE09.Controls.Add(Me.LabelControl44)
        Me.fraE09.Controls.Add(Me.LabelControl45)
        Me.fraE09.Controls.Add(Me.cmbForma09)
        Me.fraE09.Controls.Add(Me.TextEdit8)
        Me.fraE09.Controls.Add(Me.calValor09)
        Me.fraE09.Controls.Add(Me.dteVencimento09)
        Me.fraE09.Location = New System.Drawing.Point(6, 306)
        Me.fraE09.Name = "fraE09"
        Me.fraE09.Size = New System.Drawing.Size(343, 37)
        Me.fraE09.TabIndex = 17
        Me.fraE09.Visible = False
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseForeColor = True
        Me.LabelControl42.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl42.TabIndex = 17
        Me.LabelControl42.Text = "Forma de Pagamento"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseForeColor = True
        Me.LabelControl43.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl43.TabIndex = 16
        Me.LabelControl43.Text = "Valor"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseForeColor = True
        Me.LabelControl44.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl44.TabIndex = 15
        Me.LabelControl44.Text = "Vencimento"
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Appearance.Options.UseForeColor = True
        Me.LabelControl45.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl45.TabIndex = 14
        Me.LabelControl45.Text = "Parcela"
        '
        'cmbForma09
        '
        Me.cmbForma09.EnterMoveNextControl = True
        Me.cmbForma09.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma09.Name = "cmbForma09"
        Me.cmbForma09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma09.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma09.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma09.Properties.DisplayMember = "descricao"
        Me.cmbForma09.Properties.NullText = ""
        Me.cmbForma09.Properties.ValueMember = "codigo"
        Me.cmbForma09.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma09.TabIndex = 4
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "9"
        Me.TextEdit8.Location = New System.Drawing.Point(7, 14)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit8.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit8.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit8.Properties.ReadOnly = True
        Me.TextEdit8.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit8.TabIndex = 6
        '
        'calValor09
        '
        Me.calValor09.EnterMoveNextControl = True
        Me.calValor09.Location = New System.Drawing.Point(135, 14)
        Me.calValor09.Name = "calValor09"
        Me.calValor09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor09.Properties.EditFormat.FormatString = "n2"
        Me.calValor09.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor09.Properties.Mask.EditMask = "n2"
        Me.calValor09.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor09.Size = New System.Drawing.Size(90, 20)
        Me.calValor09.TabIndex = 3
        '
        'dteVencimento09
        '
        Me.dteVencimento09.EditValue = Nothing
        Me.dteVencimento09.EnterMoveNextControl = True
        Me.dteVencimento09.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento09.Name = "dteVencimento09"
        Me.dteVencimento09.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento09.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento09.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento09.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento09.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento09.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento09.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento09.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento09.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento09.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento09.TabIndex = 2
        '
        'fraE08
        '
        Me.fraE08.Controls.Add(Me.LabelControl38)
        Me.fraE08.Controls.Add(Me.LabelControl39)
        Me.fraE08.Controls.Add(Me.LabelControl40)
        Me.fraE08.Controls.Add(Me.LabelControl41)
        Me.fraE08.Controls.Add(Me.cmbForma08)
        Me.fraE08.Controls.Add(Me.TextEdit7)
        Me.fraE08.Controls.Add(Me.calValor08)
        Me.fraE08.Controls.Add(Me.dteVencimento08)
        Me.fraE08.Location = New System.Drawing.Point(6, 268)
        Me.fraE08.Name = "fraE08"
        Me.fraE08.Size = New System.Drawing.Size(343, 37)
        Me.fraE08.TabIndex = 16
        Me.fraE08.Visible = False
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl38.TabIndex = 17
        Me.LabelControl38.Text = "Forma de Pagamento"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl39.TabIndex = 16
        Me.LabelControl39.Text = "Valor"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseForeColor = True
        Me.LabelControl40.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl40.TabIndex = 15
        Me.LabelControl40.Text = "Vencimento"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseForeColor = True
        Me.LabelControl41.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl41.TabIndex = 14
        Me.LabelControl41.Text = "Parcela"
        '
        'cmbForma08
        '
        Me.cmbForma08.EnterMoveNextControl = True
        Me.cmbForma08.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma08.Name = "cmbForma08"
        Me.cmbForma08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma08.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma08.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma08.Properties.DisplayMember = "descricao"
        Me.cmbForma08.Properties.NullText = ""
        Me.cmbForma08.Properties.ValueMember = "codigo"
        Me.cmbForma08.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma08.TabIndex = 4
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "8"
        Me.TextEdit7.Location = New System.Drawing.Point(7, 14)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit7.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit7.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit7.Properties.ReadOnly = True
        Me.TextEdit7.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit7.TabIndex = 6
        '
        'calValor08
        '
        Me.calValor08.EnterMoveNextControl = True
        Me.calValor08.Location = New System.Drawing.Point(135, 14)
        Me.calValor08.Name = "calValor08"
        Me.calValor08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor08.Properties.EditFormat.FormatString = "n2"
        Me.calValor08.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor08.Properties.Mask.EditMask = "n2"
        Me.calValor08.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor08.Size = New System.Drawing.Size(90, 20)
        Me.calValor08.TabIndex = 3
        '
        'dteVencimento08
        '
        Me.dteVencimento08.EditValue = Nothing
        Me.dteVencimento08.EnterMoveNextControl = True
        Me.dteVencimento08.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento08.Name = "dteVencimento08"
        Me.dteVencimento08.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento08.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento08.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento08.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento08.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento08.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento08.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento08.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento08.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento08.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento08.TabIndex = 2
        '
        'fraE07
        '
        Me.fraE07.Controls.Add(Me.LabelControl34)
        Me.fraE07.Controls.Add(Me.LabelControl35)
        Me.fraE07.Controls.Add(Me.LabelControl36)
        Me.fraE07.Controls.Add(Me.LabelControl37)
        Me.fraE07.Controls.Add(Me.cmbForma07)
        Me.fraE07.Controls.Add(Me.TextEdit6)
        Me.fraE07.Controls.Add(Me.calValor07)
        Me.fraE07.Controls.Add(Me.dteVencimento07)
        Me.fraE07.Location = New System.Drawing.Point(6, 230)
        Me.fraE07.Name = "fraE07"
        Me.fraE07.Size = New System.Drawing.Size(343, 37)
        Me.fraE07.TabIndex = 15
        Me.fraE07.Visible = False
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseForeColor = True
        Me.LabelControl34.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl34.TabIndex = 17
        Me.LabelControl34.Text = "Forma de Pagamento"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseForeColor = True
        Me.LabelControl35.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl35.TabIndex = 16
        Me.LabelControl35.Text = "Valor"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl36.TabIndex = 15
        Me.LabelControl36.Text = "Vencimento"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl37.TabIndex = 14
        Me.LabelControl37.Text = "Parcela"
        '
        'cmbForma07
        '
        Me.cmbForma07.EnterMoveNextControl = True
        Me.cmbForma07.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma07.Name = "cmbForma07"
        Me.cmbForma07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma07.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma07.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma07.Properties.DisplayMember = "descricao"
        Me.cmbForma07.Properties.NullText = ""
        Me.cmbForma07.Properties.ValueMember = "codigo"
        Me.cmbForma07.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma07.TabIndex = 4
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "7"
        Me.TextEdit6.Location = New System.Drawing.Point(7, 14)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit6.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit6.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit6.Properties.ReadOnly = True
        Me.TextEdit6.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit6.TabIndex = 6
        '
        'calValor07
        '
        Me.calValor07.EnterMoveNextControl = True
        Me.calValor07.Location = New System.Drawing.Point(135, 14)
        Me.calValor07.Name = "calValor07"
        Me.calValor07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor07.Properties.EditFormat.FormatString = "n2"
        Me.calValor07.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor07.Properties.Mask.EditMask = "n2"
        Me.calValor07.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor07.Size = New System.Drawing.Size(90, 20)
        Me.calValor07.TabIndex = 3
        '
        'dteVencimento07
        '
        Me.dteVencimento07.EditValue = Nothing
        Me.dteVencimento07.EnterMoveNextControl = True
        Me.dteVencimento07.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento07.Name = "dteVencimento07"
        Me.dteVencimento07.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento07.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento07.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento07.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento07.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento07.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento07.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento07.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento07.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento07.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento07.TabIndex = 2
        '
        'fraE06
        '
        Me.fraE06.Controls.Add(Me.LabelControl30)
        Me.fraE06.Controls.Add(Me.LabelControl31)
        Me.fraE06.Controls.Add(Me.LabelControl32)
        Me.fraE06.Controls.Add(Me.LabelControl33)
        Me.fraE06.Controls.Add(Me.cmbForma06)
        Me.fraE06.Controls.Add(Me.TextEdit5)
        Me.fraE06.Controls.Add(Me.calValor06)
        Me.fraE06.Controls.Add(Me.dteVencimento06)
        Me.fraE06.Location = New System.Drawing.Point(6, 192)
        Me.fraE06.Name = "fraE06"
        Me.fraE06.Size = New System.Drawing.Size(343, 37)
        Me.fraE06.TabIndex = 14
        Me.fraE06.Visible = False
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(231, 2)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(90, 11)
        Me.LabelControl30.TabIndex = 17
        Me.LabelControl30.Text = "Forma de Pagamento"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Location = New System.Drawing.Point(135, 2)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(22, 11)
        Me.LabelControl31.TabIndex = 16
        Me.LabelControl31.Text = "Valor"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Location = New System.Drawing.Point(49, 2)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(49, 11)
        Me.LabelControl32.TabIndex = 15
        Me.LabelControl32.Text = "Vencimento"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseForeColor = True
        Me.LabelControl33.Location = New System.Drawing.Point(7, 2)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(30, 11)
        Me.LabelControl33.TabIndex = 14
        Me.LabelControl33.Text = "Parcela"
        '
        'cmbForma06
        '
        Me.cmbForma06.EnterMoveNextControl = True
        Me.cmbForma06.Location = New System.Drawing.Point(231, 14)
        Me.cmbForma06.Name = "cmbForma06"
        Me.cmbForma06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbForma06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbForma06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbForma06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma06.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbForma06.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbForma06.Properties.DisplayMember = "descricao"
        Me.cmbForma06.Properties.NullText = ""
        Me.cmbForma06.Properties.ValueMember = "codigo"
        Me.cmbForma06.Size = New System.Drawing.Size(107, 20)
        Me.cmbForma06.TabIndex = 4
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "6"
        Me.TextEdit5.Location = New System.Drawing.Point(7, 14)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextEdit5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit5.Properties.ReadOnly = True
        Me.TextEdit5.Size = New System.Drawing.Size(36, 20)
        Me.TextEdit5.TabIndex = 6
        '
        'calValor06
        '
        Me.calValor06.EnterMoveNextControl = True
        Me.calValor06.Location = New System.Drawing.Point(135, 14)
        Me.calValor06.Name = "calValor06"
        Me.calValor06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor06.Properties.EditFormat.FormatString = "n2"
        Me.calValor06.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor06.Properties.Mask.EditMask = "n2"
        Me.calValor06.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor06.Size = New System.Drawing.Size(90, 20)
        Me.calValor06.TabIndex = 3
        '
        'dteVencimento06
        '
        Me.dteVencimento06.EditValue = Nothing
        Me.dteVencimento06.EnterMoveNextControl = True
        Me.dteVencimento06.Location = New System.Drawing.Point(49, 14)
        Me.dteVencimento06.Name = "dteVencimento06"
        Me.dteVencimento06.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteVencimento06.Properties.Appearance.Options.UseFont = True
        Me.dteVencimento06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteVencimento06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteVencimento06.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteVencimento06.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteVencimento06.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento06.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento06.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento06.Size = New System.Drawing.Size(80, 20)
        Me.dteVencimento06.TabIndex = 2
        '
        'fraE05
        '
        Me.fraE05.Controls.Add(Me.LabelControl26)
        Me.fraE05.Controls.Add(Me.LabelControl27)
        Me.fraE05.Controls.Add(Me.LabelControl28)
        Me.fraE05.Controls.Add(Me.LabelControl29)
        Me.fraE05.Controls.Add(Me.cmbForma05)
        Me.fraE05.Controls.Add(Me.TextEdit4)
        Me.fraE05.Controls.Add(Me.calValor05)
        Me.fraE05.Controls.Add(Me.dteVencimento05)
        Me.fraE05.Location = New System.Drawing.Point(6, 154)
        Me.fraE05.Name = "fraE05"
        Me.fraE05.Size = New System.Drawing.Size(343, 37)
        Me.fraE05.TabIndex = 13
        Me.fraE05.Visible = False
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl26.Appearance.Options.UseFont = True
    End Sub
End Class
