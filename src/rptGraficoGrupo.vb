''' <summary>
''' Units are tenths of a millimetre: the 2794-wide page minus a 99 margin on each side leaves 2596,
''' so the 2593-wide controls fit.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptGraficoGrupo
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and it is skipped when called from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container releases each component the designer registered in it.
            components.Dispose()
        End If
        ' The base call runs on both the explicit and finalizer paths, so the report itself is
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Forms Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SeriesLabel1 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PiePointOptions1 As DevExpress.XtraCharts.PiePointOptions = New DevExpress.XtraCharts.PiePointOptions()
        Dim PieSeriesView1 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim PieSeriesLabel1 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView2 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrChart1 = New DevExpress.XtraReports.UI.XRChart()
        Me.DsRelatorios1 = New CydeVel.dsRelatorios()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNome = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me.XrChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRelatorios1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrChart1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 1662
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrChart1
        '
        Me.XrChart1.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrChart1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrChart1.DataMember = "pizza"
        Me.XrChart1.DataSource = Me.DsRelatorios1
        Me.XrChart1.Dpi = 254.0!
        Me.XrChart1.Legend.Visible = False
        Me.XrChart1.Location = New System.Drawing.Point(0, 0)
        Me.XrChart1.Name = "XrChart1"
        Me.XrChart1.PaletteName = "Black and White"
        Series1.ArgumentDataMember = "descricao"
        SeriesLabel1.Antialiasing = True
        SeriesLabel1.Border.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesLabel1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesLabel1.LineLength = 20
        SeriesLabel1.LineVisible = True
        SeriesLabel1.OverlappingOptionsTypeName = "OverlappingOptions"
        SeriesLabel1.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesLabel1.TextColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series1.Label = SeriesLabel1
        Series1.Name = "Series 1"
        PiePointOptions1.PointView = DevExpress.XtraCharts.PointView.ArgumentAndValues
        Series1.PointOptions = PiePointOptions1
        Series1.ValueDataMembersSerializable = "valor"
        PieSeriesView1.ExplodeMode = DevExpress.XtraCharts.PieExplodeMode.All
        PieSeriesView1.RuntimeExploding = False
        Series1.View = PieSeriesView1
        Me.XrChart1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        PieSeriesLabel1.LineVisible = True
        PieSeriesLabel1.OverlappingOptionsTypeName = "OverlappingOptions"
        Me.XrChart1.SeriesTemplate.Label = PieSeriesLabel1
        PieSeriesView2.RuntimeExploding = False
        Me.XrChart1.SeriesTemplate.View = PieSeriesView2
        Me.XrChart1.Size = New System.Drawing.Size(2593, 1662)
        '
        'DsRelatorios1
        '
        Me.DsRelatorios1.DataSetName = "dsRelatorios"
        Me.DsRelatorios1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.lblDataHora, Me.lblNome, Me.lblTitulo})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 169
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 76
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTitulo
        '
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.Size = New System.Drawing.Size(2593, 53)
        Me.lblTitulo.StylePriority.UseFont = False
        Me.lblTitulo.Text = "Gráfico de Contas Pagas"
        '
        'lblNome
        '
        Me.lblNome.Dpi = 254.0!
        Me.lblNome.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.Location = New System.Drawing.Point(0, 53)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNome.Size = New System.Drawing.Size(1450, 42)
        Me.lblNome.StylePriority.UseFont = False
        Me.lblNome.StylePriority.UseTextAlignment = False
        Me.lblNome.Text = "nome"
        Me.lblNome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDataHora
        '
        Me.lblDataHora.Dpi = 254.0!
        Me.lblDataHora.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataHora.Location = New System.Drawing.Point(2233, 53)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDataHora.Size = New System.Drawing.Size(360, 42)
        Me.lblDataHora.StylePriority.UseFont = False
        Me.lblDataHora.StylePriority.UseTextAlignment = False
        Me.lblDataHora.Text = "05.11.2008 – 16:33"
        Me.lblDataHora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.Location = New System.Drawing.Point(0, 127)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(2593, 32)
        '
        'rptGraficoGrupo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridSize = New System.Drawing.Size(4, 4)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 99)
        Me.PageHeight = 2159
        Me.PageWidth = 2794
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.3"
        CType(SeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRelatorios1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Detail holds only the chart, whose 1662 height matches the band's height.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    ''' <summary>
    ''' PageFooter has no controls, so its 76 height only reserves blank space at each page's
    ''' bottom.
    ''' </summary>
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    ''' <summary>
    ''' One slice per "pizza" row: descricao names it, valor sizes it.
    ''' </summary>
    Friend WithEvents XrChart1 As DevExpress.XtraReports.UI.XRChart
    ''' <summary>
    ''' The chart reads the "pizza" table of this dataset, so an empty table draws no slices.
    ''' </summary>
    Friend WithEvents DsRelatorios1 As CydeVel.dsRelatorios
    ''' <summary>
    ''' 2233 + 360 = 2593, so this right-aligned label ends flush with the title and the line.
    ''' </summary>
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Spanning 0 to 1450 on the same 53 row leaves a gap before lblDataHora starts at 2233.
    ''' </summary>
    Friend WithEvents lblNome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Starting at 127 keeps the line below the labels' 53 + 42 = 95 bottom, and 127 + 32 = 159
    ''' stays inside the 169 header.
    ''' </summary>
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
End Class
