<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatasLicenciamento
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
        Me.lblInfo = New System.Windows.Forms.Label
        Me.dbgApoio = New System.Windows.Forms.DataGridView
        Me.FINAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VEICULO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAMINHAO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdGravar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.dbgApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(12, 12)
        Me.lblInfo.Text = "Informe o mês de licenciamento (1 a 12) de cada final de placa."
        Me.dbgApoio.Location = New System.Drawing.Point(12, 32)
        Me.dbgApoio.Name = "dbgApoio"
        Me.dbgApoio.Size = New System.Drawing.Size(306, 290)
        Me.dbgApoio.AllowUserToAddRows = False
        Me.dbgApoio.AllowUserToDeleteRows = False
        Me.dbgApoio.AllowUserToResizeRows = False
        Me.dbgApoio.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgApoio.RowHeadersVisible = False
        Me.dbgApoio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FINAL.HeaderText = "Final da Placa"
        Me.FINAL.Name = "FINAL"
        Me.FINAL.Width = 100
        Me.FINAL.ReadOnly = True
        Me.VEICULO.HeaderText = "Mês Automóvel"
        Me.VEICULO.Name = "VEICULO"
        Me.VEICULO.Width = 100
        Me.CAMINHAO.HeaderText = "Mês Caminhão"
        Me.CAMINHAO.Name = "CAMINHAO"
        Me.CAMINHAO.Width = 100
        Me.dbgApoio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FINAL, Me.VEICULO, Me.CAMINHAO})
        Me.cmdGravar.Location = New System.Drawing.Point(12, 330)
        Me.cmdGravar.Name = "cmdGravar"
        Me.cmdGravar.Size = New System.Drawing.Size(70, 60)
        Me.cmdGravar.Text = "Gravar"
        Me.cmdGravar.Image = My.Resources.Resources.Floppy
        Me.cmdGravar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(263, 330)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(150, 358)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(330, 400)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblInfo, Me.dbgApoio, Me.cmdGravar, Me.cmdVoltar, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDatasLicenciamento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Placas Licenciamento"
        CType(Me.dbgApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents dbgApoio As System.Windows.Forms.DataGridView
    Friend WithEvents FINAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VEICULO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAMINHAO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdGravar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
