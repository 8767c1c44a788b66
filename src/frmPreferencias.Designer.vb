<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreferencias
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreferencias))
        Me.lblRegistro = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.optLogoEnvelope = New System.Windows.Forms.RadioButton
        Me.optSemLogoEnvelope = New System.Windows.Forms.RadioButton
        Me.fraLogoI = New System.Windows.Forms.GroupBox
        Me.cmdBuscaLogoI = New DevExpress.XtraEditors.SimpleButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.webLogoi = New System.Windows.Forms.WebBrowser
        Me.txtArqI = New System.Windows.Forms.TextBox
        Me.optLogoEmail = New System.Windows.Forms.RadioButton
        Me.optSemLogoEmail = New System.Windows.Forms.RadioButton
        Me.fraLogoEmail = New System.Windows.Forms.GroupBox
        Me.cmdLogoEmail = New DevExpress.XtraEditors.SimpleButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.webLogoEmail = New System.Windows.Forms.WebBrowser
        Me.txtLogoEmail = New System.Windows.Forms.TextBox
        Me.optSmtpCorretora = New System.Windows.Forms.RadioButton
        Me.optSmtpVelmerex = New System.Windows.Forms.RadioButton
        Me.chkConfirmacao = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.chkCopiaEmail = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.ofdLogoI = New System.Windows.Forms.OpenFileDialog
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.tabPreferencias = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit
        Me.txtWebsite = New DevExpress.XtraEditors.TextEdit
        Me.txtFax = New DevExpress.XtraEditors.TextEdit
        Me.txtFOne = New DevExpress.XtraEditors.TextEdit
        Me.txtCEP = New DevExpress.XtraEditors.TextEdit
        Me.txtEstado = New DevExpress.XtraEditors.TextEdit
        Me.txtCidade = New DevExpress.XtraEditors.TextEdit
        Me.txtBairro = New DevExpress.XtraEditors.TextEdit
        Me.txtEndereco = New DevExpress.XtraEditors.TextEdit
        Me.txtNome = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.ParametrosopcoesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetOutros = New CydeVel.dsetOutros
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colok = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.fraGmail = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.fraProvedor = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.txtRemeteTeste = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtTeste = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.fraCopia = New DevExpress.XtraEditors.PanelControl
        Me.txtCopiaEmail = New DevExpress.XtraEditors.TextEdit
        Me.txtPorta = New DevExpress.XtraEditors.TextEdit
        Me.txtSenha = New DevExpress.XtraEditors.TextEdit
        Me.txtUsuario = New DevExpress.XtraEditors.TextEdit
        Me.txtSMTP = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.chkSSL = New System.Windows.Forms.CheckBox
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.cmdVerificaCEP = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.Parametros_opcoesTableAdapter = New CydeVel.dsetOutrosTableAdapters.parametros_opcoesTableAdapter
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.optOnline = New System.Windows.Forms.RadioButton
        Me.optOffline = New System.Windows.Forms.RadioButton
        Me.fraLogoI.SuspendLayout()
        Me.fraLogoEmail.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabPreferencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPreferencias.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFOne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndereco.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametrosopcoesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.fraGmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGmail.SuspendLayout()
        CType(Me.fraProvedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraProvedor.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtRemeteTeste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.fraCopia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCopia.SuspendLayout()
        CType(Me.txtCopiaEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblRegistro
        '
        Me.lblRegistro.AutoSize = True
        Me.lblRegistro.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistro.Location = New System.Drawing.Point(17, 45)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(162, 27)
        Me.lblRegistro.TabIndex = 55
        Me.lblRegistro.Text = "XXXXXXXXXX"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 254)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "Email"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 214)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "WebSite"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(286, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 13)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "FAX"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Fone"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(482, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 13)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "CEP"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(447, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "UF"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Cidade"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Bairro"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Endereço"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Nome da Corretora"
        '
        'optLogoEnvelope
        '
        Me.optLogoEnvelope.AutoSize = True
        Me.optLogoEnvelope.Checked = True
        Me.optLogoEnvelope.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLogoEnvelope.Location = New System.Drawing.Point(5, 4)
        Me.optLogoEnvelope.Name = "optLogoEnvelope"
        Me.optLogoEnvelope.Size = New System.Drawing.Size(160, 17)
        Me.optLogoEnvelope.TabIndex = 8
        Me.optLogoEnvelope.TabStop = True
        Me.optLogoEnvelope.Text = "Usar logotipo nos Impressos"
        Me.optLogoEnvelope.UseVisualStyleBackColor = True
        '
        'optSemLogoEnvelope
        '
        Me.optSemLogoEnvelope.AutoSize = True
        Me.optSemLogoEnvelope.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSemLogoEnvelope.Location = New System.Drawing.Point(5, 28)
        Me.optSemLogoEnvelope.Name = "optSemLogoEnvelope"
        Me.optSemLogoEnvelope.Size = New System.Drawing.Size(181, 17)
        Me.optSemLogoEnvelope.TabIndex = 9
        Me.optSemLogoEnvelope.Text = "Não usar logotipo nos Impressos"
        Me.optSemLogoEnvelope.UseVisualStyleBackColor = True
        '
        'fraLogoI
        '
        Me.fraLogoI.Controls.Add(Me.cmdBuscaLogoI)
        Me.fraLogoI.Controls.Add(Me.Label18)
        Me.fraLogoI.Controls.Add(Me.webLogoi)
        Me.fraLogoI.Controls.Add(Me.txtArqI)
        Me.fraLogoI.Location = New System.Drawing.Point(5, 43)
        Me.fraLogoI.Name = "fraLogoI"
        Me.fraLogoI.Size = New System.Drawing.Size(555, 371)
        Me.fraLogoI.TabIndex = 4
        Me.fraLogoI.TabStop = False
        '
        'cmdBuscaLogoI
        '
        Me.cmdBuscaLogoI.Appearance.Options.UseTextOptions = True
        Me.cmdBuscaLogoI.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdBuscaLogoI.Image = My.Resources.Resources.Lupa
        Me.cmdBuscaLogoI.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdBuscaLogoI.Location = New System.Drawing.Point(472, 292)
        Me.cmdBuscaLogoI.Name = "cmdBuscaLogoI"
        Me.cmdBuscaLogoI.Size = New System.Drawing.Size(77, 41)
        Me.cmdBuscaLogoI.TabIndex = 66
        Me.cmdBuscaLogoI.Text = "Buscar Logo"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(7, 336)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(542, 31)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Para que a imagem de seu logotipo que será usada nos impressos fique com uma boa " & _
            "qualidade visual, crie uma imagem com 600 pixels de largura por 300 pixels de al" & _
            "tura."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webLogoi
        '
        Me.webLogoi.Location = New System.Drawing.Point(10, 15)
        Me.webLogoi.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webLogoi.Name = "webLogoi"
        Me.webLogoi.Size = New System.Drawing.Size(539, 271)
        Me.webLogoi.TabIndex = 24
        '
        'txtArqI
        '
        Me.txtArqI.Location = New System.Drawing.Point(10, 304)
        Me.txtArqI.Name = "txtArqI"
        Me.txtArqI.Size = New System.Drawing.Size(282, 20)
        Me.txtArqI.TabIndex = 22
        Me.txtArqI.Visible = False
        '
        'optLogoEmail
        '
        Me.optLogoEmail.AutoSize = True
        Me.optLogoEmail.Checked = True
        Me.optLogoEmail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLogoEmail.Location = New System.Drawing.Point(5, 4)
        Me.optLogoEmail.Name = "optLogoEmail"
        Me.optLogoEmail.Size = New System.Drawing.Size(223, 17)
        Me.optLogoEmail.TabIndex = 6
        Me.optLogoEmail.TabStop = True
        Me.optLogoEmail.Text = "Usar logotipo nas comunicações por email"
        Me.optLogoEmail.UseVisualStyleBackColor = True
        '
        'optSemLogoEmail
        '
        Me.optSemLogoEmail.AutoSize = True
        Me.optSemLogoEmail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSemLogoEmail.Location = New System.Drawing.Point(5, 28)
        Me.optSemLogoEmail.Name = "optSemLogoEmail"
        Me.optSemLogoEmail.Size = New System.Drawing.Size(244, 17)
        Me.optSemLogoEmail.TabIndex = 7
        Me.optSemLogoEmail.Text = "Não usar logotipo nas comunicações por email"
        Me.optSemLogoEmail.UseVisualStyleBackColor = True
        '
        'fraLogoEmail
        '
        Me.fraLogoEmail.Controls.Add(Me.cmdLogoEmail)
        Me.fraLogoEmail.Controls.Add(Me.Label28)
        Me.fraLogoEmail.Controls.Add(Me.webLogoEmail)
        Me.fraLogoEmail.Controls.Add(Me.txtLogoEmail)
        Me.fraLogoEmail.Location = New System.Drawing.Point(5, 43)
        Me.fraLogoEmail.Name = "fraLogoEmail"
        Me.fraLogoEmail.Size = New System.Drawing.Size(555, 371)
        Me.fraLogoEmail.TabIndex = 5
        Me.fraLogoEmail.TabStop = False
        '
        'cmdLogoEmail
        '
        Me.cmdLogoEmail.Appearance.Options.UseTextOptions = True
        Me.cmdLogoEmail.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdLogoEmail.Image = My.Resources.Resources.Lupa
        Me.cmdLogoEmail.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdLogoEmail.Location = New System.Drawing.Point(472, 293)
        Me.cmdLogoEmail.Name = "cmdLogoEmail"
        Me.cmdLogoEmail.Size = New System.Drawing.Size(77, 41)
        Me.cmdLogoEmail.TabIndex = 67
        Me.cmdLogoEmail.Text = "Buscar Logo"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 337)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(542, 31)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "Para que a imagem de seu logotipo que será usada nos emails fique com uma boa qua" & _
            "lidade visual, crie uma imagem com 200 pixels de largura por 100 pixels de altur" & _
            "a."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webLogoEmail
        '
        Me.webLogoEmail.Location = New System.Drawing.Point(10, 15)
        Me.webLogoEmail.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webLogoEmail.Name = "webLogoEmail"
        Me.webLogoEmail.Size = New System.Drawing.Size(539, 271)
        Me.webLogoEmail.TabIndex = 24
        '
        'txtLogoEmail
        '
        Me.txtLogoEmail.Location = New System.Drawing.Point(170, 292)
        Me.txtLogoEmail.Name = "txtLogoEmail"
        Me.txtLogoEmail.Size = New System.Drawing.Size(282, 20)
        Me.txtLogoEmail.TabIndex = 22
        Me.txtLogoEmail.Visible = False
        '
        'optSmtpCorretora
        '
        Me.optSmtpCorretora.AutoSize = True
        Me.optSmtpCorretora.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSmtpCorretora.Location = New System.Drawing.Point(5, 14)
        Me.optSmtpCorretora.Name = "optSmtpCorretora"
        Me.optSmtpCorretora.Size = New System.Drawing.Size(165, 17)
        Me.optSmtpCorretora.TabIndex = 1
        Me.optSmtpCorretora.TabStop = True
        Me.optSmtpCorretora.Text = "Utilizar meu Servidor de Email"
        Me.optSmtpCorretora.UseVisualStyleBackColor = True
        '
        'optSmtpVelmerex
        '
        Me.optSmtpVelmerex.AutoSize = True
        Me.optSmtpVelmerex.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSmtpVelmerex.Location = New System.Drawing.Point(194, 14)
        Me.optSmtpVelmerex.Name = "optSmtpVelmerex"
        Me.optSmtpVelmerex.Size = New System.Drawing.Size(355, 17)
        Me.optSmtpVelmerex.TabIndex = 0
        Me.optSmtpVelmerex.TabStop = True
        Me.optSmtpVelmerex.Text = "Não tenho Servidor de Email. Não vou utilizar comunicados por email."
        Me.optSmtpVelmerex.UseVisualStyleBackColor = True
        '
        'chkConfirmacao
        '
        Me.chkConfirmacao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkConfirmacao.Location = New System.Drawing.Point(17, 7)
        Me.chkConfirmacao.Name = "chkConfirmacao"
        Me.chkConfirmacao.Size = New System.Drawing.Size(395, 20)
        Me.chkConfirmacao.TabIndex = 39
        Me.chkConfirmacao.Text = "Solicitar confirmação de recebimento das mensagem enviadas"
        Me.chkConfirmacao.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(12, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(185, 13)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "Conta de Email para envio das cópias"
        '
        'chkCopiaEmail
        '
        Me.chkCopiaEmail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCopiaEmail.Location = New System.Drawing.Point(17, 27)
        Me.chkCopiaEmail.Name = "chkCopiaEmail"
        Me.chkCopiaEmail.Size = New System.Drawing.Size(529, 35)
        Me.chkCopiaEmail.TabIndex = 40
        Me.chkCopiaEmail.Text = "Desejo enviar cópia de todas as comunicações feitas por email para uma conta de m" & _
            "inha escolha. Será enviado com ""Cópia Oculta""."
        Me.chkCopiaEmail.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(399, 63)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 13)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Senha da Conta"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(17, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 13)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Usuário da Conta"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 13)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Seu servidor de SMTP"
        '
        'ofdLogoI
        '
        Me.ofdLogoI.FileName = "OpenFileDialog1"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(68, 492)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 62
        Me.pctHelp.TabStop = False
        '
        'tabPreferencias
        '
        Me.tabPreferencias.Location = New System.Drawing.Point(7, 7)
        Me.tabPreferencias.Name = "tabPreferencias"
        Me.tabPreferencias.SelectedTabPage = Me.XtraTabPage1
        Me.tabPreferencias.Size = New System.Drawing.Size(575, 453)
        Me.tabPreferencias.TabIndex = 63
        Me.tabPreferencias.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.txtEmail)
        Me.XtraTabPage1.Controls.Add(Me.txtWebsite)
        Me.XtraTabPage1.Controls.Add(Me.txtFax)
        Me.XtraTabPage1.Controls.Add(Me.txtFOne)
        Me.XtraTabPage1.Controls.Add(Me.txtCEP)
        Me.XtraTabPage1.Controls.Add(Me.txtEstado)
        Me.XtraTabPage1.Controls.Add(Me.txtCidade)
        Me.XtraTabPage1.Controls.Add(Me.txtBairro)
        Me.XtraTabPage1.Controls.Add(Me.txtEndereco)
        Me.XtraTabPage1.Controls.Add(Me.txtNome)
        Me.XtraTabPage1.Controls.Add(Me.Label4)
        Me.XtraTabPage1.Controls.Add(Me.Label10)
        Me.XtraTabPage1.Controls.Add(Me.Label1)
        Me.XtraTabPage1.Controls.Add(Me.Label9)
        Me.XtraTabPage1.Controls.Add(Me.Label2)
        Me.XtraTabPage1.Controls.Add(Me.Label8)
        Me.XtraTabPage1.Controls.Add(Me.Label3)
        Me.XtraTabPage1.Controls.Add(Me.Label7)
        Me.XtraTabPage1.Controls.Add(Me.Label5)
        Me.XtraTabPage1.Controls.Add(Me.Label6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(566, 422)
        Me.XtraTabPage1.Text = "Dados da Corretora"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblRegistro)
        Me.GroupControl1.Location = New System.Drawing.Point(17, 306)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(531, 100)
        Me.GroupControl1.TabIndex = 67
        Me.GroupControl1.Text = "Número de Registro"
        '
        'txtEmail
        '
        Me.txtEmail.EnterMoveNextControl = True
        Me.txtEmail.Location = New System.Drawing.Point(17, 271)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEmail.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEmail.Properties.MaxLength = 50
        Me.txtEmail.Size = New System.Drawing.Size(531, 20)
        Me.txtEmail.TabIndex = 9
        '
        'txtWebsite
        '
        Me.txtWebsite.EnterMoveNextControl = True
        Me.txtWebsite.Location = New System.Drawing.Point(17, 231)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtWebsite.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtWebsite.Properties.MaxLength = 50
        Me.txtWebsite.Size = New System.Drawing.Size(531, 20)
        Me.txtWebsite.TabIndex = 8
        '
        'txtFax
        '
        Me.txtFax.EnterMoveNextControl = True
        Me.txtFax.Location = New System.Drawing.Point(289, 191)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFax.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFax.Properties.MaxLength = 25
        Me.txtFax.Size = New System.Drawing.Size(259, 20)
        Me.txtFax.TabIndex = 7
        '
        'txtFOne
        '
        Me.txtFOne.EnterMoveNextControl = True
        Me.txtFOne.Location = New System.Drawing.Point(16, 191)
        Me.txtFOne.Name = "txtFOne"
        Me.txtFOne.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFOne.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFOne.Properties.MaxLength = 25
        Me.txtFOne.Size = New System.Drawing.Size(267, 20)
        Me.txtFOne.TabIndex = 6
        '
        'txtCEP
        '
        Me.txtCEP.EnterMoveNextControl = True
        Me.txtCEP.Location = New System.Drawing.Point(485, 152)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCEP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCEP.Properties.MaxLength = 9
        Me.txtCEP.Size = New System.Drawing.Size(63, 20)
        Me.txtCEP.TabIndex = 5
        '
        'txtEstado
        '
        Me.txtEstado.EnterMoveNextControl = True
        Me.txtEstado.Location = New System.Drawing.Point(450, 152)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEstado.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEstado.Properties.MaxLength = 2
        Me.txtEstado.Size = New System.Drawing.Size(29, 20)
        Me.txtEstado.TabIndex = 4
        '
        'txtCidade
        '
        Me.txtCidade.EnterMoveNextControl = True
        Me.txtCidade.Location = New System.Drawing.Point(16, 152)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCidade.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCidade.Properties.MaxLength = 30
        Me.txtCidade.Size = New System.Drawing.Size(428, 20)
        Me.txtCidade.TabIndex = 3
        '
        'txtBairro
        '
        Me.txtBairro.EnterMoveNextControl = True
        Me.txtBairro.Location = New System.Drawing.Point(16, 112)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtBairro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBairro.Properties.MaxLength = 30
        Me.txtBairro.Size = New System.Drawing.Size(532, 20)
        Me.txtBairro.TabIndex = 2
        '
        'txtEndereco
        '
        Me.txtEndereco.EnterMoveNextControl = True
        Me.txtEndereco.Location = New System.Drawing.Point(16, 72)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEndereco.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEndereco.Properties.MaxLength = 50
        Me.txtEndereco.Size = New System.Drawing.Size(532, 20)
        Me.txtEndereco.TabIndex = 1
        '
        'txtNome
        '
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(16, 32)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNome.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNome.Properties.MaxLength = 50
        Me.txtNome.Size = New System.Drawing.Size(532, 20)
        Me.txtNome.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(566, 422)
        Me.XtraTabPage2.Text = "Geral"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ParametrosopcoesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(566, 422)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'ParametrosopcoesBindingSource
        '
        Me.ParametrosopcoesBindingSource.DataMember = "parametros_opcoes"
        Me.ParametrosopcoesBindingSource.DataSource = Me.DsetOutros
        '
        'DsetOutros
        '
        Me.DsetOutros.DataSetName = "dsetOutros"
        Me.DsetOutros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colok, Me.coldescricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView1.OptionsFilter.AllowMRUFilterList = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colok
        '
        Me.colok.AppearanceCell.Options.UseTextOptions = True
        Me.colok.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colok.AppearanceHeader.Options.UseTextOptions = True
        Me.colok.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colok.Caption = "Sim"
        Me.colok.FieldName = "ok"
        Me.colok.Name = "colok"
        Me.colok.OptionsFilter.AllowAutoFilter = False
        Me.colok.OptionsFilter.AllowFilter = False
        Me.colok.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.colok.Visible = True
        Me.colok.VisibleIndex = 0
        Me.colok.Width = 42
        '
        'coldescricao
        '
        Me.coldescricao.AppearanceCell.Options.UseTextOptions = True
        Me.coldescricao.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 496
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.optLogoEnvelope)
        Me.XtraTabPage3.Controls.Add(Me.optSemLogoEnvelope)
        Me.XtraTabPage3.Controls.Add(Me.fraLogoI)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(566, 422)
        Me.XtraTabPage3.Text = "Logotipo Impressos"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.optLogoEmail)
        Me.XtraTabPage4.Controls.Add(Me.optSemLogoEmail)
        Me.XtraTabPage4.Controls.Add(Me.fraLogoEmail)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(566, 422)
        Me.XtraTabPage4.Text = "Logotipo Email"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.fraGmail)
        Me.XtraTabPage5.Controls.Add(Me.fraProvedor)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(566, 422)
        Me.XtraTabPage5.Text = "Servidor de Email"
        '
        'fraGmail
        '
        Me.fraGmail.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraGmail.AppearanceCaption.Options.UseFont = True
        Me.fraGmail.Controls.Add(Me.LabelControl1)
        Me.fraGmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGmail.Location = New System.Drawing.Point(0, 41)
        Me.fraGmail.Name = "fraGmail"
        Me.fraGmail.Size = New System.Drawing.Size(566, 381)
        Me.fraGmail.TabIndex = 53
        Me.fraGmail.Text = "Crie uma conta gratuita"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(10, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(548, 308)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = resources.GetString("LabelControl1.Text")
        '
        'fraProvedor
        '
        Me.fraProvedor.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProvedor.AppearanceCaption.Options.UseFont = True
        Me.fraProvedor.Controls.Add(Me.GroupControl2)
        Me.fraProvedor.Controls.Add(Me.PanelControl2)
        Me.fraProvedor.Controls.Add(Me.txtPorta)
        Me.fraProvedor.Controls.Add(Me.txtSenha)
        Me.fraProvedor.Controls.Add(Me.txtUsuario)
        Me.fraProvedor.Controls.Add(Me.txtSMTP)
        Me.fraProvedor.Controls.Add(Me.Label20)
        Me.fraProvedor.Controls.Add(Me.Label19)
        Me.fraProvedor.Controls.Add(Me.Label13)
        Me.fraProvedor.Controls.Add(Me.chkSSL)
        Me.fraProvedor.Controls.Add(Me.Label14)
        Me.fraProvedor.Controls.Add(Me.Label15)
        Me.fraProvedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraProvedor.Location = New System.Drawing.Point(0, 41)
        Me.fraProvedor.Name = "fraProvedor"
        Me.fraProvedor.Size = New System.Drawing.Size(566, 381)
        Me.fraProvedor.TabIndex = 52
        Me.fraProvedor.Text = "Configurações do Servidor de Email"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtRemeteTeste)
        Me.GroupControl2.Controls.Add(Me.Label12)
        Me.GroupControl2.Controls.Add(Me.txtTeste)
        Me.GroupControl2.Controls.Add(Me.Label11)
        Me.GroupControl2.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl2.Location = New System.Drawing.Point(2, 269)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(562, 110)
        Me.GroupControl2.TabIndex = 55
        Me.GroupControl2.Text = "Teste de SMTP"
        '
        'txtRemeteTeste
        '
        Me.txtRemeteTeste.EnterMoveNextControl = True
        Me.txtRemeteTeste.Location = New System.Drawing.Point(8, 46)
        Me.txtRemeteTeste.Name = "txtRemeteTeste"
        Me.txtRemeteTeste.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtRemeteTeste.Properties.Appearance.Options.UseForeColor = True
        Me.txtRemeteTeste.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtRemeteTeste.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRemeteTeste.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtRemeteTeste.Properties.MaxLength = 50
        Me.txtRemeteTeste.Size = New System.Drawing.Size(422, 20)
        Me.txtRemeteTeste.TabIndex = 57
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 13)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "Remetente do Teste"
        '
        'txtTeste
        '
        Me.txtTeste.EnterMoveNextControl = True
        Me.txtTeste.Location = New System.Drawing.Point(8, 85)
        Me.txtTeste.Name = "txtTeste"
        Me.txtTeste.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtTeste.Properties.Appearance.Options.UseForeColor = True
        Me.txtTeste.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtTeste.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTeste.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtTeste.Properties.MaxLength = 50
        Me.txtTeste.Size = New System.Drawing.Size(422, 20)
        Me.txtTeste.TabIndex = 58
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "Destinatário do Teste"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = My.Resources.Resources.Envelope32Azul
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(437, 62)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(120, 43)
        Me.SimpleButton1.TabIndex = 59
        Me.SimpleButton1.Text = "Testar SMTP"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.fraCopia)
        Me.PanelControl2.Controls.Add(Me.chkCopiaEmail)
        Me.PanelControl2.Controls.Add(Me.chkConfirmacao)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 155)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(560, 113)
        Me.PanelControl2.TabIndex = 53
        '
        'fraCopia
        '
        Me.fraCopia.Controls.Add(Me.txtCopiaEmail)
        Me.fraCopia.Controls.Add(Me.Label16)
        Me.fraCopia.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.fraCopia.Location = New System.Drawing.Point(2, 64)
        Me.fraCopia.Name = "fraCopia"
        Me.fraCopia.Size = New System.Drawing.Size(556, 47)
        Me.fraCopia.TabIndex = 14
        '
        'txtCopiaEmail
        '
        Me.txtCopiaEmail.EnterMoveNextControl = True
        Me.txtCopiaEmail.Location = New System.Drawing.Point(14, 20)
        Me.txtCopiaEmail.Name = "txtCopiaEmail"
        Me.txtCopiaEmail.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCopiaEmail.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCopiaEmail.Properties.MaxLength = 50
        Me.txtCopiaEmail.Size = New System.Drawing.Size(529, 20)
        Me.txtCopiaEmail.TabIndex = 15
        '
        'txtPorta
        '
        Me.txtPorta.EnterMoveNextControl = True
        Me.txtPorta.Location = New System.Drawing.Point(402, 116)
        Me.txtPorta.Name = "txtPorta"
        Me.txtPorta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPorta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorta.Properties.Mask.EditMask = "99999"
        Me.txtPorta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtPorta.Properties.Mask.SaveLiteral = False
        Me.txtPorta.Properties.MaxLength = 5
        Me.txtPorta.Size = New System.Drawing.Size(147, 20)
        Me.txtPorta.TabIndex = 13
        '
        'txtSenha
        '
        Me.txtSenha.EnterMoveNextControl = True
        Me.txtSenha.Location = New System.Drawing.Point(402, 78)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtSenha.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSenha.Properties.MaxLength = 50
        Me.txtSenha.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSenha.Size = New System.Drawing.Size(147, 20)
        Me.txtSenha.TabIndex = 12
        '
        'txtUsuario
        '
        Me.txtUsuario.EnterMoveNextControl = True
        Me.txtUsuario.Location = New System.Drawing.Point(19, 78)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtUsuario.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUsuario.Properties.MaxLength = 50
        Me.txtUsuario.Size = New System.Drawing.Size(370, 20)
        Me.txtUsuario.TabIndex = 11
        '
        'txtSMTP
        '
        Me.txtSMTP.EnterMoveNextControl = True
        Me.txtSMTP.Location = New System.Drawing.Point(19, 41)
        Me.txtSMTP.Name = "txtSMTP"
        Me.txtSMTP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtSMTP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSMTP.Properties.MaxLength = 50
        Me.txtSMTP.Size = New System.Drawing.Size(530, 20)
        Me.txtSMTP.TabIndex = 10
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(402, 140)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 12)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "Porta padrão: 25"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(399, 100)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "Porta"
        '
        'chkSSL
        '
        Me.chkSSL.AutoSize = True
        Me.chkSSL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSSL.Location = New System.Drawing.Point(20, 119)
        Me.chkSSL.Name = "chkSSL"
        Me.chkSSL.Size = New System.Drawing.Size(291, 17)
        Me.chkSSL.TabIndex = 49
        Me.chkSSL.Text = "Meu provedor requer uma conexão de segurança (SSL)"
        Me.chkSSL.UseVisualStyleBackColor = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.optSmtpVelmerex)
        Me.PanelControl1.Controls.Add(Me.optSmtpCorretora)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(566, 41)
        Me.PanelControl1.TabIndex = 51
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(566, 422)
        Me.XtraTabPage6.Text = "Cadastro de CEP"
        '
        'cmdVerificaCEP
        '
        Me.cmdVerificaCEP.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdVerificaCEP.Image = My.Resources.Resources.Busca32
        Me.cmdVerificaCEP.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVerificaCEP.Location = New System.Drawing.Point(2, 2)
        Me.cmdVerificaCEP.Name = "cmdVerificaCEP"
        Me.cmdVerificaCEP.Size = New System.Drawing.Size(124, 57)
        Me.cmdVerificaCEP.TabIndex = 12
        Me.cmdVerificaCEP.Text = "Verificar CEP Online"
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Image = My.Resources.Resources.Floppy
        Me.cmdSalvar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSalvar.Location = New System.Drawing.Point(7, 464)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(55, 60)
        Me.cmdSalvar.TabIndex = 11
        Me.cmdSalvar.Text = "Salvar"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(525, 464)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 12
        Me.cmdVoltar.Text = "Voltar"
        '
        'Parametros_opcoesTableAdapter
        '
        Me.Parametros_opcoesTableAdapter.ClearBeforeFill = True
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.optOffline)
        Me.PanelControl3.Controls.Add(Me.cmdVerificaCEP)
        Me.PanelControl3.Controls.Add(Me.optOnline)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(566, 61)
        Me.PanelControl3.TabIndex = 13
        '
        'optOnline
        '
        Me.optOnline.AutoSize = True
        Me.optOnline.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOnline.Location = New System.Drawing.Point(151, 7)
        Me.optOnline.Name = "optOnline"
        Me.optOnline.Size = New System.Drawing.Size(216, 23)
        Me.optOnline.TabIndex = 0
        Me.optOnline.TabStop = True
        Me.optOnline.Text = "Utilizar base de CEP online"
        Me.optOnline.UseVisualStyleBackColor = True
        '
        'optOffline
        '
        Me.optOffline.AutoSize = True
        Me.optOffline.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOffline.Location = New System.Drawing.Point(151, 31)
        Me.optOffline.Name = "optOffline"
        Me.optOffline.Size = New System.Drawing.Size(205, 23)
        Me.optOffline.TabIndex = 1
        Me.optOffline.TabStop = True
        Me.optOffline.Text = "Utilizar base de CEP local"
        Me.optOffline.UseVisualStyleBackColor = True
        '
        'frmPreferencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(589, 530)
        Me.Controls.Add(Me.cmdSalvar)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.tabPreferencias)
        Me.Controls.Add(Me.pctHelp)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPreferencias"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferências"
        Me.fraLogoI.ResumeLayout(False)
        Me.fraLogoI.PerformLayout()
        Me.fraLogoEmail.ResumeLayout(False)
        Me.fraLogoEmail.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabPreferencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPreferencias.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFOne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCEP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBairro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndereco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametrosopcoesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.fraGmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGmail.ResumeLayout(False)
        CType(Me.fraProvedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraProvedor.ResumeLayout(False)
        Me.fraProvedor.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtRemeteTeste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.fraCopia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCopia.ResumeLayout(False)
        Me.fraCopia.PerformLayout()
        CType(Me.txtCopiaEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMTP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblRegistro As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents chkCopiaEmail As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ofdLogoI As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtArqI As System.Windows.Forms.TextBox
    Friend WithEvents webLogoi As System.Windows.Forms.WebBrowser
    Friend WithEvents fraLogoI As System.Windows.Forms.GroupBox
    Friend WithEvents optLogoEmail As System.Windows.Forms.RadioButton
    Friend WithEvents optSemLogoEmail As System.Windows.Forms.RadioButton
    Friend WithEvents fraLogoEmail As System.Windows.Forms.GroupBox
    Friend WithEvents webLogoEmail As System.Windows.Forms.WebBrowser
    Friend WithEvents txtLogoEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents chkConfirmacao As System.Windows.Forms.CheckBox
    Friend WithEvents optLogoEnvelope As System.Windows.Forms.RadioButton
    Friend WithEvents optSemLogoEnvelope As System.Windows.Forms.RadioButton
    Friend WithEvents optSmtpCorretora As System.Windows.Forms.RadioButton
    Friend WithEvents optSmtpVelmerex As System.Windows.Forms.RadioButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tabPreferencias As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBuscaLogoI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdLogoEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents chkSSL As System.Windows.Forms.CheckBox
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtWebsite As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFOne As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCEP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEstado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCidade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBairro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEndereco As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCopiaEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSenha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUsuario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSMTP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPorta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DsetOutros As CydeVel.dsetOutros
    Friend WithEvents ParametrosopcoesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Parametros_opcoesTableAdapter As CydeVel.dsetOutrosTableAdapters.parametros_opcoesTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTeste As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraProvedor As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraCopia As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraGmail As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRemeteTeste As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdVerificaCEP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents optOffline As System.Windows.Forms.RadioButton
    Friend WithEvents optOnline As System.Windows.Forms.RadioButton
End Class
