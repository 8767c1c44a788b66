<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArqDigitalEmail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmArqDigitalEmail))
        Me.pnlColuna2 = New System.Windows.Forms.Panel
        Me.pnlColuna1 = New System.Windows.Forms.Panel
        Me.pnlLinha3 = New System.Windows.Forms.Panel
        Me.pnlLinha2 = New System.Windows.Forms.Panel
        Me.pnlLinha1 = New System.Windows.Forms.Panel
        Me.pnlTit = New System.Windows.Forms.Panel
        Me.lblTit = New System.Windows.Forms.Label
        Me.pnlDes = New System.Windows.Forms.Panel
        Me.lblDes = New System.Windows.Forms.Label
        Me.chkLeitura = New System.Windows.Forms.CheckBox
        Me.chkAssinatura = New System.Windows.Forms.CheckBox
        Me.chkLogo = New System.Windows.Forms.CheckBox
        Me.optCorretora = New System.Windows.Forms.RadioButton
        Me.optProdutor = New System.Windows.Forms.RadioButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdEnviar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancelar = New DevExpress.XtraEditors.SimpleButton
        Me.lblAviso1 = New System.Windows.Forms.Label
        Me.lblAviso2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.pnlAguarde = New System.Windows.Forms.Panel
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtDE = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.txtPara = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.txtCopia = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.txtAssunto = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.txtTexto = New DevExpress.XtraEditors.MemoEdit
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.CartascoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.Cartas_coresTableAdapter = New CydeVel.dsetApoioTableAdapters.cartas_coresTableAdapter
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.EmailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDigital = New CydeVel.dsDigital
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colanexar = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.coltipodoc = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.pnlTit.SuspendLayout()
        Me.pnlDes.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAguarde.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtDE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtPara.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtCopia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtAssunto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtTexto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CartascoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDigital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlColuna2
        '
        Me.pnlColuna2.BackColor = System.Drawing.Color.Black
        Me.pnlColuna2.Location = New System.Drawing.Point(306, 23)
        Me.pnlColuna2.Name = "pnlColuna2"
        Me.pnlColuna2.Size = New System.Drawing.Size(2, 44)
        Me.pnlColuna2.TabIndex = 41
        '
        'pnlColuna1
        '
        Me.pnlColuna1.BackColor = System.Drawing.Color.Black
        Me.pnlColuna1.Location = New System.Drawing.Point(231, 23)
        Me.pnlColuna1.Name = "pnlColuna1"
        Me.pnlColuna1.Size = New System.Drawing.Size(2, 44)
        Me.pnlColuna1.TabIndex = 40
        '
        'pnlLinha3
        '
        Me.pnlLinha3.BackColor = System.Drawing.Color.Black
        Me.pnlLinha3.Location = New System.Drawing.Point(232, 65)
        Me.pnlLinha3.Name = "pnlLinha3"
        Me.pnlLinha3.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha3.TabIndex = 39
        '
        'pnlLinha2
        '
        Me.pnlLinha2.BackColor = System.Drawing.Color.Black
        Me.pnlLinha2.Location = New System.Drawing.Point(232, 44)
        Me.pnlLinha2.Name = "pnlLinha2"
        Me.pnlLinha2.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha2.TabIndex = 38
        '
        'pnlLinha1
        '
        Me.pnlLinha1.BackColor = System.Drawing.Color.Black
        Me.pnlLinha1.Location = New System.Drawing.Point(232, 23)
        Me.pnlLinha1.Name = "pnlLinha1"
        Me.pnlLinha1.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha1.TabIndex = 37
        '
        'pnlTit
        '
        Me.pnlTit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlTit.Controls.Add(Me.lblTit)
        Me.pnlTit.Location = New System.Drawing.Point(232, 25)
        Me.pnlTit.Name = "pnlTit"
        Me.pnlTit.Size = New System.Drawing.Size(75, 20)
        Me.pnlTit.TabIndex = 36
        '
        'lblTit
        '
        Me.lblTit.AutoSize = True
        Me.lblTit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTit.Location = New System.Drawing.Point(7, 3)
        Me.lblTit.Name = "lblTit"
        Me.lblTit.Size = New System.Drawing.Size(51, 14)
        Me.lblTit.TabIndex = 35
        Me.lblTit.Text = "CLIENTE"
        '
        'pnlDes
        '
        Me.pnlDes.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlDes.Controls.Add(Me.lblDes)
        Me.pnlDes.Location = New System.Drawing.Point(232, 45)
        Me.pnlDes.Name = "pnlDes"
        Me.pnlDes.Size = New System.Drawing.Size(75, 21)
        Me.pnlDes.TabIndex = 37
        '
        'lblDes
        '
        Me.lblDes.AutoSize = True
        Me.lblDes.Location = New System.Drawing.Point(7, 3)
        Me.lblDes.Name = "lblDes"
        Me.lblDes.Size = New System.Drawing.Size(42, 14)
        Me.lblDes.TabIndex = 35
        Me.lblDes.Text = "CARTA"
        '
        'chkLeitura
        '
        Me.chkLeitura.Checked = True
        Me.chkLeitura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLeitura.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLeitura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLeitura.Location = New System.Drawing.Point(177, 30)
        Me.chkLeitura.Name = "chkLeitura"
        Me.chkLeitura.Size = New System.Drawing.Size(120, 15)
        Me.chkLeitura.TabIndex = 43
        Me.chkLeitura.Text = "Confirmação de leitura"
        Me.chkLeitura.UseVisualStyleBackColor = True
        '
        'chkAssinatura
        '
        Me.chkAssinatura.Checked = True
        Me.chkAssinatura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAssinatura.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssinatura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAssinatura.Location = New System.Drawing.Point(5, 49)
        Me.chkAssinatura.Name = "chkAssinatura"
        Me.chkAssinatura.Size = New System.Drawing.Size(120, 15)
        Me.chkAssinatura.TabIndex = 45
        Me.chkAssinatura.Text = "Exibir assinatura"
        Me.chkAssinatura.UseVisualStyleBackColor = True
        '
        'chkLogo
        '
        Me.chkLogo.Checked = True
        Me.chkLogo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogo.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLogo.Location = New System.Drawing.Point(5, 30)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.Size = New System.Drawing.Size(120, 15)
        Me.chkLogo.TabIndex = 42
        Me.chkLogo.Text = "Exibir logotipo"
        Me.chkLogo.UseVisualStyleBackColor = True
        '
        'optCorretora
        '
        Me.optCorretora.AutoSize = True
        Me.optCorretora.Checked = True
        Me.optCorretora.Location = New System.Drawing.Point(5, 23)
        Me.optCorretora.Name = "optCorretora"
        Me.optCorretora.Size = New System.Drawing.Size(71, 18)
        Me.optCorretora.TabIndex = 1
        Me.optCorretora.TabStop = True
        Me.optCorretora.Text = "Corretora"
        Me.optCorretora.UseVisualStyleBackColor = True
        '
        'optProdutor
        '
        Me.optProdutor.AutoSize = True
        Me.optProdutor.Location = New System.Drawing.Point(82, 23)
        Me.optProdutor.Name = "optProdutor"
        Me.optProdutor.Size = New System.Drawing.Size(66, 18)
        Me.optProdutor.TabIndex = 2
        Me.optProdutor.Text = "Produtor"
        Me.optProdutor.UseVisualStyleBackColor = True
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 32)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 128
        Me.pctHelp.TabStop = False
        '
        'cmdEnviar
        '
        Me.cmdEnviar.Image = My.Resources.Resources.Arroba32
        Me.cmdEnviar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEnviar.Location = New System.Drawing.Point(5, 4)
        Me.cmdEnviar.Name = "cmdEnviar"
        Me.cmdEnviar.Size = New System.Drawing.Size(55, 60)
        Me.cmdEnviar.TabIndex = 14
        Me.cmdEnviar.Text = "Enviar"
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Image = My.Resources.Resources.Voltar
        Me.cmdCancelar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancelar.Location = New System.Drawing.Point(707, 4)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancelar.TabIndex = 130
        Me.cmdCancelar.Text = "Voltar"
        '
        'lblAviso1
        '
        Me.lblAviso1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAviso1.BackColor = System.Drawing.Color.Transparent
        Me.lblAviso1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso1.ForeColor = System.Drawing.Color.Yellow
        Me.lblAviso1.Location = New System.Drawing.Point(16, 106)
        Me.lblAviso1.Name = "lblAviso1"
        Me.lblAviso1.Size = New System.Drawing.Size(757, 32)
        Me.lblAviso1.TabIndex = 0
        Me.lblAviso1.Text = "Aguarde..."
        Me.lblAviso1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAviso2
        '
        Me.lblAviso2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAviso2.BackColor = System.Drawing.Color.Transparent
        Me.lblAviso2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso2.ForeColor = System.Drawing.Color.White
        Me.lblAviso2.Location = New System.Drawing.Point(12, 162)
        Me.lblAviso2.Name = "lblAviso2"
        Me.lblAviso2.Size = New System.Drawing.Size(757, 35)
        Me.lblAviso2.TabIndex = 1
        Me.lblAviso2.Text = "O envio dos anexos poderá demorar dependendo do tamanho do arquivo anexado. Após o" & _
            " envio está tela de aviso será fechada."
        Me.lblAviso2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 207)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(757, 54)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(12, 266)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(757, 49)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAguarde
        '
        Me.pnlAguarde.BackColor = System.Drawing.Color.Transparent
        Me.pnlAguarde.BackgroundImage = My.Resources.Resources.FundoLogin
        Me.pnlAguarde.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlAguarde.Controls.Add(Me.Label8)
        Me.pnlAguarde.Controls.Add(Me.Label7)
        Me.pnlAguarde.Controls.Add(Me.lblAviso2)
        Me.pnlAguarde.Controls.Add(Me.lblAviso1)
        Me.pnlAguarde.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlAguarde.Location = New System.Drawing.Point(0, 0)
        Me.pnlAguarde.Name = "pnlAguarde"
        Me.pnlAguarde.Size = New System.Drawing.Size(767, 1)
        Me.pnlAguarde.TabIndex = 129
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtDE)
        Me.GroupControl1.Controls.Add(Me.optCorretora)
        Me.GroupControl1.Controls.Add(Me.optProdutor)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(321, 71)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "DE"
        '
        'txtDE
        '
        Me.txtDE.EnterMoveNextControl = True
        Me.txtDE.Location = New System.Drawing.Point(5, 47)
        Me.txtDE.Name = "txtDE"
        Me.txtDE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDE.Properties.MaxLength = 100
        Me.txtDE.Size = New System.Drawing.Size(312, 20)
        Me.txtDE.TabIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtPara)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 73)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(321, 43)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "PARA"
        '
        'txtPara
        '
        Me.txtPara.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPara.EnterMoveNextControl = True
        Me.txtPara.Location = New System.Drawing.Point(2, 20)
        Me.txtPara.Name = "txtPara"
        Me.txtPara.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPara.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPara.Properties.MaxLength = 100
        Me.txtPara.Size = New System.Drawing.Size(317, 20)
        Me.txtPara.TabIndex = 4
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.txtCopia)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 116)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(321, 43)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "COM CÓPIA"
        '
        'txtCopia
        '
        Me.txtCopia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCopia.EnterMoveNextControl = True
        Me.txtCopia.Location = New System.Drawing.Point(2, 20)
        Me.txtCopia.Name = "txtCopia"
        Me.txtCopia.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCopia.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCopia.Properties.MaxLength = 100
        Me.txtCopia.Size = New System.Drawing.Size(317, 20)
        Me.txtCopia.TabIndex = 6
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.txtAssunto)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 159)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(321, 44)
        Me.GroupControl4.TabIndex = 7
        Me.GroupControl4.Text = "ASSUNTO"
        '
        'txtAssunto
        '
        Me.txtAssunto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAssunto.EnterMoveNextControl = True
        Me.txtAssunto.Location = New System.Drawing.Point(2, 20)
        Me.txtAssunto.Name = "txtAssunto"
        Me.txtAssunto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAssunto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAssunto.Properties.MaxLength = 100
        Me.txtAssunto.Size = New System.Drawing.Size(317, 20)
        Me.txtAssunto.TabIndex = 8
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.txtTexto)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(2, 203)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(321, 114)
        Me.GroupControl5.TabIndex = 9
        Me.GroupControl5.Text = "TEXTO"
        '
        'txtTexto
        '
        Me.txtTexto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTexto.EditValue = ""
        Me.txtTexto.Location = New System.Drawing.Point(2, 20)
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtTexto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTexto.Properties.MaxLength = 500
        Me.txtTexto.Size = New System.Drawing.Size(317, 92)
        Me.txtTexto.TabIndex = 10
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl6.Controls.Add(Me.pnlColuna2)
        Me.GroupControl6.Controls.Add(Me.pnlColuna1)
        Me.GroupControl6.Controls.Add(Me.pnlLinha3)
        Me.GroupControl6.Controls.Add(Me.pnlLinha1)
        Me.GroupControl6.Controls.Add(Me.pnlLinha2)
        Me.GroupControl6.Controls.Add(Me.pnlDes)
        Me.GroupControl6.Controls.Add(Me.pnlTit)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl6.Location = New System.Drawing.Point(2, 317)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(321, 73)
        Me.GroupControl6.TabIndex = 11
        Me.GroupControl6.Text = "CORES"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(5, 36)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Nome da Cor", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.CartascoresBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "codcor"
        Me.LookUpEdit1.Size = New System.Drawing.Size(220, 20)
        Me.LookUpEdit1.TabIndex = 12
        '
        'CartascoresBindingSource
        '
        Me.CartascoresBindingSource.DataMember = "cartas_cores"
        Me.CartascoresBindingSource.DataSource = Me.DsetApoio
        '
        'DsetApoio
        '
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.chkLeitura)
        Me.GroupControl7.Controls.Add(Me.chkLogo)
        Me.GroupControl7.Controls.Add(Me.chkAssinatura)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl7.Location = New System.Drawing.Point(2, 390)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(321, 72)
        Me.GroupControl7.TabIndex = 138
        Me.GroupControl7.Text = "CONFIGURAÇÕES"
        '
        'Cartas_coresTableAdapter
        '
        Me.Cartas_coresTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EmailBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 25)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(438, 437)
        Me.GridControl1.TabIndex = 139
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'EmailBindingSource
        '
        Me.EmailBindingSource.DataMember = "email"
        Me.EmailBindingSource.DataSource = Me.DsDigital
        '
        'DsDigital
        '
        Me.DsDigital.DataSetName = "dsDigital"
        Me.DsDigital.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colanexar, Me.coltipodoc, Me.coldescricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colanexar
        '
        Me.colanexar.AppearanceCell.Options.UseTextOptions = True
        Me.colanexar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colanexar.AppearanceHeader.Options.UseTextOptions = True
        Me.colanexar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colanexar.Caption = "Anexar"
        Me.colanexar.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colanexar.FieldName = "anexar"
        Me.colanexar.Name = "colanexar"
        Me.colanexar.OptionsFilter.AllowAutoFilter = False
        Me.colanexar.OptionsFilter.AllowFilter = False
        Me.colanexar.Visible = True
        Me.colanexar.VisibleIndex = 0
        Me.colanexar.Width = 65
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'coltipodoc
        '
        Me.coltipodoc.Caption = "Tipo de Documento"
        Me.coltipodoc.FieldName = "tipodoc"
        Me.coltipodoc.Name = "coltipodoc"
        Me.coltipodoc.OptionsColumn.AllowEdit = False
        Me.coltipodoc.OptionsColumn.AllowFocus = False
        Me.coltipodoc.OptionsFilter.AllowAutoFilter = False
        Me.coltipodoc.OptionsFilter.AllowFilter = False
        Me.coltipodoc.Visible = True
        Me.coltipodoc.VisibleIndex = 1
        Me.coltipodoc.Width = 169
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Observações"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 2
        Me.coldescricao.Width = 183
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 1)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(325, 464)
        Me.PanelControl1.TabIndex = 140
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdEnviar)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdCancelar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 465)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(767, 69)
        Me.PanelControl2.TabIndex = 13
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.GridControl1)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(325, 1)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(442, 464)
        Me.GroupControl8.TabIndex = 142
        Me.GroupControl8.Text = "Arquivos para Anexar"
        '
        'frmArqDigitalEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(767, 534)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.pnlAguarde)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(783, 572)
        Me.Name = "frmArqDigitalEmail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enviar Documento por Email"
        Me.pnlTit.ResumeLayout(False)
        Me.pnlTit.PerformLayout()
        Me.pnlDes.ResumeLayout(False)
        Me.pnlDes.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAguarde.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtDE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtPara.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtCopia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtAssunto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtTexto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CartascoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDigital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlColuna2 As System.Windows.Forms.Panel
    Friend WithEvents pnlColuna1 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha3 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha1 As System.Windows.Forms.Panel
    Friend WithEvents pnlTit As System.Windows.Forms.Panel
    Friend WithEvents lblTit As System.Windows.Forms.Label
    Friend WithEvents pnlDes As System.Windows.Forms.Panel
    Friend WithEvents lblDes As System.Windows.Forms.Label
    Friend WithEvents chkAssinatura As System.Windows.Forms.CheckBox
    Friend WithEvents chkLogo As System.Windows.Forms.CheckBox
    Friend WithEvents chkLeitura As System.Windows.Forms.CheckBox
    Friend WithEvents optCorretora As System.Windows.Forms.RadioButton
    Friend WithEvents optProdutor As System.Windows.Forms.RadioButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAviso1 As System.Windows.Forms.Label
    Friend WithEvents lblAviso2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pnlAguarde As System.Windows.Forms.Panel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPara As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCopia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAssunto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtTexto As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents CartascoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cartas_coresTableAdapter As CydeVel.dsetApoioTableAdapters.cartas_coresTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents EmailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDigital As CydeVel.dsDigital
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colanexar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents coltipodoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
End Class
