<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpostosManutencao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.calBruto = New DevExpress.XtraEditors.CalcEdit
        Me.dteData = New DevExpress.XtraEditors.DateEdit
        Me.calIR = New DevExpress.XtraEditors.CalcEdit
        Me.calISS = New DevExpress.XtraEditors.CalcEdit
        Me.calINSS = New DevExpress.XtraEditors.CalcEdit
        Me.calDebito = New DevExpress.XtraEditors.CalcEdit
        Me.calCredito = New DevExpress.XtraEditors.CalcEdit
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.cmbSeguradora = New DevExpress.XtraEditors.LookUpEdit
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calIR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calISS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calINSS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calDebito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calCredito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.SuspendLayout()
        '
        'calBruto
        '
        Me.calBruto.EnterMoveNextControl = True
        Me.calBruto.Location = New System.Drawing.Point(5, 23)
        Me.calBruto.Name = "calBruto"
        Me.calBruto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calBruto.Properties.Appearance.Options.UseFont = True
        Me.calBruto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calBruto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calBruto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calBruto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calBruto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calBruto.Properties.Mask.EditMask = "n2"
        Me.calBruto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calBruto.Properties.Precision = 2
        Me.calBruto.Size = New System.Drawing.Size(91, 20)
        Me.calBruto.TabIndex = 8
        '
        'dteData
        '
        Me.dteData.EditValue = Nothing
        Me.dteData.EnterMoveNextControl = True
        Me.dteData.Location = New System.Drawing.Point(5, 23)
        Me.dteData.Name = "dteData"
        Me.dteData.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteData.Properties.Appearance.Options.UseBackColor = True
        Me.dteData.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteData.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteData.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteData.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteData.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteData.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteData.Size = New System.Drawing.Size(91, 20)
        Me.dteData.TabIndex = 3
        '
        'calIR
        '
        Me.calIR.EnterMoveNextControl = True
        Me.calIR.Location = New System.Drawing.Point(6, 23)
        Me.calIR.Name = "calIR"
        Me.calIR.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calIR.Properties.Appearance.Options.UseFont = True
        Me.calIR.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calIR.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calIR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calIR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calIR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calIR.Properties.Mask.EditMask = "n2"
        Me.calIR.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calIR.Properties.Precision = 2
        Me.calIR.Size = New System.Drawing.Size(91, 20)
        Me.calIR.TabIndex = 10
        '
        'calISS
        '
        Me.calISS.EnterMoveNextControl = True
        Me.calISS.Location = New System.Drawing.Point(6, 25)
        Me.calISS.Name = "calISS"
        Me.calISS.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calISS.Properties.Appearance.Options.UseFont = True
        Me.calISS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calISS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calISS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calISS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calISS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calISS.Properties.Mask.EditMask = "n2"
        Me.calISS.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calISS.Properties.Precision = 2
        Me.calISS.Size = New System.Drawing.Size(91, 20)
        Me.calISS.TabIndex = 12
        '
        'calINSS
        '
        Me.calINSS.EnterMoveNextControl = True
        Me.calINSS.Location = New System.Drawing.Point(6, 23)
        Me.calINSS.Name = "calINSS"
        Me.calINSS.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calINSS.Properties.Appearance.Options.UseFont = True
        Me.calINSS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calINSS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calINSS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calINSS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calINSS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calINSS.Properties.Mask.EditMask = "n2"
        Me.calINSS.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calINSS.Properties.Precision = 2
        Me.calINSS.Size = New System.Drawing.Size(91, 20)
        Me.calINSS.TabIndex = 14
        '
        'calDebito
        '
        Me.calDebito.EnterMoveNextControl = True
        Me.calDebito.Location = New System.Drawing.Point(5, 23)
        Me.calDebito.Name = "calDebito"
        Me.calDebito.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calDebito.Properties.Appearance.Options.UseFont = True
        Me.calDebito.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calDebito.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calDebito.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDebito.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calDebito.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDebito.Properties.Mask.EditMask = "n2"
        Me.calDebito.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calDebito.Properties.Precision = 2
        Me.calDebito.Size = New System.Drawing.Size(91, 20)
        Me.calDebito.TabIndex = 17
        '
        'calCredito
        '
        Me.calCredito.EnterMoveNextControl = True
        Me.calCredito.Location = New System.Drawing.Point(6, 25)
        Me.calCredito.Name = "calCredito"
        Me.calCredito.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calCredito.Properties.Appearance.Options.UseFont = True
        Me.calCredito.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calCredito.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calCredito.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calCredito.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calCredito.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calCredito.Properties.Mask.EditMask = "n2"
        Me.calCredito.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calCredito.Properties.Precision = 2
        Me.calCredito.Size = New System.Drawing.Size(91, 20)
        Me.calCredito.TabIndex = 19
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(353, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 22
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 21
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 135
        Me.pctHelp.TabStop = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(413, 54)
        Me.PanelControl1.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(413, 54)
        Me.PanelControl2.TabIndex = 6
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl8)
        Me.PanelControl3.Controls.Add(Me.GroupControl7)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 108)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(413, 54)
        Me.PanelControl3.TabIndex = 15
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dteData)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(101, 50)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Data da Baixa"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(103, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(308, 50)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Seguradora"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.calBruto)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(101, 50)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Comissão Bruta"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.calIR)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(103, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(104, 50)
        Me.GroupControl4.TabIndex = 9
        Me.GroupControl4.Text = "IR"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.calISS)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(207, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(102, 50)
        Me.GroupControl5.TabIndex = 11
        Me.GroupControl5.Text = "ISS"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.calINSS)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(309, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(102, 50)
        Me.GroupControl6.TabIndex = 13
        Me.GroupControl6.Text = "INSS"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.calDebito)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(101, 50)
        Me.GroupControl7.TabIndex = 16
        Me.GroupControl7.Text = "Débito"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.calCredito)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(103, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(104, 50)
        Me.GroupControl8.TabIndex = 18
        Me.GroupControl8.Text = "Crédito"
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.EnterMoveNextControl = True
        Me.cmbSeguradora.Location = New System.Drawing.Point(6, 23)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSeguradora.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.ValueMember = "codseg"
        Me.cmbSeguradora.Size = New System.Drawing.Size(297, 20)
        Me.cmbSeguradora.TabIndex = 5
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SeguradorasBindingSource
        '
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
        '
        'SeguradorasTableAdapter
        '
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdCancela)
        Me.PanelControl4.Controls.Add(Me.pctHelp)
        Me.PanelControl4.Controls.Add(Me.cmdConfirma)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 162)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(413, 69)
        Me.PanelControl4.TabIndex = 20
        '
        'frmImpostosManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(413, 231)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmImpostosManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lançamento de Impostos"
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calIR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calISS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calINSS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calDebito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calCredito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents calBruto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents dteData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents calIR As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calISS As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calINSS As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calDebito As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calCredito As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbSeguradora As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SeguradorasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents SeguradorasTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
End Class
