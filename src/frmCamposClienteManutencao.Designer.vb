<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCamposClienteManutencao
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit
        Me.fraTipo = New DevExpress.XtraEditors.GroupControl
        Me.optData = New System.Windows.Forms.RadioButton
        Me.optTexto = New System.Windows.Forms.RadioButton
        Me.fraPessoa = New DevExpress.XtraEditors.GroupControl
        Me.optAmbas = New System.Windows.Forms.RadioButton
        Me.optPJ = New System.Windows.Forms.RadioButton
        Me.optPF = New System.Windows.Forms.RadioButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTipo.SuspendLayout()
        CType(Me.fraPessoa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPessoa.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.txtDescricao)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(367, 64)
        Me.PanelControl1.TabIndex = 68
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl1.TabIndex = 63
        Me.LabelControl1.Text = "Nome do Campo"
        '
        'txtDescricao
        '
        Me.txtDescricao.Location = New System.Drawing.Point(5, 29)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescricao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescricao.Properties.MaxLength = 25
        Me.txtDescricao.Size = New System.Drawing.Size(355, 20)
        Me.txtDescricao.TabIndex = 62
        '
        'fraTipo
        '
        Me.fraTipo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTipo.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraTipo.AppearanceCaption.Options.UseFont = True
        Me.fraTipo.AppearanceCaption.Options.UseForeColor = True
        Me.fraTipo.Controls.Add(Me.optData)
        Me.fraTipo.Controls.Add(Me.optTexto)
        Me.fraTipo.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraTipo.Location = New System.Drawing.Point(2, 2)
        Me.fraTipo.Name = "fraTipo"
        Me.fraTipo.Size = New System.Drawing.Size(129, 101)
        Me.fraTipo.TabIndex = 69
        Me.fraTipo.Text = "Tipo de Dado"
        '
        'optData
        '
        Me.optData.AutoSize = True
        Me.optData.Location = New System.Drawing.Point(12, 58)
        Me.optData.Name = "optData"
        Me.optData.Size = New System.Drawing.Size(95, 17)
        Me.optData.TabIndex = 4
        Me.optData.Text = "CAMPO DATA"
        Me.optData.UseVisualStyleBackColor = True
        '
        'optTexto
        '
        Me.optTexto.AutoSize = True
        Me.optTexto.Checked = True
        Me.optTexto.Location = New System.Drawing.Point(12, 35)
        Me.optTexto.Name = "optTexto"
        Me.optTexto.Size = New System.Drawing.Size(102, 17)
        Me.optTexto.TabIndex = 3
        Me.optTexto.TabStop = True
        Me.optTexto.Text = "CAMPO TEXTO"
        Me.optTexto.UseVisualStyleBackColor = True
        '
        'fraPessoa
        '
        Me.fraPessoa.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPessoa.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraPessoa.AppearanceCaption.Options.UseFont = True
        Me.fraPessoa.AppearanceCaption.Options.UseForeColor = True
        Me.fraPessoa.Controls.Add(Me.optAmbas)
        Me.fraPessoa.Controls.Add(Me.optPJ)
        Me.fraPessoa.Controls.Add(Me.optPF)
        Me.fraPessoa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraPessoa.Location = New System.Drawing.Point(131, 2)
        Me.fraPessoa.Name = "fraPessoa"
        Me.fraPessoa.Size = New System.Drawing.Size(234, 101)
        Me.fraPessoa.TabIndex = 70
        Me.fraPessoa.Text = "Tipo de Pessoa que o Campo será usado"
        '
        'optAmbas
        '
        Me.optAmbas.AutoSize = True
        Me.optAmbas.Location = New System.Drawing.Point(14, 70)
        Me.optAmbas.Name = "optAmbas"
        Me.optAmbas.Size = New System.Drawing.Size(62, 17)
        Me.optAmbas.TabIndex = 5
        Me.optAmbas.Text = "AMBAS"
        Me.optAmbas.UseVisualStyleBackColor = True
        '
        'optPJ
        '
        Me.optPJ.AutoSize = True
        Me.optPJ.Location = New System.Drawing.Point(14, 47)
        Me.optPJ.Name = "optPJ"
        Me.optPJ.Size = New System.Drawing.Size(74, 17)
        Me.optPJ.TabIndex = 4
        Me.optPJ.Text = "JURÍDICA"
        Me.optPJ.UseVisualStyleBackColor = True
        '
        'optPF
        '
        Me.optPF.AutoSize = True
        Me.optPF.Checked = True
        Me.optPF.Location = New System.Drawing.Point(14, 24)
        Me.optPF.Name = "optPF"
        Me.optPF.Size = New System.Drawing.Size(58, 17)
        Me.optPF.TabIndex = 3
        Me.optPF.TabStop = True
        Me.optPF.Text = "FÍSICA"
        Me.optPF.UseVisualStyleBackColor = True
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 71
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 73
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(307, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 72
        Me.cmdCancela.Text = "Cancela"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 169)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(367, 70)
        Me.PanelControl2.TabIndex = 74
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.fraPessoa)
        Me.PanelControl3.Controls.Add(Me.fraTipo)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 64)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(367, 105)
        Me.PanelControl3.TabIndex = 75
        '
        'frmCamposClienteManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(367, 239)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCamposClienteManutencao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Manutenção Campos Cliente"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTipo.ResumeLayout(False)
        Me.fraTipo.PerformLayout()
        CType(Me.fraPessoa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPessoa.ResumeLayout(False)
        Me.fraPessoa.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraTipo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optData As System.Windows.Forms.RadioButton
    Friend WithEvents optTexto As System.Windows.Forms.RadioButton
    Friend WithEvents fraPessoa As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optAmbas As System.Windows.Forms.RadioButton
    Friend WithEvents optPJ As System.Windows.Forms.RadioButton
    Friend WithEvents optPF As System.Windows.Forms.RadioButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
End Class
