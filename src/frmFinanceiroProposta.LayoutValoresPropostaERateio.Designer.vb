Partial Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'cmdFluxoLivre
        '
        Me.cmdFluxoLivre.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFluxoLivre.Appearance.Options.UseFont = True
        Me.cmdFluxoLivre.Appearance.Options.UseTextOptions = True
        Me.cmdFluxoLivre.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdFluxoLivre.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdFluxoLivre.Image = My.Resources.Resources.CadeadoAberto
        Me.cmdFluxoLivre.Location = New System.Drawing.Point(2, 219)
        Me.cmdFluxoLivre.Name = "cmdFluxoLivre"
        Me.cmdFluxoLivre.Size = New System.Drawing.Size(193, 40)
        Me.cmdFluxoLivre.TabIndex = 125
        Me.cmdFluxoLivre.Text = "Fluxo de Comissão Livre"
        '
        'cmdCalcularComissao
        '
        Me.cmdCalcularComissao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcularComissao.Appearance.Options.UseFont = True
        Me.cmdCalcularComissao.Appearance.Options.UseTextOptions = True
        Me.cmdCalcularComissao.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdCalcularComissao.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdCalcularComissao.Image = My.Resources.Resources.Calculadora32
        Me.cmdCalcularComissao.Location = New System.Drawing.Point(2, 2)
        Me.cmdCalcularComissao.Name = "cmdCalcularComissao"
        Me.cmdCalcularComissao.Size = New System.Drawing.Size(193, 40)
        Me.cmdCalcularComissao.TabIndex = 109
        Me.cmdCalcularComissao.Text = "Calcular Comissão"
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.PanelControl12)
        Me.PanelControl14.Controls.Add(Me.PanelControl11)
        Me.PanelControl14.Controls.Add(Me.PanelControl10)
        Me.PanelControl14.Controls.Add(Me.PanelControl9)
        Me.PanelControl14.Controls.Add(Me.PanelControl8)
        Me.PanelControl14.Controls.Add(Me.PanelControl7)
        Me.PanelControl14.Controls.Add(Me.PanelControl6)
        Me.PanelControl14.Controls.Add(Me.PanelControl5)
        Me.PanelControl14.Controls.Add(Me.PanelControl2)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl14.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(247, 261)
        Me.PanelControl14.TabIndex = 109
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.LabelControl84)
        Me.PanelControl12.Controls.Add(Me.cmbFluxo)
        Me.PanelControl12.Controls.Add(Me.calIOF)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(2, 234)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl12.TabIndex = 107
        '
        'LabelControl84
        '
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl84.TabIndex = 100
        Me.LabelControl84.Text = "IOF"
        '
        'cmbFluxo
        '
        Me.cmbFluxo.Location = New System.Drawing.Point(33, 4)
        Me.cmbFluxo.Name = "cmbFluxo"
        Me.cmbFluxo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFluxo.Size = New System.Drawing.Size(100, 20)
        Me.cmbFluxo.TabIndex = 124
        Me.cmbFluxo.Visible = False
        '
        'calIOF
        '
        Me.calIOF.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "iof", True))
        Me.calIOF.EnterMoveNextControl = True
        Me.calIOF.Location = New System.Drawing.Point(139, 4)
        Me.calIOF.Name = "calIOF"
        Me.calIOF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calIOF.Properties.Appearance.Options.UseFont = True
        Me.calIOF.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calIOF.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calIOF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calIOF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calIOF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calIOF.Properties.Mask.EditMask = "n2"
        Me.calIOF.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calIOF.Properties.Precision = 2
        Me.calIOF.Size = New System.Drawing.Size(89, 20)
        Me.calIOF.TabIndex = 107
        '
        'PropostaBindingSource
        '
        Me.PropostaBindingSource.DataMember = "proposta"
        Me.PropostaBindingSource.DataSource = Me.DsetPropostas
        '
        'DsetPropostas
        '
        Me.DsetPropostas.DataSetName = "dsetPropostas"
        Me.DsetPropostas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.LabelControl78)
        Me.PanelControl11.Controls.Add(Me.calAdicional)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(2, 205)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl11.TabIndex = 106
        '
        'LabelControl78
        '
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl78.Appearance.Options.UseFont = True
        Me.LabelControl78.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(116, 13)
        Me.LabelControl78.TabIndex = 100
        Me.LabelControl78.Text = "Adicional Fracionamento"
        '
        'calAdicional
        '
        Me.calAdicional.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "adicional", True))
        Me.calAdicional.EnterMoveNextControl = True
        Me.calAdicional.Location = New System.Drawing.Point(139, 4)
        Me.calAdicional.Name = "calAdicional"
        Me.calAdicional.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calAdicional.Properties.Appearance.Options.UseFont = True
        Me.calAdicional.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calAdicional.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calAdicional.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calAdicional.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calAdicional.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calAdicional.Properties.Mask.EditMask = "n2"
        Me.calAdicional.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calAdicional.Properties.Precision = 2
        Me.calAdicional.Size = New System.Drawing.Size(89, 20)
        Me.calAdicional.TabIndex = 106
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.LabelControl77)
        Me.PanelControl10.Controls.Add(Me.calCA)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(2, 176)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl10.TabIndex = 105
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl77.TabIndex = 100
        Me.LabelControl77.Text = "Custo de Apólice"
        '
        'calCA
        '
        Me.calCA.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "ca", True))
        Me.calCA.EnterMoveNextControl = True
        Me.calCA.Location = New System.Drawing.Point(139, 4)
        Me.calCA.Name = "calCA"
        Me.calCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calCA.Properties.Appearance.Options.UseFont = True
        Me.calCA.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calCA.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calCA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calCA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calCA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calCA.Properties.Mask.EditMask = "n2"
        Me.calCA.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calCA.Properties.Precision = 2
        Me.calCA.Size = New System.Drawing.Size(89, 20)
        Me.calCA.TabIndex = 105
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.LabelControl76)
        Me.PanelControl9.Controls.Add(Me.dteDataPrevista)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(2, 147)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl9.TabIndex = 104
        '
        'LabelControl76
        '
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl76.TabIndex = 100
        Me.LabelControl76.Text = "Data Prevista"
        '
        'dteDataPrevista
        '
        Me.dteDataPrevista.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "dtparccomissao", True))
        Me.dteDataPrevista.EditValue = Nothing
        Me.dteDataPrevista.EnterMoveNextControl = True
        Me.dteDataPrevista.Location = New System.Drawing.Point(139, 4)
        Me.dteDataPrevista.Name = "dteDataPrevista"
        Me.dteDataPrevista.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteDataPrevista.Properties.Appearance.Options.UseFont = True
        Me.dteDataPrevista.Properties.Appearance.Options.UseTextOptions = True
        Me.dteDataPrevista.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteDataPrevista.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteDataPrevista.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteDataPrevista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteDataPrevista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteDataPrevista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteDataPrevista.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteDataPrevista.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteDataPrevista.Size = New System.Drawing.Size(89, 20)
        Me.dteDataPrevista.TabIndex = 104
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.cmbQtdParcelasComissao)
        Me.PanelControl8.Controls.Add(Me.LabelControl75)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(2, 118)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl8.TabIndex = 103
        '
        'cmbQtdParcelasComissao
        '
        Me.cmbQtdParcelasComissao.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "qtdparccomissao", True))
        Me.cmbQtdParcelasComissao.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbQtdParcelasComissao.EnterMoveNextControl = True
        Me.cmbQtdParcelasComissao.Location = New System.Drawing.Point(139, 5)
        Me.cmbQtdParcelasComissao.Name = "cmbQtdParcelasComissao"
        Me.cmbQtdParcelasComissao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbQtdParcelasComissao.Properties.Appearance.Options.UseFont = True
        Me.cmbQtdParcelasComissao.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbQtdParcelasComissao.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbQtdParcelasComissao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbQtdParcelasComissao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbQtdParcelasComissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbQtdParcelasComissao.Properties.DisplayFormat.FormatString = "n0"
        Me.cmbQtdParcelasComissao.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbQtdParcelasComissao.Properties.EditFormat.FormatString = "n0"
        Me.cmbQtdParcelasComissao.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbQtdParcelasComissao.Properties.Mask.EditMask = "n0"
        Me.cmbQtdParcelasComissao.Properties.MaxLength = 2
        Me.cmbQtdParcelasComissao.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.cmbQtdParcelasComissao.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbQtdParcelasComissao.Size = New System.Drawing.Size(89, 20)
        Me.cmbQtdParcelasComissao.TabIndex = 103
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(113, 13)
        Me.LabelControl75.TabIndex = 100
        Me.LabelControl75.Text = "Qtd. Parcelas Comissão"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.LabelControl69)
        Me.PanelControl7.Controls.Add(Me.calImposto)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 89)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl7.TabIndex = 102
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl69.TabIndex = 100
        Me.LabelControl69.Text = "Imposto Retido"
        '
        'calImposto
        '
        Me.calImposto.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "impostoretido", True))
        Me.calImposto.EnterMoveNextControl = True
        Me.calImposto.Location = New System.Drawing.Point(139, 4)
        Me.calImposto.Name = "calImposto"
        Me.calImposto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calImposto.Properties.Appearance.Options.UseFont = True
        Me.calImposto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calImposto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calImposto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calImposto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calImposto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calImposto.Properties.Mask.EditMask = "P2"
        Me.calImposto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calImposto.Properties.Precision = 2
        Me.calImposto.Size = New System.Drawing.Size(89, 20)
        Me.calImposto.TabIndex = 102
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.LabelControl68)
        Me.PanelControl6.Controls.Add(Me.calComissaoTrabalhada)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 60)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl6.TabIndex = 101
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl68.TabIndex = 100
        Me.LabelControl68.Text = "Comissão Trabalhada"
        '
        'calComissaoTrabalhada
        '
        Me.calComissaoTrabalhada.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "comissaotrab", True))
        Me.calComissaoTrabalhada.EnterMoveNextControl = True
        Me.calComissaoTrabalhada.Location = New System.Drawing.Point(139, 4)
        Me.calComissaoTrabalhada.Name = "calComissaoTrabalhada"
        Me.calComissaoTrabalhada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calComissaoTrabalhada.Properties.Appearance.Options.UseFont = True
        Me.calComissaoTrabalhada.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calComissaoTrabalhada.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calComissaoTrabalhada.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calComissaoTrabalhada.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calComissaoTrabalhada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calComissaoTrabalhada.Properties.Mask.EditMask = "P2"
        Me.calComissaoTrabalhada.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calComissaoTrabalhada.Properties.Precision = 2
        Me.calComissaoTrabalhada.Size = New System.Drawing.Size(89, 20)
        Me.calComissaoTrabalhada.TabIndex = 101
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.LabelControl67)
        Me.PanelControl5.Controls.Add(Me.calDescontoCorretor)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 31)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl5.TabIndex = 100
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl67.TabIndex = 100
        Me.LabelControl67.Text = "Desconto Corretor"
        '
        'calDescontoCorretor
        '
        Me.calDescontoCorretor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "desccorretor", True))
        Me.calDescontoCorretor.EnterMoveNextControl = True
        Me.calDescontoCorretor.Location = New System.Drawing.Point(139, 4)
        Me.calDescontoCorretor.Name = "calDescontoCorretor"
        Me.calDescontoCorretor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calDescontoCorretor.Properties.Appearance.Options.UseFont = True
        Me.calDescontoCorretor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calDescontoCorretor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calDescontoCorretor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calDescontoCorretor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calDescontoCorretor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calDescontoCorretor.Properties.Mask.EditMask = "P2"
        Me.calDescontoCorretor.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calDescontoCorretor.Properties.Precision = 2
        Me.calDescontoCorretor.Size = New System.Drawing.Size(89, 20)
        Me.calDescontoCorretor.TabIndex = 100
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdPremioLiquido)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.calPremioLiquido)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(243, 29)
        Me.PanelControl2.TabIndex = 99
        '
        'cmdPremioLiquido
        '
        Me.cmdPremioLiquido.Image = My.Resources.Resources.i24
        Me.cmdPremioLiquido.Location = New System.Drawing.Point(109, 2)
        Me.cmdPremioLiquido.Name = "cmdPremioLiquido"
        Me.cmdPremioLiquido.Size = New System.Drawing.Size(24, 24)
        Me.cmdPremioLiquido.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.cmdPremioLiquido.TabIndex = 125
        Me.cmdPremioLiquido.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl1.TabIndex = 100
        Me.LabelControl1.Text = "Prêmio Líquido"
        '
        'calPremioLiquido
        '
        Me.calPremioLiquido.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PropostaBindingSource, "premioliquido", True))
        Me.calPremioLiquido.EnterMoveNextControl = True
        Me.calPremioLiquido.Location = New System.Drawing.Point(139, 4)
        Me.calPremioLiquido.Name = "calPremioLiquido"
        Me.calPremioLiquido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calPremioLiquido.Properties.Appearance.Options.UseFont = True
        Me.calPremioLiquido.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calPremioLiquido.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calPremioLiquido.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calPremioLiquido.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calPremioLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPremioLiquido.Properties.Mask.EditMask = "n2"
        Me.calPremioLiquido.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calPremioLiquido.Properties.Precision = 2
        Me.calPremioLiquido.Size = New System.Drawing.Size(89, 20)
        Me.calPremioLiquido.TabIndex = 99
        '
        'fraRateio
        '
        Me.fraRateio.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRateio.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fraRateio.Appearance.Options.UseFont = True
        Me.fraRateio.Appearance.Options.UseForeColor = True
        Me.fraRateio.Controls.Add(Me.cmdRateio)
        Me.fraRateio.Controls.Add(Me.cmdExcluiProdutorRateio)
        Me.fraRateio.Controls.Add(Me.cmdIncluiProdutorRateio)
        Me.fraRateio.Controls.Add(Me.GridControl1)
        Me.fraRateio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraRateio.Location = New System.Drawing.Point(0, 0)
        Me.fraRateio.Name = "fraRateio"
        Me.fraRateio.Size = New System.Drawing.Size(454, 226)
        Me.fraRateio.TabIndex = 111
        Me.fraRateio.Text = "Rateio"
        '
        'cmdRateio
        '
        Me.cmdRateio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRateio.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRateio.Appearance.Options.UseFont = True
        Me.cmdRateio.Image = My.Resources.Resources.info20
        Me.cmdRateio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdRateio.Location = New System.Drawing.Point(135, 188)
        Me.cmdRateio.Name = "cmdRateio"
        Me.cmdRateio.Size = New System.Drawing.Size(65, 34)
        Me.cmdRateio.TabIndex = 122
        Me.cmdRateio.Text = "Rateio"
        '
        'cmdExcluiProdutorRateio
        '
        Me.cmdExcluiProdutorRateio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluiProdutorRateio.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcluiProdutorRateio.Appearance.Options.UseFont = True
        Me.cmdExcluiProdutorRateio.Image = My.Resources.Resources.Lixeira25
        Me.cmdExcluiProdutorRateio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluiProdutorRateio.Location = New System.Drawing.Point(70, 188)
        Me.cmdExcluiProdutorRateio.Name = "cmdExcluiProdutorRateio"
        Me.cmdExcluiProdutorRateio.Size = New System.Drawing.Size(65, 34)
        Me.cmdExcluiProdutorRateio.TabIndex = 121
        Me.cmdExcluiProdutorRateio.Text = "Excluir"
        '
        'cmdIncluiProdutorRateio
        '
        Me.cmdIncluiProdutorRateio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluiProdutorRateio.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluiProdutorRateio.Appearance.Options.UseFont = True
        Me.cmdIncluiProdutorRateio.Image = My.Resources.Resources.Incluir25
        Me.cmdIncluiProdutorRateio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdIncluiProdutorRateio.Location = New System.Drawing.Point(5, 188)
        Me.cmdIncluiProdutorRateio.Name = "cmdIncluiProdutorRateio"
        Me.cmdIncluiProdutorRateio.Size = New System.Drawing.Size(65, 34)
        Me.cmdIncluiProdutorRateio.TabIndex = 120
        Me.cmdIncluiProdutorRateio.Text = "Incluir"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.ComrateioBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(5, 23)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(444, 159)
        Me.GridControl1.TabIndex = 112
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ComrateioBindingSource
        '
        Me.ComrateioBindingSource.DataMember = "com_rateio"
        Me.ComrateioBindingSource.DataSource = Me.DsetFinanceiroProposta
        '
        'DsetFinanceiroProposta
        '
        Me.DsetFinanceiroProposta.DataSetName = "dsetFinanceiroProposta"
        Me.DsetFinanceiroProposta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
    End Sub

End Class
