<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarConta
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
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.DESCRCONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NOMEGRUPO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtBusca = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdSelecionar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DESCRCONTA, Me.NOMEGRUPO})
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dbg.Name = "dbg"
        Me.dbg.AutoGenerateColumns = False
        Me.DESCRCONTA.HeaderText = "Conta"
        Me.DESCRCONTA.Name = "DESCRCONTA"
        Me.DESCRCONTA.ReadOnly = True
        Me.DESCRCONTA.Width = 200
        Me.DESCRCONTA.DataPropertyName = "descrconta"
        Me.NOMEGRUPO.HeaderText = "Grupo"
        Me.NOMEGRUPO.Name = "NOMEGRUPO"
        Me.NOMEGRUPO.ReadOnly = True
        Me.NOMEGRUPO.Width = 190
        Me.NOMEGRUPO.DataPropertyName = "nomegrupo"
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.txtBusca)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(420, 45)
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Conta"
        Me.txtBusca.Location = New System.Drawing.Point(50, 12)
        Me.txtBusca.Name = "txtBusca"
        Me.txtBusca.Size = New System.Drawing.Size(280, 20)
        Me.txtBusca.TabIndex = 0
        Me.PanelControl2.Controls.Add(Me.cmdSelecionar)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(420, 70)
        Me.cmdSelecionar.Location = New System.Drawing.Point(5, 5)
        Me.cmdSelecionar.Name = "cmdSelecionar"
        Me.cmdSelecionar.Image = My.Resources.Resources.OK32
        Me.cmdSelecionar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSelecionar.Size = New System.Drawing.Size(55, 60)
        Me.cmdSelecionar.Text = "Selecionar"
        Me.cmdCancela.Location = New System.Drawing.Point(359, 5)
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
        Me.ClientSize = New System.Drawing.Size(420, 360)
        Me.Controls.Add(Me.dbg)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuscarConta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Buscar Conta"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents DESCRCONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMEGRUPO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBusca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdSelecionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
