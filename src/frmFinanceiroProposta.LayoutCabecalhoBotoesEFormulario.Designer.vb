Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.PanelControl1.Controls.Add(Me.lblProdutor)
        Me.PanelControl1.Controls.Add(Me.lblSeguradora)
        Me.PanelControl1.Controls.Add(Me.lblCliente)
        Me.PanelControl1.Controls.Add(Me.lblSeguro)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(983, 42)
        Me.PanelControl1.TabIndex = 2
        '
        'lblProdutor
        '
        Me.lblProdutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProdutor.Appearance.Options.UseTextOptions = True
        Me.lblProdutor.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProdutor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblProdutor.Location = New System.Drawing.Point(762, 24)
        Me.lblProdutor.Name = "lblProdutor"
        Me.lblProdutor.Size = New System.Drawing.Size(215, 13)
        Me.lblProdutor.TabIndex = 3
        Me.lblProdutor.Text = "lblProduto"
        '
        'lblSeguradora
        '
        Me.lblSeguradora.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSeguradora.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguradora.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblSeguradora.Appearance.Options.UseFont = True
        Me.lblSeguradora.Appearance.Options.UseForeColor = True
        Me.lblSeguradora.Appearance.Options.UseTextOptions = True
        Me.lblSeguradora.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSeguradora.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSeguradora.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SeguradorasBindingSource, "descricao", True))
        Me.lblSeguradora.Location = New System.Drawing.Point(762, 5)
        Me.lblSeguradora.Name = "lblSeguradora"
        Me.lblSeguradora.Size = New System.Drawing.Size(215, 19)
        Me.lblSeguradora.TabIndex = 2
        Me.lblSeguradora.Text = "lblSeguradora"
        '
        'SeguradorasBindingSource
        '
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
        '
        'lblCliente
        '
        Me.lblCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblCliente.Appearance.Options.UseFont = True
        Me.lblCliente.Appearance.Options.UseForeColor = True
        Me.lblCliente.Appearance.Options.UseTextOptions = True
        Me.lblCliente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCliente.Location = New System.Drawing.Point(9, 5)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(734, 19)
        Me.lblCliente.TabIndex = 0
        Me.lblCliente.Text = "LabelControl1"
        '
        'lblSeguro
        '
        Me.lblSeguro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSeguro.Appearance.Options.UseTextOptions = True
        Me.lblSeguro.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblSeguro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSeguro.Location = New System.Drawing.Point(9, 24)
        Me.lblSeguro.Name = "lblSeguro"
        Me.lblSeguro.Size = New System.Drawing.Size(734, 13)
        Me.lblSeguro.TabIndex = 1
        Me.lblSeguro.Text = "LabelControl2"
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        '
        'PropostaTableAdapter
        '
        Me.PropostaTableAdapter.ClearBeforeFill = True
        '
        'Seg_pastaBindingSource
        '
        Me.Seg_pastaBindingSource.DataMember = "seg_pasta"
        Me.Seg_pastaBindingSource.DataSource = Me.DsetPropostas
        '
        'Seg_pastaTableAdapter
        '
        Me.Seg_pastaTableAdapter.ClearBeforeFill = True
        '
        'Seg_parcelasBindingSource
        '
        Me.Seg_parcelasBindingSource.DataMember = "seg_parcelas"
        Me.Seg_parcelasBindingSource.DataSource = Me.DsetFinanceiroProposta
        '
        'Seg_parcelasTableAdapter
        '
        Me.Seg_parcelasTableAdapter.ClearBeforeFill = True
        '
        'Com_rateioTableAdapter
        '
        Me.Com_rateioTableAdapter.ClearBeforeFill = True
        '
        'Com_parcelas_oficialTableAdapter
        '
        Me.Com_parcelas_oficialTableAdapter.ClearBeforeFill = True
        '
        'colchavecomissao
        '
        Me.colchavecomissao.Caption = "chavecomissao"
        Me.colchavecomissao.FieldName = "chavecomissao"
        Me.colchavecomissao.Name = "colchavecomissao"
        Me.colchavecomissao.Visible = True
        Me.colchavecomissao.VisibleIndex = 0
        '
        'colchaveproposta
        '
        Me.colchaveproposta.Caption = "chaveproposta"
        Me.colchaveproposta.FieldName = "chaveproposta"
        Me.colchaveproposta.Name = "colchaveproposta"
        Me.colchaveproposta.Visible = True
        Me.colchaveproposta.VisibleIndex = 1
        '
        'colchavefatura
        '
        Me.colchavefatura.Caption = "chavefatura"
        Me.colchavefatura.FieldName = "chavefatura"
        Me.colchavefatura.Name = "colchavefatura"
        Me.colchavefatura.Visible = True
        Me.colchavefatura.VisibleIndex = 2
        '
        'colseq
        '
        Me.colseq.Caption = "seq"
        Me.colseq.FieldName = "seq"
        Me.colseq.Name = "colseq"
        Me.colseq.Visible = True
        Me.colseq.VisibleIndex = 3
        '
        'colnparcela
        '
        Me.colnparcela.Caption = "nparcela"
        Me.colnparcela.FieldName = "nparcela"
        Me.colnparcela.Name = "colnparcela"
        Me.colnparcela.Visible = True
        Me.colnparcela.VisibleIndex = 4
        '
        'colstatus
        '
        Me.colstatus.Caption = "status"
        Me.colstatus.FieldName = "status"
        Me.colstatus.Name = "colstatus"
        Me.colstatus.Visible = True
        Me.colstatus.VisibleIndex = 7
        '
        'colpropostacancela
        '
        Me.colpropostacancela.Caption = "propostacancela"
        Me.colpropostacancela.FieldName = "propostacancela"
        Me.colpropostacancela.Name = "colpropostacancela"
        Me.colpropostacancela.Visible = True
        Me.colpropostacancela.VisibleIndex = 8
        '
        'colgerouparcela
        '
        Me.colgerouparcela.Caption = "gerouparcela"
        Me.colgerouparcela.FieldName = "gerouparcela"
        Me.colgerouparcela.Name = "colgerouparcela"
        Me.colgerouparcela.Visible = True
        Me.colgerouparcela.VisibleIndex = 11
        '
        'colparcelaextra
        '
        Me.colparcelaextra.Caption = "parcelaextra"
        Me.colparcelaextra.FieldName = "parcelaextra"
        Me.colparcelaextra.Name = "colparcelaextra"
        Me.colparcelaextra.Visible = True
        Me.colparcelaextra.VisibleIndex = 12
        '
        'colrateioigual
        '
        Me.colrateioigual.Caption = "rateioigual"
        Me.colrateioigual.FieldName = "rateioigual"
        Me.colrateioigual.Name = "colrateioigual"
        Me.colrateioigual.Visible = True
        Me.colrateioigual.VisibleIndex = 13
        '
        'colcodprodextra
        '
        Me.colcodprodextra.Caption = "codprodextra"
        Me.colcodprodextra.FieldName = "codprodextra"
        Me.colcodprodextra.Name = "colcodprodextra"
        Me.colcodprodextra.Visible = True
        Me.colcodprodextra.VisibleIndex = 14
        '
        'colrefextra
        '
        Me.colrefextra.Caption = "refextra"
        Me.colrefextra.FieldName = "refextra"
        Me.colrefextra.Name = "colrefextra"
        Me.colrefextra.Visible = True
        Me.colrefextra.VisibleIndex = 15
        '
        'colntitulo
        '
        Me.colntitulo.Caption = "ntitulo"
        Me.colntitulo.FieldName = "ntitulo"
        Me.colntitulo.Name = "colntitulo"
        Me.colntitulo.Visible = True
        Me.colntitulo.VisibleIndex = 16
        '
        'collancamentoca
        '
        Me.collancamentoca.Caption = "lancamentoca"
        Me.collancamentoca.FieldName = "lancamentoca"
        Me.collancamentoca.Name = "collancamentoca"
        Me.collancamentoca.Visible = True
        Me.collancamentoca.VisibleIndex = 17
        '
        'PanelControl3
        '
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(3, 502)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(974, 50)
        Me.PanelControl3.TabIndex = 3
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdImportarProposta)
        Me.PanelControl4.Controls.Add(Me.pctHelp)
        Me.PanelControl4.Controls.Add(Me.cmdFechar)
        Me.PanelControl4.Controls.Add(Me.cmdSalvar)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 600)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(983, 56)
        Me.PanelControl4.TabIndex = 3
        '
        'cmdImportarProposta
        '
        Me.cmdImportarProposta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImportarProposta.Appearance.Options.UseTextOptions = True
        Me.cmdImportarProposta.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdImportarProposta.Image = My.Resources.Resources.FlashGetSZ
        Me.cmdImportarProposta.Location = New System.Drawing.Point(97, 6)
        Me.cmdImportarProposta.Name = "cmdImportarProposta"
        Me.cmdImportarProposta.Size = New System.Drawing.Size(121, 45)
        Me.cmdImportarProposta.TabIndex = 195
        Me.cmdImportarProposta.Text = "Importar da Proposta"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(224, 19)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 193
        Me.pctHelp.TabStop = False
        '
        'cmdFechar
        '
        Me.cmdFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFechar.Image = My.Resources.Resources.Cancela32
        Me.cmdFechar.Location = New System.Drawing.Point(894, 6)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(84, 45)
        Me.cmdFechar.TabIndex = 1
        Me.cmdFechar.Text = "Fechar"
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSalvar.Image = My.Resources.Resources.OK32
        Me.cmdSalvar.Location = New System.Drawing.Point(7, 6)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(84, 45)
        Me.cmdSalvar.TabIndex = 0
        Me.cmdSalvar.Text = "Salvar"
        '
        'seguradorascomissaoBindingSource
        '
        Me.seguradorascomissaoBindingSource.DataMember = "seguradorascomissao"
        Me.seguradorascomissaoBindingSource.DataSource = Me.DsetCadastro
        '
        'ApoiotipomovimentoTableAdapter
        '
        Me.ApoiotipomovimentoTableAdapter.ClearBeforeFill = True
        '
        'ApoioformapagTableAdapter
        '
        Me.ApoioformapagTableAdapter.ClearBeforeFill = True
        '
        'ApoiobandeiracartaoTableAdapter
        '
        Me.ApoiobandeiracartaoTableAdapter.ClearBeforeFill = True
        '
        'ApoiobancoTableAdapter
        '
        Me.ApoiobancoTableAdapter.ClearBeforeFill = True
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "clientes"
        Me.ClientesBindingSource.DataSource = Me.DsetCliente
        '
        'DsetCliente
        '
        Me.DsetCliente.DataSetName = "dsetCliente"
        Me.DsetCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientesTableAdapter
        '
        Me.ClientesTableAdapter.ClearBeforeFill = True
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        '
        'RamosTableAdapter
        '
        Me.RamosTableAdapter.ClearBeforeFill = True
        '
        'SeguradorasTableAdapter
        '
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        '
        'SeguradorascomissaoTableAdapter
        '
        Me.SeguradorascomissaoTableAdapter.ClearBeforeFill = True
        '
        'ProdutoresTableAdapter
        '
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        '
        'ComparcelassextraBindingSource
        '
        Me.ComparcelassextraBindingSource.DataMember = "com_parcelas_extra"
        Me.ComparcelassextraBindingSource.DataSource = Me.DsetFinanceiroProposta
        '
        'Com_parcelas_extraTableAdapter
        '
        Me.Com_parcelas_extraTableAdapter.ClearBeforeFill = True
        '
        'SegFluxoBindingSource
        '
        Me.SegFluxoBindingSource.DataMember = "seguradorasfluxo"
        Me.SegFluxoBindingSource.DataSource = Me.DsetCadastro
        '
        'SeguradorasfluxoTableAdapter
        '
        Me.SeguradorasfluxoTableAdapter.ClearBeforeFill = True
        '
        'SeguradorasramosfluxoTableAdapter
        '
        Me.SeguradorasramosfluxoTableAdapter.ClearBeforeFill = True
        '
        'frmFinanceiroProposta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(983, 656)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Name = "frmFinanceiroProposta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Financeiro Proposta"
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.calSomatoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        Me.GroupControl12.PerformLayout()
        CType(Me.pnlParcelasCliente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlParcelasCliente.ResumeLayout(False)
        CType(Me.fraE12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE12.ResumeLayout(False)
        Me.fraE12.PerformLayout()
        CType(Me.cmbForma12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoioformapagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento12.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE11.ResumeLayout(False)
        Me.fraE11.PerformLayout()
        CType(Me.cmbForma11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento11.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE10.ResumeLayout(False)
        Me.fraE10.PerformLayout()
        CType(Me.cmbForma10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento10.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE09.ResumeLayout(False)
        Me.fraE09.PerformLayout()
        CType(Me.cmbForma09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento09.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE08.ResumeLayout(False)
        Me.fraE08.PerformLayout()
        CType(Me.cmbForma08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento08.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE07.ResumeLayout(False)
        Me.fraE07.PerformLayout()
        CType(Me.cmbForma07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento07.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE06.ResumeLayout(False)
        Me.fraE06.PerformLayout()
        CType(Me.cmbForma06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento06.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE05.ResumeLayout(False)
        Me.fraE05.PerformLayout()
        CType(Me.cmbForma05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento05.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE04.ResumeLayout(False)
        Me.fraE04.PerformLayout()
        CType(Me.cmbForma04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento04.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE03.ResumeLayout(False)
        Me.fraE03.PerformLayout()
        CType(Me.cmbForma03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento03.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE02.ResumeLayout(False)
        Me.fraE02.PerformLayout()
        CType(Me.cmbForma02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento02.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraE01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraE01.ResumeLayout(False)
        Me.fraE01.PerformLayout()
        CType(Me.cmbForma01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.parcela01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento01.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB03.ResumeLayout(False)
        Me.fraB03.PerformLayout()
        CType(Me.txtCPFCNPJ03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiobancoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB04.ResumeLayout(False)
        Me.fraB04.PerformLayout()
        CType(Me.txtCPFCNPJ04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB05.ResumeLayout(False)
        Me.fraB05.PerformLayout()
        CType(Me.txtCPFCNPJ05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB06.ResumeLayout(False)
        Me.fraB06.PerformLayout()
        CType(Me.txtCPFCNPJ06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB07.ResumeLayout(False)
        Me.fraB07.PerformLayout()
        CType(Me.txtCPFCNPJ07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB08.ResumeLayout(False)
        Me.fraB08.PerformLayout()
        CType(Me.txtCPFCNPJ08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB09.ResumeLayout(False)
        Me.fraB09.PerformLayout()
        CType(Me.txtCPFCNPJ09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB10.ResumeLayout(False)
        Me.fraB10.PerformLayout()
        CType(Me.txtCPFCNPJ10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB11.ResumeLayout(False)
        Me.fraB11.PerformLayout()
        CType(Me.txtCPFCNPJ11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB12.ResumeLayout(False)
        Me.fraB12.PerformLayout()
        CType(Me.txtCPFCNPJ12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC01.ResumeLayout(False)
        Me.fraC01.PerformLayout()
        CType(Me.txtObs01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiobandeiracartaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC02.ResumeLayout(False)
        Me.fraC02.PerformLayout()
        CType(Me.txtObs02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC03.ResumeLayout(False)
        Me.fraC03.PerformLayout()
        CType(Me.txtObs03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC04.ResumeLayout(False)
        Me.fraC04.PerformLayout()
        CType(Me.txtObs04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira04.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC05.ResumeLayout(False)
        Me.fraC05.PerformLayout()
        CType(Me.txtObs05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira05.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC06.ResumeLayout(False)
        Me.fraC06.PerformLayout()
        CType(Me.txtObs06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira06.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC07.ResumeLayout(False)
        Me.fraC07.PerformLayout()
        CType(Me.txtObs07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira07.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC08.ResumeLayout(False)
        Me.fraC08.PerformLayout()
        CType(Me.txtObs08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira08.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC09.ResumeLayout(False)
        Me.fraC09.PerformLayout()
        CType(Me.txtObs09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira09.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC10.ResumeLayout(False)
        Me.fraC10.PerformLayout()
        CType(Me.txtObs10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC11.ResumeLayout(False)
        Me.fraC11.PerformLayout()
        CType(Me.txtObs11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraC12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraC12.ResumeLayout(False)
        Me.fraC12.PerformLayout()
        CType(Me.txtObs12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValidade12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCartao12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBandeira12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB01.ResumeLayout(False)
        Me.fraB01.PerformLayout()
        CType(Me.txtCPFCNPJ01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraB02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraB02.ResumeLayout(False)
        Me.fraB02.PerformLayout()
        CType(Me.txtCPFCNPJ02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPessoa02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConta02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencia02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBanco02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraMovimento.ResumeLayout(False)
        CType(Me.cmbTipoMovimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiotipomovimentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraCalculo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCalculo.ResumeLayout(False)
        CType(Me.cmbCalculoVencimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraParcelas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraParcelas.ResumeLayout(False)
        CType(Me.cmbParcelasCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.SplitComissao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitComissao.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.fraPremios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPremios.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkRecalculo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkComissaoSobreAdicional.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.calPremioTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        Me.PanelControl12.PerformLayout()
        CType(Me.cmbFluxo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calIOF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetPropostas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.PanelControl11.PerformLayout()
        CType(Me.calAdicional.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        Me.PanelControl10.PerformLayout()
        CType(Me.calCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.PanelControl9.PerformLayout()
        CType(Me.dteDataPrevista.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteDataPrevista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.PanelControl8.PerformLayout()
        CType(Me.cmbQtdParcelasComissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.calComissaoTrabalhada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.calDescontoCorretor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.cmdPremioLiquido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calPremioLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraRateio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRateio.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComrateioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetFinanceiroProposta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComparcelasoficialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComparcelasextraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlComissaoExtra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlComissaoExtra.ResumeLayout(False)
        CType(Me.SegRamosFluxoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seg_pastaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seg_parcelasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seguradorascomissaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComparcelassextraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegFluxoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
