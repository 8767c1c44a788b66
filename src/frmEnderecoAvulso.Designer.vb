<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnderecoAvulso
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
        Me.lblDestinatario = New System.Windows.Forms.Label
        Me.txtDestinatario = New System.Windows.Forms.TextBox
        Me.lblCep = New System.Windows.Forms.Label
        Me.txtCep = New System.Windows.Forms.TextBox
        Me.chkCarne = New System.Windows.Forms.CheckBox
        Me.lblEndereco = New System.Windows.Forms.Label
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.lblBairro = New System.Windows.Forms.Label
        Me.txtBairro = New System.Windows.Forms.TextBox
        Me.lblCidade = New System.Windows.Forms.Label
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.lblEstado = New System.Windows.Forms.Label
        Me.txtEstado = New System.Windows.Forms.TextBox
        Me.dbgEnvio = New System.Windows.Forms.DataGridView
        Me.DESTINATARIO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENDERECO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BAIRRO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CIDADE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ESTADO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CEP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARNE = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEnvelope = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.dbgEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblDestinatario.AutoSize = True
        Me.lblDestinatario.Location = New System.Drawing.Point(12, 12)
        Me.lblDestinatario.Text = "Destinatário"
        Me.txtDestinatario.Location = New System.Drawing.Point(12, 28)
        Me.txtDestinatario.Name = "txtDestinatario"
        Me.txtDestinatario.Size = New System.Drawing.Size(330, 20)
        Me.txtDestinatario.MaxLength = 60
        Me.lblCep.AutoSize = True
        Me.lblCep.Location = New System.Drawing.Point(350, 12)
        Me.lblCep.Text = "CEP"
        Me.txtCep.Location = New System.Drawing.Point(350, 28)
        Me.txtCep.Name = "txtCep"
        Me.txtCep.Size = New System.Drawing.Size(80, 20)
        Me.txtCep.MaxLength = 9
        Me.chkCarne.Location = New System.Drawing.Point(440, 28)
        Me.chkCarne.Name = "chkCarne"
        Me.chkCarne.Size = New System.Drawing.Size(100, 20)
        Me.chkCarne.Text = "Carnê"
        Me.lblEndereco.AutoSize = True
        Me.lblEndereco.Location = New System.Drawing.Point(12, 52)
        Me.lblEndereco.Text = "Endereço (logradouro, número e complemento)"
        Me.txtEndereco.Location = New System.Drawing.Point(12, 68)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(536, 20)
        Me.txtEndereco.MaxLength = 120
        Me.lblBairro.AutoSize = True
        Me.lblBairro.Location = New System.Drawing.Point(12, 92)
        Me.lblBairro.Text = "Bairro"
        Me.txtBairro.Location = New System.Drawing.Point(12, 108)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(200, 20)
        Me.txtBairro.MaxLength = 40
        Me.lblCidade.AutoSize = True
        Me.lblCidade.Location = New System.Drawing.Point(220, 92)
        Me.lblCidade.Text = "Cidade"
        Me.txtCidade.Location = New System.Drawing.Point(220, 108)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(220, 20)
        Me.txtCidade.MaxLength = 40
        Me.lblEstado.AutoSize = True
        Me.lblEstado.Location = New System.Drawing.Point(448, 92)
        Me.lblEstado.Text = "UF"
        Me.txtEstado.Location = New System.Drawing.Point(448, 108)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(40, 20)
        Me.txtEstado.MaxLength = 2
        Me.txtEstado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.dbgEnvio.Location = New System.Drawing.Point(12, 140)
        Me.dbgEnvio.Name = "dbgEnvio"
        Me.dbgEnvio.Size = New System.Drawing.Size(536, 250)
        Me.dbgEnvio.AllowUserToAddRows = False
        Me.dbgEnvio.AllowUserToDeleteRows = False
        Me.dbgEnvio.AllowUserToResizeRows = False
        Me.dbgEnvio.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgEnvio.RowHeadersVisible = False
        Me.dbgEnvio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DESTINATARIO.HeaderText = "Destinatário"
        Me.DESTINATARIO.Name = "DESTINATARIO"
        Me.DESTINATARIO.Width = 150
        Me.DESTINATARIO.ReadOnly = True
        Me.ENDERECO.HeaderText = "Endereço"
        Me.ENDERECO.Name = "ENDERECO"
        Me.ENDERECO.Width = 160
        Me.ENDERECO.ReadOnly = True
        Me.BAIRRO.HeaderText = "Bairro"
        Me.BAIRRO.Name = "BAIRRO"
        Me.BAIRRO.Width = 80
        Me.BAIRRO.ReadOnly = True
        Me.CIDADE.HeaderText = "Cidade"
        Me.CIDADE.Name = "CIDADE"
        Me.CIDADE.Width = 80
        Me.CIDADE.ReadOnly = True
        Me.ESTADO.HeaderText = "UF"
        Me.ESTADO.Name = "ESTADO"
        Me.ESTADO.Width = 30
        Me.ESTADO.ReadOnly = True
        Me.CEP.HeaderText = "CEP"
        Me.CEP.Name = "CEP"
        Me.CEP.Width = 60
        Me.CEP.ReadOnly = True
        Me.CARNE.HeaderText = "Carnê"
        Me.CARNE.Name = "CARNE"
        Me.CARNE.Width = 40
        Me.CARNE.ReadOnly = True
        Me.dbgEnvio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DESTINATARIO, Me.ENDERECO, Me.BAIRRO, Me.CIDADE, Me.ESTADO, Me.CEP, Me.CARNE})
        Me.dbgEnvio.ReadOnly = True
        Me.cmdIncluir.Location = New System.Drawing.Point(12, 398)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdIncluir.Text = "Incluir"
        Me.cmdIncluir.Image = My.Resources.Resources.Incluir
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(73, 398)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.Text = "Excluir"
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEnvelope.Location = New System.Drawing.Point(134, 398)
        Me.cmdEnvelope.Name = "cmdEnvelope"
        Me.cmdEnvelope.Size = New System.Drawing.Size(70, 60)
        Me.cmdEnvelope.Text = "Envelope"
        Me.cmdEnvelope.Image = My.Resources.Resources.Imprimir32
        Me.cmdEnvelope.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(493, 398)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(300, 426)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 470)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDestinatario, Me.txtDestinatario, Me.lblCep, Me.txtCep, Me.chkCarne, Me.lblEndereco, Me.txtEndereco, Me.lblBairro, Me.txtBairro, Me.lblCidade, Me.txtCidade, Me.lblEstado, Me.txtEstado, Me.dbgEnvio, Me.cmdIncluir, Me.cmdExcluir, Me.cmdEnvelope, Me.cmdVoltar, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnderecoAvulso"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mala Direta - Envelope Avulso"
        CType(Me.dbgEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblDestinatario As System.Windows.Forms.Label
    Friend WithEvents txtDestinatario As System.Windows.Forms.TextBox
    Friend WithEvents lblCep As System.Windows.Forms.Label
    Friend WithEvents txtCep As System.Windows.Forms.TextBox
    Friend WithEvents chkCarne As System.Windows.Forms.CheckBox
    Friend WithEvents lblEndereco As System.Windows.Forms.Label
    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents lblBairro As System.Windows.Forms.Label
    Friend WithEvents txtBairro As System.Windows.Forms.TextBox
    Friend WithEvents lblCidade As System.Windows.Forms.Label
    Friend WithEvents txtCidade As System.Windows.Forms.TextBox
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents txtEstado As System.Windows.Forms.TextBox
    Friend WithEvents dbgEnvio As System.Windows.Forms.DataGridView
    Friend WithEvents DESTINATARIO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENDERECO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BAIRRO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CIDADE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESTADO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CEP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CARNE As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEnvelope As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
