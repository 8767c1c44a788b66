Partial Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropostaPessoas))
        Me.cmdLimparCampoItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdLimparCampoItem.Image = My.Resources.Resources.Lixeira25
        Me.cmdLimparCampoItem.Location = New System.Drawing.Point(622, 7)
        Me.cmdLimparCampoItem.Name = "cmdLimparCampoItem"
        Me.cmdLimparCampoItem.Size = New System.Drawing.Size(79, 35)
        Me.cmdLimparCampoItem.TabIndex = 2
        Me.cmdLimparCampoItem.Text = "Limpar Conteúdo"
        '
        'ItensexcluirBindingSource
        '
        Me.ItensexcluirBindingSource.DataMember = "itens_excluir"
        Me.ItensexcluirBindingSource.DataSource = Me.DsetPropostas
        '
        'CamposcapaBindingSource
        '
        Me.CamposcapaBindingSource.DataMember = "campos_capa"
        Me.CamposcapaBindingSource.DataSource = Me.DsetPropostas
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdSair)
        Me.PanelControl2.Controls.Add(Me.cmdSalvar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 668)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1008, 62)
        Me.PanelControl2.TabIndex = 2
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(106, 25)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 193
        Me.pctHelp.TabStop = False
        '
        'cmdSair
        '
        Me.cmdSair.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSair.Appearance.Options.UseTextOptions = True
        Me.cmdSair.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSair.Image = My.Resources.Resources.Desliga
        Me.cmdSair.Location = New System.Drawing.Point(908, 6)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(94, 51)
        Me.cmdSair.TabIndex = 1
        Me.cmdSair.Text = "Cancelar e Sair"
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Appearance.Options.UseTextOptions = True
        Me.cmdSalvar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSalvar.Image = My.Resources.Resources.Floppy
        Me.cmdSalvar.Location = New System.Drawing.Point(6, 6)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(94, 51)
        Me.cmdSalvar.TabIndex = 0
        Me.cmdSalvar.Text = "Salvar Proposta"
        '
        'cmdCalculadora
        '
        Me.cmdCalculadora.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdCalculadora.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCalculadora.Image = My.Resources.Resources.CalculadoraTopo
        Me.cmdCalculadora.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdCalculadora.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCalculadora.Name = "cmdCalculadora"
        Me.cmdCalculadora.Size = New System.Drawing.Size(34, 36)
        Me.cmdCalculadora.Text = "Calculadora do Windows"
        '
        'strCadastroUsuarios
        '
        Me.strCadastroUsuarios.BackColor = System.Drawing.Color.Transparent
        Me.strCadastroUsuarios.BackgroundImage = CType(resources.GetObject("strCadastroUsuarios.BackgroundImage"), System.Drawing.Image)
        Me.strCadastroUsuarios.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strCadastroUsuarios.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strCadastroUsuarios.ForeColor = System.Drawing.Color.White
        Me.strCadastroUsuarios.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strCadastroUsuarios.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strCadastroUsuarios.Name = "strCadastroUsuarios"
        Me.strCadastroUsuarios.Size = New System.Drawing.Size(56, 36)
        Me.strCadastroUsuarios.Text = "Usuários"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        '
        'strControleAcesso
        '
        Me.strControleAcesso.BackColor = System.Drawing.Color.Transparent
        Me.strControleAcesso.BackgroundImage = CType(resources.GetObject("strControleAcesso.BackgroundImage"), System.Drawing.Image)
        Me.strControleAcesso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strControleAcesso.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strControleAcesso.ForeColor = System.Drawing.Color.White
        Me.strControleAcesso.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strControleAcesso.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strControleAcesso.Name = "strControleAcesso"
        Me.strControleAcesso.Size = New System.Drawing.Size(46, 36)
        Me.strControleAcesso.Text = "Acesso"
        Me.strControleAcesso.ToolTipText = "Controle de Acesso ao Sistema"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 39)
        '
        'strTrocaUsuario
        '
        Me.strTrocaUsuario.BackColor = System.Drawing.Color.Transparent
        Me.strTrocaUsuario.BackgroundImage = CType(resources.GetObject("strTrocaUsuario.BackgroundImage"), System.Drawing.Image)
        Me.strTrocaUsuario.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.strTrocaUsuario.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strTrocaUsuario.ForeColor = System.Drawing.Color.White
        Me.strTrocaUsuario.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strTrocaUsuario.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strTrocaUsuario.Name = "strTrocaUsuario"
        Me.strTrocaUsuario.Size = New System.Drawing.Size(101, 36)
        Me.strTrocaUsuario.Text = "Trocar de Usuário"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'strUsuario
        '
        Me.strUsuario.BackColor = System.Drawing.Color.Transparent
        Me.strUsuario.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strUsuario.ForeColor = System.Drawing.Color.White
        Me.strUsuario.Name = "strUsuario"
        Me.strUsuario.Size = New System.Drawing.Size(82, 36)
        Me.strUsuario.Text = "nomeusuario"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        '
        'strMaquina
        '
        Me.strMaquina.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.strMaquina.BackColor = System.Drawing.Color.Transparent
        Me.strMaquina.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strMaquina.ForeColor = System.Drawing.Color.White
        Me.strMaquina.Name = "strMaquina"
        Me.strMaquina.Size = New System.Drawing.Size(78, 36)
        Me.strMaquina.Text = "tipomaquina"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 39)
        '
        'strLocal
        '
        Me.strLocal.BackColor = System.Drawing.Color.Transparent
        Me.strLocal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strLocal.ForeColor = System.Drawing.Color.Yellow
        Me.strLocal.Name = "strLocal"
        Me.strLocal.Size = New System.Drawing.Size(107, 36)
        Me.strLocal.Text = "SISTEMA LOCAL"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.lblNomeCliente, Me.lblDataCadastro, Me.ToolStripSeparator3, Me.lblOperacao, Me.ToolStripSeparator2, Me.lblRamo, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 39)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.CalculadoraTopo
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(34, 36)
        Me.ToolStripButton1.Text = "Calculadora do Windows"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'lblNomeCliente
        '
        Me.lblNomeCliente.BackColor = System.Drawing.Color.Transparent
        Me.lblNomeCliente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeCliente.ForeColor = System.Drawing.Color.White
        Me.lblNomeCliente.Name = "lblNomeCliente"
        Me.lblNomeCliente.Size = New System.Drawing.Size(110, 36)
        Me.lblNomeCliente.Text = "Nome_do_Cliente"
        '
        'lblDataCadastro
        '
        Me.lblDataCadastro.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblDataCadastro.BackColor = System.Drawing.Color.Transparent
        Me.lblDataCadastro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataCadastro.ForeColor = System.Drawing.Color.White
        Me.lblDataCadastro.Name = "lblDataCadastro"
        Me.lblDataCadastro.Size = New System.Drawing.Size(94, 36)
        Me.lblDataCadastro.Text = "Data_Cadastro"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'lblOperacao
        '
        Me.lblOperacao.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblOperacao.BackColor = System.Drawing.Color.Transparent
        Me.lblOperacao.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperacao.ForeColor = System.Drawing.Color.White
        Me.lblOperacao.Name = "lblOperacao"
        Me.lblOperacao.Size = New System.Drawing.Size(64, 36)
        Me.lblOperacao.Text = "Operação"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'lblRamo
        '
        Me.lblRamo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblRamo.BackColor = System.Drawing.Color.Transparent
        Me.lblRamo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRamo.ForeColor = System.Drawing.Color.White
        Me.lblRamo.Name = "lblRamo"
        Me.lblRamo.Size = New System.Drawing.Size(42, 36)
        Me.lblRamo.Text = "Ramo"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'apoiooperacaopropostaBindingSource
        '
        Me.apoiooperacaopropostaBindingSource.DataMember = "apoiooperacaoproposta"
        Me.apoiooperacaopropostaBindingSource.DataSource = Me.DsetApoio
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        '
        'LabelControl160
        '
        Me.LabelControl160.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl160.Appearance.Options.UseFont = True
        Me.LabelControl160.Location = New System.Drawing.Point(392, 3)
        Me.LabelControl160.Name = "LabelControl160"
        Me.LabelControl160.Size = New System.Drawing.Size(54, 11)
        Me.LabelControl160.TabIndex = 21
        Me.LabelControl160.Text = "Observações"
        '
        'LabelControl161
        '
        Me.LabelControl161.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl161.Appearance.Options.UseFont = True
        Me.LabelControl161.Location = New System.Drawing.Point(334, 3)
        Me.LabelControl161.Name = "LabelControl161"
        Me.LabelControl161.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl161.TabIndex = 17
        Me.LabelControl161.Text = "Validade"
        '
        'LabelControl162
        '
        Me.LabelControl162.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl162.Appearance.Options.UseFont = True
        Me.LabelControl162.Location = New System.Drawing.Point(201, 3)
        Me.LabelControl162.Name = "LabelControl162"
        Me.LabelControl162.Size = New System.Drawing.Size(55, 11)
        Me.LabelControl162.TabIndex = 14
        Me.LabelControl162.Text = "Nº do Cartão"
        '
        'LabelControl163
        '
        Me.LabelControl163.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl163.Appearance.Options.UseFont = True
        Me.LabelControl163.Location = New System.Drawing.Point(5, 3)
        Me.LabelControl163.Name = "LabelControl163"
        Me.LabelControl163.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl163.TabIndex = 13
        Me.LabelControl163.Text = "Bandeira"
        '
        'CoberturasTableAdapter
        '
        Me.CoberturasTableAdapter.ClearBeforeFill = True
        '
        'ApoiooperacaopropostaTableAdapter
        '
        Me.ApoiooperacaopropostaTableAdapter.ClearBeforeFill = True
        '
        'RamosTableAdapter
        '
        Me.RamosTableAdapter.ClearBeforeFill = True
        '
        'GrupospropostaTableAdapter
        '
        Me.GrupospropostaTableAdapter.ClearBeforeFill = True
        '
        'ApoiotipoendossoTableAdapter
        '
        Me.ApoiotipoendossoTableAdapter.ClearBeforeFill = True
        '
        'ApoiotipopropostaTableAdapter
        '
        Me.ApoiotipopropostaTableAdapter.ClearBeforeFill = True
        '
        'SeguradorasTableAdapter
        '
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        '
        'ProdutoresTableAdapter
        '
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        '
        'PropostaTableAdapter
        '
        Me.PropostaTableAdapter.ClearBeforeFill = True
        '
        'ApoiocampossegurocapaTableAdapter
        '
        Me.ApoiocampossegurocapaTableAdapter.ClearBeforeFill = True
        '
        'Campos_capaTableAdapter
        '
        Me.Campos_capaTableAdapter.ClearBeforeFill = True
        '
        'campos_respostasBindingSource
        '
        Me.campos_respostasBindingSource.DataMember = "campos_resposta"
        Me.campos_respostasBindingSource.DataSource = Me.DsetPropostas
        '
        'Campos_respostaTableAdapter
        '
        Me.Campos_respostaTableAdapter.ClearBeforeFill = True
        '
        'ClausulasTableAdapter
        '
        Me.ClausulasTableAdapter.ClearBeforeFill = True
        '
        'RespostaTableAdapter
        '
        Me.RespostaTableAdapter.ClearBeforeFill = True
        '
        'ApoiocamposseguroitemTableAdapter
        '
        Me.ApoiocamposseguroitemTableAdapter.ClearBeforeFill = True
        '
        'campositemBindingSource
        '
        Me.campositemBindingSource.DataMember = "camposseguroitemPessoas"
        Me.campositemBindingSource.DataSource = Me.DsetPropostas
        '
        'campos_respostaitemBindingSource
        '
        Me.campos_respostaitemBindingSource.DataMember = "campos_resposta_item"
        Me.campos_respostaitemBindingSource.DataSource = Me.DsetPropostas
        '
        'Campos_resposta_itemTableAdapter
        '
        Me.Campos_resposta_itemTableAdapter.ClearBeforeFill = True
        '
        'Seg_itenspessoasTableAdapter
        '
        Me.Seg_itenspessoasTableAdapter.ClearBeforeFill = True
        '
        'Seg_itenscoberturaTableAdapter
        '
        Me.Seg_itenscoberturaTableAdapter.ClearBeforeFill = True
        '
        'Seg_itensclausulaTableAdapter
        '
        Me.Seg_itensclausulaTableAdapter.ClearBeforeFill = True
        '
        'CamposseguroitemPessoasTableAdapter
        '
        Me.CamposseguroitemPessoasTableAdapter.ClearBeforeFill = True
        '
        'ApoioecivilTableAdapter
        '
        Me.ApoioecivilTableAdapter.ClearBeforeFill = True
        '
        'Seg_dependentesTableAdapter
        '
        Me.Seg_dependentesTableAdapter.ClearBeforeFill = True
        '
        'ApoiorelacaoTableAdapter
        '
        Me.ApoiorelacaoTableAdapter.ClearBeforeFill = True
        '
        'Seg_movimentoTableAdapter
        '
        Me.Seg_movimentoTableAdapter.ClearBeforeFill = True
        '
        'Seg_beneficiariosTableAdapter
        '
        Me.Seg_beneficiariosTableAdapter.ClearBeforeFill = True
        '
        'frmPropostaPessoas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.MinimumSize = New System.Drawing.Size(790, 580)
        Me.Name = "frmPropostaPessoas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Proposta de Seguros Pessoais"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropostasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetPropostas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupospropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.chkEmitido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraEndosso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraEndosso.ResumeLayout(False)
        Me.fraEndosso.PerformLayout()
        CType(Me.txtEndosso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMotivoEndosso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiotipoendossoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtProposta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoProposta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiotipopropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApolice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiocampossegurocapaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitenspessoasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetPessoas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.pnlBotoesItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBotoesItem.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        Me.PanelControl17.PerformLayout()
        CType(Me.tabItens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabItens.ResumeLayout(False)
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraExclusao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExclusao.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.DateEdit4.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.dteExclusao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteExclusao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiostatustitularBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.txtCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.cmbSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiosexotitularBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoioecivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.dteNascimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteNascimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtTitular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage10.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitenspessoassegitenscoberturaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        Me.XtraTabPage11.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitenspessoassegitensclausulaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        Me.PanelControl10.PerformLayout()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClausulasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.PanelControl11.PerformLayout()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitenspessoassegdependentesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiorelacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitenspessoassegmovimentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.GridControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegitenspessoassegbeneficiariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.XtraTabPage15.ResumeLayout(False)
        CType(Me.GridControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiocamposseguroitemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.SegitenscoberturaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItensexcluirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CamposcapaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.apoiooperacaopropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.campos_respostasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respostasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.campositemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.campos_respostaitemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
