<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCondutores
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
        Me.ApoiorelacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoioecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiorelacaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiorelacaoTableAdapter
        Me.ApoioecivilTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioecivilTableAdapter
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtNome = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dteNascimento = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.cmbSexo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtRG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.cmbEcivil = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.cmbRelacao = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.txtCNH = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.txtCategoria = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.dteValidadeCNH = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.dtePrimeiraCNH = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit
        Me.chkAvisoAniv = New DevExpress.XtraEditors.CheckEdit
        Me.chkAvisoCNH = New DevExpress.XtraEditors.CheckEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiorelacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoioecivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteNascimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRelacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCNH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteValidadeCNH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePrimeiraCNH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAvisoAniv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAvisoCNH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ApoiorelacaoBindingSource.DataMember = "apoiorelacao"
        Me.ApoiorelacaoBindingSource.DataSource = Me.DsetApoio
        Me.ApoioecivilBindingSource.DataMember = "apoioecivil"
        Me.ApoioecivilBindingSource.DataSource = Me.DsetApoio
        Me.ApoiorelacaoTableAdapter.ClearBeforeFill = True
        Me.ApoioecivilTableAdapter.ClearBeforeFill = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Nome"
        Me.txtNome.Location = New System.Drawing.Point(120, 8)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(320, 20)
        Me.LabelControl2.Location = New System.Drawing.Point(10, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Nascimento"
        Me.dteNascimento.Location = New System.Drawing.Point(120, 36)
        Me.dteNascimento.Name = "dteNascimento"
        Me.dteNascimento.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl3.Location = New System.Drawing.Point(250, 40)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Sexo"
        Me.cmbSexo.Location = New System.Drawing.Point(300, 36)
        Me.cmbSexo.Name = "cmbSexo"
        Me.cmbSexo.Size = New System.Drawing.Size(140, 20)
        Me.cmbSexo.Properties.Items.AddRange(New Object() {"Masculino", "Feminino"})
        Me.LabelControl4.Location = New System.Drawing.Point(10, 68)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "CPF"
        Me.txtCPF.Location = New System.Drawing.Point(120, 64)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Size = New System.Drawing.Size(120, 20)
        Me.LabelControl5.Location = New System.Drawing.Point(250, 68)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "RG"
        Me.txtRG.Location = New System.Drawing.Point(300, 64)
        Me.txtRG.Name = "txtRG"
        Me.txtRG.Size = New System.Drawing.Size(140, 20)
        Me.LabelControl6.Location = New System.Drawing.Point(10, 96)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Estado civil"
        Me.cmbEcivil.Location = New System.Drawing.Point(120, 92)
        Me.cmbEcivil.Name = "cmbEcivil"
        Me.cmbEcivil.Size = New System.Drawing.Size(150, 20)
        Me.cmbEcivil.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "descricao", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbEcivil.Properties.DataSource = Me.ApoioecivilBindingSource
        Me.cmbEcivil.Properties.DisplayMember = "descricao"
        Me.cmbEcivil.Properties.ValueMember = "codigo"
        Me.cmbEcivil.Properties.NullText = ""
        Me.LabelControl7.Location = New System.Drawing.Point(10, 124)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Relação"
        Me.cmbRelacao.Location = New System.Drawing.Point(120, 120)
        Me.cmbRelacao.Name = "cmbRelacao"
        Me.cmbRelacao.Size = New System.Drawing.Size(150, 20)
        Me.cmbRelacao.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "descricao", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbRelacao.Properties.DataSource = Me.ApoiorelacaoBindingSource
        Me.cmbRelacao.Properties.DisplayMember = "descricao"
        Me.cmbRelacao.Properties.ValueMember = "codigo"
        Me.cmbRelacao.Properties.NullText = ""
        Me.LabelControl8.Location = New System.Drawing.Point(10, 152)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "CNH"
        Me.txtCNH.Location = New System.Drawing.Point(120, 148)
        Me.txtCNH.Name = "txtCNH"
        Me.txtCNH.Size = New System.Drawing.Size(120, 20)
        Me.LabelControl9.Location = New System.Drawing.Point(250, 152)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Text = "Categoria"
        Me.txtCategoria.Location = New System.Drawing.Point(330, 148)
        Me.txtCategoria.Name = "txtCategoria"
        Me.txtCategoria.Size = New System.Drawing.Size(50, 20)
        Me.LabelControl10.Location = New System.Drawing.Point(10, 180)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Text = "Validade CNH"
        Me.dteValidadeCNH.Location = New System.Drawing.Point(120, 176)
        Me.dteValidadeCNH.Name = "dteValidadeCNH"
        Me.dteValidadeCNH.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl11.Location = New System.Drawing.Point(250, 180)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Text = "1ª habilitação"
        Me.dtePrimeiraCNH.Location = New System.Drawing.Point(330, 176)
        Me.dtePrimeiraCNH.Name = "dtePrimeiraCNH"
        Me.dtePrimeiraCNH.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl12.Location = New System.Drawing.Point(10, 208)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "E-mail"
        Me.txtEmail.Location = New System.Drawing.Point(120, 204)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(320, 20)
        Me.chkAvisoAniv.Location = New System.Drawing.Point(120, 234)
        Me.chkAvisoAniv.Name = "chkAvisoAniv"
        Me.chkAvisoAniv.Size = New System.Drawing.Size(150, 20)
        Me.chkAvisoAniv.Properties.Caption = "Avisar aniversário"
        Me.chkAvisoCNH.Location = New System.Drawing.Point(280, 234)
        Me.chkAvisoCNH.Name = "chkAvisoCNH"
        Me.chkAvisoCNH.Size = New System.Drawing.Size(170, 20)
        Me.chkAvisoCNH.Properties.Caption = "Avisar vencimento da CNH"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Text = "Confirmar"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 28)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Voltar
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(399, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Text = "Voltar"
        Me.PanelControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdConfirma, Me.pctHelp, Me.cmdCancela})
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(460, 70)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(460, 400)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl1, Me.txtNome, Me.LabelControl2, Me.dteNascimento, Me.LabelControl3, Me.cmbSexo, Me.LabelControl4, Me.txtCPF, Me.LabelControl5, Me.txtRG, Me.LabelControl6, Me.cmbEcivil, Me.LabelControl7, Me.cmbRelacao, Me.LabelControl8, Me.txtCNH, Me.LabelControl9, Me.txtCategoria, Me.LabelControl10, Me.dteValidadeCNH, Me.LabelControl11, Me.dtePrimeiraCNH, Me.LabelControl12, Me.txtEmail, Me.chkAvisoAniv, Me.chkAvisoCNH, Me.PanelControl2})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCondutores"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Condutores - Proposta"
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiorelacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoioecivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteNascimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRelacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCNH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteValidadeCNH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePrimeiraCNH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAvisoAniv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAvisoCNH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoiorelacaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoioecivilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiorelacaoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiorelacaoTableAdapter
    Friend WithEvents ApoioecivilTableAdapter As CydeVel.dsetApoioTableAdapters.apoioecivilTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteNascimento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSexo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbEcivil As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbRelacao As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCNH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCategoria As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteValidadeCNH As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtePrimeiraCNH As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkAvisoAniv As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAvisoCNH As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
End Class
