<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcompanhaSinistro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAcompanhaSinistro))
        Me.chkFinal = New System.Windows.Forms.CheckBox
        Me.chkInicio = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimirHistorico = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdHistorico = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdDigital = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConsulta = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.SinistroprocessoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSinistro = New CydeVel.dsSinistro
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldtsinistro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colxnatureza = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colavisosinistro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvistoriasinistro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colxstatus = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colxnomeramo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colxnomeseguradora = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colxnomeprodutor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colxnomecliente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.OficinassinistroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinistro_processoTableAdapter = New CydeVel.dsSinistroTableAdapters.sinistro_processoTableAdapter
        Me.cmdTabela = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.Oficinas_sinistroTableAdapter = New CydeVel.dsSinistroTableAdapters.oficinas_sinistroTableAdapter
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinistroprocessoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OficinassinistroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkFinal
        '
        Me.chkFinal.AutoSize = True
        Me.chkFinal.Location = New System.Drawing.Point(133, 27)
        Me.chkFinal.Name = "chkFinal"
        Me.chkFinal.Size = New System.Drawing.Size(15, 14)
        Me.chkFinal.TabIndex = 7
        Me.chkFinal.UseVisualStyleBackColor = True
        '
        'chkInicio
        '
        Me.chkInicio.AutoSize = True
        Me.chkInicio.Location = New System.Drawing.Point(11, 27)
        Me.chkInicio.Name = "chkInicio"
        Me.chkInicio.Size = New System.Drawing.Size(15, 14)
        Me.chkInicio.TabIndex = 6
        Me.chkInicio.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(147, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Até"
        '
        'dteInicio
        '
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Location = New System.Drawing.Point(44, 23)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteInicio.Properties.Appearance.Options.UseBackColor = True
        Me.dteInicio.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteInicio.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteInicio.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteInicio.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        '
        'dteInicio.Properties.VistaTimeProperties
        '
        Me.dteInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteInicio.Size = New System.Drawing.Size(86, 20)
        Me.dteInicio.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "De"
        '
        'dteFinal
        '
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Location = New System.Drawing.Point(171, 23)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteFinal.Properties.Appearance.Options.UseBackColor = True
        Me.dteFinal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteFinal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteFinal.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteFinal.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        '
        'dteFinal.Properties.VistaTimeProperties
        '
        Me.dteFinal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteFinal.Size = New System.Drawing.Size(88, 20)
        Me.dteFinal.TabIndex = 2
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Detalhe"
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 50
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(493, 44)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 201
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Voltar
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(911, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 71)
        Me.cmdCancela.TabIndex = 8
        Me.cmdCancela.Text = "Voltar"
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(249, 5)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 71)
        Me.cmdExcluir.TabIndex = 6
        Me.cmdExcluir.Text = "Excluir"
        '
        'cmdAlterar
        '
        Me.cmdAlterar.Image = My.Resources.Resources.Alterar
        Me.cmdAlterar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAlterar.Location = New System.Drawing.Point(188, 5)
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Size = New System.Drawing.Size(55, 71)
        Me.cmdAlterar.TabIndex = 5
        Me.cmdAlterar.Text = "Alterar"
        '
        'cmdImprimirHistorico
        '
        Me.cmdImprimirHistorico.Appearance.Options.UseTextOptions = True
        Me.cmdImprimirHistorico.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdImprimirHistorico.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimirHistorico.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimirHistorico.Location = New System.Drawing.Point(66, 5)
        Me.cmdImprimirHistorico.Name = "cmdImprimirHistorico"
        Me.cmdImprimirHistorico.Size = New System.Drawing.Size(55, 71)
        Me.cmdImprimirHistorico.TabIndex = 4
        Me.cmdImprimirHistorico.Text = "Imprimir Histórico"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Appearance.Options.UseTextOptions = True
        Me.cmdImprimir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(5, 5)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 71)
        Me.cmdImprimir.TabIndex = 3
        Me.cmdImprimir.Text = "Imprimir Aviso"
        '
        'cmdHistorico
        '
        Me.cmdHistorico.Image = My.Resources.Resources.Info32
        Me.cmdHistorico.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdHistorico.Location = New System.Drawing.Point(310, 5)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.Size = New System.Drawing.Size(55, 71)
        Me.cmdHistorico.TabIndex = 7
        Me.cmdHistorico.Text = "Histórico"
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdFiltrar.Location = New System.Drawing.Point(282, 12)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(76, 38)
        Me.cmdFiltrar.TabIndex = 210
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'cmdDigital
        '
        Me.cmdDigital.Appearance.Options.UseTextOptions = True
        Me.cmdDigital.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdDigital.Image = My.Resources.Resources.CDg
        Me.cmdDigital.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdDigital.Location = New System.Drawing.Point(371, 5)
        Me.cmdDigital.Name = "cmdDigital"
        Me.cmdDigital.Size = New System.Drawing.Size(55, 71)
        Me.cmdDigital.TabIndex = 211
        Me.cmdDigital.Text = "Arquivo Digital"
        '
        'cmdConsulta
        '
        Me.cmdConsulta.Appearance.Options.UseTextOptions = True
        Me.cmdConsulta.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConsulta.Image = My.Resources.Resources.Lupa
        Me.cmdConsulta.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConsulta.Location = New System.Drawing.Point(432, 5)
        Me.cmdConsulta.Name = "cmdConsulta"
        Me.cmdConsulta.Size = New System.Drawing.Size(55, 71)
        Me.cmdConsulta.TabIndex = 212
        Me.cmdConsulta.Text = "Consulta Aviso"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SinistroprocessoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 59)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1, Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(971, 524)
        Me.GridControl1.TabIndex = 213
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SinistroprocessoBindingSource
        '
        Me.SinistroprocessoBindingSource.DataMember = "sinistro_processo"
        Me.SinistroprocessoBindingSource.DataSource = Me.DsSinistro
        '
        'DsSinistro
        '
        Me.DsSinistro.DataSetName = "dsSinistro"
        Me.DsSinistro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseFont = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Maroon
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.White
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtsinistro, Me.colxnatureza, Me.colavisosinistro, Me.colvistoriasinistro, Me.colxstatus, Me.colxnomeramo, Me.colxnomeseguradora, Me.colxnomeprodutor, Me.colxnomecliente, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'coldtsinistro
        '
        Me.coldtsinistro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtsinistro.AppearanceCell.Options.UseFont = True
        Me.coldtsinistro.AppearanceCell.Options.UseTextOptions = True
        Me.coldtsinistro.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldtsinistro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldtsinistro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldtsinistro.AppearanceHeader.Options.UseFont = True
        Me.coldtsinistro.AppearanceHeader.Options.UseTextOptions = True
        Me.coldtsinistro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldtsinistro.Caption = "Data"
        Me.coldtsinistro.FieldName = "dtsinistro"
        Me.coldtsinistro.Name = "coldtsinistro"
        Me.coldtsinistro.OptionsColumn.AllowEdit = False
        Me.coldtsinistro.OptionsColumn.AllowFocus = False
        Me.coldtsinistro.Visible = True
        Me.coldtsinistro.VisibleIndex = 0
        Me.coldtsinistro.Width = 57
        '
        'colxnatureza
        '
        Me.colxnatureza.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnatureza.AppearanceCell.Options.UseFont = True
        Me.colxnatureza.AppearanceCell.Options.UseTextOptions = True
        Me.colxnatureza.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colxnatureza.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnatureza.AppearanceHeader.Options.UseFont = True
        Me.colxnatureza.AppearanceHeader.Options.UseTextOptions = True
        Me.colxnatureza.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colxnatureza.Caption = "Natureza"
        Me.colxnatureza.FieldName = "xnatureza"
        Me.colxnatureza.Name = "colxnatureza"
        Me.colxnatureza.OptionsColumn.AllowEdit = False
        Me.colxnatureza.OptionsColumn.AllowFocus = False
        Me.colxnatureza.Visible = True
        Me.colxnatureza.VisibleIndex = 1
        Me.colxnatureza.Width = 73
        '
        'colavisosinistro
        '
        Me.colavisosinistro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colavisosinistro.AppearanceCell.Options.UseFont = True
        Me.colavisosinistro.AppearanceCell.Options.UseTextOptions = True
        Me.colavisosinistro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colavisosinistro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colavisosinistro.AppearanceHeader.Options.UseFont = True
        Me.colavisosinistro.AppearanceHeader.Options.UseTextOptions = True
        Me.colavisosinistro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colavisosinistro.Caption = "Aviso"
        Me.colavisosinistro.FieldName = "avisosinistro"
        Me.colavisosinistro.Name = "colavisosinistro"
        Me.colavisosinistro.OptionsColumn.AllowEdit = False
        Me.colavisosinistro.OptionsColumn.AllowFocus = False
        Me.colavisosinistro.Visible = True
        Me.colavisosinistro.VisibleIndex = 2
        Me.colavisosinistro.Width = 67
        '
        'colvistoriasinistro
        '
        Me.colvistoriasinistro.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvistoriasinistro.AppearanceCell.Options.UseFont = True
        Me.colvistoriasinistro.AppearanceCell.Options.UseTextOptions = True
        Me.colvistoriasinistro.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvistoriasinistro.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colvistoriasinistro.AppearanceHeader.Options.UseFont = True
        Me.colvistoriasinistro.AppearanceHeader.Options.UseTextOptions = True
        Me.colvistoriasinistro.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvistoriasinistro.Caption = "Vistoria"
        Me.colvistoriasinistro.FieldName = "vistoriasinistro"
        Me.colvistoriasinistro.Name = "colvistoriasinistro"
        Me.colvistoriasinistro.OptionsColumn.AllowEdit = False
        Me.colvistoriasinistro.OptionsColumn.AllowFocus = False
        Me.colvistoriasinistro.Visible = True
        Me.colvistoriasinistro.VisibleIndex = 3
        Me.colvistoriasinistro.Width = 67
        '
        'colxstatus
        '
        Me.colxstatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxstatus.AppearanceCell.Options.UseFont = True
        Me.colxstatus.AppearanceCell.Options.UseTextOptions = True
        Me.colxstatus.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colxstatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxstatus.AppearanceHeader.Options.UseFont = True
        Me.colxstatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colxstatus.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colxstatus.Caption = "Status"
        Me.colxstatus.FieldName = "xstatus"
        Me.colxstatus.Name = "colxstatus"
        Me.colxstatus.OptionsColumn.AllowEdit = False
        Me.colxstatus.OptionsColumn.AllowFocus = False
        Me.colxstatus.Visible = True
        Me.colxstatus.VisibleIndex = 4
        Me.colxstatus.Width = 65
        '
        'colxnomeramo
        '
        Me.colxnomeramo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnomeramo.AppearanceCell.Options.UseFont = True
        Me.colxnomeramo.AppearanceCell.Options.UseTextOptions = True
        Me.colxnomeramo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colxnomeramo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnomeramo.AppearanceHeader.Options.UseFont = True
        Me.colxnomeramo.AppearanceHeader.Options.UseTextOptions = True
        Me.colxnomeramo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colxnomeramo.Caption = "Ramo"
        Me.colxnomeramo.FieldName = "xnomeramo"
        Me.colxnomeramo.Name = "colxnomeramo"
        Me.colxnomeramo.OptionsColumn.AllowEdit = False
        Me.colxnomeramo.OptionsColumn.AllowFocus = False
        Me.colxnomeramo.Visible = True
        Me.colxnomeramo.VisibleIndex = 5
        Me.colxnomeramo.Width = 79
        '
        'colxnomeseguradora
        '
        Me.colxnomeseguradora.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnomeseguradora.AppearanceCell.Options.UseFont = True
        Me.colxnomeseguradora.AppearanceCell.Options.UseTextOptions = True
        Me.colxnomeseguradora.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colxnomeseguradora.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnomeseguradora.AppearanceHeader.Options.UseFont = True
        Me.colxnomeseguradora.AppearanceHeader.Options.UseTextOptions = True
        Me.colxnomeseguradora.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colxnomeseguradora.Caption = "Seguradora"
        Me.colxnomeseguradora.FieldName = "xnomeseguradora"
        Me.colxnomeseguradora.Name = "colxnomeseguradora"
        Me.colxnomeseguradora.OptionsColumn.AllowEdit = False
        Me.colxnomeseguradora.OptionsColumn.AllowFocus = False
        Me.colxnomeseguradora.Visible = True
        Me.colxnomeseguradora.VisibleIndex = 6
        Me.colxnomeseguradora.Width = 82
        '
        'colxnomeprodutor
        '
        Me.colxnomeprodutor.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnomeprodutor.AppearanceCell.Options.UseFont = True
        Me.colxnomeprodutor.AppearanceCell.Options.UseTextOptions = True
        Me.colxnomeprodutor.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colxnomeprodutor.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnomeprodutor.AppearanceHeader.Options.UseFont = True
        Me.colxnomeprodutor.AppearanceHeader.Options.UseTextOptions = True
        Me.colxnomeprodutor.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colxnomeprodutor.Caption = "Produtor"
        Me.colxnomeprodutor.FieldName = "xnomeprodutor"
        Me.colxnomeprodutor.Name = "colxnomeprodutor"
        Me.colxnomeprodutor.OptionsColumn.AllowEdit = False
        Me.colxnomeprodutor.OptionsColumn.AllowFocus = False
        Me.colxnomeprodutor.Visible = True
        Me.colxnomeprodutor.VisibleIndex = 7
        Me.colxnomeprodutor.Width = 94
        '
        'colxnomecliente
        '
        Me.colxnomecliente.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnomecliente.AppearanceCell.Options.UseFont = True
        Me.colxnomecliente.AppearanceCell.Options.UseTextOptions = True
        Me.colxnomecliente.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colxnomecliente.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colxnomecliente.AppearanceHeader.Options.UseFont = True
        Me.colxnomecliente.AppearanceHeader.Options.UseTextOptions = True
        Me.colxnomecliente.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colxnomecliente.Caption = "Cliente"
        Me.colxnomecliente.FieldName = "xnomecliente"
        Me.colxnomecliente.Name = "colxnomecliente"
        Me.colxnomecliente.OptionsColumn.AllowEdit = False
        Me.colxnomecliente.OptionsColumn.AllowFocus = False
        Me.colxnomecliente.Visible = True
        Me.colxnomecliente.VisibleIndex = 8
        Me.colxnomecliente.Width = 105
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.Caption = "Descrição"
        Me.GridColumn1.FieldName = "descricaoseguro"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.SummaryItem.DisplayFormat = "{0:n0}"
        Me.GridColumn1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 9
        Me.GridColumn1.Width = 94
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn2.Caption = "Prejuízo Bruto"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.GridColumn2.FieldName = "prejuizobruto"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn2.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 10
        Me.GridColumn2.Width = 68
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "{0:n2}"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "{0:n2}"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "{0:n2}"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Prejuízo Líquido"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.GridColumn3.FieldName = "prejuizoliquido"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn3.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 11
        Me.GridColumn3.Width = 81
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Apólice"
        Me.GridColumn4.FieldName = "napolice"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Oficina"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn5.FieldName = "codoficina"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeoficina", "Oficina", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.OficinassinistroBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "nomeoficina"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "chaveoficina"
        '
        'OficinassinistroBindingSource
        '
        Me.OficinassinistroBindingSource.DataMember = "oficinas_sinistro"
        Me.OficinassinistroBindingSource.DataSource = Me.DsSinistro
        '
        'Sinistro_processoTableAdapter
        '
        Me.Sinistro_processoTableAdapter.ClearBeforeFill = True
        '
        'cmdTabela
        '
        Me.cmdTabela.Appearance.Options.UseTextOptions = True
        Me.cmdTabela.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdTabela.Image = CType(resources.GetObject("cmdTabela.Image"), System.Drawing.Image)
        Me.cmdTabela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTabela.Location = New System.Drawing.Point(127, 5)
        Me.cmdTabela.Name = "cmdTabela"
        Me.cmdTabela.Size = New System.Drawing.Size(55, 71)
        Me.cmdTabela.TabIndex = 214
        Me.cmdTabela.Text = "Imprimir Relatório"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.cmdFiltrar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(971, 59)
        Me.PanelControl1.TabIndex = 215
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chkFinal)
        Me.GroupControl1.Controls.Add(Me.dteInicio)
        Me.GroupControl1.Controls.Add(Me.chkInicio)
        Me.GroupControl1.Controls.Add(Me.dteFinal)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(274, 55)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Período"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdImprimir)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdTabela)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdAlterar)
        Me.PanelControl2.Controls.Add(Me.cmdExcluir)
        Me.PanelControl2.Controls.Add(Me.cmdConsulta)
        Me.PanelControl2.Controls.Add(Me.cmdImprimirHistorico)
        Me.PanelControl2.Controls.Add(Me.cmdDigital)
        Me.PanelControl2.Controls.Add(Me.cmdHistorico)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 583)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(971, 81)
        Me.PanelControl2.TabIndex = 216
        '
        'Oficinas_sinistroTableAdapter
        '
        Me.Oficinas_sinistroTableAdapter.ClearBeforeFill = True
        '
        'frmAcompanhaSinistro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(971, 664)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 200)
        Me.Name = "frmAcompanhaSinistro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acompanhamento de Sinistro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinistroprocessoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OficinassinistroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkFinal As System.Windows.Forms.CheckBox
    Friend WithEvents chkInicio As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimirHistorico As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdHistorico As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDigital As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConsulta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DsSinistro As CydeVel.dsSinistro
    Friend WithEvents SinistroprocessoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinistro_processoTableAdapter As CydeVel.dsSinistroTableAdapters.sinistro_processoTableAdapter
    Friend WithEvents coldtsinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colavisosinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvistoriasinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colxnatureza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colxstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colxnomeramo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colxnomeseguradora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colxnomeprodutor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colxnomecliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents cmdTabela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents OficinassinistroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Oficinas_sinistroTableAdapter As CydeVel.dsSinistroTableAdapters.oficinas_sinistroTableAdapter
End Class
