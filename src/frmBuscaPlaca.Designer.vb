<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscaPlaca
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.optChassi = New System.Windows.Forms.RadioButton
        Me.optPlaca = New System.Windows.Forms.RadioButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.optRE = New System.Windows.Forms.RadioButton
        Me.optPessoas = New System.Windows.Forms.RadioButton
        Me.fraPlaca = New DevExpress.XtraEditors.GroupControl
        Me.txtPlaca = New DevExpress.XtraEditors.TextEdit
        Me.fraChassi = New DevExpress.XtraEditors.GroupControl
        Me.txtChassi = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.fraRE = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.txtComplemento = New DevExpress.XtraEditors.TextEdit
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtLogradouro = New DevExpress.XtraEditors.TextEdit
        Me.fraPessoas = New DevExpress.XtraEditors.GroupControl
        Me.txtTitular = New DevExpress.XtraEditors.TextEdit
        Me.fraProposta = New DevExpress.XtraEditors.GroupControl
        Me.txtProposta = New DevExpress.XtraEditors.TextEdit
        Me.fraApolice = New DevExpress.XtraEditors.GroupControl
        Me.txtApolice = New DevExpress.XtraEditors.TextEdit
        Me.fraEndosso = New DevExpress.XtraEditors.GroupControl
        Me.txtEndosso = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.optProposta = New System.Windows.Forms.RadioButton
        Me.optApolice = New System.Windows.Forms.RadioButton
        Me.optEndosso = New System.Windows.Forms.RadioButton
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPlaca, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPlaca.SuspendLayout()
        CType(Me.txtPlaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraChassi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraChassi.SuspendLayout()
        CType(Me.txtChassi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraRE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRE.SuspendLayout()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogradouro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPessoas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPessoas.SuspendLayout()
        CType(Me.txtTitular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraProposta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraProposta.SuspendLayout()
        CType(Me.txtProposta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraApolice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraApolice.SuspendLayout()
        CType(Me.txtApolice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraEndosso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraEndosso.SuspendLayout()
        CType(Me.txtEndosso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'optChassi
        '
        Me.optChassi.AutoSize = True
        Me.optChassi.Location = New System.Drawing.Point(4, 85)
        Me.optChassi.Name = "optChassi"
        Me.optChassi.Size = New System.Drawing.Size(14, 13)
        Me.optChassi.TabIndex = 3
        Me.optChassi.UseVisualStyleBackColor = True
        '
        'optPlaca
        '
        Me.optPlaca.AutoSize = True
        Me.optPlaca.Checked = True
        Me.optPlaca.Location = New System.Drawing.Point(4, 31)
        Me.optPlaca.Name = "optPlaca"
        Me.optPlaca.Size = New System.Drawing.Size(14, 13)
        Me.optPlaca.TabIndex = 1
        Me.optPlaca.TabStop = True
        Me.optPlaca.UseVisualStyleBackColor = True
        '
        'cmdCancela
        '
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(440, 394)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 6
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(6, 394)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 5
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(67, 422)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 93
        Me.pctHelp.TabStop = False
        '
        'optRE
        '
        Me.optRE.AutoSize = True
        Me.optRE.Location = New System.Drawing.Point(4, 153)
        Me.optRE.Name = "optRE"
        Me.optRE.Size = New System.Drawing.Size(14, 13)
        Me.optRE.TabIndex = 94
        Me.optRE.UseVisualStyleBackColor = True
        '
        'optPessoas
        '
        Me.optPessoas.AutoSize = True
        Me.optPessoas.Location = New System.Drawing.Point(5, 205)
        Me.optPessoas.Name = "optPessoas"
        Me.optPessoas.Size = New System.Drawing.Size(14, 13)
        Me.optPessoas.TabIndex = 97
        Me.optPessoas.UseVisualStyleBackColor = True
        '
        'fraPlaca
        '
        Me.fraPlaca.Controls.Add(Me.txtPlaca)
        Me.fraPlaca.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPlaca.Location = New System.Drawing.Point(2, 2)
        Me.fraPlaca.Name = "fraPlaca"
        Me.fraPlaca.Size = New System.Drawing.Size(469, 52)
        Me.fraPlaca.TabIndex = 105
        Me.fraPlaca.Text = "Placa"
        '
        'txtPlaca
        '
        Me.txtPlaca.EditValue = ""
        Me.txtPlaca.EnterMoveNextControl = True
        Me.txtPlaca.Location = New System.Drawing.Point(5, 23)
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlaca.Properties.Appearance.Options.UseFont = True
        Me.txtPlaca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPlaca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPlaca.Properties.Mask.EditMask = "\p{Lu}\p{Lu}\p{Lu}-\d\d\d\d"
        Me.txtPlaca.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtPlaca.Properties.MaxLength = 9
        Me.txtPlaca.Size = New System.Drawing.Size(109, 22)
        Me.txtPlaca.TabIndex = 10
        '
        'fraChassi
        '
        Me.fraChassi.Controls.Add(Me.txtChassi)
        Me.fraChassi.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraChassi.Location = New System.Drawing.Point(2, 54)
        Me.fraChassi.Name = "fraChassi"
        Me.fraChassi.Size = New System.Drawing.Size(469, 52)
        Me.fraChassi.TabIndex = 106
        Me.fraChassi.Text = "Chassi"
        '
        'txtChassi
        '
        Me.txtChassi.Location = New System.Drawing.Point(5, 25)
        Me.txtChassi.Name = "txtChassi"
        Me.txtChassi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChassi.Properties.Appearance.Options.UseFont = True
        Me.txtChassi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtChassi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtChassi.Properties.MaxLength = 20
        Me.txtChassi.Size = New System.Drawing.Size(210, 22)
        Me.txtChassi.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.optEndosso)
        Me.PanelControl1.Controls.Add(Me.optApolice)
        Me.PanelControl1.Controls.Add(Me.optProposta)
        Me.PanelControl1.Controls.Add(Me.optPessoas)
        Me.PanelControl1.Controls.Add(Me.optRE)
        Me.PanelControl1.Controls.Add(Me.optChassi)
        Me.PanelControl1.Controls.Add(Me.optPlaca)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(22, 384)
        Me.PanelControl1.TabIndex = 107
        '
        'fraRE
        '
        Me.fraRE.Controls.Add(Me.LabelControl3)
        Me.fraRE.Controls.Add(Me.LabelControl2)
        Me.fraRE.Controls.Add(Me.txtComplemento)
        Me.fraRE.Controls.Add(Me.txtNumero)
        Me.fraRE.Controls.Add(Me.LabelControl1)
        Me.fraRE.Controls.Add(Me.txtLogradouro)
        Me.fraRE.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraRE.Location = New System.Drawing.Point(2, 106)
        Me.fraRE.Name = "fraRE"
        Me.fraRE.Size = New System.Drawing.Size(469, 68)
        Me.fraRE.TabIndex = 108
        Me.fraRE.Text = "Item RE"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(365, 23)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Complemento"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(290, 23)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Número"
        '
        'txtComplemento
        '
        Me.txtComplemento.Location = New System.Drawing.Point(365, 41)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Properties.Appearance.Options.UseFont = True
        Me.txtComplemento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtComplemento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtComplemento.Properties.MaxLength = 20
        Me.txtComplemento.Size = New System.Drawing.Size(98, 22)
        Me.txtComplemento.TabIndex = 4
        '
        'txtNumero
        '
        Me.txtNumero.Location = New System.Drawing.Point(290, 41)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNumero.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNumero.Properties.MaxLength = 10
        Me.txtNumero.Size = New System.Drawing.Size(69, 22)
        Me.txtNumero.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Logradouro/Descrição"
        '
        'txtLogradouro
        '
        Me.txtLogradouro.Location = New System.Drawing.Point(5, 41)
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogradouro.Properties.Appearance.Options.UseFont = True
        Me.txtLogradouro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLogradouro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLogradouro.Properties.MaxLength = 50
        Me.txtLogradouro.Size = New System.Drawing.Size(279, 22)
        Me.txtLogradouro.TabIndex = 1
        '
        'fraPessoas
        '
        Me.fraPessoas.Controls.Add(Me.txtTitular)
        Me.fraPessoas.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraPessoas.Location = New System.Drawing.Point(2, 174)
        Me.fraPessoas.Name = "fraPessoas"
        Me.fraPessoas.Size = New System.Drawing.Size(469, 52)
        Me.fraPessoas.TabIndex = 109
        Me.fraPessoas.Text = "Item Pessoa/Titular"
        '
        'txtTitular
        '
        Me.txtTitular.Location = New System.Drawing.Point(5, 25)
        Me.txtTitular.Name = "txtTitular"
        Me.txtTitular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular.Properties.Appearance.Options.UseFont = True
        Me.txtTitular.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtTitular.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTitular.Properties.MaxLength = 50
        Me.txtTitular.Size = New System.Drawing.Size(458, 22)
        Me.txtTitular.TabIndex = 0
        '
        'fraProposta
        '
        Me.fraProposta.Controls.Add(Me.txtProposta)
        Me.fraProposta.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraProposta.Location = New System.Drawing.Point(2, 226)
        Me.fraProposta.Name = "fraProposta"
        Me.fraProposta.Size = New System.Drawing.Size(469, 52)
        Me.fraProposta.TabIndex = 110
        Me.fraProposta.Text = "Nº da Proposta"
        '
        'txtProposta
        '
        Me.txtProposta.Location = New System.Drawing.Point(5, 25)
        Me.txtProposta.Name = "txtProposta"
        Me.txtProposta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProposta.Properties.Appearance.Options.UseFont = True
        Me.txtProposta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtProposta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtProposta.Properties.MaxLength = 25
        Me.txtProposta.Size = New System.Drawing.Size(210, 22)
        Me.txtProposta.TabIndex = 0
        '
        'fraApolice
        '
        Me.fraApolice.Controls.Add(Me.txtApolice)
        Me.fraApolice.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraApolice.Location = New System.Drawing.Point(2, 278)
        Me.fraApolice.Name = "fraApolice"
        Me.fraApolice.Size = New System.Drawing.Size(469, 52)
        Me.fraApolice.TabIndex = 111
        Me.fraApolice.Text = "Nº da Apólice"
        '
        'txtApolice
        '
        Me.txtApolice.Location = New System.Drawing.Point(5, 25)
        Me.txtApolice.Name = "txtApolice"
        Me.txtApolice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApolice.Properties.Appearance.Options.UseFont = True
        Me.txtApolice.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtApolice.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtApolice.Properties.MaxLength = 20
        Me.txtApolice.Size = New System.Drawing.Size(210, 22)
        Me.txtApolice.TabIndex = 0
        '
        'fraEndosso
        '
        Me.fraEndosso.Controls.Add(Me.txtEndosso)
        Me.fraEndosso.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraEndosso.Location = New System.Drawing.Point(2, 330)
        Me.fraEndosso.Name = "fraEndosso"
        Me.fraEndosso.Size = New System.Drawing.Size(469, 52)
        Me.fraEndosso.TabIndex = 112
        Me.fraEndosso.Text = "Nº do Endosso"
        '
        'txtEndosso
        '
        Me.txtEndosso.Location = New System.Drawing.Point(5, 25)
        Me.txtEndosso.Name = "txtEndosso"
        Me.txtEndosso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndosso.Properties.Appearance.Options.UseFont = True
        Me.txtEndosso.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEndosso.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEndosso.Properties.MaxLength = 20
        Me.txtEndosso.Size = New System.Drawing.Size(210, 22)
        Me.txtEndosso.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(499, 388)
        Me.PanelControl2.TabIndex = 113
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.fraEndosso)
        Me.PanelControl3.Controls.Add(Me.fraApolice)
        Me.PanelControl3.Controls.Add(Me.fraProposta)
        Me.PanelControl3.Controls.Add(Me.fraPessoas)
        Me.PanelControl3.Controls.Add(Me.fraRE)
        Me.PanelControl3.Controls.Add(Me.fraChassi)
        Me.PanelControl3.Controls.Add(Me.fraPlaca)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(24, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(473, 384)
        Me.PanelControl3.TabIndex = 108
        '
        'optProposta
        '
        Me.optProposta.AutoSize = True
        Me.optProposta.Location = New System.Drawing.Point(4, 257)
        Me.optProposta.Name = "optProposta"
        Me.optProposta.Size = New System.Drawing.Size(14, 13)
        Me.optProposta.TabIndex = 98
        Me.optProposta.UseVisualStyleBackColor = True
        '
        'optApolice
        '
        Me.optApolice.AutoSize = True
        Me.optApolice.Location = New System.Drawing.Point(4, 309)
        Me.optApolice.Name = "optApolice"
        Me.optApolice.Size = New System.Drawing.Size(14, 13)
        Me.optApolice.TabIndex = 99
        Me.optApolice.UseVisualStyleBackColor = True
        '
        'optEndosso
        '
        Me.optEndosso.AutoSize = True
        Me.optEndosso.Location = New System.Drawing.Point(4, 361)
        Me.optEndosso.Name = "optEndosso"
        Me.optEndosso.Size = New System.Drawing.Size(14, 13)
        Me.optEndosso.TabIndex = 100
        Me.optEndosso.UseVisualStyleBackColor = True
        '
        'frmBuscaPlaca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(499, 459)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuscaPlaca"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Buscar Item"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPlaca, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPlaca.ResumeLayout(False)
        CType(Me.txtPlaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraChassi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraChassi.ResumeLayout(False)
        CType(Me.txtChassi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.fraRE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRE.ResumeLayout(False)
        Me.fraRE.PerformLayout()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogradouro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPessoas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPessoas.ResumeLayout(False)
        CType(Me.txtTitular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraProposta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraProposta.ResumeLayout(False)
        CType(Me.txtProposta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraApolice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraApolice.ResumeLayout(False)
        CType(Me.txtApolice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEndosso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEndosso.ResumeLayout(False)
        CType(Me.txtEndosso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents optChassi As System.Windows.Forms.RadioButton
    Friend WithEvents optPlaca As System.Windows.Forms.RadioButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optRE As System.Windows.Forms.RadioButton
    Friend WithEvents optPessoas As System.Windows.Forms.RadioButton
    Friend WithEvents fraPlaca As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPlaca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraChassi As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtChassi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraRE As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtComplemento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLogradouro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraPessoas As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtTitular As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraProposta As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtProposta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraApolice As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtApolice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraEndosso As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtEndosso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents optEndosso As System.Windows.Forms.RadioButton
    Friend WithEvents optApolice As System.Windows.Forms.RadioButton
    Friend WithEvents optProposta As System.Windows.Forms.RadioButton
End Class
