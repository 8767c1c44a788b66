<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalculadoraPremio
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.calPremioLiquido = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.calDescontoPremio = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.calPremioClausulas = New DevExpress.XtraEditors.CalcEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.calOutrosPremios = New DevExpress.XtraEditors.CalcEdit()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.calPremioLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.calDescontoPremio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.calPremioClausulas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.calOutrosPremios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.calPremioLiquido)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(232, 29)
        Me.PanelControl2.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Prêmio Líquido"
        '
        'calPremioLiquido
        '
        Me.calPremioLiquido.EnterMoveNextControl = True
        Me.calPremioLiquido.Location = New System.Drawing.Point(139, 4)
        Me.calPremioLiquido.Name = "calPremioLiquido"
        Me.calPremioLiquido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calPremioLiquido.Properties.Appearance.Options.UseFont = True
        Me.calPremioLiquido.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calPremioLiquido.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calPremioLiquido.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calPremioLiquido.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calPremioLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPremioLiquido.Properties.Mask.EditMask = "n2"
        Me.calPremioLiquido.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calPremioLiquido.Properties.Precision = 2
        Me.calPremioLiquido.Size = New System.Drawing.Size(89, 20)
        Me.calPremioLiquido.TabIndex = 3
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.LabelControl68)
        Me.PanelControl6.Controls.Add(Me.calDescontoPremio)
        Me.PanelControl6.Location = New System.Drawing.Point(12, 105)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(232, 29)
        Me.PanelControl6.TabIndex = 11
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl68.TabIndex = 10
        Me.LabelControl68.Text = "% Desconto no Prêmio"
        '
        'calDescontoPremio
        '
        Me.calDescontoPremio.EnterMoveNextControl = True
        Me.calDescontoPremio.Location = New System.Drawing.Point(139, 4)
        Me.calDescontoPremio.Name = "calDescontoPremio"
        Me.calDescontoPremio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calDescontoPremio.Properties.Appearance.Options.UseFont = True
        Me.calDescontoPremio.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calDescontoPremio.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calDescontoPremio.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDescontoPremio.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calDescontoPremio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDescontoPremio.Properties.Mask.EditMask = "P2"
        Me.calDescontoPremio.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calDescontoPremio.Properties.Precision = 2
        Me.calDescontoPremio.Size = New System.Drawing.Size(89, 20)
        Me.calDescontoPremio.TabIndex = 12
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.LabelControl77)
        Me.PanelControl10.Controls.Add(Me.calPremioClausulas)
        Me.PanelControl10.Location = New System.Drawing.Point(12, 43)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(232, 29)
        Me.PanelControl10.TabIndex = 5
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl77.TabIndex = 4
        Me.LabelControl77.Text = "Prêmio Cláusulas"
        '
        'calPremioClausulas
        '
        Me.calPremioClausulas.EnterMoveNextControl = True
        Me.calPremioClausulas.Location = New System.Drawing.Point(139, 4)
        Me.calPremioClausulas.Name = "calPremioClausulas"
        Me.calPremioClausulas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calPremioClausulas.Properties.Appearance.Options.UseFont = True
        Me.calPremioClausulas.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calPremioClausulas.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calPremioClausulas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calPremioClausulas.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calPremioClausulas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPremioClausulas.Properties.Mask.EditMask = "n2"
        Me.calPremioClausulas.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calPremioClausulas.Properties.Precision = 2
        Me.calPremioClausulas.Size = New System.Drawing.Size(89, 20)
        Me.calPremioClausulas.TabIndex = 6
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.calOutrosPremios)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 74)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(232, 29)
        Me.PanelControl1.TabIndex = 8
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Outros Prêmios"
        '
        'calOutrosPremios
        '
        Me.calOutrosPremios.EnterMoveNextControl = True
        Me.calOutrosPremios.Location = New System.Drawing.Point(139, 4)
        Me.calOutrosPremios.Name = "calOutrosPremios"
        Me.calOutrosPremios.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calOutrosPremios.Properties.Appearance.Options.UseFont = True
        Me.calOutrosPremios.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calOutrosPremios.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calOutrosPremios.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calOutrosPremios.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calOutrosPremios.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calOutrosPremios.Properties.Mask.EditMask = "n2"
        Me.calOutrosPremios.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calOutrosPremios.Properties.Precision = 2
        Me.calOutrosPremios.Size = New System.Drawing.Size(89, 20)
        Me.calOutrosPremios.TabIndex = 9
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 143)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(42, 44)
        Me.cmdConfirma.TabIndex = 12
        '
        'cmdCancela
        '
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.Location = New System.Drawing.Point(202, 143)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(42, 44)
        Me.cmdCancela.TabIndex = 13
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(60, 155)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 173
        Me.pctHelp.TabStop = False
        '
        'frmCalculadoraPremio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(254, 197)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl10)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCalculadoraPremio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calcular Prêmio"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.calPremioLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.calDescontoPremio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        Me.PanelControl10.PerformLayout()
        CType(Me.calPremioClausulas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.calOutrosPremios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calPremioLiquido As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calDescontoPremio As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calPremioClausulas As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calOutrosPremios As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox

End Class
