<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConta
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
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.ApoiobancoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiobancoTableAdapter
        Me.ApoiobancoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cmbBanco = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.txtAgencia = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtConta = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.cmbPessoa = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtObs = New DevExpress.XtraEditors.TextEdit
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiobancoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ApoiobancoTableAdapter.ClearBeforeFill = True
        Me.ApoiobancoBindingSource.DataMember = "apoiobanco"
        Me.ApoiobancoBindingSource.DataSource = Me.DsetApoio
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Banco"
        Me.cmbBanco.Location = New System.Drawing.Point(12, 30)
        Me.cmbBanco.Name = "cmbBanco"
        Me.cmbBanco.Size = New System.Drawing.Size(250, 20)
        Me.cmbBanco.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBanco.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbBanco.Properties.DataSource = Me.ApoiobancoBindingSource
        Me.cmbBanco.Properties.DisplayMember = "descricao"
        Me.cmbBanco.Properties.NullText = ""
        Me.cmbBanco.Properties.ValueMember = "codigo"
        Me.LabelControl2.Location = New System.Drawing.Point(270, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Agência"
        Me.txtAgencia.Location = New System.Drawing.Point(270, 30)
        Me.txtAgencia.Name = "txtAgencia"
        Me.txtAgencia.Size = New System.Drawing.Size(90, 20)
        Me.txtAgencia.Properties.MaxLength = 10
        Me.LabelControl3.Location = New System.Drawing.Point(368, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Conta"
        Me.txtConta.Location = New System.Drawing.Point(368, 30)
        Me.txtConta.Name = "txtConta"
        Me.txtConta.Size = New System.Drawing.Size(140, 20)
        Me.txtConta.Properties.MaxLength = 15
        Me.LabelControl4.Location = New System.Drawing.Point(12, 60)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Titular"
        Me.cmbPessoa.Location = New System.Drawing.Point(12, 78)
        Me.cmbPessoa.Name = "cmbPessoa"
        Me.cmbPessoa.Size = New System.Drawing.Size(120, 20)
        Me.cmbPessoa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa.Properties.Items.AddRange(New Object() {"FÍSICA", "JURÍDICA"})
        Me.LabelControl5.Location = New System.Drawing.Point(140, 60)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "CPF"
        Me.txtCPF.Location = New System.Drawing.Point(140, 78)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Size = New System.Drawing.Size(120, 20)
        Me.txtCPF.Properties.Mask.EditMask = "999.999.999-99"
        Me.txtCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(268, 60)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "CNPJ"
        Me.txtCNPJ.Location = New System.Drawing.Point(268, 78)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Size = New System.Drawing.Size(140, 20)
        Me.txtCNPJ.Properties.Mask.EditMask = "99.999.999/9999-99"
        Me.txtCNPJ.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.LabelControl7.Location = New System.Drawing.Point(12, 108)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Observação"
        Me.txtObs.Location = New System.Drawing.Point(12, 126)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(496, 20)
        Me.txtObs.Properties.MaxLength = 20
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 160)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Text = "Confirma"
        Me.cmdConfirma.Image = My.Resources.Resources.OK24
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(73, 160)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Text = "Cancela"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela24
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(140, 185)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 230)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtCNPJ)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtCPF)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.cmbPessoa)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtConta)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtAgencia)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.cmbBanco)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Conta Corrente do Cliente"
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiobancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoiobancoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiobancoTableAdapter
    Friend WithEvents ApoiobancoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBanco As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAgencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtConta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPessoa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
