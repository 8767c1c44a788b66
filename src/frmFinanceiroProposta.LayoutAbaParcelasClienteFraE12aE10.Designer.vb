Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart2()
    CType(Me.calIOF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsetPropostas, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl11.SuspendLayout()
    CType(Me.calAdicional.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl10.SuspendLayout()
    CType(Me.calCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl9.SuspendLayout()
    CType(Me.dteDataPrevista.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dteDataPrevista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl8.SuspendLayout()
    CType(Me.cmbQtdParcelasComissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl7.SuspendLayout()
    CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl6.SuspendLayout()
    CType(Me.calComissaoTrabalhada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl5.SuspendLayout()
    CType(Me.calDescontoCorretor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl2.SuspendLayout()
    CType(Me.cmdPremioLiquido, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.calPremioLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.fraRateio, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.fraRateio.SuspendLayout()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComrateioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsetFinanceiroProposta, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl4.SuspendLayout()
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComparcelasoficialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage6.SuspendLayout()
    CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComparcelasextraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RepositoryItemCalcEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pnlComissaoExtra, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlComissaoExtra.SuspendLayout()
    CType(Me.SegRamosFluxoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl1.SuspendLayout()
    CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Seg_pastaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Seg_parcelasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl4.SuspendLayout()
    CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.seguradorascomissaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComparcelassextraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SegFluxoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'XtraTabControl2
    '
    Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.XtraTabControl2.Location = New System.Drawing.Point(0, 42)
    Me.XtraTabControl2.Name = "XtraTabControl2"
    Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage4
    Me.XtraTabControl2.Size = New System.Drawing.Size(983, 558)
    Me.XtraTabControl2.TabIndex = 1
    Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6})
    '
    'XtraTabPage4
    '
    Me.XtraTabPage4.AutoScroll = True
    Me.XtraTabPage4.Controls.Add(Me.GroupControl5)
    Me.XtraTabPage4.Controls.Add(Me.GroupControl12)
    Me.XtraTabPage4.Controls.Add(Me.pnlParcelasCliente)
    Me.XtraTabPage4.Controls.Add(Me.fraMovimento)
    Me.XtraTabPage4.Controls.Add(Me.fraCalculo)
    Me.XtraTabPage4.Controls.Add(Me.fraParcelas)
    Me.XtraTabPage4.Name = "XtraTabPage4"
    Me.XtraTabPage4.Size = New System.Drawing.Size(974, 527)
    Me.XtraTabPage4.Text = "Parcelas do Cliente"
    '
    'GroupControl5
    '
    Me.GroupControl5.Controls.Add(Me.calSomatoria)
    Me.GroupControl5.Location = New System.Drawing.Point(714, 2)
    Me.GroupControl5.Name = "GroupControl5"
    Me.GroupControl5.Size = New System.Drawing.Size(127, 45)
    Me.GroupControl5.TabIndex = 24
    Me.GroupControl5.Text = "Prêmio Total"
    '
    'calSomatoria
    '
    Me.calSomatoria.EnterMoveNextControl = True
    Me.calSomatoria.Location = New System.Drawing.Point(5, 21)
    Me.calSomatoria.Name = "calSomatoria"
    Me.calSomatoria.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.calSomatoria.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.calSomatoria.Properties.Appearance.Options.UseFont = True
    Me.calSomatoria.Properties.Appearance.Options.UseForeColor = True
    Me.calSomatoria.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.calSomatoria.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.calSomatoria.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.calSomatoria.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Navy
    Me.calSomatoria.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.calSomatoria.Properties.AppearanceReadOnly.Options.UseForeColor = True
    Me.calSomatoria.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    Me.calSomatoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing)})
    Me.calSomatoria.Properties.Mask.EditMask = "n2"
    Me.calSomatoria.Properties.Mask.UseMaskAsDisplayFormat = True
    Me.calSomatoria.Properties.ReadOnly = True
    Me.calSomatoria.Size = New System.Drawing.Size(117, 22)
    Me.calSomatoria.TabIndex = 4
    '
    'GroupControl12
    '
    Me.GroupControl12.Controls.Add(Me.lblStatus)
    Me.GroupControl12.Location = New System.Drawing.Point(842, 2)
    Me.GroupControl12.Name = "GroupControl12"
    Me.GroupControl12.Size = New System.Drawing.Size(131, 45)
    Me.GroupControl12.TabIndex = 3
    Me.GroupControl12.Text = "Status do Lançamento"
    '
    'lblStatus
    '
    Me.lblStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblStatus.Appearance.ForeColor = System.Drawing.Color.DarkGreen
    Me.lblStatus.Appearance.Options.UseFont = True
    Me.lblStatus.Appearance.Options.UseForeColor = True
    Me.lblStatus.Location = New System.Drawing.Point(5, 22)
    Me.lblStatus.Name = "lblStatus"
    Me.lblStatus.Size = New System.Drawing.Size(76, 19)
    Me.lblStatus.TabIndex = 0
    Me.lblStatus.Text = "LIBERADO"
    '
    'pnlParcelasCliente
    '
    Me.pnlParcelasCliente.Controls.Add(Me.fraE12)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE11)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE10)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE09)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE08)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE07)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE06)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE05)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE04)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE03)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE02)
    Me.pnlParcelasCliente.Controls.Add(Me.fraE01)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB03)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB04)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB05)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB06)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB07)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB08)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB09)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB10)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB11)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB12)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC01)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC02)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC03)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC04)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC05)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC06)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC07)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC08)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC09)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC10)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC11)
    Me.pnlParcelasCliente.Controls.Add(Me.fraC12)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB01)
    Me.pnlParcelasCliente.Controls.Add(Me.fraB02)
    Me.pnlParcelasCliente.Location = New System.Drawing.Point(0, 48)
    Me.pnlParcelasCliente.Name = "pnlParcelasCliente"
    Me.pnlParcelasCliente.Size = New System.Drawing.Size(973, 479)
    Me.pnlParcelasCliente.TabIndex = 23
    '
    'fraE12
    '
    Me.fraE12.Controls.Add(Me.LabelControl54)
    Me.fraE12.Controls.Add(Me.LabelControl55)
    Me.fraE12.Controls.Add(Me.LabelControl57)
    Me.fraE12.Controls.Add(Me.LabelControl58)
    Me.fraE12.Controls.Add(Me.cmbForma12)
    Me.fraE12.Controls.Add(Me.TextEdit11)
    Me.fraE12.Controls.Add(Me.calValor12)
    Me.fraE12.Controls.Add(Me.dteVencimento12)
    Me.fraE12.Location = New System.Drawing.Point(6, 420)
    Me.fraE12.Name = "fraE12"
    Me.fraE12.Size = New System.Drawing.Size(343, 37)
    Me.fraE12.TabIndex = 20
    Me.fraE12.Visible = False
    '
    'LabelControl54
    '
    Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl54.Appearance.Options.UseFont = True
    Me.LabelControl54.Appearance.Options.UseForeColor = True
    Me.LabelControl54.Location = New System.Drawing.Point(231, 2)
    Me.LabelControl54.Name = "LabelControl54"
    Me.LabelControl54.Size = New System.Drawing.Size(90, 11)
    Me.LabelControl54.TabIndex = 17
    Me.LabelControl54.Text = "Forma de Pagamento"
    '
    'LabelControl55
    '
    Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl55.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl55.Appearance.Options.UseFont = True
    Me.LabelControl55.Appearance.Options.UseForeColor = True
    Me.LabelControl55.Location = New System.Drawing.Point(135, 2)
    Me.LabelControl55.Name = "LabelControl55"
    Me.LabelControl55.Size = New System.Drawing.Size(22, 11)
    Me.LabelControl55.TabIndex = 16
    Me.LabelControl55.Text = "Valor"
    '
    'LabelControl57
    '
    Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl57.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl57.Appearance.Options.UseFont = True
    Me.LabelControl57.Appearance.Options.UseForeColor = True
    Me.LabelControl57.Location = New System.Drawing.Point(49, 2)
    Me.LabelControl57.Name = "LabelControl57"
    Me.LabelControl57.Size = New System.Drawing.Size(49, 11)
    Me.LabelControl57.TabIndex = 15
    Me.LabelControl57.Text = "Vencimento"
    '
    'LabelControl58
    '
    Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl58.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl58.Appearance.Options.UseFont = True
    Me.LabelControl58.Appearance.Options.UseForeColor = True
    Me.LabelControl58.Location = New System.Drawing.Point(7, 2)
    Me.LabelControl58.Name = "LabelControl58"
    Me.LabelControl58.Size = New System.Drawing.Size(30, 11)
    Me.LabelControl58.TabIndex = 14
    Me.LabelControl58.Text = "Parcela"
    '
    'cmbForma12
    '
    Me.cmbForma12.EnterMoveNextControl = True
    Me.cmbForma12.Location = New System.Drawing.Point(231, 14)
    Me.cmbForma12.Name = "cmbForma12"
    Me.cmbForma12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.cmbForma12.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.cmbForma12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.cmbForma12.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.cmbForma12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbForma12.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
    Me.cmbForma12.Properties.DataSource = Me.ApoioformapagBindingSource
    Me.cmbForma12.Properties.DisplayMember = "descricao"
    Me.cmbForma12.Properties.NullText = ""
    Me.cmbForma12.Properties.ValueMember = "codigo"
    Me.cmbForma12.Size = New System.Drawing.Size(107, 20)
    Me.cmbForma12.TabIndex = 4
    '
    'ApoioformapagBindingSource
    '
    Me.ApoioformapagBindingSource.DataMember = "apoioformapag"
    Me.ApoioformapagBindingSource.DataSource = Me.DsetApoio
    '
    'DsetApoio
    '
    Me.DsetApoio.DataSetName = "dsetApoio"
    Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'TextEdit11
    '
    Me.TextEdit11.EditValue = "12"
    Me.TextEdit11.Location = New System.Drawing.Point(7, 14)
    Me.TextEdit11.Name = "TextEdit11"
    Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextEdit11.Properties.Appearance.Options.UseFont = True
    Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
    Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.TextEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.TextEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.TextEdit11.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.TextEdit11.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.TextEdit11.Properties.ReadOnly = True
    Me.TextEdit11.Size = New System.Drawing.Size(36, 20)
    Me.TextEdit11.TabIndex = 6
    '
    'calValor12
    '
    Me.calValor12.EnterMoveNextControl = True
    Me.calValor12.Location = New System.Drawing.Point(135, 15)
    Me.calValor12.Name = "calValor12"
    Me.calValor12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.calValor12.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.calValor12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.calValor12.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.calValor12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.calValor12.Properties.EditFormat.FormatString = "n2"
    Me.calValor12.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.calValor12.Properties.Mask.EditMask = "n2"
    Me.calValor12.Properties.Mask.UseMaskAsDisplayFormat = True
    Me.calValor12.Size = New System.Drawing.Size(90, 20)
    Me.calValor12.TabIndex = 3
    '
    'dteVencimento12
    '
    Me.dteVencimento12.EditValue = Nothing
    Me.dteVencimento12.EnterMoveNextControl = True
    Me.dteVencimento12.Location = New System.Drawing.Point(49, 14)
    Me.dteVencimento12.Name = "dteVencimento12"
    Me.dteVencimento12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dteVencimento12.Properties.Appearance.Options.UseFont = True
    Me.dteVencimento12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.dteVencimento12.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.dteVencimento12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.dteVencimento12.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.dteVencimento12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dteVencimento12.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
    Me.dteVencimento12.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.dteVencimento12.Size = New System.Drawing.Size(80, 20)
    Me.dteVencimento12.TabIndex = 2
    '
    'fraE11
    '
    Me.fraE11.Controls.Add(Me.LabelControl50)
    Me.fraE11.Controls.Add(Me.LabelControl51)
    Me.fraE11.Controls.Add(Me.LabelControl52)
    Me.fraE11.Controls.Add(Me.LabelControl53)
    Me.fraE11.Controls.Add(Me.cmbForma11)
    Me.fraE11.Controls.Add(Me.TextEdit10)
    Me.fraE11.Controls.Add(Me.calValor11)
    Me.fraE11.Controls.Add(Me.dteVencimento11)
    Me.fraE11.Location = New System.Drawing.Point(6, 382)
    Me.fraE11.Name = "fraE11"
    Me.fraE11.Size = New System.Drawing.Size(343, 37)
    Me.fraE11.TabIndex = 19
    Me.fraE11.Visible = False
    '
    'LabelControl50
    '
    Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl50.Appearance.Options.UseFont = True
    Me.LabelControl50.Appearance.Options.UseForeColor = True
    Me.LabelControl50.Location = New System.Drawing.Point(231, 2)
    Me.LabelControl50.Name = "LabelControl50"
    Me.LabelControl50.Size = New System.Drawing.Size(90, 11)
    Me.LabelControl50.TabIndex = 17
    Me.LabelControl50.Text = "Forma de Pagamento"
    '
    'LabelControl51
    '
    Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl51.Appearance.Options.UseFont = True
    Me.LabelControl51.Appearance.Options.UseForeColor = True
    Me.LabelControl51.Location = New System.Drawing.Point(135, 2)
    Me.LabelControl51.Name = "LabelControl51"
    Me.LabelControl51.Size = New System.Drawing.Size(22, 11)
    Me.LabelControl51.TabIndex = 16
    Me.LabelControl51.Text = "Valor"
    '
    'LabelControl52
    '
    Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl52.Appearance.Options.UseFont = True
    Me.LabelControl52.Appearance.Options.UseForeColor = True
    Me.LabelControl52.Location = New System.Drawing.Point(49, 2)
    Me.LabelControl52.Name = "LabelControl52"
    Me.LabelControl52.Size = New System.Drawing.Size(49, 11)
    Me.LabelControl52.TabIndex = 15
    Me.LabelControl52.Text = "Vencimento"
    '
    'LabelControl53
    '
    Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl53.Appearance.Options.UseFont = True
    Me.LabelControl53.Appearance.Options.UseForeColor = True
    Me.LabelControl53.Location = New System.Drawing.Point(7, 2)
    Me.LabelControl53.Name = "LabelControl53"
    Me.LabelControl53.Size = New System.Drawing.Size(30, 11)
    Me.LabelControl53.TabIndex = 14
    Me.LabelControl53.Text = "Parcela"
    '
    'cmbForma11
    '
    Me.cmbForma11.EnterMoveNextControl = True
    Me.cmbForma11.Location = New System.Drawing.Point(231, 14)
    Me.cmbForma11.Name = "cmbForma11"
    Me.cmbForma11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.cmbForma11.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.cmbForma11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.cmbForma11.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.cmbForma11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbForma11.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
    Me.cmbForma11.Properties.DataSource = Me.ApoioformapagBindingSource
    Me.cmbForma11.Properties.DisplayMember = "descricao"
    Me.cmbForma11.Properties.NullText = ""
    Me.cmbForma11.Properties.ValueMember = "codigo"
    Me.cmbForma11.Size = New System.Drawing.Size(107, 20)
    Me.cmbForma11.TabIndex = 4
    '
    'TextEdit10
    '
    Me.TextEdit10.EditValue = "11"
    Me.TextEdit10.Location = New System.Drawing.Point(7, 14)
    Me.TextEdit10.Name = "TextEdit10"
    Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextEdit10.Properties.Appearance.Options.UseFont = True
    Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
    Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.TextEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.TextEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.TextEdit10.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.TextEdit10.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.TextEdit10.Properties.ReadOnly = True
    Me.TextEdit10.Size = New System.Drawing.Size(36, 20)
    Me.TextEdit10.TabIndex = 6
    '
    'calValor11
    '
    Me.calValor11.EnterMoveNextControl = True
    Me.calValor11.Location = New System.Drawing.Point(135, 14)
    Me.calValor11.Name = "calValor11"
    Me.calValor11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.calValor11.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.calValor11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.calValor11.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.calValor11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.calValor11.Properties.EditFormat.FormatString = "n2"
    Me.calValor11.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.calValor11.Properties.Mask.EditMask = "n2"
    Me.calValor11.Properties.Mask.UseMaskAsDisplayFormat = True
    Me.calValor11.Size = New System.Drawing.Size(90, 20)
    Me.calValor11.TabIndex = 3
    '
    'dteVencimento11
    '
    Me.dteVencimento11.EditValue = Nothing
    Me.dteVencimento11.EnterMoveNextControl = True
    Me.dteVencimento11.Location = New System.Drawing.Point(49, 14)
    Me.dteVencimento11.Name = "dteVencimento11"
    Me.dteVencimento11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dteVencimento11.Properties.Appearance.Options.UseFont = True
    Me.dteVencimento11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.dteVencimento11.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.dteVencimento11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.dteVencimento11.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.dteVencimento11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dteVencimento11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
    Me.dteVencimento11.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.dteVencimento11.Size = New System.Drawing.Size(80, 20)
    Me.dteVencimento11.TabIndex = 2
    '
    'fraE10
    '
    Me.fraE10.Controls.Add(Me.LabelControl46)
    Me.fraE10.Controls.Add(Me.LabelControl47)
    Me.fraE10.Controls.Add(Me.LabelControl48)
    Me.fraE10.Controls.Add(Me.LabelControl49)
    Me.fraE10.Controls.Add(Me.cmbForma10)
    Me.fraE10.Controls.Add(Me.TextEdit9)
    Me.fraE10.Controls.Add(Me.calValor10)
    Me.fraE10.Controls.Add(Me.dteVencimento10)
    Me.fraE10.Location = New System.Drawing.Point(6, 344)
    Me.fraE10.Name = "fraE10"
    Me.fraE10.Size = New System.Drawing.Size(343, 37)
    Me.fraE10.TabIndex = 18
    Me.fraE10.Visible = False
    '
    'LabelControl46
    '
    Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl46.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl46.Appearance.Options.UseFont = True
    Me.LabelControl46.Appearance.Options.UseForeColor = True
    Me.LabelControl46.Location = New System.Drawing.Point(231, 2)
    Me.LabelControl46.Name = "LabelControl46"
    Me.LabelControl46.Size = New System.Drawing.Size(90, 11)
    Me.LabelControl46.TabIndex = 17
    Me.LabelControl46.Text = "Forma de Pagamento"
    '
    'LabelControl47
    '
    Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl47.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl47.Appearance.Options.UseFont = True
    Me.LabelControl47.Appearance.Options.UseForeColor = True
    Me.LabelControl47.Location = New System.Drawing.Point(135, 2)
    Me.LabelControl47.Name = "LabelControl47"
    Me.LabelControl47.Size = New System.Drawing.Size(22, 11)
    Me.LabelControl47.TabIndex = 16
    Me.LabelControl47.Text = "Valor"
    '
    'LabelControl48
    '
    Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl48.Appearance.Options.UseFont = True
    Me.LabelControl48.Appearance.Options.UseForeColor = True
    Me.LabelControl48.Location = New System.Drawing.Point(49, 2)
    Me.LabelControl48.Name = "LabelControl48"
    Me.LabelControl48.Size = New System.Drawing.Size(49, 11)
    Me.LabelControl48.TabIndex = 15
    Me.LabelControl48.Text = "Vencimento"
    '
    'LabelControl49
    '
    Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.Black
    Me.LabelControl49.Appearance.Options.UseFont = True
    Me.LabelControl49.Appearance.Options.UseForeColor = True
    Me.LabelControl49.Location = New System.Drawing.Point(7, 2)
    Me.LabelControl49.Name = "LabelControl49"
    Me.LabelControl49.Size = New System.Drawing.Size(30, 11)
    Me.LabelControl49.TabIndex = 14
    Me.LabelControl49.Text = "Parcela"
    '
    'cmbForma10
    '
    Me.cmbForma10.EnterMoveNextControl = True
    Me.cmbForma10.Location = New System.Drawing.Point(231, 14)
    Me.cmbForma10.Name = "cmbForma10"
    Me.cmbForma10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.cmbForma10.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.cmbForma10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.cmbForma10.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.cmbForma10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbForma10.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
    Me.cmbForma10.Properties.DataSource = Me.ApoioformapagBindingSource
    Me.cmbForma10.Properties.DisplayMember = "descricao"
    Me.cmbForma10.Properties.NullText = ""
    Me.cmbForma10.Properties.ValueMember = "codigo"
    Me.cmbForma10.Size = New System.Drawing.Size(107, 20)
    Me.cmbForma10.TabIndex = 4
    '
    'TextEdit9
    '
    Me.TextEdit9.EditValue = "10"
    Me.TextEdit9.Location = New System.Drawing.Point(7, 14)
    Me.TextEdit9.Name = "TextEdit9"
    Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextEdit9.Properties.Appearance.Options.UseFont = True
    Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
    Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.TextEdit9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.TextEdit9.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.TextEdit9.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.TextEdit9.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.TextEdit9.Properties.ReadOnly = True
    Me.TextEdit9.Size = New System.Drawing.Size(36, 20)
    Me.TextEdit9.TabIndex = 6
    '
    'calValor10
    '
    Me.calValor10.EnterMoveNextControl = True
    Me.calValor10.Location = New System.Drawing.Point(135, 15)
    Me.calValor10.Name = "calValor10"
    Me.calValor10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.calValor10.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.calValor10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.calValor10.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.calValor10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.calValor10.Properties.EditFormat.FormatString = "n2"
    Me.calValor10.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.calValor10.Properties.Mask.EditMask = "n2"
    Me.calValor10.Properties.Mask.UseMaskAsDisplayFormat = True
    Me.calValor10.Size = New System.Drawing.Size(90, 20)
    Me.calValor10.TabIndex = 3
    '
    'dteVencimento10
    '
    Me.dteVencimento10.EditValue = Nothing
    Me.dteVencimento10.EnterMoveNextControl = True
    Me.dteVencimento10.Location = New System.Drawing.Point(49, 14)
    Me.dteVencimento10.Name = "dteVencimento10"
    Me.dteVencimento10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dteVencimento10.Properties.Appearance.Options.UseFont = True
    Me.dteVencimento10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    Me.dteVencimento10.Properties.AppearanceDisabled.Options.UseForeColor = True
    Me.dteVencimento10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
    Me.dteVencimento10.Properties.AppearanceFocused.Options.UseBackColor = True
  End Sub

End Class
