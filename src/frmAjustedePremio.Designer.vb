<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAjustedePremio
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.calAnterior = New DevExpress.XtraEditors.CalcEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.calPremioLiquido = New DevExpress.XtraEditors.CalcEdit
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.calAnterior.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calPremioLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(390, 56)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Esta rotina destina-se a corrigir o prêmio de produção de propostas passadas que " & _
            "foram canceladas, evitando que o prêmio de produção fique incorreto nas consulta" & _
            "s de produção."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(26, 108)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(117, 14)
        Me.Label42.TabIndex = 93
        Me.Label42.Text = "Prêmio Líquido Anterior"
        '
        'calAnterior
        '
        Me.calAnterior.Enabled = False
        Me.calAnterior.Location = New System.Drawing.Point(29, 125)
        Me.calAnterior.Name = "calAnterior"
        Me.calAnterior.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calAnterior.Properties.Appearance.Options.UseFont = True
        Me.calAnterior.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calAnterior.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calAnterior.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calAnterior.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calAnterior.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calAnterior.Properties.Mask.EditMask = "n2"
        Me.calAnterior.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calAnterior.Properties.Precision = 2
        Me.calAnterior.Size = New System.Drawing.Size(120, 22)
        Me.calAnterior.TabIndex = 92
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(264, 108)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(103, 14)
        Me.Label20.TabIndex = 90
        Me.Label20.Text = "Prêmio Líquido Atual"
        '
        'calPremioLiquido
        '
        Me.calPremioLiquido.Location = New System.Drawing.Point(267, 125)
        Me.calPremioLiquido.Name = "calPremioLiquido"
        Me.calPremioLiquido.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calPremioLiquido.Properties.Appearance.Options.UseFont = True
        Me.calPremioLiquido.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calPremioLiquido.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calPremioLiquido.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calPremioLiquido.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calPremioLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPremioLiquido.Properties.Mask.EditMask = "n2"
        Me.calPremioLiquido.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calPremioLiquido.Properties.Precision = 2
        Me.calPremioLiquido.Size = New System.Drawing.Size(120, 22)
        Me.calPremioLiquido.TabIndex = 91
        '
        'cmdCancela
        '
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(332, 189)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 95
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(29, 189)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 94
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(90, 217)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 96
        Me.pctHelp.TabStop = False
        '
        'frmAjustedePremio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(414, 269)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.calAnterior)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.calPremioLiquido)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAjustedePremio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ajuste de Prêmio"
        CType(Me.calAnterior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calPremioLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents calAnterior As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents calPremioLiquido As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
