Partial Class frmFichaPessoas
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.chkClientePF = New System.Windows.Forms.CheckBox
        Me.chkClientePJ = New System.Windows.Forms.CheckBox
        Me.chkTelefones = New System.Windows.Forms.CheckBox
        Me.optEnderecoNao = New System.Windows.Forms.RadioButton
        Me.optEnderecoTodos = New System.Windows.Forms.RadioButton
        Me.optEnderecoPadrao = New System.Windows.Forms.RadioButton
        Me.optInternetNao = New System.Windows.Forms.RadioButton
        Me.optInternetTodos = New System.Windows.Forms.RadioButton
        Me.optInternetPadrao = New System.Windows.Forms.RadioButton
        Me.chkParcelas = New System.Windows.Forms.CheckBox
        Me.chkComissoes = New System.Windows.Forms.CheckBox
        Me.chkExtraProposta = New System.Windows.Forms.CheckBox
        Me.chkObsProposta = New System.Windows.Forms.CheckBox
        Me.chkCoberturas = New System.Windows.Forms.CheckBox
        Me.chkClausulas = New System.Windows.Forms.CheckBox
        Me.chkExtraItem = New System.Windows.Forms.CheckBox
        Me.chkObsItem = New System.Windows.Forms.CheckBox
        Me.optAssinaRepresentante = New System.Windows.Forms.RadioButton
        Me.optAssinaSegurado = New System.Windows.Forms.RadioButton
        Me.chkAssina = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkCor = New System.Windows.Forms.CheckBox
        Me.chkSalvar = New System.Windows.Forms.CheckBox
        Me.chkSinistro = New System.Windows.Forms.CheckBox
        Me.cmdNenhum = New DevExpress.XtraEditors.SimpleButton
        Me.cmdTodos = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.txtTitulo = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.ImpressaopropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetOutros = New CydeVel.dsetOutros
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colimprimir = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.chkDependentes = New System.Windows.Forms.CheckBox
        Me.chkAlteracoes = New System.Windows.Forms.CheckBox
        Me.chkBeneficiarios = New System.Windows.Forms.CheckBox
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.ImpressaopropostafaturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.SuspendLayout()
        Me.chkClientePF.Location = New System.Drawing.Point(5, 24)
        Me.chkClientePF.Name = "chkClientePF"
        Me.chkClientePF.Size = New System.Drawing.Size(281, 17)
        Me.chkClientePF.TabIndex = 46
        Me.chkClientePF.Text = "Imprimir detalhes do cadastro do cliente pessoa física"
        Me.chkClientePJ.Location = New System.Drawing.Point(408, 24)
        Me.chkClientePJ.Name = "chkClientePJ"
        Me.chkClientePJ.Size = New System.Drawing.Size(227, 17)
        Me.chkClientePJ.TabIndex = 47
        Me.chkClientePJ.Text = "Imprimir contato do cliente pessoa jurídica"
        Me.chkTelefones.Location = New System.Drawing.Point(5, 94)
        Me.chkTelefones.Name = "chkTelefones"
        Me.chkTelefones.Size = New System.Drawing.Size(161, 17)
        Me.chkTelefones.TabIndex = 48
        Me.chkTelefones.Text = "Imprimir telefones do cliente"
        Me.optEnderecoNao.Location = New System.Drawing.Point(202, 23)
        Me.optEnderecoNao.Name = "optEnderecoNao"
        Me.optEnderecoNao.Size = New System.Drawing.Size(83, 17)
        Me.optEnderecoNao.TabIndex = 2
        Me.optEnderecoNao.Text = "Não imprimir"
        Me.optEnderecoTodos.Location = New System.Drawing.Point(138, 23)
        Me.optEnderecoTodos.Name = "optEnderecoTodos"
        Me.optEnderecoTodos.Size = New System.Drawing.Size(54, 17)
        Me.optEnderecoTodos.TabIndex = 1
        Me.optEnderecoTodos.Text = "Todos"
        Me.optEnderecoPadrao.Location = New System.Drawing.Point(19, 23)
        Me.optEnderecoPadrao.Name = "optEnderecoPadrao"
        Me.optEnderecoPadrao.Size = New System.Drawing.Size(113, 17)
        Me.optEnderecoPadrao.TabIndex = 0
        Me.optEnderecoPadrao.Text = "Somente o Padrão"
        Me.optInternetNao.Location = New System.Drawing.Point(199, 23)
        Me.optInternetNao.Name = "optInternetNao"
        Me.optInternetNao.Size = New System.Drawing.Size(83, 17)
        Me.optInternetNao.TabIndex = 2
        Me.optInternetNao.Text = "Não imprimir"
        Me.optInternetTodos.Location = New System.Drawing.Point(135, 23)
        Me.optInternetTodos.Name = "optInternetTodos"
        Me.optInternetTodos.Size = New System.Drawing.Size(54, 17)
        Me.optInternetTodos.TabIndex = 1
        Me.optInternetTodos.Text = "Todos"
        Me.optInternetPadrao.Location = New System.Drawing.Point(16, 23)
        Me.optInternetPadrao.Name = "optInternetPadrao"
        Me.optInternetPadrao.Size = New System.Drawing.Size(113, 17)
        Me.optInternetPadrao.TabIndex = 0
        Me.optInternetPadrao.Text = "Somente o Padrão"
        Me.chkParcelas.Location = New System.Drawing.Point(5, 24)
        Me.chkParcelas.Name = "chkParcelas"
        Me.chkParcelas.Size = New System.Drawing.Size(158, 17)
        Me.chkParcelas.TabIndex = 51
        Me.chkParcelas.Text = "Imprimir parcelas do seguro"
        Me.chkComissoes.Location = New System.Drawing.Point(5, 41)
        Me.chkComissoes.Name = "chkComissoes"
        Me.chkComissoes.Size = New System.Drawing.Size(161, 17)
        Me.chkComissoes.TabIndex = 53
        Me.chkComissoes.Text = "Imprimir comissão do seguro"
        Me.chkExtraProposta.Location = New System.Drawing.Point(408, 41)
        Me.chkExtraProposta.Name = "chkExtraProposta"
        Me.chkExtraProposta.Size = New System.Drawing.Size(224, 17)
        Me.chkExtraProposta.TabIndex = 54
        Me.chkExtraProposta.Text = "Imprimir campos extras da capa proposta"
        Me.chkObsProposta.Location = New System.Drawing.Point(5, 58)
        Me.chkObsProposta.Name = "chkObsProposta"
        Me.chkObsProposta.Size = New System.Drawing.Size(230, 17)
        Me.chkObsProposta.TabIndex = 55
        Me.chkObsProposta.Text = "Imprimir observações da capa da proposta"
        Me.chkCoberturas.Location = New System.Drawing.Point(5, 24)
        Me.chkCoberturas.Name = "chkCoberturas"
        Me.chkCoberturas.Size = New System.Drawing.Size(121, 17)
        Me.chkCoberturas.TabIndex = 56
        Me.chkCoberturas.Text = "Imprimir Coberturas"
        Me.chkClausulas.Location = New System.Drawing.Point(408, 24)
        Me.chkClausulas.Name = "chkClausulas"
        Me.chkClausulas.Size = New System.Drawing.Size(112, 17)
        Me.chkClausulas.TabIndex = 57
        Me.chkClausulas.Text = "Imprimir Cláusulas"
        Me.chkExtraItem.Location = New System.Drawing.Point(408, 58)
        Me.chkExtraItem.Name = "chkExtraItem"
        Me.chkExtraItem.Size = New System.Drawing.Size(183, 17)
        Me.chkExtraItem.TabIndex = 61
        Me.chkExtraItem.Text = "Imprimir campos extras dos itens"
        Me.chkObsItem.Location = New System.Drawing.Point(5, 75)
        Me.chkObsItem.Name = "chkObsItem"
        Me.chkObsItem.Size = New System.Drawing.Size(174, 17)
        Me.chkObsItem.TabIndex = 62
        Me.chkObsItem.Text = "Imprimir observações dos itens"
        Me.optAssinaRepresentante.Location = New System.Drawing.Point(171, 21)
        Me.optAssinaRepresentante.Name = "optAssinaRepresentante"
        Me.optAssinaRepresentante.Size = New System.Drawing.Size(125, 17)
        Me.optAssinaRepresentante.TabIndex = 50
        Me.optAssinaRepresentante.Text = "Representante Legal"
        Me.optAssinaSegurado.Location = New System.Drawing.Point(22, 21)
        Me.optAssinaSegurado.Name = "optAssinaSegurado"
        Me.optAssinaSegurado.Size = New System.Drawing.Size(141, 17)
        Me.optAssinaSegurado.TabIndex = 49
        Me.optAssinaSegurado.Text = "Usar Nome do Segurado"
        Me.chkAssina.Location = New System.Drawing.Point(5, 5)
        Me.chkAssina.Name = "chkAssina"
        Me.chkAssina.Size = New System.Drawing.Size(242, 17)
        Me.chkAssina.TabIndex = 48
        Me.chkAssina.Text = "Imprimir rodapé para assinatura do segurado"
        Me.Label2.Location = New System.Drawing.Point(22, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(311, 12)
        Me.Label2.TabIndex = 50
        Me.Label1.Location = New System.Drawing.Point(22, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Título do Relatório"
        Me.chkCor.Location = New System.Drawing.Point(408, 12)
        Me.chkCor.Name = "chkCor"
        Me.chkCor.Size = New System.Drawing.Size(269, 17)
        Me.chkCor.TabIndex = 1
        Me.chkCor.Text = "Não imprimir cor de fundo nas células de cabeçalho"
        Me.chkSalvar.Location = New System.Drawing.Point(5, 5)
        Me.chkSalvar.Name = "chkSalvar"
        Me.chkSalvar.Size = New System.Drawing.Size(328, 18)
        Me.chkSalvar.TabIndex = 0
        Me.chkSalvar.Text = "Salvar o padrão utilizado para as próximas impressões"
        Me.chkSinistro.Location = New System.Drawing.Point(408, 75)
        Me.chkSinistro.Name = "chkSinistro"
        Me.chkSinistro.Size = New System.Drawing.Size(254, 17)
        Me.chkSinistro.TabIndex = 63
        Me.chkSinistro.Text = "Imprimir quantidade de sinistros quando houver"
        Me.cmdNenhum.Location = New System.Drawing.Point(6, 51)
        Me.cmdNenhum.Name = "cmdNenhum"
        Me.cmdNenhum.Size = New System.Drawing.Size(85, 40)
        Me.cmdNenhum.TabIndex = 3
        Me.cmdNenhum.Text = "Desmarcar Todos"
        Me.cmdTodos.Location = New System.Drawing.Point(6, 5)
        Me.cmdTodos.Name = "cmdTodos"
        Me.cmdTodos.Size = New System.Drawing.Size(85, 40)
        Me.cmdTodos.TabIndex = 2
        Me.cmdTodos.Text = "Marcar Todos"
        Me.pctHelp.Location = New System.Drawing.Point(96, 13)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.TabIndex = 195
        Me.cmdImprimir.Location = New System.Drawing.Point(5, 5)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(85, 40)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdSair.Location = New System.Drawing.Point(694, 5)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(85, 40)
        Me.cmdSair.TabIndex = 4
        Me.cmdSair.Text = "Voltar"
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
        Me.txtTitulo.Location = New System.Drawing.Point(25, 59)
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(373, 20)
        Me.txtTitulo.TabIndex = 52
        Me.PanelControl2.Controls.Add(Me.optAssinaRepresentante)
        Me.PanelControl2.Controls.Add(Me.chkAssina)
        Me.PanelControl2.Controls.Add(Me.optAssinaSegurado)
        Me.PanelControl2.Location = New System.Drawing.Point(403, 35)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(386, 44)
        Me.PanelControl2.TabIndex = 51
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
        Me.GroupControl3.Controls.Add(Me.optInternetNao)
        Me.GroupControl3.Controls.Add(Me.optInternetPadrao)
        Me.GroupControl3.Controls.Add(Me.optInternetTodos)
        Me.GroupControl3.Location = New System.Drawing.Point(409, 44)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(379, 44)
        Me.GroupControl3.TabIndex = 49
        Me.GroupControl3.Text = "Contatos Via Internet"
        Me.GroupControl2.Controls.Add(Me.optEnderecoNao)
        Me.GroupControl2.Controls.Add(Me.optEnderecoPadrao)
        Me.GroupControl2.Controls.Add(Me.optEnderecoTodos)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 44)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(377, 45)
        Me.GroupControl2.TabIndex = 48
        Me.GroupControl2.Text = "Endereços do Cliente"
        Me.GroupControl4.Controls.Add(Me.chkParcelas)
        Me.GroupControl4.Controls.Add(Me.chkObsProposta)
        Me.GroupControl4.Controls.Add(Me.chkComissoes)
        Me.GroupControl4.Controls.Add(Me.chkExtraProposta)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(0, 199)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(784, 79)
        Me.GroupControl4.TabIndex = 198
        Me.GroupControl4.Text = "Capa da Proposta"
        Me.GroupControl5.Controls.Add(Me.chkSinistro)
        Me.GroupControl5.Controls.Add(Me.chkCoberturas)
        Me.GroupControl5.Controls.Add(Me.chkExtraItem)
        Me.GroupControl5.Controls.Add(Me.chkClausulas)
        Me.GroupControl5.Controls.Add(Me.chkObsItem)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(0, 278)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(784, 95)
        Me.GroupControl5.TabIndex = 199
        Me.GroupControl5.Text = "Itens da Proposta"
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 373)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(784, 140)
        Me.PanelControl3.TabIndex = 200
        Me.GridControl1.DataSource = Me.ImpressaopropostaBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.ImpressaopropostaBindingSource.DataMember = "impressao_proposta"
        Me.ImpressaopropostaBindingSource.DataSource = Me.DsetOutros
        Me.DsetOutros.DataSetName = "dsetOutros"
        Me.DsetOutros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colimprimir, Me.coldescricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colimprimir.Caption = "Imprimir"
        Me.colimprimir.FieldName = "imprimir"
        Me.colimprimir.Name = "colimprimir"
        Me.colimprimir.Visible = True
        Me.colimprimir.VisibleIndex = 0
        Me.colimprimir.Width = 85
        Me.coldescricao.Caption = "Item"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 455
        Me.PanelControl4.Controls.Add(Me.cmdNenhum)
        Me.PanelControl4.Controls.Add(Me.cmdTodos)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl4.Location = New System.Drawing.Point(686, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(96, 136)
        Me.PanelControl4.TabIndex = 0
        Me.PanelControl5.Controls.Add(Me.cmdSair)
        Me.PanelControl5.Controls.Add(Me.cmdImprimir)
        Me.PanelControl5.Controls.Add(Me.pctHelp)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(0, 513)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(784, 49)
        Me.PanelControl5.TabIndex = 201
        Me.Label2.Text = "O padrão salvo será usado na impressão das propostas de Seguros de Pessoas"
        Me.GroupControl5.Controls.Add(Me.chkDependentes)
        Me.chkDependentes.Location = New System.Drawing.Point(5, 41)
        Me.chkDependentes.Name = "chkDependentes"
        Me.chkDependentes.Size = New System.Drawing.Size(180, 17)
        Me.chkDependentes.TabIndex = 300
        Me.chkDependentes.Text = "Imprimir dependentes"
        Me.GroupControl5.Controls.Add(Me.chkBeneficiarios)
        Me.chkBeneficiarios.Location = New System.Drawing.Point(408, 41)
        Me.chkBeneficiarios.Name = "chkBeneficiarios"
        Me.chkBeneficiarios.Size = New System.Drawing.Size(180, 17)
        Me.chkBeneficiarios.TabIndex = 301
        Me.chkBeneficiarios.Text = "Imprimir beneficiários"
        Me.GroupControl5.Controls.Add(Me.chkAlteracoes)
        Me.chkAlteracoes.Location = New System.Drawing.Point(5, 58)
        Me.chkAlteracoes.Name = "chkAlteracoes"
        Me.chkAlteracoes.Size = New System.Drawing.Size(180, 17)
        Me.chkAlteracoes.TabIndex = 302
        Me.chkAlteracoes.Text = "Imprimir alterações"
        Me.PanelControl3.Controls.Add(Me.GroupControl6)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(400, 136)
        Me.GroupControl6.TabIndex = 303
        Me.GroupControl6.Text = "Itens"
        Me.GroupControl6.Controls.Add(Me.GridControl1)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 20)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(396, 114)
        Me.GridControl1.TabIndex = 0
        Me.PanelControl3.Controls.Add(Me.GroupControl7)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl7.Location = New System.Drawing.Point(402, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(280, 136)
        Me.GroupControl7.TabIndex = 304
        Me.GroupControl7.Text = "Parcelas"
        Me.GroupControl7.Controls.Add(Me.GridControl2)
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 20)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(276, 114)
        Me.GridControl2.TabIndex = 305
        Me.GridControl2.DataSource = Me.ImpressaopropostafaturaBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.GridColumn1.Caption = "Imprimir"
        Me.GridColumn1.FieldName = "imprimir"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn2.Caption = "Data"
        Me.GridColumn2.FieldName = "data"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.ImpressaopropostafaturaBindingSource.DataMember = "impressao_proposta_fatura"
        Me.ImpressaopropostafaturaBindingSource.DataSource = Me.DsetOutros
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl5)
        Me.Name = "frmFichaPessoas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ficha de Seguro"
        Me.ResumeLayout(False)
    End Sub
End Class
