<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEscolhaRelatorio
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cmdPadrao = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFOnes = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEmail = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(472, 36)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Escolha o Relatório"
        '
        'cmdPadrao
        '
        Me.cmdPadrao.Image = Global.CydeVel.My.Resources.Resources.Imprimir32
        Me.cmdPadrao.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdPadrao.Location = New System.Drawing.Point(4, 46)
        Me.cmdPadrao.Name = "cmdPadrao"
        Me.cmdPadrao.Size = New System.Drawing.Size(112, 66)
        Me.cmdPadrao.TabIndex = 2
        Me.cmdPadrao.Text = "Relatório Padrão"
        '
        'cmdEndereco
        '
        Me.cmdEndereco.Image = Global.CydeVel.My.Resources.Resources.Imprimir32
        Me.cmdEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEndereco.Location = New System.Drawing.Point(122, 46)
        Me.cmdEndereco.Name = "cmdEndereco"
        Me.cmdEndereco.Size = New System.Drawing.Size(112, 66)
        Me.cmdEndereco.TabIndex = 3
        Me.cmdEndereco.Text = "Listagem Endereço"
        '
        'cmdFOnes
        '
        Me.cmdFOnes.Image = Global.CydeVel.My.Resources.Resources.Imprimir32
        Me.cmdFOnes.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFOnes.Location = New System.Drawing.Point(240, 46)
        Me.cmdFOnes.Name = "cmdFOnes"
        Me.cmdFOnes.Size = New System.Drawing.Size(112, 66)
        Me.cmdFOnes.TabIndex = 4
        Me.cmdFOnes.Text = "Listagem Telefones"
        '
        'cmdEmail
        '
        Me.cmdEmail.Image = Global.CydeVel.My.Resources.Resources.Imprimir32
        Me.cmdEmail.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEmail.Location = New System.Drawing.Point(358, 46)
        Me.cmdEmail.Name = "cmdEmail"
        Me.cmdEmail.Size = New System.Drawing.Size(112, 66)
        Me.cmdEmail.TabIndex = 5
        Me.cmdEmail.Text = "Listagem Email"
        '
        'cmdCancela
        '
        Me.cmdCancela.Image = Global.CydeVel.My.Resources.Resources.Voltar
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(416, 3)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 66)
        Me.cmdCancela.TabIndex = 200
        Me.cmdCancela.Text = "Sair"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(5, 37)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 203
        Me.pctHelp.TabStop = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(476, 40)
        Me.PanelControl1.TabIndex = 204
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 117)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(476, 74)
        Me.PanelControl2.TabIndex = 205
        '
        'frmEscolhaRelatorio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(476, 191)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.cmdEmail)
        Me.Controls.Add(Me.cmdFOnes)
        Me.Controls.Add(Me.cmdEndereco)
        Me.Controls.Add(Me.cmdPadrao)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEscolhaRelatorio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Relatórios de Clientes"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdPadrao As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFOnes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
