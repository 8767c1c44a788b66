<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelecionaEtiqueta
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
        Me.optEtiqueta1 = New System.Windows.Forms.RadioButton
        Me.optEtiqueta2 = New System.Windows.Forms.RadioButton
        Me.lblPrimeira = New System.Windows.Forms.Label
        Me.numPrimeira = New System.Windows.Forms.NumericUpDown
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.numPrimeira, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.optEtiqueta1.Location = New System.Drawing.Point(12, 12)
        Me.optEtiqueta1.Name = "optEtiqueta1"
        Me.optEtiqueta1.Size = New System.Drawing.Size(276, 20)
        Me.optEtiqueta1.Text = "Pimaco 6181 - 2 colunas (20 por folha)"
        Me.optEtiqueta2.Location = New System.Drawing.Point(12, 36)
        Me.optEtiqueta2.Name = "optEtiqueta2"
        Me.optEtiqueta2.Size = New System.Drawing.Size(276, 20)
        Me.optEtiqueta2.Text = "Pimaco 6180 - 3 colunas (30 por folha)"
        Me.lblPrimeira.AutoSize = True
        Me.lblPrimeira.Location = New System.Drawing.Point(12, 68)
        Me.lblPrimeira.Text = "Imprimir a partir da etiqueta"
        Me.numPrimeira.Location = New System.Drawing.Point(180, 64)
        Me.numPrimeira.Name = "numPrimeira"
        Me.numPrimeira.Size = New System.Drawing.Size(60, 20)
        Me.numPrimeira.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numPrimeira.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numPrimeira.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 130)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(70, 60)
        Me.cmdConfirma.Text = "Confirmar"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(218, 130)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(70, 60)
        Me.cmdCancela.Text = "Cancelar"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(134, 158)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(300, 200)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.optEtiqueta1, Me.optEtiqueta2, Me.lblPrimeira, Me.numPrimeira, Me.cmdConfirma, Me.cmdCancela, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelecionaEtiqueta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mala Direta - Selecionar Etiqueta"
        CType(Me.numPrimeira, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents optEtiqueta1 As System.Windows.Forms.RadioButton
    Friend WithEvents optEtiqueta2 As System.Windows.Forms.RadioButton
    Friend WithEvents lblPrimeira As System.Windows.Forms.Label
    Friend WithEvents numPrimeira As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
