Partial Class frmFaturaDetalhe
    Inherits System.Windows.Forms.Form

    'NOTE: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.optMesmoDia = New System.Windows.Forms.RadioButton()
        Me.opt30dias = New System.Windows.Forms.RadioButton()
        Me.cmbCheck = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.lblGrade = New System.Windows.Forms.Label()
        Me.chkGrade = New System.Windows.Forms.CheckBox()
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdRateio = New DevExpress.XtraEditors.SimpleButton()
        Me.dbgAuxProd = New System.Windows.Forms.DataGridView()
        Me.NOMEAUX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODAUX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.FaturadetalheBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDevSeguros = New CydeVel.dsDevSeguros()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.coltitulo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.coldtvenc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.coldtcomissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldtpagto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvlparcela = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colparcelacalculo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colimposto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colcomissao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprod01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprod02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprod03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprod04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprod05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprod06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSair = New DevExpress.XtraEditors.SimpleButton()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton()
        Me.chkAutomatica = New System.Windows.Forms.CheckBox()
        Me.fraDetalhe = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.fraIncluiExclui = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObsfatura = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbFormas = New DevExpress.XtraEditors.LookUpEdit()
        Me.ApoioformapagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.fraTopo = New DevExpress.XtraEditors.PanelControl()
        Me.fraTipoVencimento = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbGrade = New DevExpress.XtraEditors.LookUpEdit()
        Me.GradesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetOutros = New CydeVel.dsetOutros()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtQtd = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GradesTableAdapter = New CydeVel.dsetOutrosTableAdapters.gradesTableAdapter()
        Me.ApoioformapagTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioformapagTableAdapter()
        CType(Me.cmbCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbgAuxProd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaturadetalheBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDevSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraDetalhe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDetalhe.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.fraIncluiExclui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraIncluiExclui.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtObsfatura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbFormas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoioformapagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTopo.SuspendLayout()
        CType(Me.fraTipoVencimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTipoVencimento.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.cmbGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GradesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtQtd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'optMesmoDia
        '
        Me.optMesmoDia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.optMesmoDia.AutoSize = True
        Me.optMesmoDia.Checked = True
        Me.optMesmoDia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMesmoDia.Location = New System.Drawing.Point(6, 26)
        Me.optMesmoDia.Name = "optMesmoDia"
        Me.optMesmoDia.Size = New System.Drawing.Size(190, 17)
        Me.optMesmoDia.TabIndex = 52
        Me.optMesmoDia.TabStop = True
        Me.optMesmoDia.Text = "Manter mesmo dia do próximo mês"
        Me.optMesmoDia.UseVisualStyleBackColor = True
        '
        'opt30dias
        '
        Me.opt30dias.AutoSize = True
        Me.opt30dias.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt30dias.Location = New System.Drawing.Point(6, 46)
        Me.opt30dias.Name = "opt30dias"
        Me.opt30dias.Size = New System.Drawing.Size(111, 17)
        Me.opt30dias.TabIndex = 53
        Me.opt30dias.Text = "Parcelas a 30 dias"
        Me.opt30dias.UseVisualStyleBackColor = True
        '
        'cmbCheck
        '
        Me.cmbCheck.Location = New System.Drawing.Point(5, 23)
        Me.cmbCheck.Name = "cmbCheck"
        Me.cmbCheck.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCheck.Properties.Appearance.Options.UseFont = True
        Me.cmbCheck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCheck.Properties.AppearanceFocused.Options.UseBackColor = True
        SerializableAppearanceObject1.Font = New System.Drawing.Font("Arial", 8.25!)
        SerializableAppearanceObject1.Options.UseFont = True
        Me.cmbCheck.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1)})
        Me.cmbCheck.Properties.PopupFormMinSize = New System.Drawing.Size(240, 260)
        Me.cmbCheck.Properties.ShowAllItemCaption = "(Selecionar Todos)"
        Me.cmbCheck.Properties.ShowAllItemVisible = False
        Me.cmbCheck.Size = New System.Drawing.Size(246, 20)
        Me.cmbCheck.TabIndex = 81
        '
        'cmdCancela
        '
        Me.cmdCancela.Image = My.Resources.Resources.Desliga24
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdCancela.Location = New System.Drawing.Point(671, 38)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(63, 33)
        Me.cmdCancela.TabIndex = 191
        Me.cmdCancela.Text = "Sair"
        '
        'lblGrade
        '
        Me.lblGrade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrade.ForeColor = System.Drawing.Color.Navy
        Me.lblGrade.Location = New System.Drawing.Point(0, 20)
        Me.lblGrade.Name = "lblGrade"
        Me.lblGrade.Size = New System.Drawing.Size(127, 45)
        Me.lblGrade.TabIndex = 2
        Me.lblGrade.Text = "Não existem grades cadastradas para este Ramo/Seguradora"
        Me.lblGrade.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkGrade
        '
        Me.chkGrade.AutoSize = True
        Me.chkGrade.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGrade.Location = New System.Drawing.Point(6, 23)
        Me.chkGrade.Name = "chkGrade"
        Me.chkGrade.Size = New System.Drawing.Size(48, 17)
        Me.chkGrade.TabIndex = 0
        Me.chkGrade.Text = "Usar"
        Me.chkGrade.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Image = My.Resources.Resources.OK24
        Me.cmdOk.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(671, 4)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(63, 33)
        Me.cmdOk.TabIndex = 190
        Me.cmdOk.Text = "OK"
        '
        'cmdRateio
        '
        Me.cmdRateio.Appearance.Options.UseTextOptions = True
        Me.cmdRateio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdRateio.Image = My.Resources.Resources.Calculadora32
        Me.cmdRateio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdRateio.Location = New System.Drawing.Point(86, 5)
        Me.cmdRateio.Name = "cmdRateio"
        Me.cmdRateio.Size = New System.Drawing.Size(87, 55)
        Me.cmdRateio.TabIndex = 191
        Me.cmdRateio.Text = "Rateio 100%"
        '
        'dbgAuxProd
        '
        Me.dbgAuxProd.AllowUserToAddRows = False
        Me.dbgAuxProd.AllowUserToDeleteRows = False
        Me.dbgAuxProd.AllowUserToResizeColumns = False
        Me.dbgAuxProd.AllowUserToResizeRows = False
        Me.dbgAuxProd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgAuxProd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NOMEAUX, Me.CODAUX})
        Me.dbgAuxProd.Location = New System.Drawing.Point(353, 25)
        Me.dbgAuxProd.Name = "dbgAuxProd"
        Me.dbgAuxProd.Size = New System.Drawing.Size(288, 17)
        Me.dbgAuxProd.TabIndex = 184
        Me.dbgAuxProd.Visible = False
        '
        'NOMEAUX
        '
        Me.NOMEAUX.HeaderText = "NOMEAUX"
        Me.NOMEAUX.Name = "NOMEAUX"
        '
        'CODAUX
        '
        Me.CODAUX.HeaderText = "CODAUX"
        Me.CODAUX.Name = "CODAUX"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.FaturadetalheBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 58)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemCalcEdit1, Me.RepositoryItemCalcEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(780, 367)
        Me.GridControl1.TabIndex = 190
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'FaturadetalheBindingSource
        '
        Me.FaturadetalheBindingSource.DataMember = "fatura_detalhe"
        Me.FaturadetalheBindingSource.DataSource = Me.DsDevSeguros
        '
        'DsDevSeguros
        '
        Me.DsDevSeguros.DataSetName = "dsDevSeguros"
        Me.DsDevSeguros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        Me.GridView1.ColumnPanelRowHeight = 35
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colparcela, Me.coltitulo, Me.coldtvenc, Me.coldtcomissao, Me.coldtpagto, Me.colvlparcela, Me.colparcelacalculo, Me.colimposto, Me.colcomissao, Me.colprod01, Me.colprod02, Me.colprod03, Me.colprod04, Me.colprod05, Me.colprod06})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colparcela
        '
        Me.colparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colparcela.AppearanceCell.Options.UseFont = True
        Me.colparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colparcela.AppearanceHeader.Options.UseFont = True
        Me.colparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparcela.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colparcela.Caption = "Parcela"
        Me.colparcela.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colparcela.FieldName = "parcela"
        Me.colparcela.Name = "colparcela"
        Me.colparcela.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcela.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcela.OptionsColumn.AllowMove = False
        Me.colparcela.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcela.OptionsFilter.AllowAutoFilter = False
        Me.colparcela.OptionsFilter.AllowFilter = False
        Me.colparcela.Visible = True
        Me.colparcela.VisibleIndex = 0
        Me.colparcela.Width = 56
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemSpinEdit1.MaxLength = 3
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'coltitulo
        '
        Me.coltitulo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.coltitulo.AppearanceCell.Options.UseFont = True
        Me.coltitulo.AppearanceCell.Options.UseTextOptions = True
        Me.coltitulo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltitulo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltitulo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coltitulo.AppearanceHeader.Options.UseFont = True
        Me.coltitulo.AppearanceHeader.Options.UseTextOptions = True
        Me.coltitulo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltitulo.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coltitulo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltitulo.Caption = "Título"
        Me.coltitulo.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.coltitulo.FieldName = "titulo"
        Me.coltitulo.Name = "coltitulo"
        Me.coltitulo.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coltitulo.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coltitulo.OptionsColumn.AllowMove = False
        Me.coltitulo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coltitulo.OptionsFilter.AllowAutoFilter = False
        Me.coltitulo.OptionsFilter.AllowFilter = False
        Me.coltitulo.Visible = True
        Me.coltitulo.VisibleIndex = 1
        Me.coltitulo.Width = 82
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.MaxLength = 10
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'coldtvenc
        '
        Me.coldtvenc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.coldtvenc.AppearanceCell.Options.UseFont = True
        Me.coldtvenc.AppearanceCell.Options.UseTextOptions = True
        Me.coldtvenc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvenc.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvenc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtvenc.AppearanceHeader.Options.UseFont = True
        Me.coldtvenc.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtvenc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtvenc.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtvenc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtvenc.Caption = "Vencimento Parcela"
        Me.coldtvenc.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.coldtvenc.FieldName = "dtvenc"
        Me.coldtvenc.Name = "coldtvenc"
        Me.coldtvenc.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtvenc.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtvenc.OptionsColumn.AllowMove = False
        Me.coldtvenc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtvenc.OptionsFilter.AllowAutoFilter = False
        Me.coldtvenc.OptionsFilter.AllowFilter = False
        Me.coldtvenc.Visible = True
        Me.coldtvenc.VisibleIndex = 2
        Me.coldtvenc.Width = 89
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'coldtcomissao
        '
        Me.coldtcomissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.coldtcomissao.AppearanceCell.Options.UseFont = True
        Me.coldtcomissao.AppearanceCell.Options.UseTextOptions = True
        Me.coldtcomissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcomissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtcomissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtcomissao.AppearanceHeader.Options.UseFont = True
        Me.coldtcomissao.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtcomissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtcomissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtcomissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtcomissao.Caption = "Vencimento Comissão"
        Me.coldtcomissao.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.coldtcomissao.FieldName = "dtcomissao"
        Me.coldtcomissao.Name = "coldtcomissao"
        Me.coldtcomissao.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtcomissao.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtcomissao.OptionsColumn.AllowMove = False
        Me.coldtcomissao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtcomissao.OptionsFilter.AllowAutoFilter = False
        Me.coldtcomissao.OptionsFilter.AllowFilter = False
        Me.coldtcomissao.Visible = True
        Me.coldtcomissao.VisibleIndex = 3
        Me.coldtcomissao.Width = 92
        '
        'coldtpagto
        '
        Me.coldtpagto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.coldtpagto.AppearanceCell.Options.UseFont = True
        Me.coldtpagto.AppearanceCell.Options.UseTextOptions = True
        Me.coldtpagto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtpagto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtpagto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.coldtpagto.AppearanceHeader.Options.UseFont = True
        Me.coldtpagto.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtpagto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtpagto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtpagto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtpagto.Caption = "Recebimento Comissão*"
        Me.coldtpagto.FieldName = "dtpagto"
        Me.coldtpagto.Name = "coldtpagto"
        Me.coldtpagto.OptionsColumn.AllowEdit = False
        Me.coldtpagto.OptionsColumn.AllowFocus = False
        Me.coldtpagto.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtpagto.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtpagto.OptionsColumn.AllowMove = False
        Me.coldtpagto.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldtpagto.OptionsFilter.AllowAutoFilter = False
        Me.coldtpagto.OptionsFilter.AllowFilter = False
        Me.coldtpagto.Visible = True
        Me.coldtpagto.VisibleIndex = 4
        Me.coldtpagto.Width = 93
        '
        'colvlparcela
        '
        Me.colvlparcela.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colvlparcela.AppearanceCell.Options.UseFont = True
        Me.colvlparcela.AppearanceCell.Options.UseTextOptions = True
        Me.colvlparcela.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlparcela.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparcela.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colvlparcela.AppearanceHeader.Options.UseFont = True
        Me.colvlparcela.AppearanceHeader.Options.UseTextOptions = True
        Me.colvlparcela.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvlparcela.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvlparcela.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvlparcela.Caption = "Valor Parcela"
        Me.colvlparcela.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvlparcela.FieldName = "vlparcela"
        Me.colvlparcela.Name = "colvlparcela"
        Me.colvlparcela.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlparcela.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlparcela.OptionsColumn.AllowMove = False
        Me.colvlparcela.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvlparcela.OptionsFilter.AllowAutoFilter = False
        Me.colvlparcela.OptionsFilter.AllowFilter = False
        Me.colvlparcela.Visible = True
        Me.colvlparcela.VisibleIndex = 5
        Me.colvlparcela.Width = 78
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colparcelacalculo
        '
        Me.colparcelacalculo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colparcelacalculo.AppearanceCell.Options.UseFont = True
        Me.colparcelacalculo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colparcelacalculo.AppearanceHeader.Options.UseFont = True
        Me.colparcelacalculo.Caption = "Parcela Cálculo"
        Me.colparcelacalculo.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colparcelacalculo.DisplayFormat.FormatString = "n2"
        Me.colparcelacalculo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colparcelacalculo.FieldName = "parcelacalculo"
        Me.colparcelacalculo.Name = "colparcelacalculo"
        Me.colparcelacalculo.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcelacalculo.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcelacalculo.OptionsColumn.AllowMove = False
        Me.colparcelacalculo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colparcelacalculo.OptionsFilter.AllowAutoFilter = False
        Me.colparcelacalculo.OptionsFilter.AllowFilter = False
        Me.colparcelacalculo.Visible = True
        Me.colparcelacalculo.VisibleIndex = 6
        Me.colparcelacalculo.Width = 78
        '
        'colimposto
        '
        Me.colimposto.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colimposto.AppearanceCell.Options.UseFont = True
        Me.colimposto.AppearanceCell.Options.UseTextOptions = True
        Me.colimposto.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colimposto.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colimposto.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colimposto.AppearanceHeader.Options.UseFont = True
        Me.colimposto.AppearanceHeader.Options.UseTextOptions = True
        Me.colimposto.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colimposto.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colimposto.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colimposto.Caption = "% Imposto Retido"
        Me.colimposto.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colimposto.FieldName = "imposto"
        Me.colimposto.Name = "colimposto"
        Me.colimposto.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colimposto.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colimposto.OptionsColumn.AllowMove = False
        Me.colimposto.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colimposto.OptionsFilter.AllowAutoFilter = False
        Me.colimposto.OptionsFilter.AllowFilter = False
        Me.colimposto.Visible = True
        Me.colimposto.VisibleIndex = 7
        Me.colimposto.Width = 93
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatString = "{0:n2}"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.EditFormat.FormatString = "P2"
        Me.RepositoryItemCalcEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.Mask.EditMask = "P2"
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'colcomissao
        '
        Me.colcomissao.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colcomissao.AppearanceCell.Options.UseFont = True
        Me.colcomissao.AppearanceCell.Options.UseTextOptions = True
        Me.colcomissao.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcomissao.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colcomissao.AppearanceHeader.Options.UseFont = True
        Me.colcomissao.AppearanceHeader.Options.UseTextOptions = True
        Me.colcomissao.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colcomissao.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colcomissao.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colcomissao.Caption = "% Comissão"
        Me.colcomissao.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colcomissao.FieldName = "comissao"
        Me.colcomissao.Name = "colcomissao"
        Me.colcomissao.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcomissao.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcomissao.OptionsColumn.AllowMove = False
        Me.colcomissao.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colcomissao.OptionsFilter.AllowAutoFilter = False
        Me.colcomissao.OptionsFilter.AllowFilter = False
        Me.colcomissao.Visible = True
        Me.colcomissao.VisibleIndex = 8
        Me.colcomissao.Width = 89
        '
        'colprod01
        '
        Me.colprod01.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colprod01.AppearanceCell.Options.UseFont = True
        Me.colprod01.AppearanceCell.Options.UseTextOptions = True
        Me.colprod01.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod01.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod01.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colprod01.AppearanceHeader.Options.UseFont = True
        Me.colprod01.AppearanceHeader.Options.UseTextOptions = True
        Me.colprod01.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod01.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprod01.Caption = "prod01"
        Me.colprod01.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colprod01.FieldName = "prod01"
        Me.colprod01.Name = "colprod01"
        Me.colprod01.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod01.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod01.OptionsColumn.AllowMove = False
        Me.colprod01.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod01.OptionsFilter.AllowAutoFilter = False
        Me.colprod01.OptionsFilter.AllowFilter = False
        Me.colprod01.Width = 60
        '
        'colprod02
        '
        Me.colprod02.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colprod02.AppearanceCell.Options.UseFont = True
        Me.colprod02.AppearanceCell.Options.UseTextOptions = True
        Me.colprod02.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod02.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod02.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colprod02.AppearanceHeader.Options.UseFont = True
        Me.colprod02.AppearanceHeader.Options.UseTextOptions = True
        Me.colprod02.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod02.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprod02.Caption = "prod02"
        Me.colprod02.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colprod02.FieldName = "prod02"
        Me.colprod02.Name = "colprod02"
        Me.colprod02.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod02.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod02.OptionsColumn.AllowMove = False
        Me.colprod02.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod02.OptionsFilter.AllowAutoFilter = False
        Me.colprod02.OptionsFilter.AllowFilter = False
        Me.colprod02.Width = 60
        '
        'colprod03
        '
        Me.colprod03.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colprod03.AppearanceCell.Options.UseFont = True
        Me.colprod03.AppearanceCell.Options.UseTextOptions = True
        Me.colprod03.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod03.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod03.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colprod03.AppearanceHeader.Options.UseFont = True
        Me.colprod03.AppearanceHeader.Options.UseTextOptions = True
        Me.colprod03.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod03.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprod03.Caption = "prod03"
        Me.colprod03.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colprod03.FieldName = "prod03"
        Me.colprod03.Name = "colprod03"
        Me.colprod03.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod03.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod03.OptionsColumn.AllowMove = False
        Me.colprod03.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod03.OptionsFilter.AllowAutoFilter = False
        Me.colprod03.OptionsFilter.AllowFilter = False
        Me.colprod03.Width = 60
        '
        'colprod04
        '
        Me.colprod04.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colprod04.AppearanceCell.Options.UseFont = True
        Me.colprod04.AppearanceCell.Options.UseTextOptions = True
        Me.colprod04.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod04.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod04.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colprod04.AppearanceHeader.Options.UseFont = True
        Me.colprod04.AppearanceHeader.Options.UseTextOptions = True
        Me.colprod04.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod04.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprod04.Caption = "prod04"
        Me.colprod04.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colprod04.FieldName = "prod04"
        Me.colprod04.Name = "colprod04"
        Me.colprod04.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod04.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod04.OptionsColumn.AllowMove = False
        Me.colprod04.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod04.OptionsFilter.AllowAutoFilter = False
        Me.colprod04.OptionsFilter.AllowFilter = False
        Me.colprod04.Width = 60
        '
        'colprod05
        '
        Me.colprod05.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colprod05.AppearanceCell.Options.UseFont = True
        Me.colprod05.AppearanceCell.Options.UseTextOptions = True
        Me.colprod05.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod05.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod05.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colprod05.AppearanceHeader.Options.UseFont = True
        Me.colprod05.AppearanceHeader.Options.UseTextOptions = True
        Me.colprod05.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod05.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprod05.Caption = "prod05"
        Me.colprod05.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colprod05.FieldName = "prod05"
        Me.colprod05.Name = "colprod05"
        Me.colprod05.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod05.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod05.OptionsColumn.AllowMove = False
        Me.colprod05.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod05.OptionsFilter.AllowAutoFilter = False
        Me.colprod05.OptionsFilter.AllowFilter = False
        Me.colprod05.Width = 60
        '
        'colprod06
        '
        Me.colprod06.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.colprod06.AppearanceCell.Options.UseFont = True
        Me.colprod06.AppearanceCell.Options.UseTextOptions = True
        Me.colprod06.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod06.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod06.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.colprod06.AppearanceHeader.Options.UseFont = True
        Me.colprod06.AppearanceHeader.Options.UseTextOptions = True
        Me.colprod06.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colprod06.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprod06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprod06.Caption = "prod06"
        Me.colprod06.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colprod06.FieldName = "prod06"
        Me.colprod06.Name = "colprod06"
        Me.colprod06.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod06.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod06.OptionsColumn.AllowMove = False
        Me.colprod06.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprod06.OptionsFilter.AllowAutoFilter = False
        Me.colprod06.OptionsFilter.AllowFilter = False
        Me.colprod06.Width = 60
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Image = My.Resources.Resources.Floppy
        Me.cmdSalvar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdSalvar.Location = New System.Drawing.Point(5, 5)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(75, 55)
        Me.cmdSalvar.TabIndex = 188
        Me.cmdSalvar.Text = "Salvar"
        '
        'cmdSair
        '
        Me.cmdSair.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSair.Image = My.Resources.Resources.Voltar
        Me.cmdSair.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdSair.Location = New System.Drawing.Point(692, 5)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(82, 55)
        Me.cmdSair.TabIndex = 189
        Me.cmdSair.Text = "Voltar"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(282, 28)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 183
        Me.pctHelp.TabStop = False
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluir.Image = My.Resources.Resources.Cancela24
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(50, 20)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(32, 32)
        Me.cmdExcluir.TabIndex = 190
        '
        'cmdIncluir
        '
        Me.cmdIncluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluir.Image = My.Resources.Resources.OK24
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdIncluir.Location = New System.Drawing.Point(12, 20)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(32, 32)
        Me.cmdIncluir.TabIndex = 189
        '
        'chkAutomatica
        '
        Me.chkAutomatica.AutoSize = True
        Me.chkAutomatica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutomatica.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkAutomatica.Location = New System.Drawing.Point(5, 24)
        Me.chkAutomatica.Name = "chkAutomatica"
        Me.chkAutomatica.Size = New System.Drawing.Size(313, 17)
        Me.chkAutomatica.TabIndex = 92
        Me.chkAutomatica.Text = "Gerar parcela automática a partir da última parcela lançada."
        Me.chkAutomatica.UseVisualStyleBackColor = True
        '
        'fraDetalhe
        '
        Me.fraDetalhe.Controls.Add(Me.GridControl1)
        Me.fraDetalhe.Controls.Add(Me.PanelControl3)
        Me.fraDetalhe.Controls.Add(Me.PanelControl2)
        Me.fraDetalhe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraDetalhe.Location = New System.Drawing.Point(0, 73)
        Me.fraDetalhe.Name = "fraDetalhe"
        Me.fraDetalhe.Size = New System.Drawing.Size(784, 491)
        Me.fraDetalhe.TabIndex = 88
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.dbgAuxProd)
        Me.PanelControl3.Controls.Add(Me.fraIncluiExclui)
        Me.PanelControl3.Controls.Add(Me.cmdRateio)
        Me.PanelControl3.Controls.Add(Me.cmdSair)
        Me.PanelControl3.Controls.Add(Me.cmdSalvar)
        Me.PanelControl3.Controls.Add(Me.pctHelp)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 425)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(780, 64)
        Me.PanelControl3.TabIndex = 1
        '
        'fraIncluiExclui
        '
        Me.fraIncluiExclui.Controls.Add(Me.cmdExcluir)
        Me.fraIncluiExclui.Controls.Add(Me.cmdIncluir)
        Me.fraIncluiExclui.Location = New System.Drawing.Point(179, 5)
        Me.fraIncluiExclui.Name = "fraIncluiExclui"
        Me.fraIncluiExclui.Size = New System.Drawing.Size(97, 55)
        Me.fraIncluiExclui.TabIndex = 192
        Me.fraIncluiExclui.Text = "Inclui/Exclui Linhas"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(780, 56)
        Me.PanelControl2.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.txtObsfatura)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(560, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(218, 52)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Observações"
        '
        'txtObsfatura
        '
        Me.txtObsfatura.EditValue = ""
        Me.txtObsfatura.Location = New System.Drawing.Point(8, 24)
        Me.txtObsfatura.Name = "txtObsfatura"
        Me.txtObsfatura.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObsfatura.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObsfatura.Properties.MaxLength = 30
        Me.txtObsfatura.Size = New System.Drawing.Size(206, 20)
        Me.txtObsfatura.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbFormas)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(339, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(221, 52)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Forma de Pagamento"
        '
        'cmbFormas
        '
        Me.cmbFormas.Location = New System.Drawing.Point(5, 24)
        Me.cmbFormas.Name = "cmbFormas"
        Me.cmbFormas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbFormas.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbFormas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFormas.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbFormas.Properties.DataSource = Me.ApoioformapagBindingSource
        Me.cmbFormas.Properties.DisplayMember = "descricao"
        Me.cmbFormas.Properties.ValueMember = "codigo"
        Me.cmbFormas.Size = New System.Drawing.Size(210, 20)
        Me.cmbFormas.TabIndex = 0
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chkAutomatica)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(337, 52)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Comissão Vitalícia"
        '
        'fraTopo
        '
        Me.fraTopo.Controls.Add(Me.cmdCancela)
        Me.fraTopo.Controls.Add(Me.fraTipoVencimento)
        Me.fraTopo.Controls.Add(Me.GroupControl5)
        Me.fraTopo.Controls.Add(Me.cmdOk)
        Me.fraTopo.Controls.Add(Me.GroupControl4)
        Me.fraTopo.Controls.Add(Me.GroupControl3)
        Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTopo.Location = New System.Drawing.Point(0, 0)
        Me.fraTopo.Name = "fraTopo"
        Me.fraTopo.Size = New System.Drawing.Size(784, 73)
        Me.fraTopo.TabIndex = 89
        '
        'fraTipoVencimento
        '
        Me.fraTipoVencimento.Controls.Add(Me.optMesmoDia)
        Me.fraTipoVencimento.Controls.Add(Me.opt30dias)
        Me.fraTipoVencimento.Dock = System.Windows.Forms.DockStyle.Left
        Me.fraTipoVencimento.Location = New System.Drawing.Point(469, 2)
        Me.fraTipoVencimento.Name = "fraTipoVencimento"
        Me.fraTipoVencimento.Size = New System.Drawing.Size(197, 69)
        Me.fraTipoVencimento.TabIndex = 3
        Me.fraTipoVencimento.Text = "Datas"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.lblGrade)
        Me.GroupControl5.Controls.Add(Me.cmbGrade)
        Me.GroupControl5.Controls.Add(Me.chkGrade)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(341, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(128, 69)
        Me.GroupControl5.TabIndex = 2
        Me.GroupControl5.Text = "Grade de Comissão"
        '
        'cmbGrade
        '
        Me.cmbGrade.Location = New System.Drawing.Point(6, 42)
        Me.cmbGrade.Name = "cmbGrade"
        Me.cmbGrade.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbGrade.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbGrade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrade.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomegrade", "Grade de Comissão", 60, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Near])})
        Me.cmbGrade.Properties.DataSource = Me.GradesBindingSource
        Me.cmbGrade.Properties.DisplayMember = "nomegrade"
        Me.cmbGrade.Properties.ValueMember = "chavegrade"
        Me.cmbGrade.Size = New System.Drawing.Size(114, 20)
        Me.cmbGrade.TabIndex = 1
        '
        'GradesBindingSource
        '
        Me.GradesBindingSource.DataMember = "grades"
        Me.GradesBindingSource.DataSource = Me.DsetOutros
        '
        'DsetOutros
        '
        Me.DsetOutros.DataSetName = "dsetOutros"
        Me.DsetOutros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.txtQtd)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(259, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(82, 69)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Qtd. Parcelas"
        '
        'txtQtd
        '
        Me.txtQtd.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtQtd.Location = New System.Drawing.Point(5, 23)
        Me.txtQtd.Name = "txtQtd"
        Me.txtQtd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtQtd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtQtd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtQtd.Properties.DisplayFormat.FormatString = "n0"
        Me.txtQtd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtQtd.Properties.EditFormat.FormatString = "n0"
        Me.txtQtd.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtQtd.Properties.Mask.EditMask = "n0"
        Me.txtQtd.Properties.MaxLength = 2
        Me.txtQtd.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtQtd.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtQtd.Size = New System.Drawing.Size(72, 20)
        Me.txtQtd.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cmbCheck)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(257, 69)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Produtores"
        '
        'GradesTableAdapter
        '
        Me.GradesTableAdapter.ClearBeforeFill = True
        '
        'ApoioformapagTableAdapter
        '
        Me.ApoioformapagTableAdapter.ClearBeforeFill = True
        '
        'frmFaturaDetalhe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.fraDetalhe)
        Me.Controls.Add(Me.fraTopo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmFaturaDetalhe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Manutenção da Fatura"
        CType(Me.cmbCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbgAuxProd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaturadetalheBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDevSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraDetalhe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDetalhe.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.fraIncluiExclui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraIncluiExclui.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtObsfatura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cmbFormas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoioformapagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTopo.ResumeLayout(False)
        CType(Me.fraTipoVencimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTipoVencimento.ResumeLayout(False)
        Me.fraTipoVencimento.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.cmbGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GradesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtQtd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
