<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEvolucaoProducao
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
        Me.components = New System.ComponentModel.Container()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim PointSeriesLabel1 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim PointOptions1 As DevExpress.XtraCharts.PointOptions = New DevExpress.XtraCharts.PointOptions()
        Dim LineSeriesView1 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.GrupospropostaTableAdapter = New CydeVel.dsCadAuxTableAdapters.grupospropostaTableAdapter()
        Me.GraficolinhasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGrafico = New CydeVel.dsGrafico()
        Me.chkDataPessoas = New System.Windows.Forms.CheckBox()
        Me.cmdFiltar = New DevExpress.XtraEditors.SimpleButton()
        Me.chkRamo = New System.Windows.Forms.CheckBox()
        Me.chkFinal = New System.Windows.Forms.CheckBox()
        Me.chkInicio = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit()
        Me.chkProdutor = New System.Windows.Forms.CheckBox()
        Me.chkSeguradora = New System.Windows.Forms.CheckBox()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.optLegendaNao = New System.Windows.Forms.RadioButton()
        Me.optLegendaSim = New System.Windows.Forms.RadioButton()
        Me.optBarras = New System.Windows.Forms.RadioButton()
        Me.optLinha = New System.Windows.Forms.RadioButton()
        Me.chkGrupo = New System.Windows.Forms.CheckBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbGrupo = New DevExpress.XtraEditors.LookUpEdit()
        Me.GrupospropostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCadAux = New CydeVel.dsCadAux()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbData = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbRamo = New DevExpress.XtraEditors.LookUpEdit()
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbSeguradora = New DevExpress.XtraEditors.LookUpEdit()
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbProdutor = New DevExpress.XtraEditors.LookUpEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbEmissao = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.RamosTableAdapter = New CydeVel.dsetCadastroTableAdapters.ramosTableAdapter()
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter()
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter()
        Me.DsGrafico1 = New CydeVel.dsGrafico()
        Me.MesesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraficolinhasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupospropostaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCadAux, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.cmbEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.DsGrafico1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MesesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChartControl1
        '
        Me.ChartControl1.AppearanceName = "Chameleon"
        Me.ChartControl1.DataAdapter = Me.GrupospropostaTableAdapter
        Me.ChartControl1.DataSource = Me.GraficolinhasBindingSource
        XyDiagram1.AxisX.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram1.AxisX.Range.SideMarginsEnabled = True
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram1.AxisY.Range.SideMarginsEnabled = True
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Location = New System.Drawing.Point(0, 135)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesDataMember = "serie"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.SeriesSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Me.ChartControl1.SeriesTemplate.ArgumentDataMember = "descricao"
        PointSeriesLabel1.LineVisible = True
        PointSeriesLabel1.OverlappingOptionsTypeName = "PointOverlappingOptions"
        Me.ChartControl1.SeriesTemplate.Label = PointSeriesLabel1
        PointOptions1.ValueNumericOptions.Format = DevExpress.XtraCharts.NumericFormat.Currency
        Me.ChartControl1.SeriesTemplate.LegendPointOptions = PointOptions1
        Me.ChartControl1.SeriesTemplate.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Me.ChartControl1.SeriesTemplate.SynchronizePointOptions = False
        Me.ChartControl1.SeriesTemplate.ValueDataMembersSerializable = "valor"
        Me.ChartControl1.SeriesTemplate.View = LineSeriesView1
        Me.ChartControl1.Size = New System.Drawing.Size(984, 460)
        Me.ChartControl1.TabIndex = 0
        '
        'GrupospropostaTableAdapter
        '
        Me.GrupospropostaTableAdapter.ClearBeforeFill = True
        '
        'GraficolinhasBindingSource
        '
        Me.GraficolinhasBindingSource.DataMember = "grafico_linhas"
        Me.GraficolinhasBindingSource.DataSource = Me.DsGrafico
        '
        'DsGrafico
        '
        Me.DsGrafico.DataSetName = "dsGrafico"
        Me.DsGrafico.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'chkDataPessoas
        '
        Me.chkDataPessoas.AutoSize = True
        Me.chkDataPessoas.Checked = True
        Me.chkDataPessoas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDataPessoas.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDataPessoas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkDataPessoas.Location = New System.Drawing.Point(5, 5)
        Me.chkDataPessoas.Name = "chkDataPessoas"
        Me.chkDataPessoas.Size = New System.Drawing.Size(607, 17)
        Me.chkDataPessoas.TabIndex = 215
        Me.chkDataPessoas.Text = "Considerar data da produção como a data de vencimento das parcelas para os seguro" & _
            "s com lançamento do tipo FATURA."
        Me.chkDataPessoas.UseVisualStyleBackColor = True
        '
        'cmdFiltar
        '
        Me.cmdFiltar.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdFiltar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFiltar.Location = New System.Drawing.Point(855, 2)
        Me.cmdFiltar.Name = "cmdFiltar"
        Me.cmdFiltar.Size = New System.Drawing.Size(74, 50)
        Me.cmdFiltar.TabIndex = 214
        Me.cmdFiltar.Text = "Filtrar"
        '
        'chkRamo
        '
        Me.chkRamo.AutoSize = True
        Me.chkRamo.Location = New System.Drawing.Point(5, 27)
        Me.chkRamo.Name = "chkRamo"
        Me.chkRamo.Size = New System.Drawing.Size(15, 14)
        Me.chkRamo.TabIndex = 0
        Me.chkRamo.UseVisualStyleBackColor = True
        '
        'chkFinal
        '
        Me.chkFinal.AutoSize = True
        Me.chkFinal.Location = New System.Drawing.Point(126, 27)
        Me.chkFinal.Name = "chkFinal"
        Me.chkFinal.Size = New System.Drawing.Size(15, 14)
        Me.chkFinal.TabIndex = 7
        Me.chkFinal.UseVisualStyleBackColor = True
        '
        'chkInicio
        '
        Me.chkInicio.AutoSize = True
        Me.chkInicio.Location = New System.Drawing.Point(4, 27)
        Me.chkInicio.Name = "chkInicio"
        Me.chkInicio.Size = New System.Drawing.Size(15, 14)
        Me.chkInicio.TabIndex = 6
        Me.chkInicio.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(140, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Até"
        '
        'dteInicio
        '
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Location = New System.Drawing.Point(37, 23)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteInicio.Properties.Appearance.Options.UseBackColor = True
        Me.dteInicio.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteInicio.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteInicio.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteInicio.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteInicio.Size = New System.Drawing.Size(86, 20)
        Me.dteInicio.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "De"
        '
        'dteFinal
        '
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Location = New System.Drawing.Point(164, 23)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteFinal.Properties.Appearance.Options.UseBackColor = True
        Me.dteFinal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteFinal.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteFinal.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteFinal.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFinal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteFinal.Size = New System.Drawing.Size(88, 20)
        Me.dteFinal.TabIndex = 2
        '
        'chkProdutor
        '
        Me.chkProdutor.AutoSize = True
        Me.chkProdutor.Location = New System.Drawing.Point(5, 26)
        Me.chkProdutor.Name = "chkProdutor"
        Me.chkProdutor.Size = New System.Drawing.Size(15, 14)
        Me.chkProdutor.TabIndex = 2
        Me.chkProdutor.UseVisualStyleBackColor = True
        '
        'chkSeguradora
        '
        Me.chkSeguradora.AutoSize = True
        Me.chkSeguradora.Location = New System.Drawing.Point(4, 26)
        Me.chkSeguradora.Name = "chkSeguradora"
        Me.chkSeguradora.Size = New System.Drawing.Size(15, 14)
        Me.chkSeguradora.TabIndex = 0
        Me.chkSeguradora.UseVisualStyleBackColor = True
        '
        'cmdCancela
        '
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.Image = My.Resources.Resources.Voltar
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdCancela.Location = New System.Drawing.Point(927, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 65)
        Me.cmdCancela.TabIndex = 217
        Me.cmdCancela.Text = "Voltar"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(223, 32)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 218
        Me.pctHelp.TabStop = False
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdImprimir.Location = New System.Drawing.Point(2, 2)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 65)
        Me.cmdImprimir.TabIndex = 219
        Me.cmdImprimir.Text = "Imprimir"
        '
        'optLegendaNao
        '
        Me.optLegendaNao.AutoSize = True
        Me.optLegendaNao.Location = New System.Drawing.Point(6, 22)
        Me.optLegendaNao.Name = "optLegendaNao"
        Me.optLegendaNao.Size = New System.Drawing.Size(45, 17)
        Me.optLegendaNao.TabIndex = 1
        Me.optLegendaNao.TabStop = True
        Me.optLegendaNao.Text = "Não"
        Me.optLegendaNao.UseVisualStyleBackColor = True
        '
        'optLegendaSim
        '
        Me.optLegendaSim.AutoSize = True
        Me.optLegendaSim.Location = New System.Drawing.Point(6, 42)
        Me.optLegendaSim.Name = "optLegendaSim"
        Me.optLegendaSim.Size = New System.Drawing.Size(42, 17)
        Me.optLegendaSim.TabIndex = 0
        Me.optLegendaSim.TabStop = True
        Me.optLegendaSim.Text = "Sim"
        Me.optLegendaSim.UseVisualStyleBackColor = True
        '
        'optBarras
        '
        Me.optBarras.AutoSize = True
        Me.optBarras.Location = New System.Drawing.Point(6, 42)
        Me.optBarras.Name = "optBarras"
        Me.optBarras.Size = New System.Drawing.Size(55, 17)
        Me.optBarras.TabIndex = 2
        Me.optBarras.TabStop = True
        Me.optBarras.Text = "Barras"
        Me.optBarras.UseVisualStyleBackColor = True
        '
        'optLinha
        '
        Me.optLinha.AutoSize = True
        Me.optLinha.Location = New System.Drawing.Point(6, 22)
        Me.optLinha.Name = "optLinha"
        Me.optLinha.Size = New System.Drawing.Size(51, 17)
        Me.optLinha.TabIndex = 1
        Me.optLinha.TabStop = True
        Me.optLinha.Text = "Linha"
        Me.optLinha.UseVisualStyleBackColor = True
        '
        'chkGrupo
        '
        Me.chkGrupo.AutoSize = True
        Me.chkGrupo.Location = New System.Drawing.Point(6, 27)
        Me.chkGrupo.Name = "chkGrupo"
        Me.chkGrupo.Size = New System.Drawing.Size(15, 14)
        Me.chkGrupo.TabIndex = 2
        Me.chkGrupo.UseVisualStyleBackColor = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdFiltar)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 54)
        Me.PanelControl1.TabIndex = 223
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.chkGrupo)
        Me.GroupControl4.Controls.Add(Me.cmbGrupo)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(662, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(193, 50)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Grupo"
        '
        'cmbGrupo
        '
        Me.cmbGrupo.Location = New System.Drawing.Point(27, 23)
        Me.cmbGrupo.Name = "cmbGrupo"
        Me.cmbGrupo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbGrupo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbGrupo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricaogrupo", "Grupo", 79, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbGrupo.Properties.DataSource = Me.GrupospropostaBindingSource
        Me.cmbGrupo.Properties.DisplayMember = "descricaogrupo"
        Me.cmbGrupo.Properties.ValueMember = "codigogrupo"
        Me.cmbGrupo.Size = New System.Drawing.Size(161, 20)
        Me.cmbGrupo.TabIndex = 0
        '
        'GrupospropostaBindingSource
        '
        Me.GrupospropostaBindingSource.DataMember = "gruposproposta"
        Me.GrupospropostaBindingSource.DataSource = Me.DsCadAux
        '
        'DsCadAux
        '
        Me.DsCadAux.DataSetName = "dsCadAux"
        Me.DsCadAux.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cmbData)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(503, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(159, 50)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Considerar Data da Produção"
        '
        'cmbData
        '
        Me.cmbData.Location = New System.Drawing.Point(5, 23)
        Me.cmbData.Name = "cmbData"
        Me.cmbData.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbData.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbData.Properties.Items.AddRange(New Object() {"Data de Emissão", "Início de Vigência"})
        Me.cmbData.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbData.Size = New System.Drawing.Size(148, 20)
        Me.cmbData.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbRamo)
        Me.GroupControl2.Controls.Add(Me.chkRamo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(264, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(239, 50)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Ramo"
        '
        'cmbRamo
        '
        Me.cmbRamo.Location = New System.Drawing.Point(26, 24)
        Me.cmbRamo.Name = "cmbRamo"
        Me.cmbRamo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbRamo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbRamo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRamo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeramo", "Ramo", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbRamo.Properties.DataSource = Me.RamosBindingSource
        Me.cmbRamo.Properties.DisplayMember = "nomeramo"
        Me.cmbRamo.Properties.ValueMember = "codramo"
        Me.cmbRamo.Size = New System.Drawing.Size(207, 20)
        Me.cmbRamo.TabIndex = 226
        '
        'RamosBindingSource
        '
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GroupControl1.Size = New System.Drawing.Size(262, 50)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Período"
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.Location = New System.Drawing.Point(37, 23)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSeguradora.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.ValueMember = "codseg"
        Me.cmbSeguradora.Size = New System.Drawing.Size(215, 20)
        Me.cmbSeguradora.TabIndex = 225
        '
        'SeguradorasBindingSource
        '
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
        '
        'cmbProdutor
        '
        Me.cmbProdutor.Location = New System.Drawing.Point(26, 23)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbProdutor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Size = New System.Drawing.Size(207, 20)
        Me.cmbProdutor.TabIndex = 224
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl7)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(984, 54)
        Me.PanelControl2.TabIndex = 226
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.cmbEmissao)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl7.Location = New System.Drawing.Point(503, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(159, 50)
        Me.GroupControl7.TabIndex = 4
        Me.GroupControl7.Text = "Status da Emissão"
        '
        'cmbEmissao
        '
        Me.cmbEmissao.Location = New System.Drawing.Point(5, 23)
        Me.cmbEmissao.Name = "cmbEmissao"
        Me.cmbEmissao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbEmissao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbEmissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEmissao.Properties.Items.AddRange(New Object() {"Indiferente", "Emitido", "Não Emitido"})
        Me.cmbEmissao.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbEmissao.Size = New System.Drawing.Size(148, 20)
        Me.cmbEmissao.TabIndex = 1
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.chkProdutor)
        Me.GroupControl6.Controls.Add(Me.cmbProdutor)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(264, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(239, 50)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Produtor"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.chkSeguradora)
        Me.GroupControl5.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(262, 50)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Seguradora"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.chkDataPessoas)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 108)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(984, 27)
        Me.PanelControl3.TabIndex = 227
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl9)
        Me.PanelControl4.Controls.Add(Me.GroupControl8)
        Me.PanelControl4.Controls.Add(Me.cmdImprimir)
        Me.PanelControl4.Controls.Add(Me.pctHelp)
        Me.PanelControl4.Controls.Add(Me.cmdCancela)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 595)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(984, 69)
        Me.PanelControl4.TabIndex = 228
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.optBarras)
        Me.GroupControl9.Controls.Add(Me.optLinha)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(134, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(83, 65)
        Me.GroupControl9.TabIndex = 221
        Me.GroupControl9.Text = "Tipo de Gráfico"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.optLegendaNao)
        Me.GroupControl8.Controls.Add(Me.optLegendaSim)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(57, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(77, 65)
        Me.GroupControl8.TabIndex = 220
        Me.GroupControl8.Text = "Exibir Valores"
        '
        'RamosTableAdapter
        '
        Me.RamosTableAdapter.ClearBeforeFill = True
        '
        'ProdutoresTableAdapter
        '
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        '
        'SeguradorasTableAdapter
        '
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        '
        'DsGrafico1
        '
        Me.DsGrafico1.DataSetName = "dsGrafico"
        Me.DsGrafico1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MesesBindingSource
        '
        Me.MesesBindingSource.DataMember = "meses"
        Me.MesesBindingSource.DataSource = Me.DsGrafico1
        '
        'SeriesBindingSource
        '
        Me.SeriesBindingSource.DataMember = "series"
        Me.SeriesBindingSource.DataSource = Me.DsGrafico1
        '
        'frmEvolucaoProducao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 664)
        Me.Controls.Add(Me.ChartControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmEvolucaoProducao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Evolução da Produção"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraficolinhasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupospropostaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCadAux, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.cmbData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.cmbRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.cmbEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.DsGrafico1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MesesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GraficolinhasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsGrafico As CydeVel.dsGrafico
    Friend WithEvents chkDataPessoas As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFiltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkRamo As System.Windows.Forms.CheckBox
    Friend WithEvents chkFinal As System.Windows.Forms.CheckBox
    Friend WithEvents chkInicio As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkProdutor As System.Windows.Forms.CheckBox
    Friend WithEvents chkSeguradora As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optLegendaNao As System.Windows.Forms.RadioButton
    Friend WithEvents optLegendaSim As System.Windows.Forms.RadioButton
    Friend WithEvents optBarras As System.Windows.Forms.RadioButton
    Friend WithEvents optLinha As System.Windows.Forms.RadioButton
    Friend WithEvents chkGrupo As System.Windows.Forms.CheckBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbGrupo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbData As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRamo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbSeguradora As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmbProdutor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbEmissao As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GrupospropostaTableAdapter As CydeVel.dsCadAuxTableAdapters.grupospropostaTableAdapter
    Friend WithEvents DsCadAux As CydeVel.dsCadAux
    Friend WithEvents GrupospropostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RamosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RamosTableAdapter As CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
    Friend WithEvents SeguradorasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeguradorasTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
    Friend WithEvents SeriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsGrafico1 As CydeVel.dsGrafico
    Friend WithEvents MesesBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
End Class
