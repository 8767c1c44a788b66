<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrocarSenhaUsuario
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
        Me.lblUsuario = New System.Windows.Forms.Label
        Me.lblSenhaAtual = New System.Windows.Forms.Label
        Me.txtSenhaAtual = New System.Windows.Forms.TextBox
        Me.lblNovaSenha = New System.Windows.Forms.Label
        Me.txtNovaSenha = New System.Windows.Forms.TextBox
        Me.lblConfirma = New System.Windows.Forms.Label
        Me.txtConfirma = New System.Windows.Forms.TextBox
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.Location = New System.Drawing.Point(12, 12)
        Me.lblUsuario.Text = "Usuário"
        Me.lblSenhaAtual.AutoSize = True
        Me.lblSenhaAtual.Location = New System.Drawing.Point(12, 36)
        Me.lblSenhaAtual.Text = "Senha atual"
        Me.txtSenhaAtual.Location = New System.Drawing.Point(12, 52)
        Me.txtSenhaAtual.Name = "txtSenhaAtual"
        Me.txtSenhaAtual.Size = New System.Drawing.Size(120, 20)
        Me.txtSenhaAtual.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.lblNovaSenha.AutoSize = True
        Me.lblNovaSenha.Location = New System.Drawing.Point(12, 80)
        Me.lblNovaSenha.Text = "Nova senha (somente números)"
        Me.txtNovaSenha.Location = New System.Drawing.Point(12, 96)
        Me.txtNovaSenha.Name = "txtNovaSenha"
        Me.txtNovaSenha.Size = New System.Drawing.Size(120, 20)
        Me.txtNovaSenha.MaxLength = 9
        Me.txtNovaSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.lblConfirma.AutoSize = True
        Me.lblConfirma.Location = New System.Drawing.Point(12, 124)
        Me.lblConfirma.Text = "Confirmar nova senha"
        Me.txtConfirma.Location = New System.Drawing.Point(12, 140)
        Me.txtConfirma.Name = "txtConfirma"
        Me.txtConfirma.Size = New System.Drawing.Size(120, 20)
        Me.txtConfirma.MaxLength = 9
        Me.txtConfirma.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 166)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(70, 60)
        Me.cmdConfirma.Text = "Confirmar"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(192, 166)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(70, 60)
        Me.cmdCancela.Text = "Cancelar"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(120, 194)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(276, 230)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblUsuario, Me.lblSenhaAtual, Me.txtSenhaAtual, Me.lblNovaSenha, Me.txtNovaSenha, Me.lblConfirma, Me.txtConfirma, Me.cmdConfirma, Me.cmdCancela, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTrocarSenhaUsuario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Trocar Senha"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents lblSenhaAtual As System.Windows.Forms.Label
    Friend WithEvents txtSenhaAtual As System.Windows.Forms.TextBox
    Friend WithEvents lblNovaSenha As System.Windows.Forms.Label
    Friend WithEvents txtNovaSenha As System.Windows.Forms.TextBox
    Friend WithEvents lblConfirma As System.Windows.Forms.Label
    Friend WithEvents txtConfirma As System.Windows.Forms.TextBox
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
