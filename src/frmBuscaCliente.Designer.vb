<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscaCliente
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
        Me.optCodigo = New System.Windows.Forms.RadioButton
        Me.optRamo = New System.Windows.Forms.RadioButton
        Me.optProposta = New System.Windows.Forms.RadioButton
        Me.optPlaca = New System.Windows.Forms.RadioButton
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.optNome = New System.Windows.Forms.RadioButton
        Me.optDescricao = New System.Windows.Forms.RadioButton
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.optProdutor = New System.Windows.Forms.RadioButton
        Me.optObs = New System.Windows.Forms.RadioButton
        Me.optRe = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.optPessoas = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.optPessoa = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.optJuridicas = New System.Windows.Forms.RadioButton
        Me.optFisicas = New System.Windows.Forms.RadioButton
        Me.optCPFCNPJ = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.optFone = New System.Windows.Forms.RadioButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.optExtraCliente = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.optExtraCapa = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.optExtraItem = New System.Windows.Forms.RadioButton
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.dteExtraCliente = New DevExpress.XtraEditors.DateEdit
        Me.dteExtraCapa = New DevExpress.XtraEditors.DateEdit
        Me.dteExtraItem = New DevExpress.XtraEditors.DateEdit
        Me.cmbConteudoCliente = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbConteudoCapa = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbConteudoItem = New DevExpress.XtraEditors.ComboBoxEdit
        Me.optPasta = New System.Windows.Forms.RadioButton
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtNome = New DevExpress.XtraEditors.TextEdit
        Me.txtDescricao = New DevExpress.XtraEditors.TextEdit
        Me.txtAnoFab = New DevExpress.XtraEditors.TextEdit
        Me.txtAnoMod = New DevExpress.XtraEditors.TextEdit
        Me.txtRE = New DevExpress.XtraEditors.TextEdit
        Me.txtPessoas = New DevExpress.XtraEditors.TextEdit
        Me.txtProposta = New DevExpress.XtraEditors.TextEdit
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.txtObs = New DevExpress.XtraEditors.TextEdit
        Me.txtCPFCNPJ = New DevExpress.XtraEditors.TextEdit
        Me.txtFone = New DevExpress.XtraEditors.TextEdit
        Me.txtPasta = New DevExpress.XtraEditors.TextEdit
        Me.cmbProdutor = New DevExpress.XtraEditors.LookUpEdit
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.cmbRamo = New DevExpress.XtraEditors.LookUpEdit
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fraPessoa = New DevExpress.XtraEditors.PanelControl
        Me.RamosTableAdapter = New CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.mskPlaca = New DevExpress.XtraEditors.TextEdit
        Me.cmbExtraCliente = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbExtraCapa = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbExtraItem = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit
        Me.optEmail = New System.Windows.Forms.RadioButton
        Me.Panel19 = New System.Windows.Forms.Panel
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteExtraCliente.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteExtraCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteExtraCapa.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteExtraCapa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteExtraItem.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteExtraItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbConteudoCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbConteudoCapa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbConteudoItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnoFab.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnoMod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPessoas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProposta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCPFCNPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPessoa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPessoa.SuspendLayout()
        CType(Me.mskPlaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbExtraCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbExtraCapa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbExtraItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'optCodigo
        '
        Me.optCodigo.AutoSize = True
        Me.optCodigo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCodigo.Location = New System.Drawing.Point(12, 319)
        Me.optCodigo.Name = "optCodigo"
        Me.optCodigo.Size = New System.Drawing.Size(109, 17)
        Me.optCodigo.TabIndex = 7
        Me.optCodigo.TabStop = True
        Me.optCodigo.Text = "Código do Cliente"
        Me.optCodigo.UseVisualStyleBackColor = True
        '
        'optRamo
        '
        Me.optRamo.AutoSize = True
        Me.optRamo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRamo.Location = New System.Drawing.Point(12, 194)
        Me.optRamo.Name = "optRamo"
        Me.optRamo.Size = New System.Drawing.Size(52, 17)
        Me.optRamo.TabIndex = 3
        Me.optRamo.TabStop = True
        Me.optRamo.Text = "Ramo"
        Me.optRamo.UseVisualStyleBackColor = True
        '
        'optProposta
        '
        Me.optProposta.AutoSize = True
        Me.optProposta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProposta.Location = New System.Drawing.Point(12, 225)
        Me.optProposta.Name = "optProposta"
        Me.optProposta.Size = New System.Drawing.Size(150, 17)
        Me.optProposta.TabIndex = 4
        Me.optProposta.TabStop = True
        Me.optProposta.Text = "Proposta/Apólice/Endosso"
        Me.optProposta.UseVisualStyleBackColor = True
        '
        'optPlaca
        '
        Me.optPlaca.AutoSize = True
        Me.optPlaca.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPlaca.Location = New System.Drawing.Point(12, 256)
        Me.optPlaca.Name = "optPlaca"
        Me.optPlaca.Size = New System.Drawing.Size(50, 17)
        Me.optPlaca.TabIndex = 5
        Me.optPlaca.TabStop = True
        Me.optPlaca.Text = "Placa"
        Me.optPlaca.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.Location = New System.Drawing.Point(12, 248)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(404, 2)
        Me.Panel12.TabIndex = 16
        '
        'optNome
        '
        Me.optNome.AutoSize = True
        Me.optNome.Checked = True
        Me.optNome.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNome.Location = New System.Drawing.Point(12, 19)
        Me.optNome.Name = "optNome"
        Me.optNome.Size = New System.Drawing.Size(147, 17)
        Me.optNome.TabIndex = 1
        Me.optNome.TabStop = True
        Me.optNome.Text = "Parte do Nome do Cliente"
        Me.optNome.UseVisualStyleBackColor = True
        '
        'optDescricao
        '
        Me.optDescricao.AutoSize = True
        Me.optDescricao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDescricao.Location = New System.Drawing.Point(12, 51)
        Me.optDescricao.Name = "optDescricao"
        Me.optDescricao.Size = New System.Drawing.Size(110, 17)
        Me.optDescricao.TabIndex = 2
        Me.optDescricao.TabStop = True
        Me.optDescricao.Text = "Modelo do Veículo"
        Me.optDescricao.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Location = New System.Drawing.Point(12, 43)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(404, 2)
        Me.Panel9.TabIndex = 13
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.Location = New System.Drawing.Point(12, 113)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(404, 2)
        Me.Panel10.TabIndex = 14
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Silver
        Me.Panel11.Location = New System.Drawing.Point(12, 218)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(404, 2)
        Me.Panel11.TabIndex = 15
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Location = New System.Drawing.Point(12, 280)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(404, 2)
        Me.Panel13.TabIndex = 16
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Silver
        Me.Panel14.Location = New System.Drawing.Point(12, 343)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(404, 2)
        Me.Panel14.TabIndex = 17
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Silver
        Me.Panel15.Location = New System.Drawing.Point(12, 375)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(404, 2)
        Me.Panel15.TabIndex = 18
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Silver
        Me.Panel17.Location = New System.Drawing.Point(12, 11)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(404, 2)
        Me.Panel17.TabIndex = 20
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Silver
        Me.Panel18.Location = New System.Drawing.Point(12, 311)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(404, 2)
        Me.Panel18.TabIndex = 18
        '
        'optProdutor
        '
        Me.optProdutor.AutoSize = True
        Me.optProdutor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProdutor.Location = New System.Drawing.Point(12, 287)
        Me.optProdutor.Name = "optProdutor"
        Me.optProdutor.Size = New System.Drawing.Size(67, 17)
        Me.optProdutor.TabIndex = 6
        Me.optProdutor.TabStop = True
        Me.optProdutor.Text = "Produtor"
        Me.optProdutor.UseVisualStyleBackColor = True
        '
        'optObs
        '
        Me.optObs.AutoSize = True
        Me.optObs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optObs.Location = New System.Drawing.Point(12, 351)
        Me.optObs.Name = "optObs"
        Me.optObs.Size = New System.Drawing.Size(183, 17)
        Me.optObs.TabIndex = 8
        Me.optObs.TabStop = True
        Me.optObs.Text = "Parte do Campo de Observações"
        Me.optObs.UseVisualStyleBackColor = True
        '
        'optRe
        '
        Me.optRe.AutoSize = True
        Me.optRe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRe.Location = New System.Drawing.Point(12, 123)
        Me.optRe.Name = "optRe"
        Me.optRe.Size = New System.Drawing.Size(175, 17)
        Me.optRe.TabIndex = 25
        Me.optRe.TabStop = True
        Me.optRe.Text = "Descrição do Bem (Seguros RE)"
        Me.optRe.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(12, 148)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(404, 2)
        Me.Panel1.TabIndex = 26
        '
        'optPessoas
        '
        Me.optPessoas.AutoSize = True
        Me.optPessoas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPessoas.Location = New System.Drawing.Point(12, 158)
        Me.optPessoas.Name = "optPessoas"
        Me.optPessoas.Size = New System.Drawing.Size(160, 17)
        Me.optPessoas.TabIndex = 28
        Me.optPessoas.TabStop = True
        Me.optPessoas.Text = "Titulares (Seguros Pessoais)"
        Me.optPessoas.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(12, 183)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(404, 2)
        Me.Panel2.TabIndex = 29
        '
        'optPessoa
        '
        Me.optPessoa.AutoSize = True
        Me.optPessoa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPessoa.Location = New System.Drawing.Point(12, 383)
        Me.optPessoa.Name = "optPessoa"
        Me.optPessoa.Size = New System.Drawing.Size(59, 17)
        Me.optPessoa.TabIndex = 94
        Me.optPessoa.TabStop = True
        Me.optPessoa.Text = "Pessoa"
        Me.optPessoa.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(12, 407)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(404, 2)
        Me.Panel3.TabIndex = 95
        '
        'optJuridicas
        '
        Me.optJuridicas.AutoSize = True
        Me.optJuridicas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optJuridicas.Location = New System.Drawing.Point(103, 4)
        Me.optJuridicas.Name = "optJuridicas"
        Me.optJuridicas.Size = New System.Drawing.Size(66, 17)
        Me.optJuridicas.TabIndex = 4
        Me.optJuridicas.TabStop = True
        Me.optJuridicas.Text = "Jurídicas"
        Me.optJuridicas.UseVisualStyleBackColor = True
        '
        'optFisicas
        '
        Me.optFisicas.AutoSize = True
        Me.optFisicas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFisicas.Location = New System.Drawing.Point(41, 4)
        Me.optFisicas.Name = "optFisicas"
        Me.optFisicas.Size = New System.Drawing.Size(56, 17)
        Me.optFisicas.TabIndex = 3
        Me.optFisicas.TabStop = True
        Me.optFisicas.Text = "Físicas"
        Me.optFisicas.UseVisualStyleBackColor = True
        '
        'optCPFCNPJ
        '
        Me.optCPFCNPJ.AutoSize = True
        Me.optCPFCNPJ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCPFCNPJ.Location = New System.Drawing.Point(12, 414)
        Me.optCPFCNPJ.Name = "optCPFCNPJ"
        Me.optCPFCNPJ.Size = New System.Drawing.Size(87, 17)
        Me.optCPFCNPJ.TabIndex = 98
        Me.optCPFCNPJ.TabStop = True
        Me.optCPFCNPJ.Text = "CPF ou CNPJ"
        Me.optCPFCNPJ.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(12, 438)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(404, 2)
        Me.Panel4.TabIndex = 99
        '
        'optFone
        '
        Me.optFone.AutoSize = True
        Me.optFone.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFone.Location = New System.Drawing.Point(12, 445)
        Me.optFone.Name = "optFone"
        Me.optFone.Size = New System.Drawing.Size(162, 17)
        Me.optFone.TabIndex = 101
        Me.optFone.TabStop = True
        Me.optFone.Text = "Parte do Telefone do Cliente"
        Me.optFone.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Location = New System.Drawing.Point(12, 535)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(675, 2)
        Me.Panel5.TabIndex = 102
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(632, 548)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 5
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 548)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 4
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(73, 576)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 93
        Me.pctHelp.TabStop = False
        '
        'optExtraCliente
        '
        Me.optExtraCliente.AutoSize = True
        Me.optExtraCliente.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optExtraCliente.Location = New System.Drawing.Point(430, 33)
        Me.optExtraCliente.Name = "optExtraCliente"
        Me.optExtraCliente.Size = New System.Drawing.Size(138, 17)
        Me.optExtraCliente.TabIndex = 8
        Me.optExtraCliente.TabStop = True
        Me.optExtraCliente.Text = "Campo Extra do Cliente"
        Me.optExtraCliente.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(427, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Nome do Campo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(427, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Conteúdo do Campo"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Location = New System.Drawing.Point(422, 11)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(2, 525)
        Me.Panel6.TabIndex = 103
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(427, 230)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Conteúdo do Campo"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(427, 187)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Nome do Campo"
        '
        'optExtraCapa
        '
        Me.optExtraCapa.AutoSize = True
        Me.optExtraCapa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optExtraCapa.Location = New System.Drawing.Point(430, 163)
        Me.optExtraCapa.Name = "optExtraCapa"
        Me.optExtraCapa.Size = New System.Drawing.Size(191, 17)
        Me.optExtraCapa.TabIndex = 105
        Me.optExtraCapa.TabStop = True
        Me.optExtraCapa.Text = "Campo Extra da Capa da Proposta"
        Me.optExtraCapa.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(427, 363)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "Conteúdo do Campo"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(427, 320)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "Nome do Campo"
        '
        'optExtraItem
        '
        Me.optExtraItem.AutoSize = True
        Me.optExtraItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optExtraItem.Location = New System.Drawing.Point(430, 296)
        Me.optExtraItem.Name = "optExtraItem"
        Me.optExtraItem.Size = New System.Drawing.Size(188, 17)
        Me.optExtraItem.TabIndex = 110
        Me.optExtraItem.TabStop = True
        Me.optExtraItem.Text = "Campo Extra do Item da Proposta"
        Me.optExtraItem.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.Location = New System.Drawing.Point(429, 149)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(260, 2)
        Me.Panel7.TabIndex = 114
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.Location = New System.Drawing.Point(429, 283)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(260, 2)
        Me.Panel8.TabIndex = 115
        '
        'dteExtraCliente
        '
        Me.dteExtraCliente.EditValue = Nothing
        Me.dteExtraCliente.Location = New System.Drawing.Point(431, 118)
        Me.dteExtraCliente.Name = "dteExtraCliente"
        Me.dteExtraCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteExtraCliente.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteExtraCliente.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteExtraCliente.Size = New System.Drawing.Size(100, 20)
        Me.dteExtraCliente.TabIndex = 119
        '
        'dteExtraCapa
        '
        Me.dteExtraCapa.EditValue = Nothing
        Me.dteExtraCapa.Location = New System.Drawing.Point(431, 250)
        Me.dteExtraCapa.Name = "dteExtraCapa"
        Me.dteExtraCapa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteExtraCapa.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteExtraCapa.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteExtraCapa.Size = New System.Drawing.Size(100, 20)
        Me.dteExtraCapa.TabIndex = 120
        '
        'dteExtraItem
        '
        Me.dteExtraItem.EditValue = Nothing
        Me.dteExtraItem.Location = New System.Drawing.Point(430, 382)
        Me.dteExtraItem.Name = "dteExtraItem"
        Me.dteExtraItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteExtraItem.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteExtraItem.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteExtraItem.Size = New System.Drawing.Size(100, 20)
        Me.dteExtraItem.TabIndex = 121
        '
        'cmbConteudoCliente
        '
        Me.cmbConteudoCliente.Location = New System.Drawing.Point(431, 118)
        Me.cmbConteudoCliente.Name = "cmbConteudoCliente"
        Me.cmbConteudoCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConteudoCliente.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbConteudoCliente.Size = New System.Drawing.Size(253, 20)
        Me.cmbConteudoCliente.TabIndex = 122
        '
        'cmbConteudoCapa
        '
        Me.cmbConteudoCapa.Location = New System.Drawing.Point(431, 250)
        Me.cmbConteudoCapa.Name = "cmbConteudoCapa"
        Me.cmbConteudoCapa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConteudoCapa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbConteudoCapa.Size = New System.Drawing.Size(253, 20)
        Me.cmbConteudoCapa.TabIndex = 123
        '
        'cmbConteudoItem
        '
        Me.cmbConteudoItem.Location = New System.Drawing.Point(430, 382)
        Me.cmbConteudoItem.Name = "cmbConteudoItem"
        Me.cmbConteudoItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConteudoItem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbConteudoItem.Size = New System.Drawing.Size(253, 20)
        Me.cmbConteudoItem.TabIndex = 124
        '
        'optPasta
        '
        Me.optPasta.AutoSize = True
        Me.optPasta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPasta.Location = New System.Drawing.Point(12, 476)
        Me.optPasta.Name = "optPasta"
        Me.optPasta.Size = New System.Drawing.Size(107, 17)
        Me.optPasta.TabIndex = 126
        Me.optPasta.TabStop = True
        Me.optPasta.Text = "Número da Pasta"
        Me.optPasta.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Silver
        Me.Panel16.Location = New System.Drawing.Point(12, 469)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(404, 2)
        Me.Panel16.TabIndex = 127
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(209, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 13)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Ano Fabricação*"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(325, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 13)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Ano Modelo*"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 11)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "* Ano do Veículo opcional"
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(210, 18)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNome.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNome.Properties.MaxLength = 30
        Me.txtNome.Size = New System.Drawing.Size(206, 20)
        Me.txtNome.TabIndex = 133
        '
        'txtDescricao
        '
        Me.txtDescricao.Location = New System.Drawing.Point(210, 50)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescricao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescricao.Properties.MaxLength = 30
        Me.txtDescricao.Size = New System.Drawing.Size(206, 20)
        Me.txtDescricao.TabIndex = 134
        '
        'txtAnoFab
        '
        Me.txtAnoFab.Location = New System.Drawing.Point(210, 88)
        Me.txtAnoFab.Name = "txtAnoFab"
        Me.txtAnoFab.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAnoFab.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAnoFab.Properties.Mask.EditMask = "9999"
        Me.txtAnoFab.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtAnoFab.Properties.MaxLength = 4
        Me.txtAnoFab.Size = New System.Drawing.Size(86, 20)
        Me.txtAnoFab.TabIndex = 135
        '
        'txtAnoMod
        '
        Me.txtAnoMod.Location = New System.Drawing.Point(328, 88)
        Me.txtAnoMod.Name = "txtAnoMod"
        Me.txtAnoMod.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAnoMod.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAnoMod.Properties.Mask.EditMask = "9999"
        Me.txtAnoMod.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtAnoMod.Properties.MaxLength = 4
        Me.txtAnoMod.Size = New System.Drawing.Size(88, 20)
        Me.txtAnoMod.TabIndex = 136
        '
        'txtRE
        '
        Me.txtRE.Location = New System.Drawing.Point(210, 120)
        Me.txtRE.Name = "txtRE"
        Me.txtRE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtRE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRE.Properties.MaxLength = 30
        Me.txtRE.Size = New System.Drawing.Size(206, 20)
        Me.txtRE.TabIndex = 137
        '
        'txtPessoas
        '
        Me.txtPessoas.Location = New System.Drawing.Point(210, 157)
        Me.txtPessoas.Name = "txtPessoas"
        Me.txtPessoas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPessoas.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPessoas.Properties.MaxLength = 30
        Me.txtPessoas.Size = New System.Drawing.Size(206, 20)
        Me.txtPessoas.TabIndex = 138
        '
        'txtProposta
        '
        Me.txtProposta.Location = New System.Drawing.Point(210, 224)
        Me.txtProposta.Name = "txtProposta"
        Me.txtProposta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtProposta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtProposta.Properties.MaxLength = 30
        Me.txtProposta.Size = New System.Drawing.Size(206, 20)
        Me.txtProposta.TabIndex = 139
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(210, 318)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCodigo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCodigo.Properties.Mask.EditMask = "99999"
        Me.txtCodigo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.txtCodigo.Properties.MaxLength = 5
        Me.txtCodigo.Size = New System.Drawing.Size(86, 20)
        Me.txtCodigo.TabIndex = 140
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(210, 350)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs.Properties.MaxLength = 30
        Me.txtObs.Size = New System.Drawing.Size(206, 20)
        Me.txtObs.TabIndex = 141
        '
        'txtCPFCNPJ
        '
        Me.txtCPFCNPJ.Location = New System.Drawing.Point(210, 413)
        Me.txtCPFCNPJ.Name = "txtCPFCNPJ"
        Me.txtCPFCNPJ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCPFCNPJ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCPFCNPJ.Properties.MaxLength = 20
        Me.txtCPFCNPJ.Size = New System.Drawing.Size(206, 20)
        Me.txtCPFCNPJ.TabIndex = 145
        '
        'txtFone
        '
        Me.txtFone.Location = New System.Drawing.Point(210, 444)
        Me.txtFone.Name = "txtFone"
        Me.txtFone.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFone.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFone.Properties.MaxLength = 20
        Me.txtFone.Size = New System.Drawing.Size(206, 20)
        Me.txtFone.TabIndex = 146
        '
        'txtPasta
        '
        Me.txtPasta.Location = New System.Drawing.Point(210, 475)
        Me.txtPasta.Name = "txtPasta"
        Me.txtPasta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtPasta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPasta.Properties.MaxLength = 10
        Me.txtPasta.Size = New System.Drawing.Size(206, 20)
        Me.txtPasta.TabIndex = 147
        '
        'cmbProdutor
        '
        Me.cmbProdutor.EnterMoveNextControl = True
        Me.cmbProdutor.Location = New System.Drawing.Point(210, 286)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbProdutor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 32, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.NullText = ""
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Size = New System.Drawing.Size(206, 20)
        Me.cmbProdutor.TabIndex = 213
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbRamo
        '
        Me.cmbRamo.EnterMoveNextControl = True
        Me.cmbRamo.Location = New System.Drawing.Point(210, 193)
        Me.cmbRamo.Name = "cmbRamo"
        Me.cmbRamo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbRamo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbRamo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRamo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeramo", "Ramo", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbRamo.Properties.DataSource = Me.RamosBindingSource
        Me.cmbRamo.Properties.DisplayMember = "nomeramo"
        Me.cmbRamo.Properties.NullText = ""
        Me.cmbRamo.Properties.ValueMember = "codramo"
        Me.cmbRamo.Size = New System.Drawing.Size(206, 20)
        Me.cmbRamo.TabIndex = 212
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        '
        'fraPessoa
        '
        Me.fraPessoa.Controls.Add(Me.optJuridicas)
        Me.fraPessoa.Controls.Add(Me.optFisicas)
        Me.fraPessoa.Location = New System.Drawing.Point(210, 379)
        Me.fraPessoa.Name = "fraPessoa"
        Me.fraPessoa.Size = New System.Drawing.Size(206, 26)
        Me.fraPessoa.TabIndex = 214
        '
        'RamosTableAdapter
        '
        Me.RamosTableAdapter.ClearBeforeFill = True
        '
        'ProdutoresTableAdapter
        '
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        '
        'mskPlaca
        '
        Me.mskPlaca.EditValue = ""
        Me.mskPlaca.EnterMoveNextControl = True
        Me.mskPlaca.Location = New System.Drawing.Point(210, 255)
        Me.mskPlaca.Name = "mskPlaca"
        Me.mskPlaca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.mskPlaca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.mskPlaca.Properties.Mask.EditMask = "\p{Lu}\p{Lu}\p{Lu}-\d[A-Z0-9]\d\d"
        Me.mskPlaca.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.mskPlaca.Properties.MaxLength = 9
        Me.mskPlaca.Size = New System.Drawing.Size(86, 20)
        Me.mskPlaca.TabIndex = 218
        '
        'cmbExtraCliente
        '
        Me.cmbExtraCliente.Location = New System.Drawing.Point(430, 73)
        Me.cmbExtraCliente.Name = "cmbExtraCliente"
        Me.cmbExtraCliente.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbExtraCliente.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbExtraCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbExtraCliente.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbExtraCliente.Size = New System.Drawing.Size(254, 20)
        Me.cmbExtraCliente.TabIndex = 219
        '
        'cmbExtraCapa
        '
        Me.cmbExtraCapa.Location = New System.Drawing.Point(430, 203)
        Me.cmbExtraCapa.Name = "cmbExtraCapa"
        Me.cmbExtraCapa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbExtraCapa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbExtraCapa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbExtraCapa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbExtraCapa.Size = New System.Drawing.Size(254, 20)
        Me.cmbExtraCapa.TabIndex = 220
        '
        'cmbExtraItem
        '
        Me.cmbExtraItem.Location = New System.Drawing.Point(430, 340)
        Me.cmbExtraItem.Name = "cmbExtraItem"
        Me.cmbExtraItem.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbExtraItem.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbExtraItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbExtraItem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbExtraItem.Size = New System.Drawing.Size(253, 20)
        Me.cmbExtraItem.TabIndex = 221
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(210, 508)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtEmail.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEmail.Properties.MaxLength = 40
        Me.txtEmail.Size = New System.Drawing.Size(206, 20)
        Me.txtEmail.TabIndex = 224
        '
        'optEmail
        '
        Me.optEmail.AutoSize = True
        Me.optEmail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEmail.Location = New System.Drawing.Point(12, 509)
        Me.optEmail.Name = "optEmail"
        Me.optEmail.Size = New System.Drawing.Size(144, 17)
        Me.optEmail.TabIndex = 223
        Me.optEmail.TabStop = True
        Me.optEmail.Text = "Parte do Email do Cliente"
        Me.optEmail.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Silver
        Me.Panel19.Location = New System.Drawing.Point(12, 501)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(404, 2)
        Me.Panel19.TabIndex = 222
        '
        'frmBuscaCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(694, 612)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.optEmail)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.cmbExtraItem)
        Me.Controls.Add(Me.cmbExtraCapa)
        Me.Controls.Add(Me.cmbExtraCliente)
        Me.Controls.Add(Me.mskPlaca)
        Me.Controls.Add(Me.fraPessoa)
        Me.Controls.Add(Me.cmbProdutor)
        Me.Controls.Add(Me.cmbRamo)
        Me.Controls.Add(Me.txtPasta)
        Me.Controls.Add(Me.txtFone)
        Me.Controls.Add(Me.txtCPFCNPJ)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.txtCodigo)
        Me.Controls.Add(Me.txtProposta)
        Me.Controls.Add(Me.txtPessoas)
        Me.Controls.Add(Me.txtRE)
        Me.Controls.Add(Me.txtAnoMod)
        Me.Controls.Add(Me.txtAnoFab)
        Me.Controls.Add(Me.txtDescricao)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.optPasta)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.dteExtraItem)
        Me.Controls.Add(Me.dteExtraCapa)
        Me.Controls.Add(Me.dteExtraCliente)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.optExtraItem)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.optExtraCapa)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.optExtraCliente)
        Me.Controls.Add(Me.optFone)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.optCPFCNPJ)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.optPessoa)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.optPessoas)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.optRe)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.optCodigo)
        Me.Controls.Add(Me.optObs)
        Me.Controls.Add(Me.optProdutor)
        Me.Controls.Add(Me.optPlaca)
        Me.Controls.Add(Me.optProposta)
        Me.Controls.Add(Me.optRamo)
        Me.Controls.Add(Me.optDescricao)
        Me.Controls.Add(Me.optNome)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.cmbConteudoCliente)
        Me.Controls.Add(Me.cmbConteudoCapa)
        Me.Controls.Add(Me.cmbConteudoItem)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuscaCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Buscar Clientes"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteExtraCliente.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteExtraCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteExtraCapa.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteExtraCapa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteExtraItem.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteExtraItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbConteudoCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbConteudoCapa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbConteudoItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnoFab.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnoMod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPessoas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProposta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCPFCNPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPessoa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPessoa.ResumeLayout(False)
        Me.fraPessoa.PerformLayout()
        CType(Me.mskPlaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbExtraCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbExtraCapa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbExtraItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents optNome As System.Windows.Forms.RadioButton
    Friend WithEvents optDescricao As System.Windows.Forms.RadioButton
    Friend WithEvents optCodigo As System.Windows.Forms.RadioButton
    Friend WithEvents optRamo As System.Windows.Forms.RadioButton
    Friend WithEvents optProposta As System.Windows.Forms.RadioButton
    Friend WithEvents optPlaca As System.Windows.Forms.RadioButton
    Friend WithEvents optProdutor As System.Windows.Forms.RadioButton
    Friend WithEvents optObs As System.Windows.Forms.RadioButton
    Friend WithEvents optRe As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents optPessoas As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents optPessoa As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents optJuridicas As System.Windows.Forms.RadioButton
    Friend WithEvents optFisicas As System.Windows.Forms.RadioButton
    Friend WithEvents optCPFCNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents optFone As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optExtraCliente As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents optExtraCapa As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents optExtraItem As System.Windows.Forms.RadioButton
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents dteExtraCliente As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteExtraCapa As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteExtraItem As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmbConteudoCliente As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbConteudoCapa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbConteudoItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents optPasta As System.Windows.Forms.RadioButton
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAnoFab As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAnoMod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPessoas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProposta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCPFCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPasta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbProdutor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbRamo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RamosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents fraPessoa As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RamosTableAdapter As CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
    Friend WithEvents mskPlaca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbExtraCliente As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbExtraCapa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbExtraItem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents optEmail As System.Windows.Forms.RadioButton
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
End Class
