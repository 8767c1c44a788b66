<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProdutoresFicha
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
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtNome = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.txtNomeCompleto = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.cmbPessoa = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.calPorcentagem = New DevExpress.XtraEditors.CalcEdit
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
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
        Me.GroupControl5.SuspendLayout()
        Me.GroupControl6.SuspendLayout()
        Me.GroupControl7.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Size = New System.Drawing.Size(480, 285)
        Me.PanelControl2.Name = "PanelControl2"
        Me.GroupControl1.Text = "Nome"
        Me.GroupControl1.Size = New System.Drawing.Size(170, 50)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(5, 24)
        Me.txtNome.Size = New System.Drawing.Size(160, 20)
        Me.txtNome.Properties.MaxLength = 20
        Me.txtNome.Name = "txtNome"
        Me.GroupControl2.Text = "Nome Completo"
        Me.GroupControl2.Size = New System.Drawing.Size(295, 50)
        Me.GroupControl2.Location = New System.Drawing.Point(180, 5)
        Me.GroupControl2.Name = "GroupControl2"
        Me.txtNomeCompleto.EnterMoveNextControl = True
        Me.txtNomeCompleto.Location = New System.Drawing.Point(5, 24)
        Me.txtNomeCompleto.Size = New System.Drawing.Size(285, 20)
        Me.txtNomeCompleto.Properties.MaxLength = 50
        Me.txtNomeCompleto.Name = "txtNomeCompleto"
        Me.GroupControl3.Text = "Pessoa"
        Me.GroupControl3.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 60)
        Me.GroupControl3.Name = "GroupControl3"
        Me.cmbPessoa.Location = New System.Drawing.Point(5, 24)
        Me.cmbPessoa.Size = New System.Drawing.Size(100, 20)
        Me.cmbPessoa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa.Properties.Items.AddRange(New Object() {"FÍSICA", "JURÍDICA"})
        Me.cmbPessoa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa.Name = "cmbPessoa"
        Me.GroupControl4.Text = "CPF"
        Me.GroupControl4.Size = New System.Drawing.Size(130, 50)
        Me.GroupControl4.Location = New System.Drawing.Point(120, 60)
        Me.GroupControl4.Name = "GroupControl4"
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(5, 24)
        Me.txtCPF.Size = New System.Drawing.Size(120, 20)
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Name = "txtCPF"
        Me.GroupControl5.Text = "CNPJ"
        Me.GroupControl5.Size = New System.Drawing.Size(135, 50)
        Me.GroupControl5.Location = New System.Drawing.Point(255, 60)
        Me.GroupControl5.Name = "GroupControl5"
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(5, 24)
        Me.txtCNPJ.Size = New System.Drawing.Size(125, 20)
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.GroupControl6.Text = "% Comissão"
        Me.GroupControl6.Size = New System.Drawing.Size(80, 50)
        Me.GroupControl6.Location = New System.Drawing.Point(395, 60)
        Me.GroupControl6.Name = "GroupControl6"
        Me.calPorcentagem.Location = New System.Drawing.Point(5, 24)
        Me.calPorcentagem.Size = New System.Drawing.Size(70, 20)
        Me.calPorcentagem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPorcentagem.Properties.Precision = 2
        Me.calPorcentagem.Name = "calPorcentagem"
        Me.GroupControl7.Text = "Observações"
        Me.GroupControl7.Size = New System.Drawing.Size(470, 165)
        Me.GroupControl7.Location = New System.Drawing.Point(5, 115)
        Me.GroupControl7.Name = "GroupControl7"
        Me.memObs.Location = New System.Drawing.Point(5, 24)
        Me.memObs.Size = New System.Drawing.Size(460, 136)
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
        Me.GroupControl1.Controls.Add(Me.txtNome)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.GroupControl2.Controls.Add(Me.txtNomeCompleto)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl3.Controls.Add(Me.cmbPessoa)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.GroupControl4.Controls.Add(Me.txtCPF)
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl5.Controls.Add(Me.txtCNPJ)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.GroupControl6.Controls.Add(Me.calPorcentagem)
        Me.PanelControl2.Controls.Add(Me.GroupControl7)
        Me.GroupControl7.Controls.Add(Me.memObs)
        Me.PanelControl1.Controls.Add(Me.cmdConfirma)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(480, 355)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProdutoresFicha"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Produtores - Ficha"
        Me.PanelControl2.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl7.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNomeCompleto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbPessoa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calPorcentagem As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents memObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
End Class
