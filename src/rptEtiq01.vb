''' <summary>
''' Sizes are tenths of a millimetre at 254 dpi. Two 1016-wide columns plus 51 spacing take 2083 of
''' the 2085 printable width (2159 minus two 37 margins), so wider labels or spacing push a column
''' off the page.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptEtiq01
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "

    ''' <summary>
    ''' Builds the label layout through InitializeComponent, so each new report already has its
    ''' bands, its 2-column grid and its dsCarta binding set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base report must exist before InitializeComponent adds bands to it.
        MyBase.New()

        'This call is required by the Designer.
        InitializeComponent()

    End Sub

    'Report overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose, and only when one exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base report releases its bands and controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    Friend WithEvents dtlEtiqueta As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' CanGrow is off, so each label keeps its 254 height and long text cannot shift the grid.
    ''' </summary>
    Friend WithEvents pnlEtiqueta As DevExpress.XtraReports.UI.XRPanel
    ''' <summary>
    ''' Header and footer are 76 high each. With the 127 margins they leave 2794-254-152 = 2388 for
    ''' the detail, which fits 9 rows of 254, or 18 labels a page.
    ''' </summary>
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    ''' <summary>
    ''' Cell bindings use "Cartas." fields, which must match the report's DataMember.
    ''' </summary>
    Friend WithEvents DsCarta1 As dsCarta
    ''' <summary>
    ''' Five 30-high rows fill its 150 height exactly, inset at (45,25) inside the 1016x254 panel.
    ''' </summary>
    Friend WithEvents tabEtiqueta As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents linNome As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celNome As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linEndereco As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celEndereco As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linBairro As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celBairro As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linCidade As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCidade As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents linCEP As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' At 8.25 bold, the postal code prints larger than the other lines, which are 6.75.
    ''' </summary>
    Friend WithEvents celCEP As DevExpress.XtraReports.UI.XRTableCell

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dtlEtiqueta = New DevExpress.XtraReports.UI.DetailBand
        Me.pnlEtiqueta = New DevExpress.XtraReports.UI.XRPanel
        Me.tabEtiqueta = New DevExpress.XtraReports.UI.XRTable
        Me.linNome = New DevExpress.XtraReports.UI.XRTableRow
        Me.celNome = New DevExpress.XtraReports.UI.XRTableCell
        Me.linEndereco = New DevExpress.XtraReports.UI.XRTableRow
        Me.celEndereco = New DevExpress.XtraReports.UI.XRTableCell
        Me.linBairro = New DevExpress.XtraReports.UI.XRTableRow
        Me.celBairro = New DevExpress.XtraReports.UI.XRTableCell
        Me.linCidade = New DevExpress.XtraReports.UI.XRTableRow
        Me.celCidade = New DevExpress.XtraReports.UI.XRTableCell
        Me.linCEP = New DevExpress.XtraReports.UI.XRTableRow
        Me.celCEP = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.DsCarta1 = New CydeVel.dsCarta
        CType(Me.tabEtiqueta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarta1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'dtlEtiqueta
        '
        Me.dtlEtiqueta.BorderWidth = 0
        Me.dtlEtiqueta.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pnlEtiqueta})
        Me.dtlEtiqueta.Dpi = 254.0!
        Me.dtlEtiqueta.Height = 254
        Me.dtlEtiqueta.MultiColumn.ColumnCount = 2
        Me.dtlEtiqueta.MultiColumn.ColumnSpacing = 51.0!
        Me.dtlEtiqueta.MultiColumn.ColumnWidth = 1016.0!
        Me.dtlEtiqueta.MultiColumn.Direction = DevExpress.XtraReports.UI.ColumnDirection.AcrossThenDown
        Me.dtlEtiqueta.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnCount
        Me.dtlEtiqueta.Name = "dtlEtiqueta"
        Me.dtlEtiqueta.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.dtlEtiqueta.RepeatCountOnEmptyDataSource = 12
        Me.dtlEtiqueta.StylePriority.UseBorderWidth = False
        Me.dtlEtiqueta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pnlEtiqueta
        '
        Me.pnlEtiqueta.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pnlEtiqueta.CanGrow = False
        Me.pnlEtiqueta.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabEtiqueta})
        Me.pnlEtiqueta.Dpi = 254.0!
        Me.pnlEtiqueta.Location = New System.Drawing.Point(0, 0)
        Me.pnlEtiqueta.Name = "pnlEtiqueta"
        Me.pnlEtiqueta.Size = New System.Drawing.Size(1016, 254)
        Me.pnlEtiqueta.StylePriority.UseBorders = False
        '
        'tabEtiqueta
        '
        Me.tabEtiqueta.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.tabEtiqueta.BorderWidth = 0
        Me.tabEtiqueta.Dpi = 254.0!
        Me.tabEtiqueta.Location = New System.Drawing.Point(45, 25)
        Me.tabEtiqueta.Name = "tabEtiqueta"
        Me.tabEtiqueta.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.linNome, Me.linEndereco, Me.linBairro, Me.linCidade, Me.linCEP})
        Me.tabEtiqueta.Size = New System.Drawing.Size(275, 150)
        Me.tabEtiqueta.StylePriority.UseBorders = False
        Me.tabEtiqueta.StylePriority.UseBorderWidth = False
        '
        'linNome
        '
        Me.linNome.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celNome})
        Me.linNome.Dpi = 254.0!
        Me.linNome.Name = "linNome"
        Me.linNome.Size = New System.Drawing.Size(275, 30)
        '
        'celNome
        '
        Me.celNome.BorderWidth = 0
        Me.celNome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Cliente", "")})
        Me.celNome.Dpi = 254.0!
        Me.celNome.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celNome.Location = New System.Drawing.Point(0, 0)
        Me.celNome.Multiline = True
        Me.celNome.Name = "celNome"
        Me.celNome.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celNome.Size = New System.Drawing.Size(275, 30)
        Me.celNome.StylePriority.UseBorderWidth = False
        Me.celNome.StylePriority.UseFont = False
        Me.celNome.StylePriority.UsePadding = False
        Me.celNome.StylePriority.UseTextAlignment = False
        Me.celNome.Text = "celNome"
        Me.celNome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'linEndereco
        '
        Me.linEndereco.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celEndereco})
        Me.linEndereco.Dpi = 254.0!
        Me.linEndereco.Name = "linEndereco"
        Me.linEndereco.Size = New System.Drawing.Size(275, 30)
        '
        'celEndereco
        '
        Me.celEndereco.BorderWidth = 0
        Me.celEndereco.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Endereco", "")})
        Me.celEndereco.Dpi = 254.0!
        Me.celEndereco.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celEndereco.Location = New System.Drawing.Point(0, 0)
        Me.celEndereco.Multiline = True
        Me.celEndereco.Name = "celEndereco"
        Me.celEndereco.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celEndereco.Size = New System.Drawing.Size(275, 30)
        Me.celEndereco.StylePriority.UseBorderWidth = False
        Me.celEndereco.StylePriority.UseFont = False
        Me.celEndereco.StylePriority.UsePadding = False
        Me.celEndereco.StylePriority.UseTextAlignment = False
        Me.celEndereco.Text = "celEndereco"
        Me.celEndereco.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'linBairro
        '
        Me.linBairro.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celBairro})
        Me.linBairro.Dpi = 254.0!
        Me.linBairro.Name = "linBairro"
        Me.linBairro.Size = New System.Drawing.Size(275, 30)
        '
        'celBairro
        '
        Me.celBairro.BorderWidth = 0
        Me.celBairro.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Bairro", "")})
        Me.celBairro.Dpi = 254.0!
        Me.celBairro.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celBairro.Location = New System.Drawing.Point(0, 0)
        Me.celBairro.Multiline = True
        Me.celBairro.Name = "celBairro"
        Me.celBairro.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celBairro.Size = New System.Drawing.Size(275, 30)
        Me.celBairro.StylePriority.UseBorderWidth = False
        Me.celBairro.StylePriority.UseFont = False
        Me.celBairro.StylePriority.UsePadding = False
        Me.celBairro.StylePriority.UseTextAlignment = False
        Me.celBairro.Text = "celBairro"
        Me.celBairro.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'linCidade
        '
        Me.linCidade.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCidade})
        Me.linCidade.Dpi = 254.0!
        Me.linCidade.Name = "linCidade"
        Me.linCidade.Size = New System.Drawing.Size(275, 30)
        '
        'celCidade
        '
        Me.celCidade.BorderWidth = 0
        Me.celCidade.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Cidade", "")})
        Me.celCidade.Dpi = 254.0!
        Me.celCidade.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCidade.Location = New System.Drawing.Point(0, 0)
        Me.celCidade.Multiline = True
        Me.celCidade.Name = "celCidade"
        Me.celCidade.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celCidade.Size = New System.Drawing.Size(275, 30)
        Me.celCidade.StylePriority.UseBorderWidth = False
        Me.celCidade.StylePriority.UseFont = False
        Me.celCidade.StylePriority.UsePadding = False
        Me.celCidade.StylePriority.UseTextAlignment = False
        Me.celCidade.Text = "celCidade"
        Me.celCidade.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'linCEP
        '
        Me.linCEP.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCEP})
        Me.linCEP.Dpi = 254.0!
        Me.linCEP.Name = "linCEP"
        Me.linCEP.Size = New System.Drawing.Size(275, 30)
        '
        'celCEP
        '
        Me.celCEP.BorderWidth = 0
        Me.celCEP.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.CEP", "")})
        Me.celCEP.Dpi = 254.0!
        Me.celCEP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celCEP.Location = New System.Drawing.Point(0, 0)
        Me.celCEP.Multiline = True
        Me.celCEP.Name = "celCEP"
        Me.celCEP.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.celCEP.Size = New System.Drawing.Size(275, 30)
        Me.celCEP.StylePriority.UseBorderWidth = False
        Me.celCEP.StylePriority.UseFont = False
        Me.celCEP.StylePriority.UsePadding = False
        Me.celCEP.StylePriority.UseTextAlignment = False
        Me.celCEP.Text = "celCEP"
        Me.celCEP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageFooter
        '
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 76
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 76
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DsCarta1
        '
        Me.DsCarta1.DataSetName = "dsCarta"
        Me.DsCarta1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptEtiq01
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.dtlEtiqueta, Me.PageFooter, Me.PageHeader})
        Me.DataMember = "Cartas"
        Me.DataSource = Me.DsCarta1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(37, 37, 127, 127)
        Me.PageHeight = 2794
        Me.PageWidth = 2159
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.1"
        CType(Me.tabEtiqueta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarta1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
