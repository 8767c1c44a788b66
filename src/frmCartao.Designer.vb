<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCartao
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
        Me.components = New System.ComponentModel.Container
        Me.txtObs01 = New DevExpress.XtraEditors.TextEdit
        Me.txtValidade01 = New DevExpress.XtraEditors.TextEdit
        Me.txtCartao01 = New DevExpress.XtraEditors.TextEdit
        Me.cmbBandeira01 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiobandeiracartaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.ApoiobandeiracartaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiobandeiracartaoTableAdapter
        CType(Me.txtObs01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValidade01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCartao01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBandeira01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiobandeiracartaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtObs01
        '
        Me.txtObs01.EditValue = ""
        Me.txtObs01.EnterMoveNextControl = True
        Me.txtObs01.Location = New System.Drawing.Point(5, 23)
        Me.txtObs01.Name = "txtObs01"
        Me.txtObs01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtObs01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObs01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs01.Properties.Mask.EditMask = "00/00"
        Me.txtObs01.Properties.MaxLength = 20
        Me.txtObs01.Size = New System.Drawing.Size(140, 20)
        Me.txtObs01.TabIndex = 9
        '
        'txtValidade01
        '
        Me.txtValidade01.EnterMoveNextControl = True
        Me.txtValidade01.Location = New System.Drawing.Point(5, 24)
        Me.txtValidade01.Name = "txtValidade01"
        Me.txtValidade01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtValidade01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtValidade01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtValidade01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtValidade01.Properties.Mask.EditMask = "00/00"
        Me.txtValidade01.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtValidade01.Size = New System.Drawing.Size(52, 20)
        Me.txtValidade01.TabIndex = 7
        '
        'txtCartao01
        '
        Me.txtCartao01.EditValue = ""
        Me.txtCartao01.EnterMoveNextControl = True
        Me.txtCartao01.Location = New System.Drawing.Point(5, 23)
        Me.txtCartao01.Name = "txtCartao01"
        Me.txtCartao01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCartao01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCartao01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCartao01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCartao01.Properties.MaxLength = 20
        Me.txtCartao01.Size = New System.Drawing.Size(127, 20)
        Me.txtCartao01.TabIndex = 5
        '
        'cmbBandeira01
        '
        Me.cmbBandeira01.EnterMoveNextControl = True
        Me.cmbBandeira01.Location = New System.Drawing.Point(5, 23)
        Me.cmbBandeira01.Name = "cmbBandeira01"
        Me.cmbBandeira01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBandeira01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBandeira01.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBandeira01.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBandeira01.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBandeira01.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBandeira01.Properties.DataSource = Me.ApoiobandeiracartaoBindingSource
        Me.cmbBandeira01.Properties.DisplayMember = "descricao"
        Me.cmbBandeira01.Properties.NullText = ""
        Me.cmbBandeira01.Properties.ValueMember = "codigo"
        Me.cmbBandeira01.Size = New System.Drawing.Size(190, 20)
        Me.cmbBandeira01.TabIndex = 3
        '
        'ApoiobandeiracartaoBindingSource
        '
        Me.ApoiobandeiracartaoBindingSource.DataMember = "apoiobandeiracartao"
        Me.ApoiobandeiracartaoBindingSource.DataSource = Me.DsetApoio
        '
        'DsetApoio
        '
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(555, 55)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.txtObs01)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(403, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(150, 51)
        Me.GroupControl4.TabIndex = 8
        Me.GroupControl4.Text = "Observações"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.txtValidade01)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(341, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(62, 51)
        Me.GroupControl3.TabIndex = 6
        Me.GroupControl3.Text = "Validade"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtCartao01)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(203, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(138, 51)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Número do Cartão"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmbBandeira01)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(201, 51)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Bandeira"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Controls.Add(Me.pctHelp)
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 56)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(555, 72)
        Me.PanelControl3.TabIndex = 10
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = Global.CydeVel.My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(8, 7)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 11
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(69, 35)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 95
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Image = Global.CydeVel.My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(493, 7)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 12
        Me.cmdCancela.Text = "Cancela"
        '
        'ApoiobandeiracartaoTableAdapter
        '
        Me.ApoiobandeiracartaoTableAdapter.ClearBeforeFill = True
        '
        'frmCartao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(555, 128)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCartao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cartão de Crédito"
        CType(Me.txtObs01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiobandeiracartaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtObs01 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtValidade01 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCartao01 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbBandeira01 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoiobandeiracartaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiobandeiracartaoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiobandeiracartaoTableAdapter
End Class
