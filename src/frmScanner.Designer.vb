<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScanner
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pictureBox1 = New System.Windows.Forms.PictureBox
        Me.VsTwain1 = New Vintasoft.Twain.VSTwain
        Me.fraDoc = New DevExpress.XtraEditors.GroupControl
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.DigitaldocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDigital1 = New CydeVel.dsDigital
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.fraConfiguracao = New DevExpress.XtraEditors.GroupControl
        Me.cmbTipoImagem = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbQualidade = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.cmdScanner = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancelar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.Digital_docTableAdapter = New CydeVel.dsDigitalTableAdapters.digital_docTableAdapter
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDoc.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitaldocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDigital1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraConfiguracao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraConfiguracao.SuspendLayout()
        CType(Me.cmbTipoImagem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbQualidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pictureBox1
        '
        Me.pictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pictureBox1.Location = New System.Drawing.Point(0, 121)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(784, 373)
        Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureBox1.TabIndex = 1
        Me.pictureBox1.TabStop = False
        '
        'VsTwain1
        '
        Me.VsTwain1.AllowExceptions = True
        Me.VsTwain1.AppProductName = "VintaSoftTwain.NET"
        Me.VsTwain1.AutoCleanBuffer = True
        Me.VsTwain1.DisableAfterAcquire = False
        Me.VsTwain1.FileFormat = Vintasoft.Twain.FileFormat.Jpeg
        Me.VsTwain1.FileName = "c:\test.bmp"
        Me.VsTwain1.IsTwain2Compatible = False
        Me.VsTwain1.JpegQuality = 90
        Me.VsTwain1.MaxImages = 1
        Me.VsTwain1.ModalUI = False
        Me.VsTwain1.Parent = Me
        Me.VsTwain1.PdfImageCompression = Vintasoft.Twain.PdfImageCompression.Auto
        Me.VsTwain1.PdfMultiPage = True
        Me.VsTwain1.ShowIndicators = True
        Me.VsTwain1.ShowUI = True
        Me.VsTwain1.TiffCompression = Vintasoft.Twain.TiffCompression.Auto
        Me.VsTwain1.TiffMultiPage = True
        Me.VsTwain1.TransferMode = Vintasoft.Twain.TransferMode.Memory
        Me.VsTwain1.TwainDllPath = "C:\Windows\twain_32.dll"
        '
        'fraDoc
        '
        Me.fraDoc.Controls.Add(Me.txtDescricao)
        Me.fraDoc.Controls.Add(Me.LookUpEdit1)
        Me.fraDoc.Controls.Add(Me.Label1)
        Me.fraDoc.Controls.Add(Me.LabelControl1)
        Me.fraDoc.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraDoc.Location = New System.Drawing.Point(2, 2)
        Me.fraDoc.Name = "fraDoc"
        Me.fraDoc.Size = New System.Drawing.Size(259, 117)
        Me.fraDoc.TabIndex = 2
        Me.fraDoc.Text = "Identificação do Documento"
        '
        'txtDescricao
        '
        Me.txtDescricao.EnterMoveNextControl = True
        Me.txtDescricao.Location = New System.Drawing.Point(6, 86)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescricao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescricao.Properties.MaxLength = 25
        Me.txtDescricao.Size = New System.Drawing.Size(247, 20)
        Me.txtDescricao.TabIndex = 4
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.EnterMoveNextControl = True
        Me.LookUpEdit1.Location = New System.Drawing.Point(6, 42)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipos de Documento", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.DigitaldocBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(247, 20)
        Me.LookUpEdit1.TabIndex = 3
        '
        'DigitaldocBindingSource
        '
        Me.DigitaldocBindingSource.DataMember = "digital_doc"
        Me.DigitaldocBindingSource.DataSource = Me.DsDigital1
        '
        'DsDigital1
        '
        Me.DsDigital1.DataSetName = "dsDigital"
        Me.DsDigital1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Observações"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(6, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Tipo de Documento"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "Qualidade"
        '
        'fraConfiguracao
        '
        Me.fraConfiguracao.Controls.Add(Me.cmbTipoImagem)
        Me.fraConfiguracao.Controls.Add(Me.cmbQualidade)
        Me.fraConfiguracao.Controls.Add(Me.LabelControl4)
        Me.fraConfiguracao.Controls.Add(Me.cmdScanner)
        Me.fraConfiguracao.Controls.Add(Me.LabelControl3)
        Me.fraConfiguracao.Controls.Add(Me.LabelControl2)
        Me.fraConfiguracao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraConfiguracao.Location = New System.Drawing.Point(261, 2)
        Me.fraConfiguracao.Name = "fraConfiguracao"
        Me.fraConfiguracao.Size = New System.Drawing.Size(521, 117)
        Me.fraConfiguracao.TabIndex = 5
        Me.fraConfiguracao.Text = "Configurações"
        '
        'cmbTipoImagem
        '
        Me.cmbTipoImagem.EnterMoveNextControl = True
        Me.cmbTipoImagem.Location = New System.Drawing.Point(154, 42)
        Me.cmbTipoImagem.Name = "cmbTipoImagem"
        Me.cmbTipoImagem.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbTipoImagem.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbTipoImagem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipoImagem.Properties.Items.AddRange(New Object() {"Texto (Ex: Apólice,Proposta)", "Documentos (Ex: RG, CPF, DOC VEÍCULO)", "Formato PDF (Acrobat Reader)"})
        Me.cmbTipoImagem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTipoImagem.Size = New System.Drawing.Size(262, 20)
        Me.cmbTipoImagem.TabIndex = 7
        '
        'cmbQualidade
        '
        Me.cmbQualidade.EnterMoveNextControl = True
        Me.cmbQualidade.Location = New System.Drawing.Point(5, 42)
        Me.cmbQualidade.Name = "cmbQualidade"
        Me.cmbQualidade.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbQualidade.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbQualidade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbQualidade.Properties.Items.AddRange(New Object() {"150 DPI (Aconselhado)", "100 DPI", "300 DPI"})
        Me.cmbQualidade.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbQualidade.Size = New System.Drawing.Size(143, 20)
        Me.cmbQualidade.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(5, 89)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(384, 13)
        Me.LabelControl4.TabIndex = 25
        Me.LabelControl4.Text = "Para utilizar esta rotina, você deve ter um Scanner instalado neste computador."
        '
        'cmdScanner
        '
        Me.cmdScanner.Image = My.Resources.Resources.Scanner
        Me.cmdScanner.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdScanner.Location = New System.Drawing.Point(422, 30)
        Me.cmdScanner.Name = "cmdScanner"
        Me.cmdScanner.Size = New System.Drawing.Size(96, 39)
        Me.cmdScanner.TabIndex = 24
        Me.cmdScanner.Text = "Scannear"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(154, 23)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl3.TabIndex = 22
        Me.LabelControl3.Text = "Tipo de Imagem"
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Image = My.Resources.Resources.Floppy
        Me.cmdSalvar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSalvar.Location = New System.Drawing.Point(5, 5)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(55, 60)
        Me.cmdSalvar.TabIndex = 9
        Me.cmdSalvar.Text = "Salvar"
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Image = My.Resources.Resources.Voltar
        Me.cmdCancelar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancelar.Location = New System.Drawing.Point(724, 5)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancelar.TabIndex = 10
        Me.cmdCancelar.Text = "Voltar"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 66
        Me.pctHelp.TabStop = False
        '
        'Digital_docTableAdapter
        '
        Me.Digital_docTableAdapter.ClearBeforeFill = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.fraConfiguracao)
        Me.PanelControl1.Controls.Add(Me.fraDoc)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(784, 121)
        Me.PanelControl1.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdSalvar)
        Me.PanelControl2.Controls.Add(Me.cmdCancelar)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 494)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(784, 70)
        Me.PanelControl2.TabIndex = 8
        '
        'frmScanner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmScanner"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scanner"
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraDoc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDoc.ResumeLayout(False)
        Me.fraDoc.PerformLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitaldocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDigital1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraConfiguracao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraConfiguracao.ResumeLayout(False)
        Me.fraConfiguracao.PerformLayout()
        CType(Me.cmbTipoImagem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbQualidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents VsTwain1 As Vintasoft.Twain.VSTwain
    Friend WithEvents fraDoc As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents fraConfiguracao As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdScanner As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmbQualidade As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbTipoImagem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DigitaldocBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDigital1 As CydeVel.dsDigital
    Friend WithEvents Digital_docTableAdapter As CydeVel.dsDigitalTableAdapters.digital_docTableAdapter
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
