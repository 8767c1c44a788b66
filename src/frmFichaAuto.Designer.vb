Partial Class frmFichaAuto
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFichaAuto))
        Me.dbg = New System.Windows.Forms.DataGridView()
        Me.PERGUNTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RESPOSTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORDEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHAVEPERGUNTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHAVEITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORDENAR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkClientePF = New System.Windows.Forms.CheckBox()
        Me.chkClientePJ = New System.Windows.Forms.CheckBox()
        Me.chkTelefones = New System.Windows.Forms.CheckBox()
        Me.optEnderecoNao = New System.Windows.Forms.RadioButton()
        Me.optEnderecoTodos = New System.Windows.Forms.RadioButton()
        Me.optEnderecoPadrao = New System.Windows.Forms.RadioButton()
        Me.optInternetNao = New System.Windows.Forms.RadioButton()
        Me.optInternetTodos = New System.Windows.Forms.RadioButton()
        Me.optInternetPadrao = New System.Windows.Forms.RadioButton()
        Me.chkParcelas = New System.Windows.Forms.CheckBox()
        Me.chkPremios = New System.Windows.Forms.CheckBox()
        Me.chkComissoes = New System.Windows.Forms.CheckBox()
        Me.chkExtraProposta = New System.Windows.Forms.CheckBox()
        Me.chkObsProposta = New System.Windows.Forms.CheckBox()
        Me.chkCoberturas = New System.Windows.Forms.CheckBox()
        Me.chkClausulas = New System.Windows.Forms.CheckBox()
        Me.chkCondutores = New System.Windows.Forms.CheckBox()
        Me.chkPerfil = New System.Windows.Forms.CheckBox()
        Me.chkAcessorios = New System.Windows.Forms.CheckBox()
        Me.chkExtraItem = New System.Windows.Forms.CheckBox()
        Me.chkObsItem = New System.Windows.Forms.CheckBox()
        Me.optAssinaRepresentante = New System.Windows.Forms.RadioButton()
        Me.optAssinaSegurado = New System.Windows.Forms.RadioButton()
        Me.chkAssina = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkCor = New System.Windows.Forms.CheckBox()
        Me.chkSalvar = New System.Windows.Forms.CheckBox()
        Me.chkSinistro = New System.Windows.Forms.CheckBox()
        Me.cmdNenhum = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdTodos = New DevExpress.XtraEditors.SimpleButton()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtTitulo = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ImpressaopropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetOutros = New CydeVel.dsetOutros()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colimprimir = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colplaca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpressaopropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.SuspendLayout()
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PERGUNTA, Me.RESPOSTA, Me.ORDEM, Me.CHAVEPERGUNTA, Me.CHAVEITEM, Me.ORDENAR})
        Me.dbg.Location = New System.Drawing.Point(588, 24)
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.Size = New System.Drawing.Size(184, 40)
        Me.dbg.TabIndex = 45
        Me.dbg.Visible = False
        '
        'PERGUNTA
        '
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PERGUNTA.DefaultCellStyle = DataGridViewCellStyle4
        Me.PERGUNTA.HeaderText = "PERGUNTA"
        Me.PERGUNTA.Name = "PERGUNTA"
        Me.PERGUNTA.ReadOnly = True
        Me.PERGUNTA.Width = 400
        '
        'RESPOSTA
        '
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RESPOSTA.DefaultCellStyle = DataGridViewCellStyle5
        Me.RESPOSTA.HeaderText = "RESPOSTA"
        Me.RESPOSTA.Name = "RESPOSTA"
        Me.RESPOSTA.ReadOnly = True
        Me.RESPOSTA.Width = 250
        '
        'ORDEM
        '
        Me.ORDEM.HeaderText = "ORDEM"
        Me.ORDEM.Name = "ORDEM"
        Me.ORDEM.ReadOnly = True
        '
        'CHAVEPERGUNTA
        '
        Me.CHAVEPERGUNTA.HeaderText = "CHAVEPERGUNTA"
        Me.CHAVEPERGUNTA.Name = "CHAVEPERGUNTA"
        Me.CHAVEPERGUNTA.ReadOnly = True
        '
        'CHAVEITEM
        '
        Me.CHAVEITEM.HeaderText = "CHAVEITEM"
        Me.CHAVEITEM.Name = "CHAVEITEM"
        Me.CHAVEITEM.ReadOnly = True
        '
        'ORDENAR
        '
        Me.ORDENAR.HeaderText = "ORDENAR"
        Me.ORDENAR.Name = "ORDENAR"
        Me.ORDENAR.ReadOnly = True
        Me.ORDENAR.Width = 150
        '
        'chkClientePF
        '
        Me.chkClientePF.AutoSize = True
        Me.chkClientePF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkClientePF.ForeColor = System.Drawing.Color.Black
        Me.chkClientePF.Location = New System.Drawing.Point(5, 24)
        Me.chkClientePF.Name = "chkClientePF"
        Me.chkClientePF.Size = New System.Drawing.Size(281, 17)
        Me.chkClientePF.TabIndex = 46
        Me.chkClientePF.Text = "Imprimir detalhes do cadastro do cliente pessoa física"
        Me.chkClientePF.UseVisualStyleBackColor = True
        '
        'chkClientePJ
        '
        Me.chkClientePJ.AutoSize = True
        Me.chkClientePJ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkClientePJ.ForeColor = System.Drawing.Color.Black
        Me.chkClientePJ.Location = New System.Drawing.Point(408, 24)
        Me.chkClientePJ.Name = "chkClientePJ"
        Me.chkClientePJ.Size = New System.Drawing.Size(227, 17)
        Me.chkClientePJ.TabIndex = 47
        Me.chkClientePJ.Text = "Imprimir contato do cliente pessoa jurídica"
        Me.chkClientePJ.UseVisualStyleBackColor = True
        '
        'chkTelefones
        '
        Me.chkTelefones.AutoSize = True
        Me.chkTelefones.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTelefones.ForeColor = System.Drawing.Color.Black
        Me.chkTelefones.Location = New System.Drawing.Point(5, 94)
        Me.chkTelefones.Name = "chkTelefones"
        Me.chkTelefones.Size = New System.Drawing.Size(161, 17)
        Me.chkTelefones.TabIndex = 48
        Me.chkTelefones.Text = "Imprimir telefones do cliente"
        Me.chkTelefones.UseVisualStyleBackColor = True
        '
        'optEnderecoNao
        '
        Me.optEnderecoNao.AutoSize = True
        Me.optEnderecoNao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnderecoNao.ForeColor = System.Drawing.Color.Black
        Me.optEnderecoNao.Location = New System.Drawing.Point(202, 23)
        Me.optEnderecoNao.Name = "optEnderecoNao"
        Me.optEnderecoNao.Size = New System.Drawing.Size(83, 17)
        Me.optEnderecoNao.TabIndex = 2
        Me.optEnderecoNao.TabStop = True
        Me.optEnderecoNao.Text = "Não imprimir"
        Me.optEnderecoNao.UseVisualStyleBackColor = True
        '
        'optEnderecoTodos
        '
        Me.optEnderecoTodos.AutoSize = True
        Me.optEnderecoTodos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnderecoTodos.ForeColor = System.Drawing.Color.Black
        Me.optEnderecoTodos.Location = New System.Drawing.Point(138, 23)
        Me.optEnderecoTodos.Name = "optEnderecoTodos"
        Me.optEnderecoTodos.Size = New System.Drawing.Size(54, 17)
        Me.optEnderecoTodos.TabIndex = 1
        Me.optEnderecoTodos.TabStop = True
        Me.optEnderecoTodos.Text = "Todos"
        Me.optEnderecoTodos.UseVisualStyleBackColor = True
        '
        'optEnderecoPadrao
        '
        Me.optEnderecoPadrao.AutoSize = True
        Me.optEnderecoPadrao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnderecoPadrao.ForeColor = System.Drawing.Color.Black
        Me.optEnderecoPadrao.Location = New System.Drawing.Point(19, 23)
        Me.optEnderecoPadrao.Name = "optEnderecoPadrao"
        Me.optEnderecoPadrao.Size = New System.Drawing.Size(113, 17)
        Me.optEnderecoPadrao.TabIndex = 0
        Me.optEnderecoPadrao.TabStop = True
        Me.optEnderecoPadrao.Text = "Somente o Padrão"
        Me.optEnderecoPadrao.UseVisualStyleBackColor = True
        '
        'optInternetNao
        '
        Me.optInternetNao.AutoSize = True
        Me.optInternetNao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInternetNao.ForeColor = System.Drawing.Color.Black
        Me.optInternetNao.Location = New System.Drawing.Point(199, 23)
        Me.optInternetNao.Name = "optInternetNao"
        Me.optInternetNao.Size = New System.Drawing.Size(83, 17)
        Me.optInternetNao.TabIndex = 2
        Me.optInternetNao.TabStop = True
        Me.optInternetNao.Text = "Não imprimir"
        Me.optInternetNao.UseVisualStyleBackColor = True
        '
        'optInternetTodos
        '
        Me.optInternetTodos.AutoSize = True
        Me.optInternetTodos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInternetTodos.ForeColor = System.Drawing.Color.Black
        Me.optInternetTodos.Location = New System.Drawing.Point(135, 23)
        Me.optInternetTodos.Name = "optInternetTodos"
        Me.optInternetTodos.Size = New System.Drawing.Size(54, 17)
        Me.optInternetTodos.TabIndex = 1
        Me.optInternetTodos.TabStop = True
        Me.optInternetTodos.Text = "Todos"
        Me.optInternetTodos.UseVisualStyleBackColor = True
        '
        'optInternetPadrao
        '
        Me.optInternetPadrao.AutoSize = True
        Me.optInternetPadrao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInternetPadrao.ForeColor = System.Drawing.Color.Black
        Me.optInternetPadrao.Location = New System.Drawing.Point(16, 23)
        Me.optInternetPadrao.Name = "optInternetPadrao"
        Me.optInternetPadrao.Size = New System.Drawing.Size(113, 17)
        Me.optInternetPadrao.TabIndex = 0
        Me.optInternetPadrao.TabStop = True
        Me.optInternetPadrao.Text = "Somente o Padrão"
        Me.optInternetPadrao.UseVisualStyleBackColor = True
        '
        'chkParcelas
        '
        Me.chkParcelas.AutoSize = True
        Me.chkParcelas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkParcelas.ForeColor = System.Drawing.Color.Black
        Me.chkParcelas.Location = New System.Drawing.Point(5, 24)
        Me.chkParcelas.Name = "chkParcelas"
        Me.chkParcelas.Size = New System.Drawing.Size(158, 17)
        Me.chkParcelas.TabIndex = 51
        Me.chkParcelas.Text = "Imprimir parcelas do seguro"
        Me.chkParcelas.UseVisualStyleBackColor = True
        '
        'chkPremios
        '
        Me.chkPremios.AutoSize = True
        Me.chkPremios.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPremios.ForeColor = System.Drawing.Color.Black
        Me.chkPremios.Location = New System.Drawing.Point(408, 24)
        Me.chkPremios.Name = "chkPremios"
        Me.chkPremios.Size = New System.Drawing.Size(155, 17)
        Me.chkPremios.TabIndex = 52
        Me.chkPremios.Text = "Imprimir prêmios do seguro"
        Me.chkPremios.UseVisualStyleBackColor = True
        '
        'chkComissoes
        '
        Me.chkComissoes.AutoSize = True
        Me.chkComissoes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkComissoes.ForeColor = System.Drawing.Color.Black
        Me.chkComissoes.Location = New System.Drawing.Point(5, 41)
        Me.chkComissoes.Name = "chkComissoes"
        Me.chkComissoes.Size = New System.Drawing.Size(161, 17)
        Me.chkComissoes.TabIndex = 53
        Me.chkComissoes.Text = "Imprimir comissão do seguro"
        Me.chkComissoes.UseVisualStyleBackColor = True
        '
        'chkExtraProposta
        '
        Me.chkExtraProposta.AutoSize = True
        Me.chkExtraProposta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExtraProposta.ForeColor = System.Drawing.Color.Black
        Me.chkExtraProposta.Location = New System.Drawing.Point(408, 41)
        Me.chkExtraProposta.Name = "chkExtraProposta"
        Me.chkExtraProposta.Size = New System.Drawing.Size(224, 17)
        Me.chkExtraProposta.TabIndex = 54
        Me.chkExtraProposta.Text = "Imprimir campos extras da capa proposta"
        Me.chkExtraProposta.UseVisualStyleBackColor = True
        '
        'chkObsProposta
        '
        Me.chkObsProposta.AutoSize = True
        Me.chkObsProposta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkObsProposta.ForeColor = System.Drawing.Color.Black
        Me.chkObsProposta.Location = New System.Drawing.Point(5, 58)
        Me.chkObsProposta.Name = "chkObsProposta"
        Me.chkObsProposta.Size = New System.Drawing.Size(230, 17)
        Me.chkObsProposta.TabIndex = 55
        Me.chkObsProposta.Text = "Imprimir observações da capa da proposta"
        Me.chkObsProposta.UseVisualStyleBackColor = True
        '
        'chkCoberturas
        '
        Me.chkCoberturas.AutoSize = True
        Me.chkCoberturas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCoberturas.ForeColor = System.Drawing.Color.Black
        Me.chkCoberturas.Location = New System.Drawing.Point(5, 24)
        Me.chkCoberturas.Name = "chkCoberturas"
        Me.chkCoberturas.Size = New System.Drawing.Size(121, 17)
        Me.chkCoberturas.TabIndex = 56
        Me.chkCoberturas.Text = "Imprimir Coberturas"
        Me.chkCoberturas.UseVisualStyleBackColor = True
        '
        'chkClausulas
        '
        Me.chkClausulas.AutoSize = True
        Me.chkClausulas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkClausulas.ForeColor = System.Drawing.Color.Black
        Me.chkClausulas.Location = New System.Drawing.Point(408, 24)
        Me.chkClausulas.Name = "chkClausulas"
        Me.chkClausulas.Size = New System.Drawing.Size(112, 17)
        Me.chkClausulas.TabIndex = 57
        Me.chkClausulas.Text = "Imprimir Cláusulas"
        Me.chkClausulas.UseVisualStyleBackColor = True
        '
        'chkCondutores
        '
        Me.chkCondutores.AutoSize = True
        Me.chkCondutores.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCondutores.ForeColor = System.Drawing.Color.Black
        Me.chkCondutores.Location = New System.Drawing.Point(5, 41)
        Me.chkCondutores.Name = "chkCondutores"
        Me.chkCondutores.Size = New System.Drawing.Size(123, 17)
        Me.chkCondutores.TabIndex = 58
        Me.chkCondutores.Text = "Imprimir Condutores"
        Me.chkCondutores.UseVisualStyleBackColor = True
        '
        'chkPerfil
        '
        Me.chkPerfil.AutoSize = True
        Me.chkPerfil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPerfil.ForeColor = System.Drawing.Color.Black
        Me.chkPerfil.Location = New System.Drawing.Point(408, 41)
        Me.chkPerfil.Name = "chkPerfil"
        Me.chkPerfil.Size = New System.Drawing.Size(91, 17)
        Me.chkPerfil.TabIndex = 59
        Me.chkPerfil.Text = "Imprimir Perfil"
        Me.chkPerfil.UseVisualStyleBackColor = True
        '
        'chkAcessorios
        '
        Me.chkAcessorios.AutoSize = True
        Me.chkAcessorios.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAcessorios.ForeColor = System.Drawing.Color.Black
        Me.chkAcessorios.Location = New System.Drawing.Point(5, 58)
        Me.chkAcessorios.Name = "chkAcessorios"
        Me.chkAcessorios.Size = New System.Drawing.Size(118, 17)
        Me.chkAcessorios.TabIndex = 60
        Me.chkAcessorios.Text = "Imprimir Acessórios"
        Me.chkAcessorios.UseVisualStyleBackColor = True
        '
        'chkExtraItem
        '
        Me.chkExtraItem.AutoSize = True
        Me.chkExtraItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExtraItem.ForeColor = System.Drawing.Color.Black
        Me.chkExtraItem.Location = New System.Drawing.Point(408, 58)
        Me.chkExtraItem.Name = "chkExtraItem"
        Me.chkExtraItem.Size = New System.Drawing.Size(183, 17)
        Me.chkExtraItem.TabIndex = 61
        Me.chkExtraItem.Text = "Imprimir campos extras dos itens"
        Me.chkExtraItem.UseVisualStyleBackColor = True
        '
        'chkObsItem
        '
        Me.chkObsItem.AutoSize = True
        Me.chkObsItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkObsItem.ForeColor = System.Drawing.Color.Black
        Me.chkObsItem.Location = New System.Drawing.Point(5, 75)
        Me.chkObsItem.Name = "chkObsItem"
        Me.chkObsItem.Size = New System.Drawing.Size(174, 17)
        Me.chkObsItem.TabIndex = 62
        Me.chkObsItem.Text = "Imprimir observações dos itens"
        Me.chkObsItem.UseVisualStyleBackColor = True
        '
        'optAssinaRepresentante
        '
        Me.optAssinaRepresentante.AutoSize = True
        Me.optAssinaRepresentante.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAssinaRepresentante.Location = New System.Drawing.Point(171, 21)
        Me.optAssinaRepresentante.Name = "optAssinaRepresentante"
        Me.optAssinaRepresentante.Size = New System.Drawing.Size(125, 17)
        Me.optAssinaRepresentante.TabIndex = 50
        Me.optAssinaRepresentante.TabStop = True
        Me.optAssinaRepresentante.Text = "Representante Legal"
        Me.optAssinaRepresentante.UseVisualStyleBackColor = True
        '
        'optAssinaSegurado
        '
        Me.optAssinaSegurado.AutoSize = True
        Me.optAssinaSegurado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAssinaSegurado.Location = New System.Drawing.Point(22, 21)
        Me.optAssinaSegurado.Name = "optAssinaSegurado"
        Me.optAssinaSegurado.Size = New System.Drawing.Size(141, 17)
        Me.optAssinaSegurado.TabIndex = 49
        Me.optAssinaSegurado.TabStop = True
        Me.optAssinaSegurado.Text = "Usar Nome do Segurado"
        Me.optAssinaSegurado.UseVisualStyleBackColor = True
        '
        'chkAssina
        '
        Me.chkAssina.AutoSize = True
        Me.chkAssina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAssina.ForeColor = System.Drawing.Color.Black
        Me.chkAssina.Location = New System.Drawing.Point(5, 5)
        Me.chkAssina.Name = "chkAssina"
        Me.chkAssina.Size = New System.Drawing.Size(242, 17)
        Me.chkAssina.TabIndex = 48
        Me.chkAssina.Text = "Imprimir rodapé para assinatura do segurado"
        Me.chkAssina.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(311, 12)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "O padrão salvo será usado na impressão das propostas de Seguros Auto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Título do Relatório"
        '
        'chkCor
        '
        Me.chkCor.AutoSize = True
        Me.chkCor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCor.ForeColor = System.Drawing.Color.Black
        Me.chkCor.Location = New System.Drawing.Point(408, 12)
        Me.chkCor.Name = "chkCor"
        Me.chkCor.Size = New System.Drawing.Size(269, 17)
        Me.chkCor.TabIndex = 1
        Me.chkCor.Text = "Não imprimir cor de fundo nas células de cabeçalho"
        Me.chkCor.UseVisualStyleBackColor = True
        '
        'chkSalvar
        '
        Me.chkSalvar.AutoSize = True
        Me.chkSalvar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSalvar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkSalvar.Location = New System.Drawing.Point(5, 5)
        Me.chkSalvar.Name = "chkSalvar"
        Me.chkSalvar.Size = New System.Drawing.Size(328, 18)
        Me.chkSalvar.TabIndex = 0
        Me.chkSalvar.Text = "Salvar o padrão utilizado para as próximas impressões"
        Me.chkSalvar.UseVisualStyleBackColor = True
        '
        'chkSinistro
        '
        Me.chkSinistro.AutoSize = True
        Me.chkSinistro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSinistro.ForeColor = System.Drawing.Color.Black
        Me.chkSinistro.Location = New System.Drawing.Point(408, 75)
        Me.chkSinistro.Name = "chkSinistro"
        Me.chkSinistro.Size = New System.Drawing.Size(254, 17)
        Me.chkSinistro.TabIndex = 63
        Me.chkSinistro.Text = "Imprimir quantidade de sinistros quando houver"
        Me.chkSinistro.UseVisualStyleBackColor = True
        '
        'cmdNenhum
        '
        Me.cmdNenhum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNenhum.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNenhum.Appearance.Options.UseFont = True
        Me.cmdNenhum.Appearance.Options.UseTextOptions = True
        Me.cmdNenhum.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdNenhum.Image = CType(resources.GetObject("cmdNenhum.Image"), System.Drawing.Image)
        Me.cmdNenhum.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdNenhum.Location = New System.Drawing.Point(6, 51)
        Me.cmdNenhum.Name = "cmdNenhum"
        Me.cmdNenhum.Size = New System.Drawing.Size(85, 40)
        Me.cmdNenhum.TabIndex = 3
        Me.cmdNenhum.Text = "Desmarcar Todos"
        '
        'cmdTodos
        '
        Me.cmdTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTodos.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTodos.Appearance.Options.UseFont = True
        Me.cmdTodos.Appearance.Options.UseTextOptions = True
        Me.cmdTodos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdTodos.Image = CType(resources.GetObject("cmdTodos.Image"), System.Drawing.Image)
        Me.cmdTodos.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTodos.Location = New System.Drawing.Point(6, 5)
        Me.cmdTodos.Name = "cmdTodos"
        Me.cmdTodos.Size = New System.Drawing.Size(85, 40)
        Me.cmdTodos.TabIndex = 2
        Me.cmdTodos.Text = "Marcar Todos"
        '
        'pctHelp
        '
        Me.pctHelp.Image = CType(resources.GetObject("pctHelp.Image"), System.Drawing.Image)
        Me.pctHelp.Location = New System.Drawing.Point(96, 13)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 195
        Me.pctHelp.TabStop = False
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImprimir.Appearance.Options.UseFont = True
        Me.cmdImprimir.Appearance.Options.UseTextOptions = True
        Me.cmdImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdImprimir.Image = CType(resources.GetObject("cmdImprimir.Image"), System.Drawing.Image)
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(5, 5)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(85, 40)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        '
        'cmdSair
        '
        Me.cmdSair.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSair.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSair.Appearance.Options.UseFont = True
        Me.cmdSair.Appearance.Options.UseTextOptions = True
        Me.cmdSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSair.Image = CType(resources.GetObject("cmdSair.Image"), System.Drawing.Image)
        Me.cmdSair.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSair.Location = New System.Drawing.Point(694, 5)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(85, 40)
        Me.cmdSair.TabIndex = 4
        Me.cmdSair.Text = "Voltar"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.txtTitulo)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.chkSalvar)
        Me.PanelControl1.Controls.Add(Me.chkCor)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(784, 84)
        Me.PanelControl1.TabIndex = 196
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New System.Drawing.Point(25, 59)
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtTitulo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTitulo.Properties.MaxLength = 50
        Me.txtTitulo.Size = New System.Drawing.Size(373, 20)
        Me.txtTitulo.TabIndex = 52
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.optAssinaRepresentante)
        Me.PanelControl2.Controls.Add(Me.chkAssina)
        Me.PanelControl2.Controls.Add(Me.optAssinaSegurado)
        Me.PanelControl2.Location = New System.Drawing.Point(403, 35)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(386, 44)
        Me.PanelControl2.TabIndex = 51
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.chkTelefones)
        Me.GroupControl1.Controls.Add(Me.chkClientePJ)
        Me.GroupControl1.Controls.Add(Me.chkClientePF)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 84)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(784, 115)
        Me.GroupControl1.TabIndex = 197
        Me.GroupControl1.Text = "Dados do Cliente"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.optInternetNao)
        Me.GroupControl3.Controls.Add(Me.optInternetPadrao)
        Me.GroupControl3.Controls.Add(Me.optInternetTodos)
        Me.GroupControl3.Location = New System.Drawing.Point(409, 44)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(379, 44)
        Me.GroupControl3.TabIndex = 49
        Me.GroupControl3.Text = "Contatos Via Internet"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.optEnderecoNao)
        Me.GroupControl2.Controls.Add(Me.optEnderecoPadrao)
        Me.GroupControl2.Controls.Add(Me.optEnderecoTodos)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 44)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(377, 45)
        Me.GroupControl2.TabIndex = 48
        Me.GroupControl2.Text = "Endereços do Cliente"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.chkParcelas)
        Me.GroupControl4.Controls.Add(Me.chkPremios)
        Me.GroupControl4.Controls.Add(Me.chkObsProposta)
        Me.GroupControl4.Controls.Add(Me.chkComissoes)
        Me.GroupControl4.Controls.Add(Me.chkExtraProposta)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(0, 199)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(784, 79)
        Me.GroupControl4.TabIndex = 198
        Me.GroupControl4.Text = "Capa da Proposta"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.chkSinistro)
        Me.GroupControl5.Controls.Add(Me.chkCoberturas)
        Me.GroupControl5.Controls.Add(Me.chkExtraItem)
        Me.GroupControl5.Controls.Add(Me.chkClausulas)
        Me.GroupControl5.Controls.Add(Me.chkObsItem)
        Me.GroupControl5.Controls.Add(Me.chkCondutores)
        Me.GroupControl5.Controls.Add(Me.chkAcessorios)
        Me.GroupControl5.Controls.Add(Me.chkPerfil)
        Me.GroupControl5.Controls.Add(Me.dbg)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(0, 278)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(784, 95)
        Me.GroupControl5.TabIndex = 199
        Me.GroupControl5.Text = "Itens da Proposta"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 373)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(784, 140)
        Me.PanelControl3.TabIndex = 200
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ImpressaopropostaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(684, 136)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ImpressaopropostaBindingSource
        '
        Me.ImpressaopropostaBindingSource.DataMember = "impressao_proposta"
        Me.ImpressaopropostaBindingSource.DataSource = Me.DsetOutros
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colimprimir, Me.coldescricao, Me.colplaca})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowMRUFilterList = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colimprimir
        '
        Me.colimprimir.AppearanceCell.Options.UseTextOptions = True
        Me.colimprimir.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colimprimir.AppearanceHeader.Options.UseTextOptions = True
        Me.colimprimir.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colimprimir.Caption = "Imprimir"
        Me.colimprimir.FieldName = "imprimir"
        Me.colimprimir.Name = "colimprimir"
        Me.colimprimir.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colimprimir.OptionsFilter.AllowAutoFilter = False
        Me.colimprimir.OptionsFilter.AllowFilter = False
        Me.colimprimir.Visible = True
        Me.colimprimir.VisibleIndex = 0
        Me.colimprimir.Width = 85
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Item"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescricao.OptionsFilter.AllowAutoFilter = False
        Me.coldescricao.OptionsFilter.AllowFilter = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 455
        '
        'colplaca
        '
        Me.colplaca.AppearanceCell.Options.UseTextOptions = True
        Me.colplaca.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colplaca.AppearanceHeader.Options.UseTextOptions = True
        Me.colplaca.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colplaca.Caption = "Placa"
        Me.colplaca.FieldName = "placa"
        Me.colplaca.Name = "colplaca"
        Me.colplaca.OptionsColumn.AllowEdit = False
        Me.colplaca.OptionsColumn.AllowFocus = False
        Me.colplaca.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colplaca.OptionsFilter.AllowAutoFilter = False
        Me.colplaca.OptionsFilter.AllowFilter = False
        Me.colplaca.Visible = True
        Me.colplaca.VisibleIndex = 2
        Me.colplaca.Width = 112
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdNenhum)
        Me.PanelControl4.Controls.Add(Me.cmdTodos)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl4.Location = New System.Drawing.Point(686, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(96, 136)
        Me.PanelControl4.TabIndex = 0
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.cmdSair)
        Me.PanelControl5.Controls.Add(Me.cmdImprimir)
        Me.PanelControl5.Controls.Add(Me.pctHelp)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(0, 513)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(784, 49)
        Me.PanelControl5.TabIndex = 201
        '
        'frmFichaAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl5)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmFichaAuto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ficha de Seguro"
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtTitulo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpressaopropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
