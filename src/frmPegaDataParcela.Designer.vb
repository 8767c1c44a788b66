<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPegaDataParcela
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
        Me.components = New System.ComponentModel.Container
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.lblData = New System.Windows.Forms.Label
        Me.dteData = New DevExpress.XtraEditors.DateEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        Me.PanelControl1.Controls.Add(Me.lblData)
        Me.PanelControl1.Controls.Add(Me.dteData)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        Me.lblData.Location = New System.Drawing.Point(10, 15)
        Me.lblData.Name = "lblData"
        Me.lblData.AutoSize = True
        Me.lblData.Text = "Data"
        Me.dteData.Location = New System.Drawing.Point(10, 33)
        Me.dteData.Name = "dteData"
        Me.dteData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteData.EditValue = Nothing
        Me.dteData.Size = New System.Drawing.Size(100, 20)
        Me.dteData.TabIndex = 0
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(244, 70)
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Text = "Confirma"
        Me.cmdCancela.Location = New System.Drawing.Point(183, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Text = "Cancela"
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Location = New System.Drawing.Point(66, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(244, 130)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPegaDataParcela"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblData As System.Windows.Forms.Label
    Friend WithEvents dteData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
