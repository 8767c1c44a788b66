<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraficoGrupo
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim PieSeries3D1 As DevExpress.XtraCharts.Pie3DSeriesLabel
        Dim Pie3DSeriesView1 As DevExpress.XtraCharts.Pie3DSeriesView
        Dim PiePointOptions1 As DevExpress.XtraCharts.PiePointOptions
        Dim Series1 As DevExpress.XtraCharts.Series
        Dim SimpleDiagram3D1 As DevExpress.XtraCharts.SimpleDiagram3D = New DevExpress.XtraCharts.SimpleDiagram3D
        Series1 = New DevExpress.XtraCharts.Series
        PieSeries3D1 = New DevExpress.XtraCharts.Pie3DSeriesLabel
        PiePointOptions1 = New DevExpress.XtraCharts.PiePointOptions
        Pie3DSeriesView1 = New DevExpress.XtraCharts.Pie3DSeriesView
        Dim PieSeries3D2 As DevExpress.XtraCharts.Pie3DSeriesLabel = New DevExpress.XtraCharts.Pie3DSeriesLabel
        Dim Pie3DSeriesView2 As DevExpress.XtraCharts.Pie3DSeriesView = New DevExpress.XtraCharts.Pie3DSeriesView
        Dim ChartTitle4 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.chkAte = New DevExpress.XtraEditors.CheckEdit
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.chkDe = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.chkLoja = New DevExpress.XtraEditors.CheckEdit
        Me.cmbLoja = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.chkFornecedor = New DevExpress.XtraEditors.CheckEdit
        Me.cmbFornecedor = New DevExpress.XtraEditors.ComboBoxEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdFiltro = New DevExpress.XtraEditors.SimpleButton
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.GRUPO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALORPAGO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl
        Me.PizzaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRelatorios = New CydeVel.dsRelatorios
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.chkFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleDiagram3D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeries3D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeries3D2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PizzaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRelatorios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dteFinal)
        Me.GroupControl1.Controls.Add(Me.chkAte)
        Me.GroupControl1.Controls.Add(Me.dteInicio)
        Me.GroupControl1.Controls.Add(Me.chkDe)
        Me.GroupControl1.Location = New System.Drawing.Point(7, 6)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(137, 69)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Período de Pagamento"
        '
        'dteFinal
        '
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Location = New System.Drawing.Point(50, 43)
        Me.dteFinal.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFinal.Properties.Appearance.Options.UseFont = True
        Me.dteFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFinal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteFinal.Size = New System.Drawing.Size(82, 20)
        Me.dteFinal.TabIndex = 3
        '
        'chkAte
        '
        Me.chkAte.Location = New System.Drawing.Point(5, 45)
        Me.chkAte.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkAte.Name = "chkAte"
        Me.chkAte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAte.Properties.Appearance.Options.UseFont = True
        Me.chkAte.Properties.Caption = "Até:"
        Me.chkAte.Size = New System.Drawing.Size(48, 19)
        Me.chkAte.TabIndex = 2
        '
        'dteInicio
        '
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Location = New System.Drawing.Point(50, 21)
        Me.dteInicio.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteInicio.Properties.Appearance.Options.UseFont = True
        Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteInicio.Size = New System.Drawing.Size(82, 20)
        Me.dteInicio.TabIndex = 1
        '
        'chkDe
        '
        Me.chkDe.Location = New System.Drawing.Point(5, 22)
        Me.chkDe.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkDe.Name = "chkDe"
        Me.chkDe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDe.Properties.Appearance.Options.UseFont = True
        Me.chkDe.Properties.Caption = "De:"
        Me.chkDe.Size = New System.Drawing.Size(38, 19)
        Me.chkDe.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.chkLoja)
        Me.GroupControl3.Controls.Add(Me.cmbLoja)
        Me.GroupControl3.Location = New System.Drawing.Point(148, 6)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(142, 69)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Centro de Custo"
        '
        'chkLoja
        '
        Me.chkLoja.Location = New System.Drawing.Point(2, 22)
        Me.chkLoja.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkLoja.Name = "chkLoja"
        Me.chkLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLoja.Properties.Appearance.Options.UseFont = True
        Me.chkLoja.Properties.Caption = ""
        Me.chkLoja.Size = New System.Drawing.Size(38, 19)
        Me.chkLoja.TabIndex = 4
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(5, 43)
        Me.cmbLoja.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbLoja.Size = New System.Drawing.Size(132, 19)
        Me.cmbLoja.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.chkFornecedor)
        Me.GroupControl5.Controls.Add(Me.cmbFornecedor)
        Me.GroupControl5.Location = New System.Drawing.Point(294, 6)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(142, 69)
        Me.GroupControl5.TabIndex = 10
        Me.GroupControl5.Text = "Fornecedor"
        '
        'chkFornecedor
        '
        Me.chkFornecedor.Location = New System.Drawing.Point(2, 22)
        Me.chkFornecedor.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkFornecedor.Name = "chkFornecedor"
        Me.chkFornecedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFornecedor.Properties.Appearance.Options.UseFont = True
        Me.chkFornecedor.Properties.Caption = ""
        Me.chkFornecedor.Size = New System.Drawing.Size(38, 19)
        Me.chkFornecedor.TabIndex = 4
        '
        'cmbFornecedor
        '
        Me.cmbFornecedor.Location = New System.Drawing.Point(5, 43)
        Me.cmbFornecedor.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbFornecedor.Name = "cmbFornecedor"
        Me.cmbFornecedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFornecedor.Properties.Appearance.Options.UseFont = True
        Me.cmbFornecedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFornecedor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbFornecedor.Size = New System.Drawing.Size(132, 19)
        Me.cmbFornecedor.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.cmdFiltro)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.dbg)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(977, 80)
        Me.PanelControl1.TabIndex = 12
        '
        'cmdFiltro
        '
        Me.cmdFiltro.Image = My.Resources.Resources.Lupa
        Me.cmdFiltro.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltro.Location = New System.Drawing.Point(440, 6)
        Me.cmdFiltro.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdFiltro.Name = "cmdFiltro"
        Me.cmdFiltro.Size = New System.Drawing.Size(49, 69)
        Me.cmdFiltro.TabIndex = 11
        Me.cmdFiltro.Text = "Filtrar"
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AllowUserToResizeColumns = False
        Me.dbg.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dbg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dbg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbg.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GRUPO, Me.VALORPAGO})
        Me.dbg.GridColor = System.Drawing.Color.DarkGray
        Me.dbg.Location = New System.Drawing.Point(530, 21)
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dbg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dbg.RowTemplate.Height = 28
        Me.dbg.RowTemplate.ReadOnly = True
        Me.dbg.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(50, 47)
        Me.dbg.TabIndex = 46
        Me.dbg.Visible = False
        '
        'GRUPO
        '
        Me.GRUPO.HeaderText = "Grupo"
        Me.GRUPO.Name = "GRUPO"
        Me.GRUPO.ReadOnly = True
        Me.GRUPO.Width = 200
        '
        'VALORPAGO
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALORPAGO.DefaultCellStyle = DataGridViewCellStyle2
        Me.VALORPAGO.HeaderText = "Valor Pago"
        Me.VALORPAGO.Name = "VALORPAGO"
        Me.VALORPAGO.ReadOnly = True
        '
        'ChartControl1
        '
        Me.ChartControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartControl1.AppearanceName = "Gray"
        Me.ChartControl1.BorderOptions.Visible = False
        Me.ChartControl1.DataSource = Me.PizzaBindingSource
        SimpleDiagram3D1.HorizontalScrollPercent = -0.828729281767955
        SimpleDiagram3D1.RotationMatrixSerializable = "0.965578938633109;0.0499403446465902;-0.255270983945963;0;-0.155749294789102;0.89701" & _
            "8611168763;-0.41364207763423;0;0.208325395573506;0.439162354025758;0.87392045196671;" & _
            "0;0;0;0;1"
        SimpleDiagram3D1.VerticalScrollPercent = 1.39798567362914
        Me.ChartControl1.Diagram = SimpleDiagram3D1
        Me.ChartControl1.Legend.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.ChartControl1.Legend.Border.Visible = False
        Me.ChartControl1.Legend.MarkerVisible = False
        Me.ChartControl1.Legend.Visible = False
        Me.ChartControl1.Location = New System.Drawing.Point(3, 85)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.PaletteName = "Office"
        Series1.ArgumentDataMember = "descricao"
        PieSeries3D1.LineLength = 20
        PieSeries3D1.LineVisible = True
        PieSeries3D1.OverlappingOptionsTypeName = "OverlappingOptions"
        Series1.Label = PieSeries3D1
        Series1.Name = "Series 1"
        PiePointOptions1.PointView = DevExpress.XtraCharts.PointView.ArgumentAndValues
        Series1.PointOptions = PiePointOptions1
        Series1.ValueDataMembersSerializable = "valor"
        Pie3DSeriesView1.Depth = 10
        Pie3DSeriesView1.ExplodedDistancePercentage = 5
        Pie3DSeriesView1.ExplodeMode = DevExpress.XtraCharts.PieExplodeMode.All
        Series1.View = Pie3DSeriesView1
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        PieSeries3D2.LineVisible = True
        PieSeries3D2.OverlappingOptionsTypeName = "OverlappingOptions"
        Me.ChartControl1.SeriesTemplate.Label = PieSeries3D2
        Me.ChartControl1.SeriesTemplate.View = Pie3DSeriesView2
        Me.ChartControl1.Size = New System.Drawing.Size(977, 510)
        Me.ChartControl1.TabIndex = 49
        ChartTitle4.Text = ""
        Me.ChartControl1.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle4})
        '
        'PizzaBindingSource
        '
        Me.PizzaBindingSource.DataMember = "pizza"
        Me.PizzaBindingSource.DataSource = Me.DsRelatorios
        '
        'DsRelatorios
        '
        Me.DsRelatorios.DataSetName = "dsRelatorios"
        Me.DsRelatorios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(71, 622)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 151
        Me.pctHelp.TabStop = False
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(917, 594)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 2
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(10, 594)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        '
        'frmGraficoGrupo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 664)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.ChartControl1)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frmGraficoGrupo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gráfico de Grupos de Conta"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.chkFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleDiagram3D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeries3D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeries3D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PizzaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRelatorios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkAte As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkDe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkLoja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkFornecedor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbFornecedor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmdFiltro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents GRUPO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALORPAGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents DsRelatorios As CydeVel.dsRelatorios
    Friend WithEvents PizzaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
