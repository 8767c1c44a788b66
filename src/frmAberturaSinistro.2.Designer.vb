Partial Class frmAberturaSinistro
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.GroupControl5.Size = New System.Drawing.Size(48, 35)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Item"
        Me.lblItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem.ForeColor = System.Drawing.Color.Navy
        Me.lblItem.Location = New System.Drawing.Point(2, 20)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(44, 13)
        Me.lblItem.TabIndex = 2
        Me.lblItem.Text = "lblItem"
        Me.lblItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupControl4.Controls.Add(Me.lblEndosso)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(366, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(118, 35)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Endosso"
        Me.lblEndosso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEndosso.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndosso.ForeColor = System.Drawing.Color.Navy
        Me.lblEndosso.Location = New System.Drawing.Point(2, 20)
        Me.lblEndosso.Name = "lblEndosso"
        Me.lblEndosso.Size = New System.Drawing.Size(114, 13)
        Me.lblEndosso.TabIndex = 203
        Me.lblEndosso.Text = "lblEndosso"
        Me.lblEndosso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupControl3.Controls.Add(Me.lblApolice)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(244, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(122, 35)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Apólice"
        Me.lblApolice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblApolice.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApolice.ForeColor = System.Drawing.Color.Navy
        Me.lblApolice.Location = New System.Drawing.Point(2, 20)
        Me.lblApolice.Name = "lblApolice"
        Me.lblApolice.Size = New System.Drawing.Size(118, 13)
        Me.lblApolice.TabIndex = 2
        Me.lblApolice.Text = "lblApolice"
        Me.lblApolice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupControl2.Controls.Add(Me.lblProposta)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(124, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(120, 35)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Proposta"
        Me.lblProposta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProposta.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProposta.ForeColor = System.Drawing.Color.Navy
        Me.lblProposta.Location = New System.Drawing.Point(2, 20)
        Me.lblProposta.Name = "lblProposta"
        Me.lblProposta.Size = New System.Drawing.Size(116, 13)
        Me.lblProposta.TabIndex = 1
        Me.lblProposta.Text = "lblProposta"
        Me.lblProposta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupControl1.Controls.Add(Me.lblVigencia)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(122, 35)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Vigência"
        Me.lblVigencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVigencia.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVigencia.ForeColor = System.Drawing.Color.Navy
        Me.lblVigencia.Location = New System.Drawing.Point(2, 20)
        Me.lblVigencia.Name = "lblVigencia"
        Me.lblVigencia.Size = New System.Drawing.Size(118, 13)
        Me.lblVigencia.TabIndex = 0
        Me.lblVigencia.Text = "lblVigencia"
        Me.lblVigencia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 200
        Me.pctHelp.TabStop = False
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 105)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(794, 397)
        Me.XtraTabControl1.TabIndex = 203
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage5, Me.XtraTabPage4, Me.XtraTabPage6})
        Me.XtraTabPage1.Controls.Add(Me.GroupControl25)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl26)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl24)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage1.Text = "Dados Gerais"
        Me.GroupControl25.Controls.Add(Me.txtDescricaoSinistro)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl25.Location = New System.Drawing.Point(0, 213)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(785, 87)
        Me.GroupControl25.TabIndex = 61
        Me.GroupControl25.Text = "Descrição do Sinistro"
        Me.txtDescricaoSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricaoSinistro.EnterMoveNextControl = True
        Me.txtDescricaoSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtDescricaoSinistro.Name = "txtDescricaoSinistro"
        Me.txtDescricaoSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescricaoSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescricaoSinistro.Size = New System.Drawing.Size(781, 65)
        Me.txtDescricaoSinistro.TabIndex = 62
        Me.GroupControl26.Controls.Add(Me.txtDanosSinistro)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl26.Location = New System.Drawing.Point(0, 300)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(785, 63)
        Me.GroupControl26.TabIndex = 63
        Me.GroupControl26.Text = "Danos Causados"
        Me.txtDanosSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDanosSinistro.EnterMoveNextControl = True
        Me.txtDanosSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtDanosSinistro.Name = "txtDanosSinistro"
        Me.txtDanosSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDanosSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDanosSinistro.Size = New System.Drawing.Size(781, 41)
        Me.txtDanosSinistro.TabIndex = 64
        Me.GroupControl24.Controls.Add(Me.txtLocalSinistro)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl24.Location = New System.Drawing.Point(0, 161)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(785, 52)
        Me.GroupControl24.TabIndex = 59
        Me.GroupControl24.Text = "Local do Sinistro"
        Me.txtLocalSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLocalSinistro.EditValue = ""
        Me.txtLocalSinistro.EnterMoveNextControl = True
        Me.txtLocalSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtLocalSinistro.Name = "txtLocalSinistro"
        Me.txtLocalSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLocalSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLocalSinistro.Properties.MaxLength = 200
        Me.txtLocalSinistro.Size = New System.Drawing.Size(781, 30)
        Me.txtLocalSinistro.TabIndex = 60
        Me.PanelControl7.Controls.Add(Me.PanelControl9)
        Me.PanelControl7.Controls.Add(Me.PanelControl8)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 51)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(785, 110)
        Me.PanelControl7.TabIndex = 48
        Me.PanelControl9.Controls.Add(Me.GroupControl21)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl9.Location = New System.Drawing.Point(566, 2)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(217, 106)
        Me.PanelControl9.TabIndex = 1
        Me.GroupControl21.Controls.Add(Me.optAPTerceiro)
        Me.GroupControl21.Controls.Add(Me.optSemIndenizacao)
        Me.GroupControl21.Controls.Add(Me.optAPSegurado)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(213, 102)
        Me.GroupControl21.TabIndex = 3
        Me.GroupControl21.Text = "Impacto no Bônus"
        Me.PanelControl8.Controls.Add(Me.GroupControl23)
        Me.PanelControl8.Controls.Add(Me.GroupControl22)
        Me.PanelControl8.Controls.Add(Me.PanelControl6)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl8.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(564, 106)
        Me.PanelControl8.TabIndex = 49
        Me.GroupControl23.Controls.Add(Me.optGuinchoParticular)
        Me.GroupControl23.Controls.Add(Me.optGuinchoCia)
        Me.GroupControl23.Controls.Add(Me.optGuinchoNao)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl23.Location = New System.Drawing.Point(241, 53)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(321, 51)
        Me.GroupControl23.TabIndex = 40
        Me.GroupControl23.Text = "Veículo Guinchado"
        Me.GroupControl22.Controls.Add(Me.optCulpadoIndefinido)
        Me.GroupControl22.Controls.Add(Me.optCulpadoTerceiro)
        Me.GroupControl22.Controls.Add(Me.optCulpadoSegurado)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(2, 53)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(239, 51)
        Me.GroupControl22.TabIndex = 39
        Me.GroupControl22.Text = "Culpado"
        Me.PanelControl6.Controls.Add(Me.GroupControl20)
        Me.PanelControl6.Controls.Add(Me.GroupControl19)
        Me.PanelControl6.Controls.Add(Me.GroupControl18)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(560, 51)
        Me.PanelControl6.TabIndex = 50
        Me.GroupControl20.Controls.Add(Me.txtLocalBO)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl20.Location = New System.Drawing.Point(373, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(185, 47)
        Me.GroupControl20.TabIndex = 57
        Me.GroupControl20.Text = "Local do BO"
        Me.txtLocalBO.EnterMoveNextControl = True
        Me.txtLocalBO.Location = New System.Drawing.Point(6, 22)
        Me.txtLocalBO.Name = "txtLocalBO"
        Me.txtLocalBO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLocalBO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLocalBO.Properties.MaxLength = 30
        Me.txtLocalBO.Size = New System.Drawing.Size(174, 20)
        Me.txtLocalBO.TabIndex = 58
        Me.GroupControl19.Controls.Add(Me.txtNumeroBO)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(239, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl19.TabIndex = 55
        Me.GroupControl19.Text = "Número BO"
        Me.txtNumeroBO.EnterMoveNextControl = True
        Me.txtNumeroBO.Location = New System.Drawing.Point(6, 22)
        Me.txtNumeroBO.Name = "txtNumeroBO"
        Me.txtNumeroBO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNumeroBO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNumeroBO.Properties.MaxLength = 20
        Me.txtNumeroBO.Size = New System.Drawing.Size(122, 20)
        Me.txtNumeroBO.TabIndex = 56
        Me.GroupControl18.Controls.Add(Me.timeSinistro)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(105, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl18.TabIndex = 53
        Me.GroupControl18.Text = "Hora do Sinistro"
        Me.GroupControl17.Controls.Add(Me.dteData)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(103, 47)
        Me.GroupControl17.TabIndex = 51
        Me.GroupControl17.Text = "Data do Sinistro"
        Me.PanelControl5.Controls.Add(Me.GroupControl16)
        Me.PanelControl5.Controls.Add(Me.GroupControl15)
        Me.PanelControl5.Controls.Add(Me.GroupControl14)
        Me.PanelControl5.Controls.Add(Me.GroupControl13)
        Me.PanelControl5.Controls.Add(Me.GroupControl12)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(785, 51)
        Me.PanelControl5.TabIndex = 37
        Me.GroupControl16.Controls.Add(Me.cmbStatus)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(566, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(217, 47)
        Me.GroupControl16.TabIndex = 46
        Me.GroupControl16.Text = "Status do Processo Segurado"
        Me.cmbStatus.EnterMoveNextControl = True
        Me.cmbStatus.Location = New System.Drawing.Point(6, 22)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status do Sinistro", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbStatus.Properties.DataSource = Me.ApoiostatussinistroBindingSource
        Me.cmbStatus.Properties.DisplayMember = "descricao"
        Me.cmbStatus.Properties.ValueMember = "codigo"
        Me.cmbStatus.Size = New System.Drawing.Size(206, 20)
        Me.cmbStatus.TabIndex = 47
        Me.ApoiostatussinistroBindingSource.DataMember = "apoiostatussinistro"
        Me.ApoiostatussinistroBindingSource.DataSource = Me.DsSinistro
        Me.GroupControl15.Controls.Add(Me.cmbNatureza)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(377, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(189, 47)
        Me.GroupControl15.TabIndex = 44
        Me.GroupControl15.Text = "Natureza do Sinistro"
        Me.cmbNatureza.EnterMoveNextControl = True
        Me.cmbNatureza.Location = New System.Drawing.Point(6, 22)
        Me.cmbNatureza.Name = "cmbNatureza"
        Me.cmbNatureza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbNatureza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbNatureza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNatureza.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Natureza do Sinistro", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbNatureza.Properties.DataSource = Me.SinistronaturezaBindingSource
        Me.cmbNatureza.Properties.DisplayMember = "descricao"
        Me.cmbNatureza.Properties.ValueMember = "codigo"
        Me.cmbNatureza.Size = New System.Drawing.Size(179, 20)
        Me.cmbNatureza.TabIndex = 45
        Me.SinistronaturezaBindingSource.DataMember = "sinistro_natureza"
        Me.SinistronaturezaBindingSource.DataSource = Me.DsSinistro
        Me.GroupControl14.Controls.Add(Me.txtVistoria)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(243, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl14.TabIndex = 42
        Me.GroupControl14.Text = "Número da Vistoria"
        Me.txtVistoria.EnterMoveNextControl = True
        Me.txtVistoria.Location = New System.Drawing.Point(6, 22)
        Me.txtVistoria.Name = "txtVistoria"
        Me.txtVistoria.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtVistoria.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVistoria.Properties.MaxLength = 20
        Me.txtVistoria.Size = New System.Drawing.Size(122, 20)
        Me.txtVistoria.TabIndex = 43
        Me.GroupControl13.Controls.Add(Me.txtAviso)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(109, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl13.TabIndex = 40
        Me.GroupControl13.Text = "Número do Aviso"
        Me.txtAviso.EnterMoveNextControl = True
        Me.txtAviso.Location = New System.Drawing.Point(6, 22)
        Me.txtAviso.Name = "txtAviso"
        Me.txtAviso.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAviso.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAviso.Properties.MaxLength = 20
        Me.txtAviso.Size = New System.Drawing.Size(122, 20)
        Me.txtAviso.TabIndex = 41
        Me.GroupControl12.Controls.Add(Me.dteAviso)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(107, 47)
        Me.GroupControl12.TabIndex = 38
        Me.GroupControl12.Text = "Data do Aviso"
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage2.Text = "Coberturas Afetadas"
        Me.GridControl1.DataSource = Me.CoberturasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(785, 363)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        Me.CoberturasBindingSource.DataMember = "coberturas"
        Me.CoberturasBindingSource.DataSource = Me.DsSinistro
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
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colafetada, Me.coldescr, Me.colvalorsegurado, Me.colfranquia, Me.colprejuizo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.colafetada.AppearanceCell.Options.UseTextOptions = True
        Me.colafetada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colafetada.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colafetada.AppearanceHeader.Options.UseTextOptions = True
        Me.colafetada.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colafetada.Caption = "Afetada"
        Me.colafetada.FieldName = "afetada"
        Me.colafetada.Name = "colafetada"
        Me.colafetada.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colafetada.Visible = True
        Me.colafetada.VisibleIndex = 0
        Me.colafetada.Width = 66
        Me.coldescr.AppearanceCell.Options.UseTextOptions = True
        Me.coldescr.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescr.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescr.Caption = "Cobertura"
        Me.coldescr.FieldName = "descr"
        Me.coldescr.Name = "coldescr"
        Me.coldescr.OptionsColumn.AllowEdit = False
        Me.coldescr.OptionsColumn.AllowFocus = False
        Me.coldescr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescr.Visible = True
        Me.coldescr.VisibleIndex = 1
        Me.coldescr.Width = 301
        Me.colvalorsegurado.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorsegurado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorsegurado.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorsegurado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colvalorsegurado.Caption = "Importância Segurada"
        Me.colvalorsegurado.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvalorsegurado.FieldName = "valorsegurado"
        Me.colvalorsegurado.Name = "colvalorsegurado"
        Me.colvalorsegurado.OptionsColumn.AllowEdit = False
        Me.colvalorsegurado.OptionsColumn.AllowFocus = False
        Me.colvalorsegurado.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalorsegurado.Visible = True
        Me.colvalorsegurado.VisibleIndex = 2
        Me.colvalorsegurado.Width = 136
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "{0:n2}"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "###,###,##0.00"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "###,###,##0.00"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        Me.colfranquia.AppearanceCell.Options.UseTextOptions = True
        Me.colfranquia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfranquia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfranquia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colfranquia.Caption = "Franquia"
        Me.colfranquia.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colfranquia.FieldName = "franquia"
        Me.colfranquia.Name = "colfranquia"
        Me.colfranquia.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colfranquia.Visible = True
        Me.colfranquia.VisibleIndex = 3
        Me.colfranquia.Width = 111
        Me.colprejuizo.AppearanceCell.Options.UseTextOptions = True
        Me.colprejuizo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprejuizo.AppearanceHeader.Options.UseTextOptions = True
        Me.colprejuizo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colprejuizo.Caption = "Prejuízo"
        Me.colprejuizo.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colprejuizo.FieldName = "prejuizo"
        Me.colprejuizo.Name = "colprejuizo"
        Me.colprejuizo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprejuizo.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colprejuizo.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colprejuizo.Visible = True
        Me.colprejuizo.VisibleIndex = 4
        Me.colprejuizo.Width = 140
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.XtraTabPage3.Controls.Add(Me.GroupControl40)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl13)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl11)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl10)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage3.Text = "Condutor"
        Me.GroupControl40.Controls.Add(Me.GridControl3)
        Me.GroupControl40.Controls.Add(Me.PanelControl15)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl40.Location = New System.Drawing.Point(0, 214)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(785, 149)
        Me.GroupControl40.TabIndex = 220
        Me.GroupControl40.Text = "Endereço"
        Me.GridControl3.DataSource = Me.EnderecosclienteBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(2, 20)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoEdit1})
        Me.GridControl3.Size = New System.Drawing.Size(781, 86)
        Me.GridControl3.TabIndex = 1
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.EnderecosclienteBindingSource.DataMember = "enderecoscliente"
        Me.EnderecosclienteBindingSource.DataSource = Me.DsetCliente
        Me.DsetCliente.DataSetName = "dsetCliente"
        Me.DsetCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GridView4.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView4.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView4.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView4.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView4.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView4.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView4.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView4.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
    End Sub

End Class
