<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaixaComissaoAutoRE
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
        Me.calImposto = New DevExpress.XtraEditors.CalcEdit
        Me.calBruto = New DevExpress.XtraEditors.CalcEdit
        Me.calLiquido = New DevExpress.XtraEditors.CalcEdit
        Me.dteData = New DevExpress.XtraEditors.DateEdit
        Me.calSaldo = New DevExpress.XtraEditors.CalcEdit
        Me.dteSaldo = New DevExpress.XtraEditors.DateEdit
        Me.optDescartar = New System.Windows.Forms.RadioButton
        Me.optGerar = New System.Windows.Forms.RadioButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.fraSaldo = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.optSomar = New System.Windows.Forms.RadioButton
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSaldo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSaldo.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.SuspendLayout()
        '
        'calImposto
        '
        Me.calImposto.EnterMoveNextControl = True
        Me.calImposto.Location = New System.Drawing.Point(6, 23)
        Me.calImposto.Name = "calImposto"
        Me.calImposto.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calImposto.Properties.Appearance.Options.UseFont = True
        Me.calImposto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calImposto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calImposto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calImposto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calImposto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calImposto.Properties.Mask.EditMask = "P2"
        Me.calImposto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calImposto.Properties.Precision = 2
        Me.calImposto.Size = New System.Drawing.Size(113, 20)
        Me.calImposto.TabIndex = 8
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
        Me.calBruto.Size = New System.Drawing.Size(114, 20)
        Me.calBruto.TabIndex = 6
        '
        'calLiquido
        '
        Me.calLiquido.EnterMoveNextControl = True
        Me.calLiquido.Location = New System.Drawing.Point(5, 23)
        Me.calLiquido.Name = "calLiquido"
        Me.calLiquido.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calLiquido.Properties.Appearance.Options.UseFont = True
        Me.calLiquido.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calLiquido.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calLiquido.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calLiquido.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calLiquido.Properties.Mask.EditMask = "n2"
        Me.calLiquido.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calLiquido.Properties.Precision = 2
        Me.calLiquido.Size = New System.Drawing.Size(115, 20)
        Me.calLiquido.TabIndex = 10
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
        Me.dteData.Size = New System.Drawing.Size(114, 20)
        Me.dteData.TabIndex = 3
        '
        'calSaldo
        '
        Me.calSaldo.EnterMoveNextControl = True
        Me.calSaldo.Location = New System.Drawing.Point(5, 25)
        Me.calSaldo.Name = "calSaldo"
        Me.calSaldo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calSaldo.Properties.Appearance.Options.UseFont = True
        Me.calSaldo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calSaldo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calSaldo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calSaldo.Properties.Mask.EditMask = "n2"
        Me.calSaldo.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calSaldo.Properties.Precision = 2
        Me.calSaldo.Properties.ReadOnly = True
        Me.calSaldo.Size = New System.Drawing.Size(115, 20)
        Me.calSaldo.TabIndex = 22
        '
        'dteSaldo
        '
        Me.dteSaldo.EditValue = Nothing
        Me.dteSaldo.EnterMoveNextControl = True
        Me.dteSaldo.Location = New System.Drawing.Point(6, 25)
        Me.dteSaldo.Name = "dteSaldo"
        Me.dteSaldo.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteSaldo.Properties.Appearance.Options.UseBackColor = True
        Me.dteSaldo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteSaldo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteSaldo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteSaldo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteSaldo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteSaldo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteSaldo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteSaldo.Size = New System.Drawing.Size(113, 20)
        Me.dteSaldo.TabIndex = 13
        '
        'optDescartar
        '
        Me.optDescartar.AutoSize = True
        Me.optDescartar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDescartar.ForeColor = System.Drawing.Color.Navy
        Me.optDescartar.Location = New System.Drawing.Point(5, 60)
        Me.optDescartar.Name = "optDescartar"
        Me.optDescartar.Size = New System.Drawing.Size(72, 17)
        Me.optDescartar.TabIndex = 7
        Me.optDescartar.Text = "Descartar"
        Me.optDescartar.UseVisualStyleBackColor = True
        '
        'optGerar
        '
        Me.optGerar.AutoSize = True
        Me.optGerar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGerar.ForeColor = System.Drawing.Color.Navy
        Me.optGerar.Location = New System.Drawing.Point(5, 5)
        Me.optGerar.Name = "optGerar"
        Me.optGerar.Size = New System.Drawing.Size(90, 17)
        Me.optGerar.TabIndex = 6
        Me.optGerar.Text = "Gerar Parcela"
        Me.optGerar.UseVisualStyleBackColor = True
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(65, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 133
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdCancela.Location = New System.Drawing.Point(322, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 16
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 15
        Me.cmdConfirma.Text = "Confirma"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(382, 54)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dteData)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(125, 50)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Data do Recebimento"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(382, 54)
        Me.PanelControl2.TabIndex = 4
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.calLiquido)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(252, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(125, 50)
        Me.GroupControl4.TabIndex = 9
        Me.GroupControl4.Text = "Líquido Recebido"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.calImposto)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(127, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(125, 50)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Imposto Retido"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.calBruto)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(125, 50)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Bruto Recebido"
        '
        'fraSaldo
        '
        Me.fraSaldo.Controls.Add(Me.GroupControl7)
        Me.fraSaldo.Controls.Add(Me.GroupControl6)
        Me.fraSaldo.Controls.Add(Me.PanelControl3)
        Me.fraSaldo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraSaldo.Location = New System.Drawing.Point(0, 108)
        Me.fraSaldo.Name = "fraSaldo"
        Me.fraSaldo.Size = New System.Drawing.Size(382, 103)
        Me.fraSaldo.TabIndex = 11
        Me.fraSaldo.Text = "Saldo"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.calSaldo)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(252, 20)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(125, 81)
        Me.GroupControl7.TabIndex = 21
        Me.GroupControl7.Text = "Valor Líquido"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.dteSaldo)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(127, 20)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(125, 81)
        Me.GroupControl6.TabIndex = 12
        Me.GroupControl6.Text = "Vencimento"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.optSomar)
        Me.PanelControl3.Controls.Add(Me.optGerar)
        Me.PanelControl3.Controls.Add(Me.optDescartar)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(125, 81)
        Me.PanelControl3.TabIndex = 20
        '
        'optSomar
        '
        Me.optSomar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSomar.ForeColor = System.Drawing.Color.Navy
        Me.optSomar.Location = New System.Drawing.Point(5, 23)
        Me.optSomar.Name = "optSomar"
        Me.optSomar.Size = New System.Drawing.Size(120, 37)
        Me.optSomar.TabIndex = 8
        Me.optSomar.Text = "Ajustar diferença na próxima parcela"
        Me.optSomar.UseVisualStyleBackColor = True
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdConfirma)
        Me.PanelControl4.Controls.Add(Me.pctHelp)
        Me.PanelControl4.Controls.Add(Me.cmdCancela)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 212)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(382, 70)
        Me.PanelControl4.TabIndex = 14
        '
        'frmBaixaComissaoAutoRE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(382, 282)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.fraSaldo)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmBaixaComissaoAutoRE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Baixar Comissão"
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSaldo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSaldo.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents calImposto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calBruto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calLiquido As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents dteData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteSaldo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents optDescartar As System.Windows.Forms.RadioButton
    Friend WithEvents optGerar As System.Windows.Forms.RadioButton
    Friend WithEvents calSaldo As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraSaldo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents optSomar As System.Windows.Forms.RadioButton
End Class
