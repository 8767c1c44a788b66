<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelecionaEnvelope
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
        Me.lblEnvelope = New System.Windows.Forms.Label
        Me.cmbEnvelope = New System.Windows.Forms.ComboBox
        Me.chkLogo = New System.Windows.Forms.CheckBox
        Me.chkRodape = New System.Windows.Forms.CheckBox
        Me.chkNome = New System.Windows.Forms.CheckBox
        Me.optCorretora = New System.Windows.Forms.RadioButton
        Me.optOutro = New System.Windows.Forms.RadioButton
        Me.lblCorretora = New System.Windows.Forms.Label
        Me.txtCorretora = New System.Windows.Forms.TextBox
        Me.lblEndereco = New System.Windows.Forms.Label
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblEnvelope.AutoSize = True
        Me.lblEnvelope.Location = New System.Drawing.Point(12, 12)
        Me.lblEnvelope.Text = "Envelope"
        Me.cmbEnvelope.Location = New System.Drawing.Point(12, 28)
        Me.cmbEnvelope.Name = "cmbEnvelope"
        Me.cmbEnvelope.Size = New System.Drawing.Size(306, 22)
        Me.cmbEnvelope.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.chkLogo.Location = New System.Drawing.Point(12, 58)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.Size = New System.Drawing.Size(306, 20)
        Me.chkLogo.Text = "Imprimir logotipo da corretora"
        Me.chkRodape.Location = New System.Drawing.Point(12, 82)
        Me.chkRodape.Name = "chkRodape"
        Me.chkRodape.Size = New System.Drawing.Size(306, 20)
        Me.chkRodape.Text = "Imprimir remetente no rodapé"
        Me.chkNome.Location = New System.Drawing.Point(12, 106)
        Me.chkNome.Name = "chkNome"
        Me.chkNome.Size = New System.Drawing.Size(306, 20)
        Me.chkNome.Text = "Imprimir nome do remetente"
        Me.optCorretora.Location = New System.Drawing.Point(12, 134)
        Me.optCorretora.Name = "optCorretora"
        Me.optCorretora.Size = New System.Drawing.Size(150, 20)
        Me.optCorretora.Text = "Dados da corretora"
        Me.optOutro.Location = New System.Drawing.Point(168, 134)
        Me.optOutro.Name = "optOutro"
        Me.optOutro.Size = New System.Drawing.Size(150, 20)
        Me.optOutro.Text = "Outro remetente"
        Me.lblCorretora.AutoSize = True
        Me.lblCorretora.Location = New System.Drawing.Point(12, 160)
        Me.lblCorretora.Text = "Remetente"
        Me.txtCorretora.Location = New System.Drawing.Point(12, 176)
        Me.txtCorretora.Name = "txtCorretora"
        Me.txtCorretora.Size = New System.Drawing.Size(306, 20)
        Me.txtCorretora.MaxLength = 60
        Me.lblEndereco.AutoSize = True
        Me.lblEndereco.Location = New System.Drawing.Point(12, 202)
        Me.lblEndereco.Text = "Endereço do remetente"
        Me.txtEndereco.Location = New System.Drawing.Point(12, 218)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(306, 20)
        Me.txtEndereco.MaxLength = 120
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 260)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(70, 60)
        Me.cmdConfirma.Text = "Confirmar"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(248, 260)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(70, 60)
        Me.cmdCancela.Text = "Cancelar"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(150, 288)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(330, 330)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblEnvelope, Me.cmbEnvelope, Me.chkLogo, Me.chkRodape, Me.chkNome, Me.optCorretora, Me.optOutro, Me.lblCorretora, Me.txtCorretora, Me.lblEndereco, Me.txtEndereco, Me.cmdConfirma, Me.cmdCancela, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelecionaEnvelope"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mala Direta - Selecionar Envelope"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblEnvelope As System.Windows.Forms.Label
    Friend WithEvents cmbEnvelope As System.Windows.Forms.ComboBox
    Friend WithEvents chkLogo As System.Windows.Forms.CheckBox
    Friend WithEvents chkRodape As System.Windows.Forms.CheckBox
    Friend WithEvents chkNome As System.Windows.Forms.CheckBox
    Friend WithEvents optCorretora As System.Windows.Forms.RadioButton
    Friend WithEvents optOutro As System.Windows.Forms.RadioButton
    Friend WithEvents lblCorretora As System.Windows.Forms.Label
    Friend WithEvents txtCorretora As System.Windows.Forms.TextBox
    Friend WithEvents lblEndereco As System.Windows.Forms.Label
    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
