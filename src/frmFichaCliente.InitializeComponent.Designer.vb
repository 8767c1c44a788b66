Partial Class frmFichaCliente
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.FonesclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colTIPOTELEFONE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltelefone = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn
        Me.FonesclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.fonesclienteTableAdapter
        Me.InternetclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colunb_check1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTIPOINTERNET = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colinternet = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colobs1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.InternetclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.internetclienteTableAdapter
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.clientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientesTableAdapter = New CydeVel.dsetClienteTableAdapters.clientesTableAdapter
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.fraJuridica = New DevExpress.XtraEditors.PanelControl
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit
        Me.LookUpEdit5 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoioatividadeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoioatividadeTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioatividadeTableAdapter
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.LookUpEdit6 = New DevExpress.XtraEditors.LookUpEdit
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl
        Me.cmdNovaProfissao = New DevExpress.XtraEditors.SimpleButton
        Me.cmdNovaAtividade = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl
        Me.fraCNPJ = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl
        Me.ApoioprofissaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoioprofissaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioprofissaoTableAdapter
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage
        Me.cmdAlterarEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarTelefone = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirTelefone = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirTelefone = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarInternet = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirInternet = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirInternet = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl
        Me.RelacaoclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Relacao_clienteTableAdapter = New CydeVel.dsetClienteTableAdapters.relacao_clienteTableAdapter
        Me.colrelacaocliente_nome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnascimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsexo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl
        Me.RelacionamentodetalheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDevClientes = New CydeVel.dsDevClientes
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colcoluna1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcoluna2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoioenderecoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioenderecoTableAdapter
        Me.ApoiofoneTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiofoneTableAdapter
        Me.ApoiointernetTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiointernetTableAdapter
        Me.cmdAlterarRelacionamento = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirRelacionamento = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirRelacionamento = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.ContasdoclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContasdoclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.contasdoclienteTableAdapter
        Me.colcodbanco = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colagencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colconta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpessoa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcpf = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcnpj = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colobs2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl7 = New DevExpress.XtraGrid.GridControl
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.RepositoryItemMemoEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl
        Me.cmdAlterarCartao = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirCartao = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirCartao = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl
        Me.cmdAlterarConta = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirConta = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirConta = New DevExpress.XtraEditors.SimpleButton
        Me.CartoesclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CartoesclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.cartoesclienteTableAdapter
        Me.coldescricao2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colncartao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalidade = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colobs3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit
        Me.GridControl8 = New DevExpress.XtraGrid.GridControl
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.fraPessoas = New DevExpress.XtraEditors.GroupControl
        Me.optFisica = New System.Windows.Forms.RadioButton
        Me.optJuridica = New System.Windows.Forms.RadioButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cmbProdutor = New DevExpress.XtraEditors.LookUpEdit
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.ApoiostatusclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiostatusclienteTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiostatusclienteTableAdapter
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.fraFisica = New DevExpress.XtraEditors.PanelControl
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit
        Me.lblCPF = New DevExpress.XtraEditors.LabelControl
        Me.dteNascimento = New DevExpress.XtraEditors.DateEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LookUpEdit3 = New DevExpress.XtraEditors.LookUpEdit
        Me.LookUpEdit4 = New DevExpress.XtraEditors.LookUpEdit
        Me.dteEmissaoRG = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.ApoiotipodocumentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiotipodocumentoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiotipodocumentoTableAdapter
        Me.ApoioecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoioecivilTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioecivilTableAdapter
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.optMasculino = New System.Windows.Forms.RadioButton
        Me.optFeminino = New System.Windows.Forms.RadioButton
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.dtePrimeiraCNH = New DevExpress.XtraEditors.DateEdit
        Me.dteCNH = New DevExpress.XtraEditors.DateEdit
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.EnderecosclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCliente = New CydeVel.dsetCliente
        Me.colTIPOENDERECO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colunb_check = New DevExpress.XtraGrid.Columns.GridColumn
        Me.EnderecosclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.enderecosclienteTableAdapter
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl
        Me.cmdNovoCampo = New DevExpress.XtraEditors.SimpleButton
        Me.cmdLimparCampo = New DevExpress.XtraEditors.SimpleButton
        Me.ApoiocamposclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiocamposclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.apoiocamposclienteTableAdapter
        Me.respostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Campos_respostaTableAdapter = New CydeVel.dsetClienteTableAdapters.campos_respostaTableAdapter
        Me.camposclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CamposclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.camposclienteTableAdapter
        Me.apoiorelacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiorelacaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiorelacaoTableAdapter
        Me.cmdImportarRelacionamento = New DevExpress.XtraEditors.SimpleButton
        Me.txtCodigo = New DevExpress.XtraEditors.TextEdit
        Me.lblCodigo = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiorendaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiorendaTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiorendaTableAdapter
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdImportarProposta = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl
        Me.SuspendLayout()
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DsetCliente.DataSetName = "dsetCliente"
        Me.DsetCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DsDevClientes.DataSetName = "dsDevClientes"
        Me.DsDevClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.clientesBindingSource.DataMember = "clientes"
        Me.clientesBindingSource.DataSource = Me.DsetCliente
        Me.FonesclienteTableAdapter.ClearBeforeFill = True
        Me.InternetclienteTableAdapter.ClearBeforeFill = True
        Me.ClientesTableAdapter.ClearBeforeFill = True
        Me.ApoioatividadeTableAdapter.ClearBeforeFill = True
        Me.ApoioprofissaoTableAdapter.ClearBeforeFill = True
        Me.Relacao_clienteTableAdapter.ClearBeforeFill = True
        Me.ApoioenderecoTableAdapter.ClearBeforeFill = True
        Me.ApoiofoneTableAdapter.ClearBeforeFill = True
        Me.ApoiointernetTableAdapter.ClearBeforeFill = True
        Me.ContasdoclienteTableAdapter.ClearBeforeFill = True
        Me.CartoesclienteTableAdapter.ClearBeforeFill = True
        Me.ApoiostatusclienteTableAdapter.ClearBeforeFill = True
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        Me.ApoiotipodocumentoTableAdapter.ClearBeforeFill = True
        Me.ApoioecivilTableAdapter.ClearBeforeFill = True
        Me.EnderecosclienteTableAdapter.ClearBeforeFill = True
        Me.ApoiocamposclienteTableAdapter.ClearBeforeFill = True
        Me.Campos_respostaTableAdapter.ClearBeforeFill = True
        Me.CamposclienteTableAdapter.ClearBeforeFill = True
        Me.ApoiorelacaoTableAdapter.ClearBeforeFill = True
        Me.ApoiorendaTableAdapter.ClearBeforeFill = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 58)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(800, 482)
        Me.XtraTabControl1.TabIndex = 300
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(800, 58)
        Me.PanelControl1.TabIndex = 301
        Me.PanelControl1.Controls.Add(Me.fraPessoas)
        Me.fraPessoas.Location = New System.Drawing.Point(2, 2)
        Me.fraPessoas.Name = "fraPessoas"
        Me.fraPessoas.Size = New System.Drawing.Size(170, 54)
        Me.fraPessoas.TabIndex = 302
        Me.fraPessoas.Text = "Pessoa"
        Me.fraPessoas.Controls.Add(Me.optFisica)
        Me.optFisica.Location = New System.Drawing.Point(5, 26)
        Me.optFisica.Name = "optFisica"
        Me.optFisica.Size = New System.Drawing.Size(75, 17)
        Me.optFisica.TabIndex = 303
        Me.optFisica.Text = "Física"
        Me.fraPessoas.Controls.Add(Me.optJuridica)
        Me.optJuridica.Location = New System.Drawing.Point(85, 26)
        Me.optJuridica.Name = "optJuridica"
        Me.optJuridica.Size = New System.Drawing.Size(75, 17)
        Me.optJuridica.TabIndex = 304
        Me.optJuridica.Text = "Jurídica"
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl2.Location = New System.Drawing.Point(172, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(200, 54)
        Me.GroupControl2.TabIndex = 305
        Me.GroupControl2.Text = "Código"
        Me.GroupControl2.Controls.Add(Me.txtCodigo)
        Me.txtCodigo.Location = New System.Drawing.Point(5, 26)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(90, 20)
        Me.txtCodigo.TabIndex = 306
        Me.GroupControl2.Controls.Add(Me.lblCodigo)
        Me.lblCodigo.Location = New System.Drawing.Point(100, 29)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(95, 13)
        Me.lblCodigo.TabIndex = 307
        Me.lblCodigo.Text = "Código"
        Me.txtCodigo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.clientesBindingSource, "codigocliente", True))
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl3.Location = New System.Drawing.Point(372, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(180, 54)
        Me.GroupControl3.TabIndex = 308
        Me.GroupControl3.Text = "Status"
        Me.GroupControl3.Controls.Add(Me.LookUpEdit1)
        Me.LookUpEdit1.Location = New System.Drawing.Point(5, 26)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Size = New System.Drawing.Size(170, 20)
        Me.LookUpEdit1.TabIndex = 309
        Me.ApoiostatusclienteBindingSource.DataMember = "apoiostatuscliente"
        Me.ApoiostatusclienteBindingSource.DataSource = Me.DsetApoio
        Me.LookUpEdit1.Properties.DataSource = Me.ApoiostatusclienteBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "status", True))
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl4.Location = New System.Drawing.Point(552, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(244, 54)
        Me.GroupControl4.TabIndex = 310
        Me.GroupControl4.Text = "Produtor"
        Me.GroupControl4.Controls.Add(Me.cmbProdutor)
        Me.cmbProdutor.Location = New System.Drawing.Point(5, 26)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Size = New System.Drawing.Size(234, 20)
        Me.cmbProdutor.TabIndex = 311
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        Me.cmbProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Properties.NullText = ""
        Me.cmbProdutor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "produtor", True))
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl17.Location = New System.Drawing.Point(0, 540)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(800, 60)
        Me.PanelControl17.TabIndex = 312
        Me.PanelControl17.Controls.Add(Me.cmdSalvar)
        Me.cmdSalvar.Location = New System.Drawing.Point(5, 5)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(90, 50)
        Me.cmdSalvar.TabIndex = 313
        Me.cmdSalvar.Text = "Salvar"
        Me.PanelControl17.Controls.Add(Me.cmdImportarProposta)
        Me.cmdImportarProposta.Location = New System.Drawing.Point(100, 5)
        Me.cmdImportarProposta.Name = "cmdImportarProposta"
        Me.cmdImportarProposta.Size = New System.Drawing.Size(110, 50)
        Me.cmdImportarProposta.TabIndex = 314
        Me.cmdImportarProposta.Text = "Importar da Proposta"
        Me.PanelControl17.Controls.Add(Me.cmdImportarRelacionamento)
        Me.cmdImportarRelacionamento.Location = New System.Drawing.Point(215, 5)
        Me.cmdImportarRelacionamento.Name = "cmdImportarRelacionamento"
        Me.cmdImportarRelacionamento.Size = New System.Drawing.Size(120, 50)
        Me.cmdImportarRelacionamento.TabIndex = 315
        Me.cmdImportarRelacionamento.Text = "Importar Relacionamento"
        Me.PanelControl17.Controls.Add(Me.pctHelp)
        Me.pctHelp.Location = New System.Drawing.Point(345, 14)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.TabIndex = 316
        Me.PanelControl17.Controls.Add(Me.LabelControl1)
        Me.LabelControl1.Location = New System.Drawing.Point(390, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(150, 13)
        Me.LabelControl1.TabIndex = 317
        Me.LabelControl1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.clientesBindingSource, "datacadastro", True))
        Me.PanelControl17.Controls.Add(Me.cmdVoltar)
        Me.cmdVoltar.Location = New System.Drawing.Point(705, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(90, 50)
        Me.cmdVoltar.TabIndex = 318
        Me.cmdVoltar.Text = "Voltar"
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8})
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "Dados Cadastrais"
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Endereços e Contatos"
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Text = "Relacionamentos"
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Text = "Contas e Cartões"
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Text = "Campos Extras"
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "Endereços"
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "Telefones"
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Text = "Internet"
        Me.XtraTabPage1.Controls.Add(Me.PanelControl10)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl10.Location = New System.Drawing.Point(0, 280)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(790, 170)
        Me.PanelControl10.TabIndex = 319
        Me.PanelControl10.Text = ""
        Me.PanelControl10.Controls.Add(Me.MemoEdit1)
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MemoEdit1.Location = New System.Drawing.Point(2, 2)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(786, 166)
        Me.MemoEdit1.TabIndex = 320
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "obs", True))
        Me.XtraTabPage1.Controls.Add(Me.fraJuridica)
        Me.fraJuridica.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraJuridica.Location = New System.Drawing.Point(0, 222)
        Me.fraJuridica.Name = "fraJuridica"
        Me.fraJuridica.Size = New System.Drawing.Size(790, 56)
        Me.fraJuridica.TabIndex = 321
        Me.XtraTabPage1.Controls.Add(Me.fraFisica)
        Me.fraFisica.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraFisica.Location = New System.Drawing.Point(0, 54)
        Me.fraFisica.Name = "fraFisica"
        Me.fraFisica.Size = New System.Drawing.Size(790, 168)
        Me.fraFisica.TabIndex = 322
        Me.XtraTabPage1.Controls.Add(Me.PanelControl6)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(790, 54)
        Me.PanelControl6.TabIndex = 323
        Me.PanelControl6.Controls.Add(Me.GroupControl7)
        Me.GroupControl7.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(786, 50)
        Me.GroupControl7.TabIndex = 324
        Me.GroupControl7.Text = "Nome"
        Me.GroupControl7.Controls.Add(Me.TextEdit1)
        Me.TextEdit1.Location = New System.Drawing.Point(5, 24)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(774, 20)
        Me.TextEdit1.TabIndex = 325
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "nome", True))
        Me.fraFisica.Controls.Add(Me.GroupControl9)
        Me.GroupControl9.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(180, 50)
        Me.GroupControl9.TabIndex = 326
        Me.GroupControl9.Text = "CPF"
        Me.GroupControl9.Controls.Add(Me.txtCPF)
        Me.txtCPF.Location = New System.Drawing.Point(5, 24)
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Size = New System.Drawing.Size(110, 20)
        Me.txtCPF.TabIndex = 327
        Me.GroupControl9.Controls.Add(Me.lblCPF)
        Me.lblCPF.Location = New System.Drawing.Point(120, 27)
        Me.lblCPF.Name = "lblCPF"
        Me.lblCPF.Size = New System.Drawing.Size(55, 13)
        Me.lblCPF.TabIndex = 328
        Me.lblCPF.Text = "CPF"
        Me.txtCPF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "cpf", True))
        Me.fraFisica.Controls.Add(Me.GroupControl10)
        Me.GroupControl10.Location = New System.Drawing.Point(182, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl10.TabIndex = 329
        Me.GroupControl10.Text = "Nascimento"
        Me.GroupControl10.Controls.Add(Me.dteNascimento)
        Me.dteNascimento.Location = New System.Drawing.Point(5, 24)
        Me.dteNascimento.Name = "dteNascimento"
        Me.dteNascimento.Size = New System.Drawing.Size(100, 20)
        Me.dteNascimento.TabIndex = 330
        Me.dteNascimento.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "nascimento", True))
        Me.fraFisica.Controls.Add(Me.GroupControl13)
        Me.GroupControl13.Location = New System.Drawing.Point(292, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(160, 50)
        Me.GroupControl13.TabIndex = 331
        Me.GroupControl13.Text = "Estado Civil"
        Me.GroupControl13.Controls.Add(Me.LookUpEdit4)
        Me.LookUpEdit4.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit4.Name = "LookUpEdit4"
        Me.LookUpEdit4.Size = New System.Drawing.Size(150, 20)
        Me.LookUpEdit4.TabIndex = 332
        Me.ApoioecivilBindingSource.DataMember = "apoioecivil"
        Me.ApoioecivilBindingSource.DataSource = Me.DsetApoio
        Me.LookUpEdit4.Properties.DataSource = Me.ApoioecivilBindingSource
        Me.LookUpEdit4.Properties.DisplayMember = "descricao"
        Me.LookUpEdit4.Properties.ValueMember = "codigo"
        Me.LookUpEdit4.Properties.NullText = ""
        Me.LookUpEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "ecivil", True))
        Me.fraFisica.Controls.Add(Me.GroupControl5)
        Me.GroupControl5.Location = New System.Drawing.Point(452, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(160, 50)
        Me.GroupControl5.TabIndex = 333
        Me.GroupControl5.Text = "Sexo"
        Me.GroupControl5.Controls.Add(Me.optMasculino)
        Me.optMasculino.Location = New System.Drawing.Point(5, 25)
        Me.optMasculino.Name = "optMasculino"
        Me.optMasculino.Size = New System.Drawing.Size(75, 17)
        Me.optMasculino.TabIndex = 334
        Me.optMasculino.Text = "Masculino"
        Me.GroupControl5.Controls.Add(Me.optFeminino)
        Me.optFeminino.Location = New System.Drawing.Point(82, 25)
        Me.optFeminino.Name = "optFeminino"
        Me.optFeminino.Size = New System.Drawing.Size(75, 17)
        Me.optFeminino.TabIndex = 335
        Me.optFeminino.Text = "Feminino"
        Me.fraFisica.Controls.Add(Me.GroupControl15)
        Me.GroupControl15.Location = New System.Drawing.Point(612, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(176, 50)
        Me.GroupControl15.TabIndex = 336
        Me.GroupControl15.Text = "Renda"
        Me.GroupControl15.Controls.Add(Me.LookUpEdit2)
        Me.LookUpEdit2.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Size = New System.Drawing.Size(166, 20)
        Me.LookUpEdit2.TabIndex = 337
        Me.ApoiorendaBindingSource.DataMember = "apoiorenda"
        Me.ApoiorendaBindingSource.DataSource = Me.DsetApoio
        Me.LookUpEdit2.Properties.DataSource = Me.ApoiorendaBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "descricao"
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "renda", True))
        Me.fraFisica.Controls.Add(Me.GroupControl14)
        Me.GroupControl14.Location = New System.Drawing.Point(2, 52)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(390, 64)
        Me.GroupControl14.TabIndex = 338
        Me.GroupControl14.Text = "Documento"
        Me.GroupControl14.Controls.Add(Me.LabelControl7)
        Me.LabelControl7.Location = New System.Drawing.Point(5, 22)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(110, 13)
        Me.LabelControl7.TabIndex = 339
        Me.LabelControl7.Text = "Tipo"
        Me.GroupControl14.Controls.Add(Me.LookUpEdit3)
        Me.LookUpEdit3.Location = New System.Drawing.Point(5, 37)
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Size = New System.Drawing.Size(110, 20)
        Me.LookUpEdit3.TabIndex = 340
        Me.GroupControl14.Controls.Add(Me.LabelControl5)
        Me.LabelControl5.Location = New System.Drawing.Point(120, 22)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl5.TabIndex = 341
        Me.LabelControl5.Text = "Número"
        Me.GroupControl14.Controls.Add(Me.TextEdit2)
        Me.TextEdit2.Location = New System.Drawing.Point(120, 37)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit2.TabIndex = 342
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "numdoc", True))
        Me.GroupControl14.Controls.Add(Me.LabelControl6)
        Me.LabelControl6.Location = New System.Drawing.Point(225, 22)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl6.TabIndex = 343
        Me.LabelControl6.Text = "Órgão"
        Me.GroupControl14.Controls.Add(Me.TextEdit3)
        Me.TextEdit3.Location = New System.Drawing.Point(225, 37)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Size = New System.Drawing.Size(70, 20)
        Me.TextEdit3.TabIndex = 344
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "orgaodoc", True))
        Me.GroupControl14.Controls.Add(Me.LabelControl9)
        Me.LabelControl9.Location = New System.Drawing.Point(300, 22)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl9.TabIndex = 345
        Me.LabelControl9.Text = "Emissão"
        Me.GroupControl14.Controls.Add(Me.dteEmissaoRG)
        Me.dteEmissaoRG.Location = New System.Drawing.Point(300, 37)
        Me.dteEmissaoRG.Name = "dteEmissaoRG"
        Me.dteEmissaoRG.Size = New System.Drawing.Size(85, 20)
        Me.dteEmissaoRG.TabIndex = 346
        Me.dteEmissaoRG.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "datadoc", True))
        Me.ApoiotipodocumentoBindingSource.DataMember = "apoiotipodocumento"
        Me.ApoiotipodocumentoBindingSource.DataSource = Me.DsetApoio
        Me.LookUpEdit3.Properties.DataSource = Me.ApoiotipodocumentoBindingSource
        Me.LookUpEdit3.Properties.DisplayMember = "descricao"
        Me.LookUpEdit3.Properties.ValueMember = "codigo"
        Me.LookUpEdit3.Properties.NullText = ""
        Me.LookUpEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "tipodoc", True))
        Me.fraFisica.Controls.Add(Me.GroupControl6)
        Me.GroupControl6.Location = New System.Drawing.Point(392, 52)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(396, 64)
        Me.GroupControl6.TabIndex = 347
        Me.GroupControl6.Text = "CNH"
        Me.GroupControl6.Controls.Add(Me.LabelControl10)
        Me.LabelControl10.Location = New System.Drawing.Point(5, 22)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl10.TabIndex = 348
        Me.LabelControl10.Text = "Número"
        Me.GroupControl6.Controls.Add(Me.TextEdit4)
        Me.TextEdit4.Location = New System.Drawing.Point(5, 37)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit4.TabIndex = 349
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "numerocnh", True))
        Me.GroupControl6.Controls.Add(Me.LabelControl11)
        Me.LabelControl11.Location = New System.Drawing.Point(110, 22)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl11.TabIndex = 350
        Me.LabelControl11.Text = "Validade"
        Me.GroupControl6.Controls.Add(Me.dteCNH)
        Me.dteCNH.Location = New System.Drawing.Point(110, 37)
        Me.dteCNH.Name = "dteCNH"
        Me.dteCNH.Size = New System.Drawing.Size(85, 20)
        Me.dteCNH.TabIndex = 351
        Me.dteCNH.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "validadecnh", True))
        Me.GroupControl6.Controls.Add(Me.LabelControl12)
        Me.LabelControl12.Location = New System.Drawing.Point(200, 22)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl12.TabIndex = 352
        Me.LabelControl12.Text = "Categoria"
        Me.GroupControl6.Controls.Add(Me.TextEdit5)
        Me.TextEdit5.Location = New System.Drawing.Point(200, 37)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Size = New System.Drawing.Size(60, 20)
        Me.TextEdit5.TabIndex = 353
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "categoriacnh", True))
        Me.GroupControl6.Controls.Add(Me.LabelControl13)
        Me.LabelControl13.Location = New System.Drawing.Point(265, 22)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl13.TabIndex = 354
        Me.LabelControl13.Text = "1ª Habilitação"
        Me.GroupControl6.Controls.Add(Me.dtePrimeiraCNH)
        Me.dtePrimeiraCNH.Location = New System.Drawing.Point(265, 37)
        Me.dtePrimeiraCNH.Name = "dtePrimeiraCNH"
        Me.dtePrimeiraCNH.Size = New System.Drawing.Size(85, 20)
        Me.dtePrimeiraCNH.TabIndex = 355
        Me.dtePrimeiraCNH.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "primeiracnh", True))
        Me.fraFisica.Controls.Add(Me.GroupControl11)
        Me.GroupControl11.Location = New System.Drawing.Point(2, 116)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(390, 50)
        Me.GroupControl11.TabIndex = 356
        Me.GroupControl11.Text = "Profissão"
        Me.GroupControl11.Controls.Add(Me.LookUpEdit6)
        Me.LookUpEdit6.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit6.Name = "LookUpEdit6"
        Me.LookUpEdit6.Size = New System.Drawing.Size(290, 20)
        Me.LookUpEdit6.TabIndex = 357
        Me.GroupControl11.Controls.Add(Me.cmdNovaProfissao)
        Me.cmdNovaProfissao.Location = New System.Drawing.Point(300, 20)
        Me.cmdNovaProfissao.Name = "cmdNovaProfissao"
        Me.cmdNovaProfissao.Size = New System.Drawing.Size(85, 26)
        Me.cmdNovaProfissao.TabIndex = 358
        Me.cmdNovaProfissao.Text = "Nova Profissão"
        Me.ApoioprofissaoBindingSource.DataMember = "apoioprofissao"
        Me.ApoioprofissaoBindingSource.DataSource = Me.DsetApoio
        Me.LookUpEdit6.Properties.DataSource = Me.ApoioprofissaoBindingSource
        Me.LookUpEdit6.Properties.DisplayMember = "descricao"
        Me.LookUpEdit6.Properties.ValueMember = "codigo"
        Me.LookUpEdit6.Properties.NullText = ""
        Me.LookUpEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "profissao", True))
        Me.fraJuridica.Controls.Add(Me.fraCNPJ)
        Me.fraCNPJ.Location = New System.Drawing.Point(2, 2)
        Me.fraCNPJ.Name = "fraCNPJ"
        Me.fraCNPJ.Size = New System.Drawing.Size(180, 50)
        Me.fraCNPJ.TabIndex = 359
        Me.fraCNPJ.Text = "CNPJ"
        Me.fraCNPJ.Controls.Add(Me.txtCNPJ)
        Me.txtCNPJ.Location = New System.Drawing.Point(5, 24)
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.txtCNPJ.Size = New System.Drawing.Size(170, 20)
        Me.txtCNPJ.TabIndex = 360
        Me.txtCNPJ.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "cnpj", True))
        Me.fraJuridica.Controls.Add(Me.GroupControl8)
        Me.GroupControl8.Location = New System.Drawing.Point(182, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(250, 50)
        Me.GroupControl8.TabIndex = 361
        Me.GroupControl8.Text = "Contato"
        Me.GroupControl8.Controls.Add(Me.TextEdit9)
        Me.TextEdit9.Location = New System.Drawing.Point(5, 24)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Size = New System.Drawing.Size(240, 20)
        Me.TextEdit9.TabIndex = 362
        Me.TextEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "contato", True))
        Me.fraJuridica.Controls.Add(Me.PanelControl9)
        Me.PanelControl9.Location = New System.Drawing.Point(432, 2)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(356, 50)
        Me.PanelControl9.TabIndex = 363
        Me.PanelControl9.Controls.Add(Me.LookUpEdit5)
        Me.LookUpEdit5.Location = New System.Drawing.Point(5, 15)
        Me.LookUpEdit5.Name = "LookUpEdit5"
        Me.LookUpEdit5.Size = New System.Drawing.Size(260, 20)
        Me.LookUpEdit5.TabIndex = 364
        Me.PanelControl9.Controls.Add(Me.cmdNovaAtividade)
        Me.cmdNovaAtividade.Location = New System.Drawing.Point(270, 10)
        Me.cmdNovaAtividade.Name = "cmdNovaAtividade"
        Me.cmdNovaAtividade.Size = New System.Drawing.Size(80, 30)
        Me.cmdNovaAtividade.TabIndex = 365
        Me.cmdNovaAtividade.Text = "Nova Atividade"
        Me.ApoioatividadeBindingSource.DataMember = "apoioatividade"
        Me.ApoioatividadeBindingSource.DataSource = Me.DsetApoio
        Me.LookUpEdit5.Properties.DataSource = Me.ApoioatividadeBindingSource
        Me.LookUpEdit5.Properties.DisplayMember = "descricao"
        Me.LookUpEdit5.Properties.ValueMember = "codigo"
        Me.LookUpEdit5.Properties.NullText = ""
        Me.LookUpEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.clientesBindingSource, "ramoatividade", True))
        Me.XtraTabPage2.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.Size = New System.Drawing.Size(790, 450)
        Me.XtraTabControl2.TabIndex = 366
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        Me.XtraTabPage3.Controls.Add(Me.GridControl1)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 46)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(780, 380)
        Me.GridControl1.TabIndex = 367
        Me.GridControl1.DataSource = Me.EnderecosclienteBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colunb_check, Me.colTIPOENDERECO, Me.GridColumn1})
        Me.colunb_check.Caption = "Padrão"
        Me.colunb_check.FieldName = "unb_check"
        Me.colunb_check.Name = "colunb_check"
        Me.colunb_check.Visible = True
        Me.colunb_check.VisibleIndex = 0
        Me.colunb_check.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colTIPOENDERECO.Caption = "Tipo"
        Me.colTIPOENDERECO.FieldName = "TIPOENDERECO"
        Me.colTIPOENDERECO.Name = "colTIPOENDERECO"
        Me.colTIPOENDERECO.Visible = True
        Me.colTIPOENDERECO.VisibleIndex = 1
        Me.GridColumn1.Caption = "Endereço"
        Me.GridColumn1.FieldName = "endereco_completo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.XtraTabPage3.Controls.Add(Me.PanelControl3)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(780, 46)
        Me.PanelControl3.TabIndex = 368
        Me.PanelControl3.Controls.Add(Me.cmdIncluirEndereco)
        Me.cmdIncluirEndereco.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluirEndereco.Name = "cmdIncluirEndereco"
        Me.cmdIncluirEndereco.Size = New System.Drawing.Size(90, 36)
        Me.cmdIncluirEndereco.TabIndex = 369
        Me.cmdIncluirEndereco.Text = "Incluir"
        Me.PanelControl3.Controls.Add(Me.cmdAlterarEndereco)
        Me.cmdAlterarEndereco.Location = New System.Drawing.Point(100, 5)
        Me.cmdAlterarEndereco.Name = "cmdAlterarEndereco"
        Me.cmdAlterarEndereco.Size = New System.Drawing.Size(90, 36)
        Me.cmdAlterarEndereco.TabIndex = 370
        Me.cmdAlterarEndereco.Text = "Alterar"
        Me.PanelControl3.Controls.Add(Me.cmdExcluirEndereco)
        Me.cmdExcluirEndereco.Location = New System.Drawing.Point(195, 5)
        Me.cmdExcluirEndereco.Name = "cmdExcluirEndereco"
        Me.cmdExcluirEndereco.Size = New System.Drawing.Size(90, 36)
        Me.cmdExcluirEndereco.TabIndex = 371
        Me.cmdExcluirEndereco.Text = "Excluir"
        Me.EnderecosclienteBindingSource.DataMember = "enderecoscliente"
        Me.EnderecosclienteBindingSource.DataSource = Me.DsetCliente
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoEdit1})
        Me.XtraTabPage4.Controls.Add(Me.GridControl3)
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 46)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(780, 380)
        Me.GridControl3.TabIndex = 372
        Me.GridControl3.DataSource = Me.FonesclienteBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTIPOTELEFONE, Me.coltelefone, Me.colobs})
        Me.colTIPOTELEFONE.Caption = "Tipo"
        Me.colTIPOTELEFONE.FieldName = "TIPOTELEFONE"
        Me.colTIPOTELEFONE.Name = "colTIPOTELEFONE"
        Me.colTIPOTELEFONE.Visible = True
        Me.colTIPOTELEFONE.VisibleIndex = 0
        Me.coltelefone.Caption = "Telefone"
        Me.coltelefone.FieldName = "telefone"
        Me.coltelefone.Name = "coltelefone"
        Me.coltelefone.Visible = True
        Me.coltelefone.VisibleIndex = 1
        Me.colobs.Caption = "Observações"
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.Visible = True
        Me.colobs.VisibleIndex = 2
        Me.XtraTabPage4.Controls.Add(Me.PanelControl4)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(780, 46)
        Me.PanelControl4.TabIndex = 373
        Me.PanelControl4.Controls.Add(Me.cmdIncluirTelefone)
        Me.cmdIncluirTelefone.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluirTelefone.Name = "cmdIncluirTelefone"
        Me.cmdIncluirTelefone.Size = New System.Drawing.Size(90, 36)
        Me.cmdIncluirTelefone.TabIndex = 374
        Me.cmdIncluirTelefone.Text = "Incluir"
        Me.PanelControl4.Controls.Add(Me.cmdAlterarTelefone)
        Me.cmdAlterarTelefone.Location = New System.Drawing.Point(100, 5)
        Me.cmdAlterarTelefone.Name = "cmdAlterarTelefone"
        Me.cmdAlterarTelefone.Size = New System.Drawing.Size(90, 36)
        Me.cmdAlterarTelefone.TabIndex = 375
        Me.cmdAlterarTelefone.Text = "Alterar"
        Me.PanelControl4.Controls.Add(Me.cmdExcluirTelefone)
        Me.cmdExcluirTelefone.Location = New System.Drawing.Point(195, 5)
        Me.cmdExcluirTelefone.Name = "cmdExcluirTelefone"
        Me.cmdExcluirTelefone.Size = New System.Drawing.Size(90, 36)
        Me.cmdExcluirTelefone.TabIndex = 376
        Me.cmdExcluirTelefone.Text = "Excluir"
        Me.FonesclienteBindingSource.DataMember = "fonescliente"
        Me.FonesclienteBindingSource.DataSource = Me.DsetCliente
        Me.XtraTabPage5.Controls.Add(Me.GridControl2)
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 46)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(780, 380)
        Me.GridControl2.TabIndex = 377
        Me.GridControl2.DataSource = Me.InternetclienteBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colunb_check1, Me.colTIPOINTERNET, Me.colinternet, Me.colobs1})
        Me.colunb_check1.Caption = "Padrão"
        Me.colunb_check1.FieldName = "unb_check"
        Me.colunb_check1.Name = "colunb_check1"
        Me.colunb_check1.Visible = True
        Me.colunb_check1.VisibleIndex = 0
        Me.colunb_check1.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.colTIPOINTERNET.Caption = "Tipo"
        Me.colTIPOINTERNET.FieldName = "TIPOINTERNET"
        Me.colTIPOINTERNET.Name = "colTIPOINTERNET"
        Me.colTIPOINTERNET.Visible = True
        Me.colTIPOINTERNET.VisibleIndex = 1
        Me.colinternet.Caption = "Contato"
        Me.colinternet.FieldName = "internet"
        Me.colinternet.Name = "colinternet"
        Me.colinternet.Visible = True
        Me.colinternet.VisibleIndex = 2
        Me.colobs1.Caption = "Observações"
        Me.colobs1.FieldName = "obs"
        Me.colobs1.Name = "colobs1"
        Me.colobs1.Visible = True
        Me.colobs1.VisibleIndex = 3
        Me.XtraTabPage5.Controls.Add(Me.PanelControl5)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(780, 46)
        Me.PanelControl5.TabIndex = 378
        Me.PanelControl5.Controls.Add(Me.cmdIncluirInternet)
        Me.cmdIncluirInternet.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluirInternet.Name = "cmdIncluirInternet"
        Me.cmdIncluirInternet.Size = New System.Drawing.Size(90, 36)
        Me.cmdIncluirInternet.TabIndex = 379
        Me.cmdIncluirInternet.Text = "Incluir"
        Me.PanelControl5.Controls.Add(Me.cmdAlterarInternet)
        Me.cmdAlterarInternet.Location = New System.Drawing.Point(100, 5)
        Me.cmdAlterarInternet.Name = "cmdAlterarInternet"
        Me.cmdAlterarInternet.Size = New System.Drawing.Size(90, 36)
        Me.cmdAlterarInternet.TabIndex = 380
        Me.cmdAlterarInternet.Text = "Alterar"
        Me.PanelControl5.Controls.Add(Me.cmdExcluirInternet)
        Me.cmdExcluirInternet.Location = New System.Drawing.Point(195, 5)
        Me.cmdExcluirInternet.Name = "cmdExcluirInternet"
        Me.cmdExcluirInternet.Size = New System.Drawing.Size(90, 36)
        Me.cmdExcluirInternet.TabIndex = 381
        Me.cmdExcluirInternet.Text = "Excluir"
        Me.InternetclienteBindingSource.DataMember = "internetcliente"
        Me.InternetclienteBindingSource.DataSource = Me.DsetCliente
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.XtraTabPage6.Controls.Add(Me.GridControl4)
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 46)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(780, 250)
        Me.GridControl4.TabIndex = 382
        Me.GridControl4.DataSource = Me.RelacaoclienteBindingSource
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colrelacaocliente_nome, Me.coldescricao, Me.colnascimento, Me.colsexo})
        Me.colrelacaocliente_nome.Caption = "Nome"
        Me.colrelacaocliente_nome.FieldName = "relacaocliente_nome"
        Me.colrelacaocliente_nome.Name = "colrelacaocliente_nome"
        Me.colrelacaocliente_nome.Visible = True
        Me.colrelacaocliente_nome.VisibleIndex = 0
        Me.coldescricao.Caption = "Relação"
        Me.coldescricao.FieldName = "codtiporelacionamento"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.colnascimento.Caption = "Nascimento"
        Me.colnascimento.FieldName = "nascimento"
        Me.colnascimento.Name = "colnascimento"
        Me.colnascimento.Visible = True
        Me.colnascimento.VisibleIndex = 2
        Me.colsexo.Caption = "Sexo"
        Me.colsexo.FieldName = "sexo"
        Me.colsexo.Name = "colsexo"
        Me.colsexo.Visible = True
        Me.colsexo.VisibleIndex = 3
        Me.RelacaoclienteBindingSource.DataMember = "relacao_cliente"
        Me.RelacaoclienteBindingSource.DataSource = Me.DsetCliente
        Me.XtraTabPage6.Controls.Add(Me.GroupControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl1.Location = New System.Drawing.Point(0, 300)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(780, 150)
        Me.GroupControl1.TabIndex = 383
        Me.GroupControl1.Text = "Detalhes do Relacionamento"
        Me.GroupControl1.Controls.Add(Me.GridControl5)
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(2, 20)
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(776, 128)
        Me.GridControl5.TabIndex = 384
        Me.GridControl5.DataSource = Me.RelacionamentodetalheBindingSource
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcoluna1, Me.colcoluna2})
        Me.colcoluna1.Caption = "Item"
        Me.colcoluna1.FieldName = "coluna1"
        Me.colcoluna1.Name = "colcoluna1"
        Me.colcoluna1.Visible = True
        Me.colcoluna1.VisibleIndex = 0
        Me.colcoluna2.Caption = "Detalhe"
        Me.colcoluna2.FieldName = "coluna2"
        Me.colcoluna2.Name = "colcoluna2"
        Me.colcoluna2.Visible = True
        Me.colcoluna2.VisibleIndex = 1
        Me.colcoluna2.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.RelacionamentodetalheBindingSource.DataMember = "relacionamento_detalhe"
        Me.RelacionamentodetalheBindingSource.DataSource = Me.DsDevClientes
        Me.XtraTabPage6.Controls.Add(Me.PanelControl11)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(780, 46)
        Me.PanelControl11.TabIndex = 385
        Me.PanelControl11.Controls.Add(Me.cmdIncluirRelacionamento)
        Me.cmdIncluirRelacionamento.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluirRelacionamento.Name = "cmdIncluirRelacionamento"
        Me.cmdIncluirRelacionamento.Size = New System.Drawing.Size(90, 36)
        Me.cmdIncluirRelacionamento.TabIndex = 386
        Me.cmdIncluirRelacionamento.Text = "Incluir"
        Me.PanelControl11.Controls.Add(Me.cmdAlterarRelacionamento)
        Me.cmdAlterarRelacionamento.Location = New System.Drawing.Point(100, 5)
        Me.cmdAlterarRelacionamento.Name = "cmdAlterarRelacionamento"
        Me.cmdAlterarRelacionamento.Size = New System.Drawing.Size(90, 36)
        Me.cmdAlterarRelacionamento.TabIndex = 387
        Me.cmdAlterarRelacionamento.Text = "Alterar"
        Me.PanelControl11.Controls.Add(Me.cmdExcluirRelacionamento)
        Me.cmdExcluirRelacionamento.Location = New System.Drawing.Point(195, 5)
        Me.cmdExcluirRelacionamento.Name = "cmdExcluirRelacionamento"
        Me.cmdExcluirRelacionamento.Size = New System.Drawing.Size(90, 36)
        Me.cmdExcluirRelacionamento.TabIndex = 388
        Me.cmdExcluirRelacionamento.Text = "Excluir"
        Me.XtraTabPage7.Controls.Add(Me.GroupControl17)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl17.Location = New System.Drawing.Point(0, 240)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(780, 210)
        Me.GroupControl17.TabIndex = 389
        Me.GroupControl17.Text = "Cartões"
        Me.GroupControl17.Controls.Add(Me.GridControl7)
        Me.GridControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl7.Location = New System.Drawing.Point(2, 66)
        Me.GridControl7.Name = "GridControl7"
        Me.GridControl7.Size = New System.Drawing.Size(776, 140)
        Me.GridControl7.TabIndex = 390
        Me.GridControl7.DataSource = Me.CartoesclienteBindingSource
        Me.GridControl7.MainView = Me.GridView7
        Me.GridControl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        Me.GridView7.GridControl = Me.GridControl7
        Me.GridView7.Name = "GridView7"
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao2, Me.colncartao, Me.colvalidade, Me.colobs3})
        Me.coldescricao2.Caption = "Bandeira"
        Me.coldescricao2.FieldName = "descricao"
        Me.coldescricao2.Name = "coldescricao2"
        Me.coldescricao2.Visible = True
        Me.coldescricao2.VisibleIndex = 0
        Me.colncartao.Caption = "Nº Cartão"
        Me.colncartao.FieldName = "ncartao"
        Me.colncartao.Name = "colncartao"
        Me.colncartao.Visible = True
        Me.colncartao.VisibleIndex = 1
        Me.colvalidade.Caption = "Validade"
        Me.colvalidade.FieldName = "validade"
        Me.colvalidade.Name = "colvalidade"
        Me.colvalidade.Visible = True
        Me.colvalidade.VisibleIndex = 2
        Me.colobs3.Caption = "Observações"
        Me.colobs3.FieldName = "obs"
        Me.colobs3.Name = "colobs3"
        Me.colobs3.Visible = True
        Me.colobs3.VisibleIndex = 3
        Me.colobs3.ColumnEdit = Me.RepositoryItemMemoEdit4
        Me.GridControl7.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit4})
        Me.CartoesclienteBindingSource.DataMember = "cartoescliente"
        Me.CartoesclienteBindingSource.DataSource = Me.DsetCliente
        Me.GroupControl17.Controls.Add(Me.PanelControl13)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(776, 46)
        Me.PanelControl13.TabIndex = 391
        Me.PanelControl13.Controls.Add(Me.cmdIncluirCartao)
        Me.cmdIncluirCartao.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluirCartao.Name = "cmdIncluirCartao"
        Me.cmdIncluirCartao.Size = New System.Drawing.Size(90, 36)
        Me.cmdIncluirCartao.TabIndex = 392
        Me.cmdIncluirCartao.Text = "Incluir"
        Me.PanelControl13.Controls.Add(Me.cmdAlterarCartao)
        Me.cmdAlterarCartao.Location = New System.Drawing.Point(100, 5)
        Me.cmdAlterarCartao.Name = "cmdAlterarCartao"
        Me.cmdAlterarCartao.Size = New System.Drawing.Size(90, 36)
        Me.cmdAlterarCartao.TabIndex = 393
        Me.cmdAlterarCartao.Text = "Alterar"
        Me.PanelControl13.Controls.Add(Me.cmdExcluirCartao)
        Me.cmdExcluirCartao.Location = New System.Drawing.Point(195, 5)
        Me.cmdExcluirCartao.Name = "cmdExcluirCartao"
        Me.cmdExcluirCartao.Size = New System.Drawing.Size(90, 36)
        Me.cmdExcluirCartao.TabIndex = 394
        Me.cmdExcluirCartao.Text = "Excluir"
        Me.XtraTabPage7.Controls.Add(Me.GroupControl16)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl16.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(780, 240)
        Me.GroupControl16.TabIndex = 395
        Me.GroupControl16.Text = "Contas Bancárias"
        Me.GroupControl16.Controls.Add(Me.GridControl6)
        Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl6.Location = New System.Drawing.Point(2, 66)
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Size = New System.Drawing.Size(776, 170)
        Me.GridControl6.TabIndex = 396
        Me.GridControl6.DataSource = Me.ContasdoclienteBindingSource
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        Me.GridView6.GridControl = Me.GridControl6
        Me.GridView6.Name = "GridView6"
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcodbanco, Me.coldescricao1, Me.colagencia, Me.colconta, Me.colpessoa, Me.colcpf, Me.colcnpj, Me.colobs2})
        Me.colcodbanco.Caption = "Banco"
        Me.colcodbanco.FieldName = "codbanco"
        Me.colcodbanco.Name = "colcodbanco"
        Me.colcodbanco.Visible = True
        Me.colcodbanco.VisibleIndex = 0
        Me.coldescricao1.Caption = "Descrição"
        Me.coldescricao1.FieldName = "descricao"
        Me.coldescricao1.Name = "coldescricao1"
        Me.coldescricao1.Visible = True
        Me.coldescricao1.VisibleIndex = 1
        Me.colagencia.Caption = "Agência"
        Me.colagencia.FieldName = "agencia"
        Me.colagencia.Name = "colagencia"
        Me.colagencia.Visible = True
        Me.colagencia.VisibleIndex = 2
        Me.colconta.Caption = "Conta"
        Me.colconta.FieldName = "conta"
        Me.colconta.Name = "colconta"
        Me.colconta.Visible = True
        Me.colconta.VisibleIndex = 3
        Me.colpessoa.Caption = "Pessoa"
        Me.colpessoa.FieldName = "pessoa"
        Me.colpessoa.Name = "colpessoa"
        Me.colpessoa.Visible = True
        Me.colpessoa.VisibleIndex = 4
        Me.colcpf.Caption = "CPF"
        Me.colcpf.FieldName = "cpf"
        Me.colcpf.Name = "colcpf"
        Me.colcpf.Visible = True
        Me.colcpf.VisibleIndex = 5
        Me.colcnpj.Caption = "CNPJ"
        Me.colcnpj.FieldName = "cnpj"
        Me.colcnpj.Name = "colcnpj"
        Me.colcnpj.Visible = True
        Me.colcnpj.VisibleIndex = 6
        Me.colobs2.Caption = "Observações"
        Me.colobs2.FieldName = "obs"
        Me.colobs2.Name = "colobs2"
        Me.colobs2.Visible = True
        Me.colobs2.VisibleIndex = 7
        Me.colobs2.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridControl6.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.ContasdoclienteBindingSource.DataMember = "contasdocliente"
        Me.ContasdoclienteBindingSource.DataSource = Me.DsetCliente
        Me.GroupControl16.Controls.Add(Me.PanelControl12)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(776, 46)
        Me.PanelControl12.TabIndex = 397
        Me.PanelControl12.Controls.Add(Me.cmdIncluirConta)
        Me.cmdIncluirConta.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluirConta.Name = "cmdIncluirConta"
        Me.cmdIncluirConta.Size = New System.Drawing.Size(90, 36)
        Me.cmdIncluirConta.TabIndex = 398
        Me.cmdIncluirConta.Text = "Incluir"
        Me.PanelControl12.Controls.Add(Me.cmdAlterarConta)
        Me.cmdAlterarConta.Location = New System.Drawing.Point(100, 5)
        Me.cmdAlterarConta.Name = "cmdAlterarConta"
        Me.cmdAlterarConta.Size = New System.Drawing.Size(90, 36)
        Me.cmdAlterarConta.TabIndex = 399
        Me.cmdAlterarConta.Text = "Alterar"
        Me.PanelControl12.Controls.Add(Me.cmdExcluirConta)
        Me.cmdExcluirConta.Location = New System.Drawing.Point(195, 5)
        Me.cmdExcluirConta.Name = "cmdExcluirConta"
        Me.cmdExcluirConta.Size = New System.Drawing.Size(90, 36)
        Me.cmdExcluirConta.TabIndex = 400
        Me.cmdExcluirConta.Text = "Excluir"
        Me.XtraTabPage8.Controls.Add(Me.GridControl8)
        Me.GridControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl8.Location = New System.Drawing.Point(0, 46)
        Me.GridControl8.Name = "GridControl8"
        Me.GridControl8.Size = New System.Drawing.Size(780, 380)
        Me.GridControl8.TabIndex = 401
        Me.GridControl8.DataSource = Me.ApoiocamposclienteBindingSource
        Me.GridControl8.MainView = Me.GridView8
        Me.GridControl8.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        Me.GridView8.GridControl = Me.GridControl8
        Me.GridView8.Name = "GridView8"
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridColumn2.Caption = "Campo"
        Me.GridColumn2.FieldName = "descricao"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn3.Caption = "Conteúdo"
        Me.GridColumn3.FieldName = "unb_descricao"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn4.Caption = "Data"
        Me.GridColumn4.FieldName = "unb_data"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.XtraTabPage8.Controls.Add(Me.PanelControl14)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl14.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(780, 46)
        Me.PanelControl14.TabIndex = 402
        Me.PanelControl14.Controls.Add(Me.cmdNovoCampo)
        Me.cmdNovoCampo.Location = New System.Drawing.Point(5, 5)
        Me.cmdNovoCampo.Name = "cmdNovoCampo"
        Me.cmdNovoCampo.Size = New System.Drawing.Size(90, 36)
        Me.cmdNovoCampo.TabIndex = 403
        Me.cmdNovoCampo.Text = "Novo Campo"
        Me.PanelControl14.Controls.Add(Me.cmdLimparCampo)
        Me.cmdLimparCampo.Location = New System.Drawing.Point(100, 5)
        Me.cmdLimparCampo.Name = "cmdLimparCampo"
        Me.cmdLimparCampo.Size = New System.Drawing.Size(90, 36)
        Me.cmdLimparCampo.TabIndex = 404
        Me.cmdLimparCampo.Text = "Limpar Conteúdo"
        Me.ApoiocamposclienteBindingSource.DataMember = "apoiocamposcliente"
        Me.ApoiocamposclienteBindingSource.DataSource = Me.DsetCliente
        Me.GridControl8.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemDateEdit1, Me.RepositoryItemTextEdit1})
        Me.camposclienteBindingSource.DataMember = "camposcliente"
        Me.camposclienteBindingSource.DataSource = Me.DsetCliente
        Me.respostaBindingSource.DataMember = "campos_resposta"
        Me.respostaBindingSource.DataSource = Me.DsetCliente
        Me.apoiorelacaoBindingSource.DataMember = "apoiorelacao"
        Me.apoiorelacaoBindingSource.DataSource = Me.DsetApoio
        Me.BindingSource1.DataMember = "apoioendereco"
        Me.BindingSource1.DataSource = Me.DsetApoio
        Me.BindingSource2.DataMember = "apoiofone"
        Me.BindingSource2.DataSource = Me.DsetApoio
        Me.BindingSource3.DataMember = "apoiointernet"
        Me.BindingSource3.DataSource = Me.DsetApoio
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl17)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ficha do Cliente"
        Me.Name = "frmFichaCliente"
        Me.ResumeLayout(False)
    End Sub
End Class
