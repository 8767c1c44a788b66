<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTipoEnvelope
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
        Me.dbgApoio = New System.Windows.Forms.DataGridView
        Me.CODIGO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DESCRICAO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LARGURA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ALTURA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ORIENTACAO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblDescricao = New System.Windows.Forms.Label
        Me.txtDescricao = New System.Windows.Forms.TextBox
        Me.lblLargura = New System.Windows.Forms.Label
        Me.numLargura = New System.Windows.Forms.NumericUpDown
        Me.lblAltura = New System.Windows.Forms.Label
        Me.numAltura = New System.Windows.Forms.NumericUpDown
        Me.lblSubir = New System.Windows.Forms.Label
        Me.numSubir = New System.Windows.Forms.NumericUpDown
        Me.chkPaisagem = New System.Windows.Forms.CheckBox
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdGravar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.dbgApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLargura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAltura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSubir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.dbgApoio.Location = New System.Drawing.Point(12, 12)
        Me.dbgApoio.Name = "dbgApoio"
        Me.dbgApoio.Size = New System.Drawing.Size(446, 220)
        Me.dbgApoio.AllowUserToAddRows = False
        Me.dbgApoio.AllowUserToDeleteRows = False
        Me.dbgApoio.AllowUserToResizeRows = False
        Me.dbgApoio.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgApoio.RowHeadersVisible = False
        Me.dbgApoio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CODIGO.HeaderText = "Código"
        Me.CODIGO.Name = "CODIGO"
        Me.CODIGO.Width = 50
        Me.CODIGO.ReadOnly = True
        Me.DESCRICAO.HeaderText = "Descrição"
        Me.DESCRICAO.Name = "DESCRICAO"
        Me.DESCRICAO.Width = 170
        Me.DESCRICAO.ReadOnly = True
        Me.LARGURA.HeaderText = "Largura (mm)"
        Me.LARGURA.Name = "LARGURA"
        Me.LARGURA.Width = 70
        Me.LARGURA.ReadOnly = True
        Me.ALTURA.HeaderText = "Altura (mm)"
        Me.ALTURA.Name = "ALTURA"
        Me.ALTURA.Width = 70
        Me.ALTURA.ReadOnly = True
        Me.ORIENTACAO.HeaderText = "Paisagem"
        Me.ORIENTACAO.Name = "ORIENTACAO"
        Me.ORIENTACAO.Width = 60
        Me.ORIENTACAO.ReadOnly = True
        Me.dbgApoio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODIGO, Me.DESCRICAO, Me.LARGURA, Me.ALTURA, Me.ORIENTACAO})
        Me.dbgApoio.ReadOnly = True
        Me.lblDescricao.AutoSize = True
        Me.lblDescricao.Location = New System.Drawing.Point(12, 240)
        Me.lblDescricao.Text = "Descrição"
        Me.txtDescricao.Location = New System.Drawing.Point(12, 256)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Size = New System.Drawing.Size(250, 20)
        Me.txtDescricao.MaxLength = 30
        Me.lblLargura.AutoSize = True
        Me.lblLargura.Location = New System.Drawing.Point(12, 284)
        Me.lblLargura.Text = "Largura (mm)"
        Me.numLargura.Location = New System.Drawing.Point(12, 300)
        Me.numLargura.Name = "numLargura"
        Me.numLargura.Size = New System.Drawing.Size(80, 20)
        Me.numLargura.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.lblAltura.AutoSize = True
        Me.lblAltura.Location = New System.Drawing.Point(110, 284)
        Me.lblAltura.Text = "Altura (mm)"
        Me.numAltura.Location = New System.Drawing.Point(110, 300)
        Me.numAltura.Name = "numAltura"
        Me.numAltura.Size = New System.Drawing.Size(80, 20)
        Me.numAltura.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.lblSubir.AutoSize = True
        Me.lblSubir.Location = New System.Drawing.Point(208, 284)
        Me.lblSubir.Text = "Subir endereço"
        Me.numSubir.Location = New System.Drawing.Point(208, 300)
        Me.numSubir.Name = "numSubir"
        Me.numSubir.Size = New System.Drawing.Size(80, 20)
        Me.numSubir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numSubir.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.chkPaisagem.Location = New System.Drawing.Point(306, 300)
        Me.chkPaisagem.Name = "chkPaisagem"
        Me.chkPaisagem.Size = New System.Drawing.Size(120, 20)
        Me.chkPaisagem.Text = "Paisagem"
        Me.cmdIncluir.Location = New System.Drawing.Point(12, 368)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdIncluir.Text = "Incluir"
        Me.cmdIncluir.Image = My.Resources.Resources.Incluir
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdGravar.Location = New System.Drawing.Point(73, 368)
        Me.cmdGravar.Name = "cmdGravar"
        Me.cmdGravar.Size = New System.Drawing.Size(55, 60)
        Me.cmdGravar.Text = "Gravar"
        Me.cmdGravar.Image = My.Resources.Resources.Floppy
        Me.cmdGravar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(134, 368)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.Text = "Excluir"
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(403, 368)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(250, 396)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(470, 440)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.dbgApoio, Me.lblDescricao, Me.txtDescricao, Me.lblLargura, Me.numLargura, Me.lblAltura, Me.numAltura, Me.lblSubir, Me.numSubir, Me.chkPaisagem, Me.cmdIncluir, Me.cmdGravar, Me.cmdExcluir, Me.cmdVoltar, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTipoEnvelope"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mala Direta - Tipo Envelope"
        CType(Me.dbgApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLargura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAltura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSubir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents dbgApoio As System.Windows.Forms.DataGridView
    Friend WithEvents CODIGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESCRICAO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LARGURA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ALTURA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORIENTACAO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblDescricao As System.Windows.Forms.Label
    Friend WithEvents txtDescricao As System.Windows.Forms.TextBox
    Friend WithEvents lblLargura As System.Windows.Forms.Label
    Friend WithEvents numLargura As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAltura As System.Windows.Forms.Label
    Friend WithEvents numAltura As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSubir As System.Windows.Forms.Label
    Friend WithEvents numSubir As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkPaisagem As System.Windows.Forms.CheckBox
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGravar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
