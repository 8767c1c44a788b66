<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeguradorasFicha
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
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.txtRazao = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.memObs = New DevExpress.XtraEditors.MemoEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.GroupControl4.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Size = New System.Drawing.Size(480, 230)
        Me.PanelControl2.Name = "PanelControl2"
        Me.GroupControl1.Text = "Nome"
        Me.GroupControl1.Size = New System.Drawing.Size(200, 50)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.txtDescricao.EnterMoveNextControl = True
        Me.txtDescricao.Location = New System.Drawing.Point(5, 24)
        Me.txtDescricao.Size = New System.Drawing.Size(190, 20)
        Me.txtDescricao.Properties.MaxLength = 20
        Me.txtDescricao.Name = "txtDescricao"
        Me.GroupControl2.Text = "Razão Social"
        Me.GroupControl2.Size = New System.Drawing.Size(265, 50)
        Me.GroupControl2.Location = New System.Drawing.Point(210, 5)
        Me.GroupControl2.Name = "GroupControl2"
        Me.txtRazao.EnterMoveNextControl = True
        Me.txtRazao.Location = New System.Drawing.Point(5, 24)
        Me.txtRazao.Size = New System.Drawing.Size(255, 20)
        Me.txtRazao.Properties.MaxLength = 50
        Me.txtRazao.Name = "txtRazao"
        Me.GroupControl3.Text = "CNPJ (00.000.000/0000-00)"
        Me.GroupControl3.Size = New System.Drawing.Size(200, 50)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 60)
        Me.GroupControl3.Name = "GroupControl3"
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(5, 24)
        Me.txtCNPJ.Size = New System.Drawing.Size(190, 20)
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.GroupControl4.Text = "Observações"
        Me.GroupControl4.Size = New System.Drawing.Size(470, 110)
        Me.GroupControl4.Location = New System.Drawing.Point(5, 115)
        Me.GroupControl4.Name = "GroupControl4"
        Me.memObs.Location = New System.Drawing.Point(5, 24)
        Me.memObs.Size = New System.Drawing.Size(460, 81)
        Me.memObs.Name = "memObs"
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Size = New System.Drawing.Size(480, 70)
        Me.PanelControl1.Name = "PanelControl1"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Text = "Confirma"
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(70, 28)
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Name = "pctHelp"
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(417, 5)
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Text = "Cancela"
        Me.cmdCancela.Name = "cmdCancela"
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.GroupControl1.Controls.Add(Me.txtDescricao)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.GroupControl2.Controls.Add(Me.txtRazao)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl3.Controls.Add(Me.txtCNPJ)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.GroupControl4.Controls.Add(Me.memObs)
        Me.PanelControl1.Controls.Add(Me.cmdConfirma)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(480, 300)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeguradorasFicha"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seguradoras - Ficha"
        Me.PanelControl2.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl4.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents SeguradorasTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRazao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents memObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
End Class
