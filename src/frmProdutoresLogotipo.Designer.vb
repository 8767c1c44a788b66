<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProdutoresLogotipo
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
        Me.cmdLogoEmail = New DevExpress.XtraEditors.SimpleButton
        Me.chkAssE = New System.Windows.Forms.CheckBox
        Me.webLogoEmail = New System.Windows.Forms.WebBrowser
        Me.txtLogoEmail = New System.Windows.Forms.TextBox
        Me.cmdBuscaLogoI = New DevExpress.XtraEditors.SimpleButton
        Me.chkAssI = New System.Windows.Forms.CheckBox
        Me.webLogoi = New System.Windows.Forms.WebBrowser
        Me.txtArqI = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ofdLogoI = New System.Windows.Forms.OpenFileDialog
        Me.txtArqAtualI = New System.Windows.Forms.TextBox
        Me.txtArqAtualE = New System.Windows.Forms.TextBox
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.txtnomeassi = New DevExpress.XtraEditors.TextEdit
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtnomeassi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdLogoEmail
        '
        Me.cmdLogoEmail.Appearance.Options.UseTextOptions = True
        Me.cmdLogoEmail.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdLogoEmail.Image = My.Resources.Resources.Lupa
        Me.cmdLogoEmail.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdLogoEmail.Location = New System.Drawing.Point(5, 5)
        Me.cmdLogoEmail.Name = "cmdLogoEmail"
        Me.cmdLogoEmail.Size = New System.Drawing.Size(98, 41)
        Me.cmdLogoEmail.TabIndex = 68
        Me.cmdLogoEmail.Text = "Buscar Assinatura"
        '
        'chkAssE
        '
        Me.chkAssE.AutoSize = True
        Me.chkAssE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssE.Location = New System.Drawing.Point(109, 24)
        Me.chkAssE.Name = "chkAssE"
        Me.chkAssE.Size = New System.Drawing.Size(200, 17)
        Me.chkAssE.TabIndex = 5
        Me.chkAssE.Text = "Usar assinatura nos avisos por email"
        Me.chkAssE.UseVisualStyleBackColor = True
        '
        'webLogoEmail
        '
        Me.webLogoEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webLogoEmail.Location = New System.Drawing.Point(2, 26)
        Me.webLogoEmail.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webLogoEmail.Name = "webLogoEmail"
        Me.webLogoEmail.Size = New System.Drawing.Size(342, 284)
        Me.webLogoEmail.TabIndex = 24
        '
        'txtLogoEmail
        '
        Me.txtLogoEmail.Location = New System.Drawing.Point(531, 41)
        Me.txtLogoEmail.Name = "txtLogoEmail"
        Me.txtLogoEmail.Size = New System.Drawing.Size(176, 20)
        Me.txtLogoEmail.TabIndex = 22
        Me.txtLogoEmail.Visible = False
        '
        'cmdBuscaLogoI
        '
        Me.cmdBuscaLogoI.Appearance.Options.UseTextOptions = True
        Me.cmdBuscaLogoI.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBuscaLogoI.Image = My.Resources.Resources.Lupa
        Me.cmdBuscaLogoI.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdBuscaLogoI.Location = New System.Drawing.Point(5, 5)
        Me.cmdBuscaLogoI.Name = "cmdBuscaLogoI"
        Me.cmdBuscaLogoI.Size = New System.Drawing.Size(98, 41)
        Me.cmdBuscaLogoI.TabIndex = 67
        Me.cmdBuscaLogoI.Text = "Buscar Assinatura"
        '
        'chkAssI
        '
        Me.chkAssI.AutoSize = True
        Me.chkAssI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssI.Location = New System.Drawing.Point(109, 24)
        Me.chkAssI.Name = "chkAssI"
        Me.chkAssI.Size = New System.Drawing.Size(204, 17)
        Me.chkAssI.TabIndex = 2
        Me.chkAssI.Text = "Usar assinatura nas cartas impressas"
        Me.chkAssI.UseVisualStyleBackColor = True
        '
        'webLogoi
        '
        Me.webLogoi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webLogoi.Location = New System.Drawing.Point(2, 26)
        Me.webLogoi.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webLogoi.Name = "webLogoi"
        Me.webLogoi.Size = New System.Drawing.Size(440, 284)
        Me.webLogoi.TabIndex = 24
        '
        'txtArqI
        '
        Me.txtArqI.Location = New System.Drawing.Point(122, 41)
        Me.txtArqI.Name = "txtArqI"
        Me.txtArqI.Size = New System.Drawing.Size(176, 20)
        Me.txtArqI.TabIndex = 22
        Me.txtArqI.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(492, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Assinatura para Impressão"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(873, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Assinatura para Email"
        '
        'ofdLogoI
        '
        Me.ofdLogoI.FileName = "OpenFileDialog1"
        '
        'txtArqAtualI
        '
        Me.txtArqAtualI.Location = New System.Drawing.Point(122, 15)
        Me.txtArqAtualI.Name = "txtArqAtualI"
        Me.txtArqAtualI.Size = New System.Drawing.Size(176, 20)
        Me.txtArqAtualI.TabIndex = 23
        Me.txtArqAtualI.Visible = False
        '
        'txtArqAtualE
        '
        Me.txtArqAtualE.Location = New System.Drawing.Point(531, 15)
        Me.txtArqAtualE.Name = "txtArqAtualE"
        Me.txtArqAtualE.Size = New System.Drawing.Size(176, 20)
        Me.txtArqAtualE.TabIndex = 36
        Me.txtArqAtualE.Visible = False
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 32)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 45
        Me.pctHelp.TabStop = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(210, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(572, 15)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "Para que as imagens das assinaturas fiquem com uma boa qualidade visual, crie ima" & _
            "gens com os tamanhos abaixo:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(224, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(547, 15)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Assinatura para Impressão: Imagem com 600 pixels de largura por 300 pixels de alt" & _
            "ura."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(224, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(547, 15)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Assinatura para Email: Imagem com 200 pixels de largura por 100 pixels de altura." & _
            ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSalvar.Image = My.Resources.Resources.Floppy
        Me.cmdSalvar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSalvar.Location = New System.Drawing.Point(5, 5)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(55, 60)
        Me.cmdSalvar.TabIndex = 50
        Me.cmdSalvar.Text = "Salvar"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(734, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 49
        Me.cmdVoltar.Text = "Voltar"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(794, 366)
        Me.PanelControl1.TabIndex = 51
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.webLogoi)
        Me.GroupControl1.Controls.Add(Me.PanelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(444, 362)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Assinatura para Impressão"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.chkAssI)
        Me.PanelControl2.Controls.Add(Me.cmdBuscaLogoI)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 310)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(440, 50)
        Me.PanelControl2.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.webLogoEmail)
        Me.GroupControl2.Controls.Add(Me.PanelControl3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(446, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(346, 362)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Assinatura para Email"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.chkAssE)
        Me.PanelControl3.Controls.Add(Me.cmdLogoEmail)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 310)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(342, 50)
        Me.PanelControl3.TabIndex = 0
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdSalvar)
        Me.PanelControl4.Controls.Add(Me.pctHelp)
        Me.PanelControl4.Controls.Add(Me.cmdVoltar)
        Me.PanelControl4.Controls.Add(Me.txtArqAtualE)
        Me.PanelControl4.Controls.Add(Me.txtLogoEmail)
        Me.PanelControl4.Controls.Add(Me.txtArqI)
        Me.PanelControl4.Controls.Add(Me.txtArqAtualI)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 432)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(794, 69)
        Me.PanelControl4.TabIndex = 52
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl3)
        Me.PanelControl5.Controls.Add(Me.Label28)
        Me.PanelControl5.Controls.Add(Me.Label3)
        Me.PanelControl5.Controls.Add(Me.Label5)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(0, 366)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(794, 66)
        Me.PanelControl5.TabIndex = 53
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.txtnomeassi)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(202, 62)
        Me.GroupControl3.TabIndex = 49
        Me.GroupControl3.Text = "Nome utilizado abaixo da assinatura"
        '
        'txtnomeassi
        '
        Me.txtnomeassi.EditValue = ""
        Me.txtnomeassi.Location = New System.Drawing.Point(5, 24)
        Me.txtnomeassi.Name = "txtnomeassi"
        Me.txtnomeassi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtnomeassi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtnomeassi.Properties.MaxLength = 30
        Me.txtnomeassi.Size = New System.Drawing.Size(190, 20)
        Me.txtnomeassi.TabIndex = 0
        '
        'frmProdutoresLogotipo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 501)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProdutoresLogotipo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Assinatura de Produtor"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtnomeassi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents webLogoEmail As System.Windows.Forms.WebBrowser
    Friend WithEvents txtLogoEmail As System.Windows.Forms.TextBox
    Friend WithEvents webLogoi As System.Windows.Forms.WebBrowser
    Friend WithEvents txtArqI As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ofdLogoI As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chkAssI As System.Windows.Forms.CheckBox
    Friend WithEvents chkAssE As System.Windows.Forms.CheckBox
    Friend WithEvents txtArqAtualE As System.Windows.Forms.TextBox
    Friend WithEvents txtArqAtualI As System.Windows.Forms.TextBox
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdBuscaLogoI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdLogoEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtnomeassi As DevExpress.XtraEditors.TextEdit
End Class
