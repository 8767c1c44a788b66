<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManutencaoUsuarios
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNome = New System.Windows.Forms.Label
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.lblTipo = New System.Windows.Forms.Label
        Me.cmbTipo = New System.Windows.Forms.ComboBox
        Me.lblProdutor = New System.Windows.Forms.Label
        Me.cmbProdutor = New System.Windows.Forms.ComboBox
        Me.lblSenha = New System.Windows.Forms.Label
        Me.txtSenha = New System.Windows.Forms.TextBox
        Me.lblConfirma = New System.Windows.Forms.Label
        Me.txtConfirma = New System.Windows.Forms.TextBox
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblNome.AutoSize = True
        Me.lblNome.Location = New System.Drawing.Point(12, 12)
        Me.lblNome.Text = "Nome"
        Me.txtNome.Location = New System.Drawing.Point(12, 28)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(250, 20)
        Me.txtNome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNome.MaxLength = 20
        Me.lblTipo.AutoSize = True
        Me.lblTipo.Location = New System.Drawing.Point(12, 56)
        Me.lblTipo.Text = "Tipo"
        Me.cmbTipo.Location = New System.Drawing.Point(12, 72)
        Me.cmbTipo.Name = "cmbTipo"
        Me.cmbTipo.Size = New System.Drawing.Size(250, 22)
        Me.cmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lblProdutor.AutoSize = True
        Me.lblProdutor.Location = New System.Drawing.Point(12, 100)
        Me.lblProdutor.Text = "Produtor"
        Me.cmbProdutor.Location = New System.Drawing.Point(12, 116)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Size = New System.Drawing.Size(250, 22)
        Me.cmbProdutor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lblSenha.AutoSize = True
        Me.lblSenha.Location = New System.Drawing.Point(12, 144)
        Me.lblSenha.Text = "Senha"
        Me.txtSenha.Location = New System.Drawing.Point(12, 160)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Size = New System.Drawing.Size(120, 20)
        Me.txtSenha.MaxLength = 9
        Me.txtSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.lblConfirma.AutoSize = True
        Me.lblConfirma.Location = New System.Drawing.Point(12, 188)
        Me.lblConfirma.Text = "Confirmar senha"
        Me.txtConfirma.Location = New System.Drawing.Point(12, 204)
        Me.txtConfirma.Name = "txtConfirma"
        Me.txtConfirma.Size = New System.Drawing.Size(120, 20)
        Me.txtConfirma.MaxLength = 9
        Me.txtConfirma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 236)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(70, 60)
        Me.cmdConfirma.Text = "Confirmar"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(192, 236)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(70, 60)
        Me.cmdCancela.Text = "Cancelar"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(120, 264)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(276, 308)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblNome, Me.txtNome, Me.lblTipo, Me.cmbTipo, Me.lblProdutor, Me.cmbProdutor, Me.lblSenha, Me.txtSenha, Me.lblConfirma, Me.txtConfirma, Me.cmdConfirma, Me.cmdCancela, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmManutencaoUsuarios"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Usuários - Manutenção"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents cmbTipo As System.Windows.Forms.ComboBox
    Friend WithEvents lblProdutor As System.Windows.Forms.Label
    Friend WithEvents cmbProdutor As System.Windows.Forms.ComboBox
    Friend WithEvents lblSenha As System.Windows.Forms.Label
    Friend WithEvents txtSenha As System.Windows.Forms.TextBox
    Friend WithEvents lblConfirma As System.Windows.Forms.Label
    Friend WithEvents txtConfirma As System.Windows.Forms.TextBox
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
