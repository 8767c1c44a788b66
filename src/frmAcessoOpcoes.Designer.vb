<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcessoOpcoes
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
        Me.cmbUsuario = New System.Windows.Forms.ComboBox
        Me.dbgOpcoes = New System.Windows.Forms.DataGridView
        Me.MARCA = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.GUIA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SUBGUIA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DESCRICAO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdMarcar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdDesmarcar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdGravar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.dbgOpcoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.Location = New System.Drawing.Point(12, 12)
        Me.lblUsuario.Text = "Usuário"
        Me.cmbUsuario.Location = New System.Drawing.Point(12, 28)
        Me.cmbUsuario.Name = "cmbUsuario"
        Me.cmbUsuario.Size = New System.Drawing.Size(250, 22)
        Me.cmbUsuario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dbgOpcoes.Location = New System.Drawing.Point(12, 58)
        Me.dbgOpcoes.Name = "dbgOpcoes"
        Me.dbgOpcoes.Size = New System.Drawing.Size(596, 386)
        Me.dbgOpcoes.AllowUserToAddRows = False
        Me.dbgOpcoes.AllowUserToDeleteRows = False
        Me.dbgOpcoes.AllowUserToResizeRows = False
        Me.dbgOpcoes.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgOpcoes.RowHeadersVisible = False
        Me.dbgOpcoes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MARCA.HeaderText = "Acesso"
        Me.MARCA.Name = "MARCA"
        Me.MARCA.Width = 50
        Me.GUIA.HeaderText = "Guia"
        Me.GUIA.Name = "GUIA"
        Me.GUIA.Width = 130
        Me.GUIA.ReadOnly = True
        Me.SUBGUIA.HeaderText = "Grupo"
        Me.SUBGUIA.Name = "SUBGUIA"
        Me.SUBGUIA.Width = 150
        Me.SUBGUIA.ReadOnly = True
        Me.DESCRICAO.HeaderText = "Opção"
        Me.DESCRICAO.Name = "DESCRICAO"
        Me.DESCRICAO.Width = 250
        Me.DESCRICAO.ReadOnly = True
        Me.dbgOpcoes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MARCA, Me.GUIA, Me.SUBGUIA, Me.DESCRICAO})
        Me.cmdMarcar.Location = New System.Drawing.Point(12, 452)
        Me.cmdMarcar.Name = "cmdMarcar"
        Me.cmdMarcar.Size = New System.Drawing.Size(90, 60)
        Me.cmdMarcar.Text = "Marcar Todas"
        Me.cmdMarcar.Image = My.Resources.Resources.OK32
        Me.cmdMarcar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdDesmarcar.Location = New System.Drawing.Point(108, 452)
        Me.cmdDesmarcar.Name = "cmdDesmarcar"
        Me.cmdDesmarcar.Size = New System.Drawing.Size(90, 60)
        Me.cmdDesmarcar.Text = "Desmarcar Todas"
        Me.cmdDesmarcar.Image = My.Resources.Resources.Cancela32
        Me.cmdDesmarcar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdGravar.Location = New System.Drawing.Point(204, 452)
        Me.cmdGravar.Name = "cmdGravar"
        Me.cmdGravar.Size = New System.Drawing.Size(70, 60)
        Me.cmdGravar.Text = "Gravar"
        Me.cmdGravar.Image = My.Resources.Resources.Floppy
        Me.cmdGravar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(553, 452)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(300, 480)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(620, 520)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblUsuario, Me.cmbUsuario, Me.dbgOpcoes, Me.cmdMarcar, Me.cmdDesmarcar, Me.cmdGravar, Me.cmdVoltar, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAcessoOpcoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Permissão de Acesso aos Usuários"
        CType(Me.dbgOpcoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents cmbUsuario As System.Windows.Forms.ComboBox
    Friend WithEvents dbgOpcoes As System.Windows.Forms.DataGridView
    Friend WithEvents MARCA As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GUIA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUBGUIA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESCRICAO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdMarcar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDesmarcar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGravar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
