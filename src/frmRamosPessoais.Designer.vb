<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRamosPessoais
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
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RamosTableAdapter = New CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
        Me.fraTopo = New DevExpress.XtraEditors.GroupControl
        Me.cmbRamo = New DevExpress.XtraEditors.LookUpEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTopo.SuspendLayout()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        Me.fraTopo.Controls.Add(Me.cmbRamo)
        Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTopo.Location = New System.Drawing.Point(0, 0)
        Me.fraTopo.Name = "fraTopo"
        Me.fraTopo.Size = New System.Drawing.Size(400, 50)
        Me.fraTopo.TabIndex = 0
        Me.fraTopo.Text = "Ramo"
        Me.cmbRamo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRamo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeramo", "Ramo", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbRamo.Properties.DataSource = Me.RamosBindingSource
        Me.cmbRamo.Properties.DisplayMember = "nomeramo"
        Me.cmbRamo.Properties.NullText = ""
        Me.cmbRamo.Properties.ValueMember = "codramo"
        Me.cmbRamo.Location = New System.Drawing.Point(5, 24)
        Me.cmbRamo.Name = "cmbRamo"
        Me.cmbRamo.Size = New System.Drawing.Size(390, 20)
        Me.cmbRamo.TabIndex = 0
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(400, 70)
        Me.PanelControl2.TabIndex = 3
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Text = "Confirma"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 28)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(339, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Text = "Cancela"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 120)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraTopo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRamosPessoais"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ramos - Selecionar"
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTopo.ResumeLayout(False)
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents RamosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RamosTableAdapter As CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
    Friend WithEvents fraTopo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbRamo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
End Class
