Partial Class frmMalaPersonalizadaI
    Inherits System.Windows.Forms.Form

    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.dbgFiltro = New System.Windows.Forms.DataGridView
        Me.CLIENTEF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENDERECOF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUSF = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SEGURADORAF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BEMF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATAF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIVERSOF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRODUTORASSINAF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EMAILPRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FONEPRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ASSINATURAPRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODCLIENTEF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUPLICIDADEF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUPLICIDADEF2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BAIRROF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CIDADEF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ESTADOF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CEPF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fraBase = New System.Windows.Forms.GroupBox
        Me.cmbBase = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkEndCadastrado = New System.Windows.Forms.CheckBox
        Me.chkEmailCadastrado = New System.Windows.Forms.CheckBox
        Me.fraStatus = New System.Windows.Forms.GroupBox
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.chkStatus = New System.Windows.Forms.CheckBox
        Me.fraExtra = New System.Windows.Forms.GroupBox
        Me.lblIgual = New System.Windows.Forms.Label
        Me.cmbExtraResposta = New System.Windows.Forms.ComboBox
        Me.chkFinalExtra = New System.Windows.Forms.CheckBox
        Me.chkInicioExtra = New System.Windows.Forms.CheckBox
        Me.lblAteExtra = New System.Windows.Forms.Label
        Me.dteInicioExtra = New DevExpress.XtraEditors.DateEdit
        Me.lblDeExtra = New System.Windows.Forms.Label
        Me.dteFinalExtra = New DevExpress.XtraEditors.DateEdit
        Me.cmbExtra = New System.Windows.Forms.ComboBox
        Me.chkExtra = New System.Windows.Forms.CheckBox
        Me.fraSeguradora = New System.Windows.Forms.GroupBox
        Me.chkSeguradora = New System.Windows.Forms.CheckBox
        Me.cmbSeguradora = New System.Windows.Forms.ComboBox
        Me.fraRamo = New System.Windows.Forms.GroupBox
        Me.chkRamoNao = New System.Windows.Forms.CheckBox
        Me.cmbRamo = New System.Windows.Forms.ComboBox
        Me.chkRamo = New System.Windows.Forms.CheckBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.fraProdutor = New System.Windows.Forms.GroupBox
        Me.cmbProdutor = New System.Windows.Forms.ComboBox
        Me.chkProdutor = New System.Windows.Forms.CheckBox
        Me.fraSexo = New System.Windows.Forms.GroupBox
        Me.chkSexo = New System.Windows.Forms.CheckBox
        Me.optMasculino = New System.Windows.Forms.RadioButton
        Me.optFeminino = New System.Windows.Forms.RadioButton
        Me.fraPFPJ = New System.Windows.Forms.GroupBox
        Me.chkPessoa = New System.Windows.Forms.CheckBox
        Me.optFisica = New System.Windows.Forms.RadioButton
        Me.optJuridica = New System.Windows.Forms.RadioButton
        Me.pctHelp2 = New System.Windows.Forms.PictureBox
        Me.dbgEnvio = New System.Windows.Forms.DataGridView
        Me.CLIENTE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENDERECO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SEGURADORA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIVERSO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRODUTOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRODUTORASSINA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EMAILPRODUTOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FONEPRODUTOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ASSINATURAPRODUTOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODCLIENTE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUPLICIDADE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUPLICIDADE2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BAIRRO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CIDADE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ESTADO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CEP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkAssinatura = New System.Windows.Forms.CheckBox
        Me.chkCabecalho = New System.Windows.Forms.CheckBox
        Me.chkMoldura = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbCor = New System.Windows.Forms.ComboBox
        Me.pnlColuna2 = New System.Windows.Forms.Panel
        Me.pnlColuna1 = New System.Windows.Forms.Panel
        Me.pnlLinha3 = New System.Windows.Forms.Panel
        Me.pnlLinha2 = New System.Windows.Forms.Panel
        Me.pnlLinha1 = New System.Windows.Forms.Panel
        Me.pnlTit = New System.Windows.Forms.Panel
        Me.lblTit = New System.Windows.Forms.Label
        Me.pnlDes = New System.Windows.Forms.Panel
        Me.lblDes = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblTipo = New System.Windows.Forms.Label
        Me.txtCarta = New System.Windows.Forms.TextBox
        Me.cmbCarta = New System.Windows.Forms.ComboBox
        Me.fraPessoa = New System.Windows.Forms.GroupBox
        Me.optCorretora = New System.Windows.Forms.RadioButton
        Me.optProdutor = New System.Windows.Forms.RadioButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar1 = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirTodos = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEtiqueta = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEnvelope = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colcliente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.colendereco = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colbairro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcidade = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colestado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcep = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdRelatorioLicenciamento = New DevExpress.XtraEditors.SimpleButton
        Me.DsCarta = New CydeVel.dsCarta
        Me.RelatoriolicenciamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbgFiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBase.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.fraStatus.SuspendLayout()
        Me.fraExtra.SuspendLayout()
        CType(Me.dteInicioExtra.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicioExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinalExtra.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinalExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSeguradora.SuspendLayout()
        Me.fraRamo.SuspendLayout()
        Me.fraProdutor.SuspendLayout()
        Me.fraSexo.SuspendLayout()
        Me.fraPFPJ.SuspendLayout()
        CType(Me.pctHelp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbgEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlTit.SuspendLayout()
        Me.pnlDes.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fraPessoa.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelatoriolicenciamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(138, 466)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 116
        Me.pctHelp.TabStop = False
        '
        'dbgFiltro
        '
        Me.dbgFiltro.AllowUserToAddRows = False
        Me.dbgFiltro.AllowUserToDeleteRows = False
        Me.dbgFiltro.AllowUserToOrderColumns = True
        Me.dbgFiltro.AllowUserToResizeColumns = False
        Me.dbgFiltro.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dbgFiltro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dbgFiltro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbgFiltro.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgFiltro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgFiltro.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLIENTEF, Me.ENDERECOF, Me.PRODUTORF, Me.STATUSF, Me.SEGURADORAF, Me.BEMF, Me.DATAF, Me.DIVERSOF, Me.PRODUTORASSINAF, Me.EMAILPRODUTORF, Me.FONEPRODUTORF, Me.ASSINATURAPRODUTORF, Me.CODCLIENTEF, Me.DUPLICIDADEF, Me.DUPLICIDADEF2, Me.BAIRROF, Me.CIDADEF, Me.ESTADOF, Me.CEPF})
        Me.dbgFiltro.Location = New System.Drawing.Point(2, 144)
        Me.dbgFiltro.Name = "dbgFiltro"
        Me.dbgFiltro.ReadOnly = True
        Me.dbgFiltro.RowHeadersVisible = False
        Me.dbgFiltro.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbgFiltro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbgFiltro.Size = New System.Drawing.Size(766, 288)
        Me.dbgFiltro.TabIndex = 81
        '
        'CLIENTEF
        '
        Me.CLIENTEF.HeaderText = "Cliente"
        Me.CLIENTEF.Name = "CLIENTEF"
        Me.CLIENTEF.ReadOnly = True
        Me.CLIENTEF.Width = 240
        '
        'ENDERECOF
        '
        Me.ENDERECOF.HeaderText = "Endereco"
        Me.ENDERECOF.Name = "ENDERECOF"
        Me.ENDERECOF.ReadOnly = True
        Me.ENDERECOF.Width = 240
        '
        'PRODUTORF
        '
        Me.PRODUTORF.HeaderText = "Produtor"
        Me.PRODUTORF.Name = "PRODUTORF"
        Me.PRODUTORF.ReadOnly = True
        Me.PRODUTORF.Width = 210
        '
        'STATUSF
        '
        Me.STATUSF.HeaderText = "Status"
        Me.STATUSF.Name = "STATUSF"
        Me.STATUSF.ReadOnly = True
        Me.STATUSF.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.STATUSF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.STATUSF.Width = 50
        '
        'SEGURADORAF
        '
        Me.SEGURADORAF.HeaderText = "Seguradora"
        Me.SEGURADORAF.Name = "SEGURADORAF"
        Me.SEGURADORAF.ReadOnly = True
        Me.SEGURADORAF.Visible = False
        '
        'BEMF
        '
        Me.BEMF.HeaderText = "Bem Segurado"
        Me.BEMF.Name = "BEMF"
        Me.BEMF.ReadOnly = True
        Me.BEMF.Visible = False
        '
        'DATAF
        '
        Me.DATAF.HeaderText = "Data"
        Me.DATAF.Name = "DATAF"
        Me.DATAF.ReadOnly = True
        Me.DATAF.Visible = False
        '
        'DIVERSOF
        '
        Me.DIVERSOF.HeaderText = "Diverso"
        Me.DIVERSOF.Name = "DIVERSOF"
        Me.DIVERSOF.ReadOnly = True
        Me.DIVERSOF.Visible = False
        '
        'PRODUTORASSINAF
        '
        Me.PRODUTORASSINAF.HeaderText = "PRODUTORASSINAF"
        Me.PRODUTORASSINAF.Name = "PRODUTORASSINAF"
        Me.PRODUTORASSINAF.ReadOnly = True
        Me.PRODUTORASSINAF.Visible = False
        '
        'EMAILPRODUTORF
        '
        Me.EMAILPRODUTORF.HeaderText = "Email do Produtor"
        Me.EMAILPRODUTORF.Name = "EMAILPRODUTORF"
        Me.EMAILPRODUTORF.ReadOnly = True
        Me.EMAILPRODUTORF.Visible = False
        '
        'FONEPRODUTORF
        '
        Me.FONEPRODUTORF.HeaderText = "Fone do Produtor"
        Me.FONEPRODUTORF.Name = "FONEPRODUTORF"
        Me.FONEPRODUTORF.ReadOnly = True
        Me.FONEPRODUTORF.Visible = False
        '
        'ASSINATURAPRODUTORF
        '
        Me.ASSINATURAPRODUTORF.HeaderText = "Assinatura Produtor"
        Me.ASSINATURAPRODUTORF.Name = "ASSINATURAPRODUTORF"
        Me.ASSINATURAPRODUTORF.ReadOnly = True
        Me.ASSINATURAPRODUTORF.Visible = False
        '
        'CODCLIENTEF
        '
        Me.CODCLIENTEF.HeaderText = "codclientef"
        Me.CODCLIENTEF.Name = "CODCLIENTEF"
        Me.CODCLIENTEF.ReadOnly = True
        Me.CODCLIENTEF.Visible = False
        '
        'DUPLICIDADEF
        '
        Me.DUPLICIDADEF.HeaderText = "DUPLICIDADEF"
        Me.DUPLICIDADEF.Name = "DUPLICIDADEF"
        Me.DUPLICIDADEF.ReadOnly = True
        Me.DUPLICIDADEF.Visible = False
        '
        'DUPLICIDADEF2
        '
        Me.DUPLICIDADEF2.HeaderText = "DUPLICIDADEF2"
        Me.DUPLICIDADEF2.Name = "DUPLICIDADEF2"
        Me.DUPLICIDADEF2.ReadOnly = True
        Me.DUPLICIDADEF2.Visible = False
        '
        'BAIRROF
        '
        Me.BAIRROF.HeaderText = "BAIRROF"
        Me.BAIRROF.Name = "BAIRROF"
        Me.BAIRROF.ReadOnly = True
        Me.BAIRROF.Visible = False
        '
        'CIDADEF
        '
        Me.CIDADEF.HeaderText = "CIDADEF"
        Me.CIDADEF.Name = "CIDADEF"
        Me.CIDADEF.ReadOnly = True
        Me.CIDADEF.Visible = False
        '
        'ESTADOF
        '
        Me.ESTADOF.HeaderText = "ESTADOF"
        Me.ESTADOF.Name = "ESTADOF"
        Me.ESTADOF.ReadOnly = True
        Me.ESTADOF.Visible = False
        '
        'CEPF
        '
        Me.CEPF.HeaderText = "CEPF"
        Me.CEPF.Name = "CEPF"
        Me.CEPF.ReadOnly = True
        Me.CEPF.Visible = False
        '
        'fraBase
        '
        Me.fraBase.Controls.Add(Me.cmbBase)
        Me.fraBase.Location = New System.Drawing.Point(5, -1)
        Me.fraBase.Name = "fraBase"
        Me.fraBase.Size = New System.Drawing.Size(161, 43)
        Me.fraBase.TabIndex = 69
        Me.fraBase.TabStop = False
        Me.fraBase.Text = "Base de Dados"
        '
        'cmbBase
        '
        Me.cmbBase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBase.FormattingEnabled = True
        Me.cmbBase.Location = New System.Drawing.Point(6, 15)
        Me.cmbBase.Name = "cmbBase"
        Me.cmbBase.Size = New System.Drawing.Size(149, 22)
        Me.cmbBase.TabIndex = 7
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkEndCadastrado)
        Me.GroupBox4.Controls.Add(Me.chkEmailCadastrado)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(161, 46)
        Me.GroupBox4.TabIndex = 76
        Me.GroupBox4.TabStop = False
        '
        'chkEndCadastrado
        '
        Me.chkEndCadastrado.AutoSize = True
        Me.chkEndCadastrado.Checked = True
        Me.chkEndCadastrado.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEndCadastrado.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEndCadastrado.Location = New System.Drawing.Point(6, 9)
        Me.chkEndCadastrado.Name = "chkEndCadastrado"
        Me.chkEndCadastrado.Size = New System.Drawing.Size(148, 16)
        Me.chkEndCadastrado.TabIndex = 0
        Me.chkEndCadastrado.Text = "Clientes endereço cadastrado"
        Me.chkEndCadastrado.UseVisualStyleBackColor = True
        '
        'chkEmailCadastrado
        '
        Me.chkEmailCadastrado.AutoSize = True
        Me.chkEmailCadastrado.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmailCadastrado.Location = New System.Drawing.Point(6, 26)
        Me.chkEmailCadastrado.Name = "chkEmailCadastrado"
        Me.chkEmailCadastrado.Size = New System.Drawing.Size(153, 16)
        Me.chkEmailCadastrado.TabIndex = 3
        Me.chkEmailCadastrado.Text = "Clientes sem email cadastrado"
        Me.chkEmailCadastrado.UseVisualStyleBackColor = True
        '
        'fraStatus
        '
        Me.fraStatus.Controls.Add(Me.cmbStatus)
        Me.fraStatus.Controls.Add(Me.chkStatus)
        Me.fraStatus.Location = New System.Drawing.Point(5, 84)
        Me.fraStatus.Name = "fraStatus"
        Me.fraStatus.Size = New System.Drawing.Size(161, 46)
        Me.fraStatus.TabIndex = 80
        Me.fraStatus.TabStop = False
        Me.fraStatus.Text = "Status do Cliente"
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(23, 14)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(132, 22)
        Me.cmbStatus.TabIndex = 1
        '
        'chkStatus
        '
        Me.chkStatus.AutoSize = True
        Me.chkStatus.Location = New System.Drawing.Point(6, 18)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.Size = New System.Drawing.Size(15, 14)
        Me.chkStatus.TabIndex = 0
        Me.chkStatus.UseVisualStyleBackColor = True
        '
        'fraExtra
        '
        Me.fraExtra.Controls.Add(Me.lblIgual)
        Me.fraExtra.Controls.Add(Me.cmbExtraResposta)
        Me.fraExtra.Controls.Add(Me.chkFinalExtra)
        Me.fraExtra.Controls.Add(Me.chkInicioExtra)
        Me.fraExtra.Controls.Add(Me.lblAteExtra)
        Me.fraExtra.Controls.Add(Me.dteInicioExtra)
        Me.fraExtra.Controls.Add(Me.lblDeExtra)
        Me.fraExtra.Controls.Add(Me.dteFinalExtra)
        Me.fraExtra.Controls.Add(Me.cmbExtra)
        Me.fraExtra.Controls.Add(Me.chkExtra)
        Me.fraExtra.Location = New System.Drawing.Point(422, -1)
        Me.fraExtra.Name = "fraExtra"
        Me.fraExtra.Size = New System.Drawing.Size(271, 87)
        Me.fraExtra.TabIndex = 79
        Me.fraExtra.TabStop = False
        Me.fraExtra.Text = "Campos Extras"
        '
        'lblIgual
        '
        Me.lblIgual.AutoSize = True
        Me.lblIgual.Location = New System.Drawing.Point(4, 51)
        Me.lblIgual.Name = "lblIgual"
        Me.lblIgual.Size = New System.Drawing.Size(38, 14)
        Me.lblIgual.TabIndex = 15
        Me.lblIgual.Text = "Igual a"
        '
        'cmbExtraResposta
        '
        Me.cmbExtraResposta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExtraResposta.FormattingEnabled = True
        Me.cmbExtraResposta.Location = New System.Drawing.Point(42, 47)
        Me.cmbExtraResposta.Name = "cmbExtraResposta"
        Me.cmbExtraResposta.Size = New System.Drawing.Size(223, 22)
        Me.cmbExtraResposta.TabIndex = 14
        '
        'chkFinalExtra
        '
        Me.chkFinalExtra.AutoSize = True
        Me.chkFinalExtra.Location = New System.Drawing.Point(133, 50)
        Me.chkFinalExtra.Name = "chkFinalExtra"
        Me.chkFinalExtra.Size = New System.Drawing.Size(15, 14)
        Me.chkFinalExtra.TabIndex = 13
        Me.chkFinalExtra.UseVisualStyleBackColor = True
        '
        'chkInicioExtra
        '
        Me.chkInicioExtra.AutoSize = True
        Me.chkInicioExtra.Location = New System.Drawing.Point(6, 51)
        Me.chkInicioExtra.Name = "chkInicioExtra"
        Me.chkInicioExtra.Size = New System.Drawing.Size(15, 14)
        Me.chkInicioExtra.TabIndex = 12
        Me.chkInicioExtra.UseVisualStyleBackColor = True
        '
        'lblAteExtra
        '
        Me.lblAteExtra.AutoSize = True
        Me.lblAteExtra.Location = New System.Drawing.Point(147, 51)
        Me.lblAteExtra.Name = "lblAteExtra"
        Me.lblAteExtra.Size = New System.Drawing.Size(24, 14)
        Me.lblAteExtra.TabIndex = 11
        Me.lblAteExtra.Text = "Até"
        '
        'dteInicioExtra
        '
        Me.dteInicioExtra.EditValue = Nothing
        Me.dteInicioExtra.Location = New System.Drawing.Point(41, 47)
        Me.dteInicioExtra.Name = "dteInicioExtra"
        Me.dteInicioExtra.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteInicioExtra.Properties.Appearance.Options.UseBackColor = True
        Me.dteInicioExtra.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteInicioExtra.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteInicioExtra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicioExtra.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteInicioExtra.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteInicioExtra.Size = New System.Drawing.Size(86, 20)
        Me.dteInicioExtra.TabIndex = 8
        '
        'lblDeExtra
        '
        Me.lblDeExtra.AutoSize = True
        Me.lblDeExtra.Location = New System.Drawing.Point(19, 51)
        Me.lblDeExtra.Name = "lblDeExtra"
        Me.lblDeExtra.Size = New System.Drawing.Size(20, 14)
        Me.lblDeExtra.TabIndex = 10
        Me.lblDeExtra.Text = "De"
        '
        'dteFinalExtra
        '
        Me.dteFinalExtra.EditValue = Nothing
        Me.dteFinalExtra.Location = New System.Drawing.Point(171, 47)
        Me.dteFinalExtra.Name = "dteFinalExtra"
        Me.dteFinalExtra.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteFinalExtra.Properties.Appearance.Options.UseBackColor = True
        Me.dteFinalExtra.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteFinalExtra.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteFinalExtra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinalExtra.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteFinalExtra.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteFinalExtra.Size = New System.Drawing.Size(84, 20)
        Me.dteFinalExtra.TabIndex = 9
        '
        'cmbExtra
        '
        Me.cmbExtra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExtra.FormattingEnabled = True
        Me.cmbExtra.Location = New System.Drawing.Point(23, 18)
        Me.cmbExtra.Name = "cmbExtra"
        Me.cmbExtra.Size = New System.Drawing.Size(242, 22)
        Me.cmbExtra.TabIndex = 1
        '
        'chkExtra
        '
        Me.chkExtra.AutoSize = True
        Me.chkExtra.Location = New System.Drawing.Point(6, 22)
        Me.chkExtra.Name = "chkExtra"
        Me.chkExtra.Size = New System.Drawing.Size(15, 14)
        Me.chkExtra.TabIndex = 0
        Me.chkExtra.UseVisualStyleBackColor = True
        '
        'fraSeguradora
        '
        Me.fraSeguradora.Controls.Add(Me.chkSeguradora)
        Me.fraSeguradora.Controls.Add(Me.cmbSeguradora)
        Me.fraSeguradora.Location = New System.Drawing.Point(422, 84)
        Me.fraSeguradora.Name = "fraSeguradora"
        Me.fraSeguradora.Size = New System.Drawing.Size(271, 46)
        Me.fraSeguradora.TabIndex = 57
        Me.fraSeguradora.TabStop = False
        Me.fraSeguradora.Text = "Seguradora"
        '
        'chkSeguradora
        '
        Me.chkSeguradora.AutoSize = True
        Me.chkSeguradora.Location = New System.Drawing.Point(6, 18)
        Me.chkSeguradora.Name = "chkSeguradora"
        Me.chkSeguradora.Size = New System.Drawing.Size(15, 14)
        Me.chkSeguradora.TabIndex = 0
        Me.chkSeguradora.UseVisualStyleBackColor = True
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeguradora.FormattingEnabled = True
        Me.cmbSeguradora.Location = New System.Drawing.Point(25, 14)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Size = New System.Drawing.Size(240, 22)
        Me.cmbSeguradora.TabIndex = 2
        '
        'fraRamo
        '
        Me.fraRamo.Controls.Add(Me.chkRamoNao)
        Me.fraRamo.Controls.Add(Me.cmbRamo)
        Me.fraRamo.Controls.Add(Me.chkRamo)
        Me.fraRamo.Location = New System.Drawing.Point(168, -1)
        Me.fraRamo.Name = "fraRamo"
        Me.fraRamo.Size = New System.Drawing.Size(253, 43)
        Me.fraRamo.TabIndex = 56
        Me.fraRamo.TabStop = False
        Me.fraRamo.Text = "Ramo"
        '
        'chkRamoNao
        '
        Me.chkRamoNao.Location = New System.Drawing.Point(182, 16)
        Me.chkRamoNao.Name = "chkRamoNao"
        Me.chkRamoNao.Size = New System.Drawing.Size(67, 16)
        Me.chkRamoNao.TabIndex = 3
        Me.chkRamoNao.Text = "Não tem"
        Me.chkRamoNao.UseVisualStyleBackColor = True
        '
        'cmbRamo
        '
        Me.cmbRamo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRamo.FormattingEnabled = True
        Me.cmbRamo.Location = New System.Drawing.Point(27, 14)
        Me.cmbRamo.Name = "cmbRamo"
        Me.cmbRamo.Size = New System.Drawing.Size(152, 22)
        Me.cmbRamo.TabIndex = 1
        '
        'chkRamo
        '
        Me.chkRamo.AutoSize = True
        Me.chkRamo.Location = New System.Drawing.Point(6, 17)
        Me.chkRamo.Name = "chkRamo"
        Me.chkRamo.Size = New System.Drawing.Size(15, 14)
        Me.chkRamo.TabIndex = 0
        Me.chkRamo.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Location = New System.Drawing.Point(2, 136)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(766, 3)
        Me.Panel9.TabIndex = 71
        '
        'fraProdutor
        '
        Me.fraProdutor.Controls.Add(Me.cmbProdutor)
        Me.fraProdutor.Controls.Add(Me.chkProdutor)
        Me.fraProdutor.Location = New System.Drawing.Point(168, 40)
        Me.fraProdutor.Name = "fraProdutor"
        Me.fraProdutor.Size = New System.Drawing.Size(253, 46)
        Me.fraProdutor.TabIndex = 70
        Me.fraProdutor.TabStop = False
        Me.fraProdutor.Text = "Produtor"
        '
        'cmbProdutor
        '
        Me.cmbProdutor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProdutor.FormattingEnabled = True
        Me.cmbProdutor.Location = New System.Drawing.Point(27, 16)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Size = New System.Drawing.Size(220, 22)
        Me.cmbProdutor.TabIndex = 1
        '
        'chkProdutor
        '
        Me.chkProdutor.AutoSize = True
        Me.chkProdutor.Location = New System.Drawing.Point(6, 20)
        Me.chkProdutor.Name = "chkProdutor"
        Me.chkProdutor.Size = New System.Drawing.Size(15, 14)
        Me.chkProdutor.TabIndex = 0
        Me.chkProdutor.UseVisualStyleBackColor = True
        '
        'fraSexo
        '
        Me.fraSexo.Controls.Add(Me.chkSexo)
        Me.fraSexo.Controls.Add(Me.optMasculino)
        Me.fraSexo.Controls.Add(Me.optFeminino)
        Me.fraSexo.Location = New System.Drawing.Point(168, 84)
        Me.fraSexo.Name = "fraSexo"
        Me.fraSexo.Size = New System.Drawing.Size(132, 46)
        Me.fraSexo.TabIndex = 78
        Me.fraSexo.TabStop = False
        Me.fraSexo.Text = " Sexo "
        '
        'chkSexo
        '
        Me.chkSexo.AutoSize = True
        Me.chkSexo.Location = New System.Drawing.Point(6, 19)
        Me.chkSexo.Name = "chkSexo"
        Me.chkSexo.Size = New System.Drawing.Size(15, 14)
        Me.chkSexo.TabIndex = 16
        Me.chkSexo.UseVisualStyleBackColor = True
        '
        'optMasculino
        '
        Me.optMasculino.AutoSize = True
        Me.optMasculino.Location = New System.Drawing.Point(46, 8)
        Me.optMasculino.Name = "optMasculino"
        Me.optMasculino.Size = New System.Drawing.Size(73, 18)
        Me.optMasculino.TabIndex = 14
        Me.optMasculino.Text = "Masculino"
        Me.optMasculino.UseVisualStyleBackColor = True
        '
        'optFeminino
        '
        Me.optFeminino.AutoSize = True
        Me.optFeminino.Location = New System.Drawing.Point(46, 25)
        Me.optFeminino.Name = "optFeminino"
        Me.optFeminino.Size = New System.Drawing.Size(67, 18)
        Me.optFeminino.TabIndex = 15
        Me.optFeminino.Text = "Feminino"
        Me.optFeminino.UseVisualStyleBackColor = True
        '
        'fraPFPJ
        '
        Me.fraPFPJ.Controls.Add(Me.chkPessoa)
        Me.fraPFPJ.Controls.Add(Me.optFisica)
        Me.fraPFPJ.Controls.Add(Me.optJuridica)
        Me.fraPFPJ.Location = New System.Drawing.Point(306, 84)
        Me.fraPFPJ.Name = "fraPFPJ"
        Me.fraPFPJ.Size = New System.Drawing.Size(115, 46)
        Me.fraPFPJ.TabIndex = 82
        Me.fraPFPJ.TabStop = False
        Me.fraPFPJ.Text = "Pessoa"
        '
        'chkPessoa
        '
        Me.chkPessoa.AutoSize = True
        Me.chkPessoa.Location = New System.Drawing.Point(6, 19)
        Me.chkPessoa.Name = "chkPessoa"
        Me.chkPessoa.Size = New System.Drawing.Size(15, 14)
        Me.chkPessoa.TabIndex = 16
        Me.chkPessoa.UseVisualStyleBackColor = True
        '
        'optFisica
        '
        Me.optFisica.AutoSize = True
        Me.optFisica.Location = New System.Drawing.Point(47, 8)
        Me.optFisica.Name = "optFisica"
        Me.optFisica.Size = New System.Drawing.Size(53, 18)
        Me.optFisica.TabIndex = 14
        Me.optFisica.Text = "Física"
        Me.optFisica.UseVisualStyleBackColor = True
        '
        'optJuridica
        '
        Me.optJuridica.AutoSize = True
        Me.optJuridica.Location = New System.Drawing.Point(47, 25)
        Me.optJuridica.Name = "optJuridica"
        Me.optJuridica.Size = New System.Drawing.Size(62, 18)
        Me.optJuridica.TabIndex = 15
        Me.optJuridica.Text = "Jurídica"
        Me.optJuridica.UseVisualStyleBackColor = True
        '
        'pctHelp2
        '
        Me.pctHelp2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp2.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp2.Location = New System.Drawing.Point(575, 466)
        Me.pctHelp2.Name = "pctHelp2"
        Me.pctHelp2.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp2.TabIndex = 128
        Me.pctHelp2.TabStop = False
        '
        'dbgEnvio
        '
        Me.dbgEnvio.AllowUserToAddRows = False
        Me.dbgEnvio.AllowUserToDeleteRows = False
        Me.dbgEnvio.AllowUserToOrderColumns = True
        Me.dbgEnvio.AllowUserToResizeColumns = False
        Me.dbgEnvio.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dbgEnvio.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dbgEnvio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbgEnvio.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgEnvio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgEnvio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLIENTE, Me.ENDERECO, Me.SEGURADORA, Me.BEM, Me.DATA, Me.DIVERSO, Me.PRODUTOR, Me.PRODUTORASSINA, Me.EMAILPRODUTOR, Me.FONEPRODUTOR, Me.ASSINATURAPRODUTOR, Me.CODCLIENTE, Me.DUPLICIDADE, Me.DUPLICIDADE2, Me.BAIRRO, Me.CIDADE, Me.ESTADO, Me.CEP})
        Me.dbgEnvio.Location = New System.Drawing.Point(270, 4)
        Me.dbgEnvio.Name = "dbgEnvio"
        Me.dbgEnvio.ReadOnly = True
        Me.dbgEnvio.RowHeadersVisible = False
        Me.dbgEnvio.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbgEnvio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbgEnvio.Size = New System.Drawing.Size(499, 430)
        Me.dbgEnvio.TabIndex = 125
        '
        'CLIENTE
        '
        Me.CLIENTE.HeaderText = "Cliente"
        Me.CLIENTE.Name = "CLIENTE"
        Me.CLIENTE.ReadOnly = True
        Me.CLIENTE.Width = 200
        '
        'ENDERECO
        '
        Me.ENDERECO.HeaderText = "Endereço"
        Me.ENDERECO.Name = "ENDERECO"
        Me.ENDERECO.ReadOnly = True
        Me.ENDERECO.Width = 270
        '
        'SEGURADORA
        '
        Me.SEGURADORA.HeaderText = "Seguradora"
        Me.SEGURADORA.Name = "SEGURADORA"
        Me.SEGURADORA.ReadOnly = True
        Me.SEGURADORA.Visible = False
        '
        'BEM
        '
        Me.BEM.HeaderText = "Bem Segurado"
        Me.BEM.Name = "BEM"
        Me.BEM.ReadOnly = True
        Me.BEM.Visible = False
        '
        'DATA
        '
        Me.DATA.HeaderText = "Data"
        Me.DATA.Name = "DATA"
        Me.DATA.ReadOnly = True
        Me.DATA.Visible = False
        '
        'DIVERSO
        '
        Me.DIVERSO.HeaderText = "Diverso"
        Me.DIVERSO.Name = "DIVERSO"
        Me.DIVERSO.ReadOnly = True
        Me.DIVERSO.Visible = False
        '
        'PRODUTOR
        '
        Me.PRODUTOR.HeaderText = "Produtor"
        Me.PRODUTOR.Name = "PRODUTOR"
        Me.PRODUTOR.ReadOnly = True
        Me.PRODUTOR.Visible = False
        '
        'PRODUTORASSINA
        '
        Me.PRODUTORASSINA.HeaderText = "PRODUTORASSINAF"
        Me.PRODUTORASSINA.Name = "PRODUTORASSINA"
        Me.PRODUTORASSINA.ReadOnly = True
        Me.PRODUTORASSINA.Visible = False
        '
        'EMAILPRODUTOR
        '
        Me.EMAILPRODUTOR.HeaderText = "Email do Produtor"
        Me.EMAILPRODUTOR.Name = "EMAILPRODUTOR"
        Me.EMAILPRODUTOR.ReadOnly = True
        Me.EMAILPRODUTOR.Visible = False
        '
        'FONEPRODUTOR
        '
        Me.FONEPRODUTOR.HeaderText = "Fone do Produtor"
        Me.FONEPRODUTOR.Name = "FONEPRODUTOR"
        Me.FONEPRODUTOR.ReadOnly = True
        Me.FONEPRODUTOR.Visible = False
        '
        'ASSINATURAPRODUTOR
        '
        Me.ASSINATURAPRODUTOR.HeaderText = "Assinatura Produtor"
        Me.ASSINATURAPRODUTOR.Name = "ASSINATURAPRODUTOR"
        Me.ASSINATURAPRODUTOR.ReadOnly = True
        Me.ASSINATURAPRODUTOR.Visible = False
        '
        'CODCLIENTE
        '
        Me.CODCLIENTE.HeaderText = "codcliente"
        Me.CODCLIENTE.Name = "CODCLIENTE"
        Me.CODCLIENTE.ReadOnly = True
        Me.CODCLIENTE.Visible = False
        '
        'DUPLICIDADE
        '
        Me.DUPLICIDADE.HeaderText = "DUPLICIDADEF"
        Me.DUPLICIDADE.Name = "DUPLICIDADE"
        Me.DUPLICIDADE.ReadOnly = True
        Me.DUPLICIDADE.Visible = False
        '
        'DUPLICIDADE2
        '
        Me.DUPLICIDADE2.HeaderText = "DUPLICIDADE2"
        Me.DUPLICIDADE2.Name = "DUPLICIDADE2"
        Me.DUPLICIDADE2.ReadOnly = True
        Me.DUPLICIDADE2.Visible = False
        '
        'BAIRRO
        '
        Me.BAIRRO.HeaderText = "BAIRRO"
        Me.BAIRRO.Name = "BAIRRO"
        Me.BAIRRO.ReadOnly = True
        Me.BAIRRO.Visible = False
        '
        'CIDADE
        '
        Me.CIDADE.HeaderText = "CIDADE"
        Me.CIDADE.Name = "CIDADE"
        Me.CIDADE.ReadOnly = True
        Me.CIDADE.Visible = False
        '
        'ESTADO
        '
        Me.ESTADO.HeaderText = "ESTADO"
        Me.ESTADO.Name = "ESTADO"
        Me.ESTADO.ReadOnly = True
        Me.ESTADO.Visible = False
        '
        'CEP
        '
        Me.CEP.HeaderText = "CEP"
        Me.CEP.Name = "CEP"
        Me.CEP.ReadOnly = True
        Me.CEP.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.chkAssinatura)
        Me.GroupBox3.Controls.Add(Me.chkCabecalho)
        Me.GroupBox3.Controls.Add(Me.chkMoldura)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 439)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(261, 59)
        Me.GroupBox3.TabIndex = 124
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Configurações"
        '
        'chkAssinatura
        '
        Me.chkAssinatura.Checked = True
        Me.chkAssinatura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAssinatura.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssinatura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAssinatura.Location = New System.Drawing.Point(6, 34)
        Me.chkAssinatura.Name = "chkAssinatura"
        Me.chkAssinatura.Size = New System.Drawing.Size(102, 21)
        Me.chkAssinatura.TabIndex = 45
        Me.chkAssinatura.Text = "Exibir assinatura"
        Me.chkAssinatura.UseVisualStyleBackColor = True
        '
        'chkCabecalho
        '
        Me.chkCabecalho.Checked = True
        Me.chkCabecalho.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCabecalho.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCabecalho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCabecalho.Location = New System.Drawing.Point(6, 17)
        Me.chkCabecalho.Name = "chkCabecalho"
        Me.chkCabecalho.Size = New System.Drawing.Size(102, 15)
        Me.chkCabecalho.TabIndex = 42
        Me.chkCabecalho.Text = "Exibir Cabeçalho"
        Me.chkCabecalho.UseVisualStyleBackColor = True
        '
        'chkMoldura
        '
        Me.chkMoldura.Checked = True
        Me.chkMoldura.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMoldura.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMoldura.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMoldura.Location = New System.Drawing.Point(110, 15)
        Me.chkMoldura.Name = "chkMoldura"
        Me.chkMoldura.Size = New System.Drawing.Size(120, 17)
        Me.chkMoldura.TabIndex = 44
        Me.chkMoldura.Text = "Exibir moldura"
        Me.chkMoldura.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmbCor)
        Me.GroupBox1.Controls.Add(Me.pnlColuna2)
        Me.GroupBox1.Controls.Add(Me.pnlColuna1)
        Me.GroupBox1.Controls.Add(Me.pnlLinha3)
        Me.GroupBox1.Controls.Add(Me.pnlLinha2)
        Me.GroupBox1.Controls.Add(Me.pnlLinha1)
        Me.GroupBox1.Controls.Add(Me.pnlTit)
        Me.GroupBox1.Controls.Add(Me.pnlDes)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 379)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(261, 60)
        Me.GroupBox1.TabIndex = 123
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cores"
        '
        'cmbCor
        '
        Me.cmbCor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCor.FormattingEnabled = True
        Me.cmbCor.Location = New System.Drawing.Point(6, 19)
        Me.cmbCor.Name = "cmbCor"
        Me.cmbCor.Size = New System.Drawing.Size(164, 22)
        Me.cmbCor.TabIndex = 8
        '
        'pnlColuna2
        '
        Me.pnlColuna2.BackColor = System.Drawing.Color.Black
        Me.pnlColuna2.Location = New System.Drawing.Point(252, 11)
        Me.pnlColuna2.Name = "pnlColuna2"
        Me.pnlColuna2.Size = New System.Drawing.Size(2, 44)
        Me.pnlColuna2.TabIndex = 41
        '
        'pnlColuna1
        '
        Me.pnlColuna1.BackColor = System.Drawing.Color.Black
        Me.pnlColuna1.Location = New System.Drawing.Point(177, 11)
        Me.pnlColuna1.Name = "pnlColuna1"
        Me.pnlColuna1.Size = New System.Drawing.Size(2, 44)
        Me.pnlColuna1.TabIndex = 40
        '
        'pnlLinha3
        '
        Me.pnlLinha3.BackColor = System.Drawing.Color.Black
        Me.pnlLinha3.Location = New System.Drawing.Point(178, 53)
        Me.pnlLinha3.Name = "pnlLinha3"
        Me.pnlLinha3.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha3.TabIndex = 39
        '
        'pnlLinha2
        '
        Me.pnlLinha2.BackColor = System.Drawing.Color.Black
        Me.pnlLinha2.Location = New System.Drawing.Point(178, 32)
        Me.pnlLinha2.Name = "pnlLinha2"
        Me.pnlLinha2.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha2.TabIndex = 38
        '
        'pnlLinha1
        '
        Me.pnlLinha1.BackColor = System.Drawing.Color.Black
        Me.pnlLinha1.Location = New System.Drawing.Point(178, 11)
        Me.pnlLinha1.Name = "pnlLinha1"
        Me.pnlLinha1.Size = New System.Drawing.Size(75, 2)
        Me.pnlLinha1.TabIndex = 37
        '
        'pnlTit
        '
        Me.pnlTit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlTit.Controls.Add(Me.lblTit)
        Me.pnlTit.Location = New System.Drawing.Point(178, 13)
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
        Me.pnlDes.Location = New System.Drawing.Point(178, 33)
        Me.pnlDes.Name = "pnlDes"
        Me.pnlDes.Size = New System.Drawing.Size(75, 21)
        Me.pnlDes.TabIndex = 37
        '
        'lblDes
        '
        Me.lblDes.AutoSize = True
        Me.lblDes.Location = New System.Drawing.Point(7, 3)
        Me.lblDes.Name = "lblDes"
        Me.lblDes.Size = New System.Drawing.Size(43, 14)
        Me.lblDes.TabIndex = 35
        Me.lblDes.Text = "CARTA"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblTipo)
        Me.GroupBox2.Controls.Add(Me.txtCarta)
        Me.GroupBox2.Controls.Add(Me.cmbCarta)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 55)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(261, 318)
        Me.GroupBox2.TabIndex = 122
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Carta"
        '
        'lblTipo
        '
        Me.lblTipo.AutoSize = True
        Me.lblTipo.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo.Location = New System.Drawing.Point(3, 16)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(91, 16)
        Me.lblTipo.TabIndex = 11
        Me.lblTipo.Text = "Tipo de Carta"
        '
        'txtCarta
        '
        Me.txtCarta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCarta.BackColor = System.Drawing.Color.White
        Me.txtCarta.Location = New System.Drawing.Point(6, 63)
        Me.txtCarta.MaxLength = 60
        Me.txtCarta.Multiline = True
        Me.txtCarta.Name = "txtCarta"
        Me.txtCarta.ReadOnly = True
        Me.txtCarta.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCarta.Size = New System.Drawing.Size(249, 249)
        Me.txtCarta.TabIndex = 10
        '
        'cmbCarta
        '
        Me.cmbCarta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCarta.FormattingEnabled = True
        Me.cmbCarta.Location = New System.Drawing.Point(6, 35)
        Me.cmbCarta.Name = "cmbCarta"
        Me.cmbCarta.Size = New System.Drawing.Size(249, 22)
        Me.cmbCarta.TabIndex = 9
        '
        'fraPessoa
        '
        Me.fraPessoa.Controls.Add(Me.optCorretora)
        Me.fraPessoa.Controls.Add(Me.optProdutor)
        Me.fraPessoa.Location = New System.Drawing.Point(3, 1)
        Me.fraPessoa.Name = "fraPessoa"
        Me.fraPessoa.Size = New System.Drawing.Size(261, 51)
        Me.fraPessoa.TabIndex = 117
        Me.fraPessoa.TabStop = False
        Me.fraPessoa.Text = "Email/Telefone"
        '
        'optCorretora
        '
        Me.optCorretora.AutoSize = True
        Me.optCorretora.Checked = True
        Me.optCorretora.Location = New System.Drawing.Point(9, 19)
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
        Me.optProdutor.Location = New System.Drawing.Point(110, 19)
        Me.optProdutor.Name = "optProdutor"
        Me.optProdutor.Size = New System.Drawing.Size(78, 18)
        Me.optProdutor.TabIndex = 2
        Me.optProdutor.Text = "Produtores"
        Me.optProdutor.UseVisualStyleBackColor = True
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(780, 532)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.cmdFiltrar)
        Me.XtraTabPage1.Controls.Add(Me.cmdVoltar1)
        Me.XtraTabPage1.Controls.Add(Me.cmdIncluirTodos)
        Me.XtraTabPage1.Controls.Add(Me.cmdIncluir)
        Me.XtraTabPage1.Controls.Add(Me.pctHelp)
        Me.XtraTabPage1.Controls.Add(Me.fraBase)
        Me.XtraTabPage1.Controls.Add(Me.dbgFiltro)
        Me.XtraTabPage1.Controls.Add(Me.fraPFPJ)
        Me.XtraTabPage1.Controls.Add(Me.fraSexo)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage1.Controls.Add(Me.fraStatus)
        Me.XtraTabPage1.Controls.Add(Me.fraProdutor)
        Me.XtraTabPage1.Controls.Add(Me.fraExtra)
        Me.XtraTabPage1.Controls.Add(Me.Panel9)
        Me.XtraTabPage1.Controls.Add(Me.fraSeguradora)
        Me.XtraTabPage1.Controls.Add(Me.fraRamo)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(771, 501)
        Me.XtraTabPage1.Text = "Filtrar"
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFiltrar.Location = New System.Drawing.Point(696, 5)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(75, 38)
        Me.cmdFiltrar.TabIndex = 145
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'cmdVoltar1
        '
        Me.cmdVoltar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar1.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar1.Location = New System.Drawing.Point(713, 438)
        Me.cmdVoltar1.Name = "cmdVoltar1"
        Me.cmdVoltar1.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar1.TabIndex = 3
        Me.cmdVoltar1.Text = "Voltar"
        '
        'cmdIncluirTodos
        '
        Me.cmdIncluirTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluirTodos.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluirTodos.Appearance.Options.UseFont = True
        Me.cmdIncluirTodos.Appearance.Options.UseTextOptions = True
        Me.cmdIncluirTodos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluirTodos.Image = My.Resources.Resources.MaisAzul24
        Me.cmdIncluirTodos.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdIncluirTodos.Location = New System.Drawing.Point(70, 438)
        Me.cmdIncluirTodos.Name = "cmdIncluirTodos"
        Me.cmdIncluirTodos.Size = New System.Drawing.Size(62, 60)
        Me.cmdIncluirTodos.TabIndex = 2
        Me.cmdIncluirTodos.Text = "Incluir Todos"
        '
        'cmdIncluir
        '
        Me.cmdIncluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluir.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluir.Appearance.Options.UseFont = True
        Me.cmdIncluir.Appearance.Options.UseTextOptions = True
        Me.cmdIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluir.Image = My.Resources.Resources.OK24
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdIncluir.Location = New System.Drawing.Point(2, 438)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(62, 60)
        Me.cmdIncluir.TabIndex = 1
        Me.cmdIncluir.Text = "Incluir Selecionado"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.cmdRelatorioLicenciamento)
        Me.XtraTabPage2.Controls.Add(Me.cmdImprimir)
        Me.XtraTabPage2.Controls.Add(Me.cmdEtiqueta)
        Me.XtraTabPage2.Controls.Add(Me.cmdEnvelope)
        Me.XtraTabPage2.Controls.Add(Me.cmdExcluir)
        Me.XtraTabPage2.Controls.Add(Me.cmdVoltar)
        Me.XtraTabPage2.Controls.Add(Me.pctHelp2)
        Me.XtraTabPage2.Controls.Add(Me.fraPessoa)
        Me.XtraTabPage2.Controls.Add(Me.dbgEnvio)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(771, 501)
        Me.XtraTabPage2.Text = "Imprimir"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(270, 438)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 4
        Me.cmdImprimir.Text = "Carta"
        '
        'cmdEtiqueta
        '
        Me.cmdEtiqueta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEtiqueta.Image = My.Resources.Resources.etiqueta
        Me.cmdEtiqueta.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEtiqueta.Location = New System.Drawing.Point(453, 438)
        Me.cmdEtiqueta.Name = "cmdEtiqueta"
        Me.cmdEtiqueta.Size = New System.Drawing.Size(55, 60)
        Me.cmdEtiqueta.TabIndex = 7
        Me.cmdEtiqueta.Text = "Etiqueta"
        '
        'cmdEnvelope
        '
        Me.cmdEnvelope.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEnvelope.Image = My.Resources.Resources.Envelope32Azul
        Me.cmdEnvelope.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEnvelope.Location = New System.Drawing.Point(392, 438)
        Me.cmdEnvelope.Name = "cmdEnvelope"
        Me.cmdEnvelope.Size = New System.Drawing.Size(55, 60)
        Me.cmdEnvelope.TabIndex = 6
        Me.cmdEnvelope.Text = "Envelope"
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(331, 438)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.TabIndex = 5
        Me.cmdExcluir.Text = "Excluir"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(714, 439)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 8
        Me.cmdVoltar.Text = "Voltar"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RelatoriolicenciamentoBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(6, 177)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(760, 238)
        Me.GridControl1.TabIndex = 146
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Visible = False
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcliente, Me.colendereco, Me.colbairro, Me.colcidade, Me.colestado, Me.colcep})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcliente
        '
        Me.colcliente.AppearanceCell.Options.UseTextOptions = True
        Me.colcliente.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcliente.AppearanceHeader.Options.UseTextOptions = True
        Me.colcliente.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcliente.Caption = "Cliente"
        Me.colcliente.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcliente.FieldName = "cliente"
        Me.colcliente.Name = "colcliente"
        Me.colcliente.OptionsColumn.AllowEdit = False
        Me.colcliente.OptionsColumn.AllowFocus = False
        Me.colcliente.Visible = True
        Me.colcliente.VisibleIndex = 0
        Me.colcliente.Width = 184
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colendereco
        '
        Me.colendereco.AppearanceCell.Options.UseTextOptions = True
        Me.colendereco.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colendereco.AppearanceHeader.Options.UseTextOptions = True
        Me.colendereco.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colendereco.Caption = "Endereço"
        Me.colendereco.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colendereco.FieldName = "endereco"
        Me.colendereco.Name = "colendereco"
        Me.colendereco.OptionsColumn.AllowEdit = False
        Me.colendereco.OptionsColumn.AllowFocus = False
        Me.colendereco.Visible = True
        Me.colendereco.VisibleIndex = 1
        Me.colendereco.Width = 114
        '
        'colbairro
        '
        Me.colbairro.AppearanceCell.Options.UseTextOptions = True
        Me.colbairro.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbairro.AppearanceHeader.Options.UseTextOptions = True
        Me.colbairro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colbairro.Caption = "Bairro"
        Me.colbairro.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colbairro.FieldName = "bairro"
        Me.colbairro.Name = "colbairro"
        Me.colbairro.OptionsColumn.AllowEdit = False
        Me.colbairro.OptionsColumn.AllowFocus = False
        Me.colbairro.Visible = True
        Me.colbairro.VisibleIndex = 2
        Me.colbairro.Width = 80
        '
        'colcidade
        '
        Me.colcidade.AppearanceCell.Options.UseTextOptions = True
        Me.colcidade.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcidade.AppearanceHeader.Options.UseTextOptions = True
        Me.colcidade.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcidade.Caption = "Cidade"
        Me.colcidade.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcidade.FieldName = "cidade"
        Me.colcidade.Name = "colcidade"
        Me.colcidade.OptionsColumn.AllowEdit = False
        Me.colcidade.OptionsColumn.AllowFocus = False
        Me.colcidade.Visible = True
        Me.colcidade.VisibleIndex = 3
        Me.colcidade.Width = 101
        '
        'colestado
        '
        Me.colestado.AppearanceCell.Options.UseTextOptions = True
        Me.colestado.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestado.AppearanceHeader.Options.UseTextOptions = True
        Me.colestado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colestado.Caption = "Estado"
        Me.colestado.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colestado.FieldName = "estado"
        Me.colestado.Name = "colestado"
        Me.colestado.OptionsColumn.AllowEdit = False
        Me.colestado.OptionsColumn.AllowFocus = False
        Me.colestado.Visible = True
        Me.colestado.VisibleIndex = 4
        Me.colestado.Width = 36
        '
        'colcep
        '
        Me.colcep.AppearanceCell.Options.UseTextOptions = True
        Me.colcep.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcep.AppearanceHeader.Options.UseTextOptions = True
        Me.colcep.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcep.Caption = "CEP"
        Me.colcep.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colcep.FieldName = "cep"
        Me.colcep.Name = "colcep"
        Me.colcep.OptionsColumn.AllowEdit = False
        Me.colcep.OptionsColumn.AllowFocus = False
        Me.colcep.Visible = True
        Me.colcep.VisibleIndex = 5
        Me.colcep.Width = 55
        '
        'cmdRelatorioLicenciamento
        '
        Me.cmdRelatorioLicenciamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRelatorioLicenciamento.Image = My.Resources.Resources.Imprimir32
        Me.cmdRelatorioLicenciamento.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdRelatorioLicenciamento.Location = New System.Drawing.Point(514, 438)
        Me.cmdRelatorioLicenciamento.Name = "cmdRelatorioLicenciamento"
        Me.cmdRelatorioLicenciamento.Size = New System.Drawing.Size(55, 60)
        Me.cmdRelatorioLicenciamento.TabIndex = 132
        Me.cmdRelatorioLicenciamento.Text = "Relatório"
        '
        'DsCarta
        '
        Me.DsCarta.DataSetName = "dsCarta"
        Me.DsCarta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RelatoriolicenciamentoBindingSource
        '
        Me.RelatoriolicenciamentoBindingSource.DataMember = "relatorio_licenciamento"
        Me.RelatoriolicenciamentoBindingSource.DataSource = Me.DsCarta
        '
        'frmMalaPersonalizadaI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 537)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.MaximumSize = New System.Drawing.Size(800, 1200)
        Me.MinimumSize = New System.Drawing.Size(800, 573)
        Me.Name = "frmMalaPersonalizadaI"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Notificações Impressas - Personalizado"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbgFiltro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBase.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.fraStatus.ResumeLayout(False)
        Me.fraStatus.PerformLayout()
        Me.fraExtra.ResumeLayout(False)
        Me.fraExtra.PerformLayout()
        CType(Me.dteInicioExtra.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicioExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinalExtra.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinalExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSeguradora.ResumeLayout(False)
        Me.fraSeguradora.PerformLayout()
        Me.fraRamo.ResumeLayout(False)
        Me.fraRamo.PerformLayout()
        Me.fraProdutor.ResumeLayout(False)
        Me.fraProdutor.PerformLayout()
        Me.fraSexo.ResumeLayout(False)
        Me.fraSexo.PerformLayout()
        Me.fraPFPJ.ResumeLayout(False)
        Me.fraPFPJ.PerformLayout()
        CType(Me.pctHelp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbgEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlTit.ResumeLayout(False)
        Me.pnlTit.PerformLayout()
        Me.pnlDes.ResumeLayout(False)
        Me.pnlDes.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.fraPessoa.ResumeLayout(False)
        Me.fraPessoa.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelatoriolicenciamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
