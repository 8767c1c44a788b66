<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackup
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPasta = New System.Windows.Forms.Label
        Me.lblArquivo = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.optPadrao = New System.Windows.Forms.RadioButton
        Me.optSemana = New System.Windows.Forms.RadioButton
        Me.barra = New System.Windows.Forms.ProgressBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdPasta = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBackup = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(11, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(473, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Antes de executar o Backup, certifique-se que nenhum outro usuário da rede esteja " & _
            "usando o sistema."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPasta
        '
        Me.lblPasta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPasta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPasta.Location = New System.Drawing.Point(2, 20)
        Me.lblPasta.Name = "lblPasta"
        Me.lblPasta.Size = New System.Drawing.Size(489, 46)
        Me.lblPasta.TabIndex = 3
        Me.lblPasta.Text = "Local:"
        Me.lblPasta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblArquivo
        '
        Me.lblArquivo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArquivo.Location = New System.Drawing.Point(5, 43)
        Me.lblArquivo.Name = "lblArquivo"
        Me.lblArquivo.Size = New System.Drawing.Size(480, 51)
        Me.lblArquivo.TabIndex = 4
        Me.lblArquivo.Text = "arquivo"
        Me.lblArquivo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'optPadrao
        '
        Me.optPadrao.AutoSize = True
        Me.optPadrao.Checked = True
        Me.optPadrao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPadrao.Location = New System.Drawing.Point(5, 23)
        Me.optPadrao.Name = "optPadrao"
        Me.optPadrao.Size = New System.Drawing.Size(158, 17)
        Me.optPadrao.TabIndex = 9
        Me.optPadrao.TabStop = True
        Me.optPadrao.Text = "Usar nome de pasta padrão"
        Me.optPadrao.UseVisualStyleBackColor = True
        '
        'optSemana
        '
        Me.optSemana.AutoSize = True
        Me.optSemana.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSemana.Location = New System.Drawing.Point(185, 23)
        Me.optSemana.Name = "optSemana"
        Me.optSemana.Size = New System.Drawing.Size(291, 17)
        Me.optSemana.TabIndex = 10
        Me.optSemana.TabStop = True
        Me.optSemana.Text = "Usar nome de pasta diferente para cada dia da semana"
        Me.optSemana.UseVisualStyleBackColor = True
        '
        'barra
        '
        Me.barra.Dock = System.Windows.Forms.DockStyle.Top
        Me.barra.Location = New System.Drawing.Point(0, 268)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(493, 35)
        Me.barra.Step = 1
        Me.barra.TabIndex = 41
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(11, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(473, 38)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Sugerimos que este computador não seja utilizado durante o processo de backup."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(141, 45)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 155
        Me.pctHelp.TabStop = False
        '
        'cmdPasta
        '
        Me.cmdPasta.Appearance.Options.UseTextOptions = True
        Me.cmdPasta.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdPasta.Image = My.Resources.Resources.Lupa
        Me.cmdPasta.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdPasta.Location = New System.Drawing.Point(5, 5)
        Me.cmdPasta.Name = "cmdPasta"
        Me.cmdPasta.Size = New System.Drawing.Size(62, 72)
        Me.cmdPasta.TabIndex = 2
        Me.cmdPasta.Text = "Selecionar Local"
        '
        'cmdBackup
        '
        Me.cmdBackup.Appearance.Options.UseTextOptions = True
        Me.cmdBackup.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBackup.Image = My.Resources.Resources.Salvar
        Me.cmdBackup.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdBackup.Location = New System.Drawing.Point(73, 5)
        Me.cmdBackup.Name = "cmdBackup"
        Me.cmdBackup.Size = New System.Drawing.Size(62, 72)
        Me.cmdBackup.TabIndex = 157
        Me.cmdBackup.Text = "Fazer Backup"
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Appearance.Options.UseTextOptions = True
        Me.cmdCancela.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(426, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(62, 72)
        Me.cmdCancela.TabIndex = 3
        Me.cmdCancela.Text = "Cancelar Operação"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(493, 100)
        Me.PanelControl1.TabIndex = 158
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblPasta)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 100)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(493, 68)
        Me.GroupControl1.TabIndex = 159
        Me.GroupControl1.Text = "Local para o Backup"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblArquivo)
        Me.GroupControl2.Controls.Add(Me.optPadrao)
        Me.GroupControl2.Controls.Add(Me.optSemana)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 168)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(493, 100)
        Me.GroupControl2.TabIndex = 160
        Me.GroupControl2.Text = "Nome da Pasta de Backup"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdPasta)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdBackup)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 303)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(493, 82)
        Me.PanelControl2.TabIndex = 161
        '
        'frmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(493, 385)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.barra)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBackup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Backup"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPasta As System.Windows.Forms.Label
    Friend WithEvents lblArquivo As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents optPadrao As System.Windows.Forms.RadioButton
    Friend WithEvents optSemana As System.Windows.Forms.RadioButton
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdPasta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBackup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
