<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIncluirHistorico
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPendencia = New System.Windows.Forms.Label
        Me.chkFechar = New System.Windows.Forms.CheckBox
        Me.dteProrrogar = New DevExpress.XtraEditors.DateEdit
        Me.chkProrrogar = New System.Windows.Forms.CheckBox
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtHistorico = New DevExpress.XtraEditors.MemoEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.fraCheck = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.fraProrroga = New DevExpress.XtraEditors.GroupControl
        CType(Me.dteProrrogar.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteProrrogar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtHistorico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.fraCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCheck.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraProrroga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraProrroga.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPendencia
        '
        Me.lblPendencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPendencia.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPendencia.ForeColor = System.Drawing.Color.Navy
        Me.lblPendencia.Location = New System.Drawing.Point(2, 20)
        Me.lblPendencia.Name = "lblPendencia"
        Me.lblPendencia.Size = New System.Drawing.Size(439, 79)
        Me.lblPendencia.TabIndex = 40
        Me.lblPendencia.Text = "Pendências"
        '
        'chkFechar
        '
        Me.chkFechar.AutoSize = True
        Me.chkFechar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFechar.Location = New System.Drawing.Point(12, 6)
        Me.chkFechar.Name = "chkFechar"
        Me.chkFechar.Size = New System.Drawing.Size(59, 17)
        Me.chkFechar.TabIndex = 3
        Me.chkFechar.Text = "Fechar"
        Me.chkFechar.UseVisualStyleBackColor = True
        '
        'dteProrrogar
        '
        Me.dteProrrogar.EditValue = Nothing
        Me.dteProrrogar.Location = New System.Drawing.Point(5, 23)
        Me.dteProrrogar.Name = "dteProrrogar"
        Me.dteProrrogar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteProrrogar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteProrrogar.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteProrrogar.Size = New System.Drawing.Size(107, 20)
        Me.dteProrrogar.TabIndex = 5
        '
        'chkProrrogar
        '
        Me.chkProrrogar.AutoSize = True
        Me.chkProrrogar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProrrogar.Location = New System.Drawing.Point(12, 30)
        Me.chkProrrogar.Name = "chkProrrogar"
        Me.chkProrrogar.Size = New System.Drawing.Size(72, 17)
        Me.chkProrrogar.TabIndex = 4
        Me.chkProrrogar.Text = "Prorrogar"
        Me.chkProrrogar.UseVisualStyleBackColor = True
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 34)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 161
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(383, 6)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 5
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 6)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 4
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblPendencia)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(443, 101)
        Me.GroupControl1.TabIndex = 162
        Me.GroupControl1.Text = "Recado/Pendência"
        '
        'txtHistorico
        '
        Me.txtHistorico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHistorico.Location = New System.Drawing.Point(2, 20)
        Me.txtHistorico.Name = "txtHistorico"
        Me.txtHistorico.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtHistorico.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtHistorico.Properties.MaxLength = 200
        Me.txtHistorico.Size = New System.Drawing.Size(439, 72)
        Me.txtHistorico.TabIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtHistorico)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 101)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(443, 94)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Histórico"
        '
        'fraCheck
        '
        Me.fraCheck.Controls.Add(Me.fraProrroga)
        Me.fraCheck.Controls.Add(Me.chkProrrogar)
        Me.fraCheck.Controls.Add(Me.chkFechar)
        Me.fraCheck.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraCheck.Location = New System.Drawing.Point(0, 195)
        Me.fraCheck.Name = "fraCheck"
        Me.fraCheck.Size = New System.Drawing.Size(443, 54)
        Me.fraCheck.TabIndex = 4
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdConfirma)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 249)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(443, 71)
        Me.PanelControl1.TabIndex = 3
        '
        'fraProrroga
        '
        Me.fraProrroga.Controls.Add(Me.dteProrrogar)
        Me.fraProrroga.Location = New System.Drawing.Point(90, 4)
        Me.fraProrroga.Name = "fraProrroga"
        Me.fraProrroga.Size = New System.Drawing.Size(120, 46)
        Me.fraProrroga.TabIndex = 6
        Me.fraProrroga.Text = "Prorrogar para Dia"
        '
        'frmIncluirHistorico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(443, 320)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.fraCheck)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmIncluirHistorico"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Histórico"
        CType(Me.dteProrrogar.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteProrrogar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtHistorico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.fraCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCheck.ResumeLayout(False)
        Me.fraCheck.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.fraProrroga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraProrroga.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPendencia As System.Windows.Forms.Label
    Friend WithEvents chkFechar As System.Windows.Forms.CheckBox
    Friend WithEvents chkProrrogar As System.Windows.Forms.CheckBox
    Friend WithEvents dteProrrogar As DevExpress.XtraEditors.DateEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtHistorico As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraCheck As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraProrroga As DevExpress.XtraEditors.GroupControl
End Class
