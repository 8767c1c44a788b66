' Stand-in for DevExpress XtraReports (reports, bands and report controls), written from the program's use: a report binds its bands to its DataSource and renders them as text.
Imports System.Drawing.Printing
Imports System.Text
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' The stub's rendering code reads none of these settings (ReportUnit, VerticalAnchorStyles,
    ''' PrintOnPages, MultiColumnMode, ColumnDirection), so they change nothing in the text it
    ''' produces.
    ''' </summary>
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum
    Public Enum VerticalAnchorStyles
        None
        Top
        Bottom
        Both
    End Enum
    Public Enum PrintOnPages
        AllPages
        NotWithReportHeader
        NotWithReportFooter
        NotWithReportHeaderAndReportFooter
    End Enum
    Public Enum MultiColumnMode
        None
        UseColumnCount
        UseColumnWidth
    End Enum
    Public Enum ColumnDirection
        DownThenAcross
        AcrossThenDown
    End Enum

    Public Class StylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = If(dataMember, "")
            Me.FormatString = If(formatString, "")
        End Sub
    End Class

    Public Class XRControlCollection
        Inherits List(Of XRControl)
        Private ReadOnly _owner As XRControl
        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Overloads Sub Add(c As XRControl)
            If c Is Nothing Then Return
            c.Parent = _owner
            MyBase.Add(c)
        End Sub
        Public Overloads Sub AddRange(items As IEnumerable(Of XRControl))
            For Each c In items
                Add(c)
            Next
        End Sub
    End Class

    Public Class XRControl
        Inherits DevExpress.DxComponent
        Public Event BeforePrint As PrintEventHandler
        Private _text As String = ""
        Public Sub New()
            Controls = New XRControlCollection(Me)
        End Sub
        Public Property Name As String = ""
        Public Overridable Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
            End Set
        End Property
        Public Property Visible As Boolean = True
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property Borders As BorderSide
        Public Property Font As Font
        Public Property Dpi As Single
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property CanGrow As Boolean = True
        Public Property Multiline As Boolean
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property Weight As Double
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New List(Of XRBinding)
        Public ReadOnly Property Controls As XRControlCollection
        Public Property Parent As XRControl
        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        Friend ReadOnly Property Report As XtraReport
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReport
                    c = c.Parent
                End While
                Return CType(c, XtraReport)
            End Get
        End Property

        Friend Overridable Function Children() As IEnumerable(Of XRControl)
            Return Controls
        End Function

        Friend Sub RaiseBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub

        Friend Overridable Sub Detach(child As XRControl)
            Controls.Remove(child)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso Parent IsNot Nothing Then
                Parent.Detach(Me)
                Parent = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

        ' One printed piece of a band: a line of text at a vertical position, ordered by X within the line.
        Friend Overridable Sub Emit(items As List(Of PrintItem), x As Integer, y As Integer)
            If Text <> "" Then
                Dim n = 0
                For Each part In Text.Replace(vbCrLf, vbLf).Split(ChrW(10))
                    items.Add(New PrintItem(y + n, x, part))
                    n += 1
                Next
            End If
        End Sub
    End Class

    Friend Class PrintItem
        Public Y, X As Integer
        Public Text As String
        Public Sub New(y As Integer, x As Integer, text As String)
            Me.Y = y : Me.X = x : Me.Text = text
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRControlStyle
        Inherits XRControl
    End Class

    Public Class XRPanel
        Inherits XRControl
        Friend Overrides Sub Emit(items As List(Of PrintItem), x As Integer, y As Integer)
            ' Child positions are added to the panel's offset, but only the Y value decides the
            ' output line. X only orders pieces within that line, so widths, padding and overlap
            ' are lost, unlike DevExpress, which lays controls out on the page by their bounds.
            For Each c In Controls
                If c.Visible Then c.Emit(items, x + c.Location.X, y + c.Location.Y)
            Next
        End Sub
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Integer = 1
        Friend Overrides Sub Emit(items As List(Of PrintItem), x As Integer, y As Integer)
            ' The line is written as dashes rather than drawn as a graphic stroke as in
            ' DevExpress, and LineWidth is ignored. The count is Width \ 20, clamped between 10
            ' and 120. For example, a width of 650 gives 650 \ 20 = 32 dashes, and a width of 100
            ' gives 5, which is raised to 10.
            items.Add(New PrintItem(y, x, New String("-"c, Math.Max(10, Math.Min(120, Width \ 20)))))
        End Sub
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Friend Overrides Sub Emit(items As List(Of PrintItem), x As Integer, y As Integer)
            ' This always emits the fixed text "1", unlike DevExpress, where XRPageInfo prints the
            ' current page number or other page information set by its properties.
            items.Add(New PrintItem(y, x, "1"))
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
        Friend Overrides Sub Emit(items As List(Of PrintItem), x As Integer, y As Integer)
            ' The image is only noted by its pixel size and is never drawn, as DevExpress would
            ' draw it. A picture box with no Image emits nothing at all.
            If Image IsNot Nothing Then items.Add(New PrintItem(y, x, "[imagem " & Image.Width & "x" & Image.Height & "]"))
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As XRTableCellCollection
        Public Sub New()
            Cells = New XRTableCellCollection(Me)
        End Sub
        Friend Overrides Function Children() As IEnumerable(Of XRControl)
            Return Cells
        End Function
        Friend Overrides Sub Detach(child As XRControl)
            Cells.Remove(TryCast(child, XRTableCell))
        End Sub
        Friend Function Line() As String
            Return String.Join(" | ", Cells.Where(Function(c) c.Visible).Select(Function(c) c.Text.Replace(vbCrLf, " / ").Replace(vbLf, " / ")))
        End Function
    End Class

    Public Class XRTableCellCollection
        Inherits List(Of XRTableCell)
        Private ReadOnly _owner As XRControl
        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Overloads Sub AddRange(items As IEnumerable(Of XRTableCell))
            For Each c In items
                c.Parent = _owner
                Add(c)
            Next
        End Sub
    End Class

    Public Class XRTableRowCollection
        Inherits List(Of XRTableRow)
        Private ReadOnly _owner As XRControl
        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Overloads Sub AddRange(items As IEnumerable(Of XRTableRow))
            For Each r In items
                r.Parent = _owner
                Add(r)
            Next
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As XRTableRowCollection
        Public Sub New()
            Rows = New XRTableRowCollection(Me)
        End Sub
        Friend Overrides Function Children() As IEnumerable(Of XRControl)
            Return Rows
        End Function
        Friend Overrides Sub Detach(child As XRControl)
            Rows.Remove(TryCast(child, XRTableRow))
        End Sub
        Friend Overrides Sub Emit(items As List(Of PrintItem), x As Integer, y As Integer)
            Dim dy = 0
            For Each r In Rows
                ' A row's Height is used as a line step here, not as a size in report units. A
                ' hidden row still advances the position, so a row of height 0 or 1 moves one line
                ' down.
                If r.Visible Then items.Add(New PrintItem(y + dy, x, r.Line()))
                dy += Math.Max(1, r.Height)
            Next
        End Sub
    End Class

    Public Class XRChart
        Inherits XRControl
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property AppearanceName As String
        Public Property PaletteName As String
        Public Property Diagram As DevExpress.XtraCharts.Diagram
        Public ReadOnly Property Legend As New DevExpress.XtraCharts.Legend
        Public ReadOnly Property Series As New List(Of DevExpress.XtraCharts.Series)
        Public ReadOnly Property SeriesTemplate As New DevExpress.XtraCharts.Series
        Public Property SeriesSerializable As DevExpress.XtraCharts.Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As DevExpress.XtraCharts.Series())
                Series.Clear()
                If value IsNot Nothing Then Series.AddRange(value)
            End Set
        End Property
        Friend Overrides Sub Emit(items As List(Of PrintItem), x As Integer, y As Integer)
            Dim src = DataSource
            Dim rpt = Report
            If rpt IsNot Nothing Then src = rpt.Follow(src)
            Dim n = 0
            ' No chart is drawn. The series are built and described as lines of text, one output
            ' line each, where DevExpress renders the chart graphic.
            For Each line In DevExpress.XtraCharts.ChartData.Describe(DevExpress.XtraCharts.ChartData.Build(Series, SeriesTemplate, "", src, DataMember))
                items.Add(New PrintItem(y + n, x, line))
                n += 1
            Next
        End Sub
    End Class

    Public Class MultiColumn
        Public Property ColumnCount As Integer = 1
        Public Property ColumnSpacing As Single
        Public Property ColumnWidth As Single
        Public Property Mode As MultiColumnMode
        Public Property Direction As ColumnDirection
    End Class

    Public Class Band
        Inherits XRControl
        Public Property PrintOnEmptyDataSource As Boolean = True
    End Class

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property MultiColumn As New MultiColumn
        Public Property RepeatCountOnEmptyDataSource As Integer = 1
    End Class
    Public Class GroupHeaderBand
        Inherits Band
    End Class
    Public Class GroupFooterBand
        Inherits Band
    End Class
    Public Class PageHeaderBand
        Inherits Band
    End Class
    Public Class PageFooterBand
        Inherits Band
        Public Property PrintOn As PrintOnPages
    End Class
    Public Class ReportFooterBand
        Inherits Band
        Public Property PrintAtBottom As Boolean
    End Class

    Public Class BandCollection
        Inherits List(Of Band)
        Private ReadOnly _owner As XRControl
        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Overloads Sub AddRange(items As IEnumerable(Of Band))
            For Each b In items
                b.Parent = _owner
                Add(b)
            Next
        End Sub
    End Class

    Public Class XtraReportBase
        Inherits Band
        Public ReadOnly Property Bands As BandCollection
        Public Overridable Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property Level As Integer
        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub
        Friend Overrides Function Children() As IEnumerable(Of XRControl)
            Return Bands
        End Function
        Friend Overrides Sub Detach(child As XRControl)
            Bands.Remove(TryCast(child, Band))
        End Sub
        Friend Function Band(Of T As Band)() As T
            Return Bands.OfType(Of T)().FirstOrDefault(Function(b) b.Visible)
        End Function
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase
    End Class

    Public Class ReportPrintingSystem
        Public Property ShowMarginsWarning As Boolean = True
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Private _source As Object
        Private _designSource As Object
        Private _document As String
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property Landscape As Boolean
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property ReportUnit As ReportUnit
        Public Property Version As String
        Public Property DrawGrid As Boolean = True
        Public Property GridSize As Size
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)
        Public ReadOnly Property PrintingSystem As New ReportPrintingSystem
        Public Property PageSize As Size
            Get
                Return New Size(PageWidth, PageHeight)
            End Get
            Set(value As Size)
                PageWidth = value.Width
                PageHeight = value.Height
            End Set
        End Property

        ' The first source set (the designer's DataSet instance) stays known, so bands and bindings made against it follow the source the caller assigns.
        Public Overrides Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If _designSource Is Nothing Then _designSource = value
                _source = value
            End Set
        End Property

        Friend Function Follow(src As Object) As Object
            If src Is Nothing Then Return _source
            If _source Is Nothing OrElse src Is _source Then Return src
            If src Is _designSource OrElse src.GetType() Is _source.GetType() Then Return _source
            Return src
        End Function

        Public Sub CreateDocument()
            _document = Render()
        End Sub

        Public Sub ShowPreview()
            CreateDocument()
            ' This renders the report to text and passes it to DocumentWriter.Publish with flag
            ' arguments that differ between ShowPreview, ShowPreviewDialog and Print. No
            ' DevExpress preview window or printing system is involved.
            DocumentWriter.Publish(Me.GetType().Name, _document, True, False)
        End Sub

        Public Sub ShowPreviewDialog()
            CreateDocument()
            DocumentWriter.Publish(Me.GetType().Name, _document, True, True)
        End Sub

        Public Sub Print()
            CreateDocument()
            DocumentWriter.Publish(Me.GetType().Name, _document, False, False)
        End Sub

        Friend Function Render() As String
            Dim sb As New StringBuilder
            sb.AppendLine(Me.GetType().Name)
            sb.AppendLine(String.Format("#page {0}x{1} {2} landscape={3} margins={4},{5},{6},{7}", PageWidth, PageHeight, PaperKind, Landscape, Margins.Left, Margins.Right, Margins.Top, Margins.Bottom))
            Dim ctx As New RenderContext(Me)
            ctx.PrintBand(sb, Band(Of PageHeaderBand)(), "PageHeader")
            ctx.PrintData(sb, Me, "")
            ctx.PrintBand(sb, Band(Of ReportFooterBand)(), "ReportFooter")
            ' The page header and page footer are each printed once, framing the whole report.
            ' There is no pagination, so PrintOn and PageHeight have no effect, unlike DevExpress,
            ' which repeats these bands on every page.
            ctx.PrintBand(sb, Band(Of PageFooterBand)(), "PageFooter")
            Return sb.ToString()
        End Function
    End Class

    ' Walks the bands with the current row of each data member, binds the controls, raises BeforePrint and writes the text.
    Friend Class RenderContext
        Private ReadOnly _report As XtraReport
        Private ReadOnly _rows As New Dictionary(Of String, DataRow)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(report As XtraReport)
            _report = report
        End Sub

        Public Sub PrintData(sb As StringBuilder, owner As XtraReportBase, path As String)
            Dim src = _report.Follow(owner.DataSource)
            Dim rows = GetRows(src, owner.DataMember)
            Dim detail = owner.Band(Of DetailBand)()
            Dim subs = owner.Bands.OfType(Of DetailReportBand)().Where(Function(b) b.Visible).OrderBy(Function(b) b.Level).ToList()
            Dim name = path & If(owner Is _report, "", owner.Name & "[" & owner.DataMember & "]/")
            If rows IsNot Nothing AndAlso rows.Count = 0 AndAlso Not owner.PrintOnEmptyDataSource Then Return
            PrintBand(sb, owner.Band(Of GroupHeaderBand)(), name & "GroupHeader")
            Dim member = owner.DataMember
            If rows Is Nothing OrElse rows.Count = 0 Then
                Dim times = If(rows Is Nothing, 1, If(detail IsNot Nothing AndAlso detail.PrintOnEmptyDataSource, detail.RepeatCountOnEmptyDataSource, 0))
                If rows IsNot Nothing Then _rows.Remove(member)
                For i = 1 To times
                    PrintBand(sb, detail, name & "Detail")
                    For Each s In subs
                        PrintData(sb, s, name)
                    Next
                Next
            Else
                ' Rows are placed side by side whenever ColumnCount exceeds 1, even if
                ' MultiColumn.Mode is None, and always across then down. Direction, ColumnWidth
                ' and ColumnSpacing are ignored, whereas in DevExpress a Mode of None prints a
                ' single column.
                Dim across = If(detail IsNot Nothing, Math.Max(1, detail.MultiColumn.ColumnCount), 1)
                Dim pending As New List(Of List(Of String))
                If member = "" Then member = rows(0).Table.TableName
                For i = 0 To rows.Count - 1
                    _rows(member) = rows(i)
                    If detail IsNot Nothing Then
                        pending.Add(BandLines(detail))
                        If pending.Count = across OrElse i = rows.Count - 1 Then
                            sb.AppendLine("--- " & name & "Detail " & (i + 2 - pending.Count) & If(pending.Count > 1, "-" & (i + 1), ""))
                            For Each l In If(pending.Count > 1, SideBySide(pending), pending(0))
                                sb.AppendLine(l)
                            Next
                            pending.Clear()
                        End If
                    End If
                    For Each s In subs
                        PrintData(sb, s, name)
                    Next
                Next
                _rows.Remove(member)
            End If
            PrintBand(sb, owner.Band(Of GroupFooterBand)(), name & "GroupFooter")
        End Sub

        Private Shared Function SideBySide(blocks As List(Of List(Of String))) As List(Of String)
            Dim result As New List(Of String)
            Dim widths = blocks.Select(Function(b) If(b.Count = 0, 0, b.Max(Function(l) l.Length))).ToList()
            For r = 0 To blocks.Max(Function(b) b.Count) - 1
                Dim parts As New List(Of String)
                For k = 0 To blocks.Count - 1
                    parts.Add(If(r < blocks(k).Count, blocks(k)(r), "").PadRight(widths(k)))
                Next
                result.Add(String.Join("   ", parts).TrimEnd())
            Next
            Return result
        End Function

        Public Sub PrintBand(sb As StringBuilder, band As Band, title As String)
            Dim lines = BandLines(band)
            If lines Is Nothing OrElse lines.Count = 0 Then Return
            sb.AppendLine("--- " & title)
            For Each l In lines
                sb.AppendLine(l)
            Next
        End Sub

        Private Function BandLines(band As Band) As List(Of String)
            If band Is Nothing OrElse Not band.Visible Then Return Nothing
            Bind(band)
            Raise(band)
            Dim items As New List(Of PrintItem)
            For Each c In band.Controls
                If c.Visible Then c.Emit(items, c.Location.X, c.Location.Y)
            Next
            Return items.GroupBy(Function(it) it.Y).OrderBy(Function(g) g.Key).Select(Function(g) String.Join("   ", g.OrderBy(Function(it) it.X).Select(Function(it) it.Text))).ToList()
        End Function

        Private Sub Bind(c As XRControl)
            For Each b In c.DataBindings
                ' Only bindings to Text are applied; bindings to any other property are skipped,
                ' whereas DevExpress sets whatever property a binding names.
                If String.Equals(b.PropertyName, "Text", StringComparison.OrdinalIgnoreCase) Then c.Text = Value(b)
            Next
            For Each k In c.Children()
                Bind(k)
            Next
        End Sub

        Private Sub Raise(c As XRControl)
            c.RaiseBeforePrint()
            For Each k In c.Children().ToList()
                Raise(k)
            Next
        End Sub

        Private Function Value(b As XRBinding) As String
            Dim dot = b.DataMember.LastIndexOf("."c)
            Dim member = If(dot < 0, "", b.DataMember.Substring(0, dot))
            Dim column = b.DataMember.Substring(dot + 1)
            Dim row As DataRow = Nothing
            If Not _rows.TryGetValue(member, row) Then
                Dim rows = GetRows(_report.Follow(b.DataSource), member)
                If rows IsNot Nothing AndAlso rows.Count > 0 Then row = rows(0)
            End If
            If row Is Nothing OrElse Not row.Table.Columns.Contains(column) Then Return ""
            Dim v = row(column)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If b.FormatString <> "" Then Return String.Format(b.FormatString, v)
            Return v.ToString()
        End Function

        ' Rows of a source for a data member "table" or "table.relation...", following the current row of the parent member; Nothing when there is no source.
        Private Function GetRows(src As Object, member As String) As List(Of DataRow)
            If src Is Nothing Then Return Nothing
            Dim parts = If(member, "").Split({"."c}, StringSplitOptions.RemoveEmptyEntries)
            Dim table As DataTable = Nothing
            Dim first = 0
            If TypeOf src Is DataSet Then
                Dim ds = CType(src, DataSet)
                If parts.Length = 0 Then
                    If ds.Tables.Count = 0 Then Return New List(Of DataRow)
                    table = ds.Tables(0)
                Else
                    table = ds.Tables(parts(0))
                    If table Is Nothing Then Return New List(Of DataRow)
                    first = 1
                End If
            Else
                Dim rows = DevExpress.XtraCharts.ChartData.RowsOf(src, "")
                If parts.Length = 0 OrElse rows.Count = 0 Then Return rows
                table = rows(0).Table
                If String.Equals(parts(0), table.TableName, StringComparison.OrdinalIgnoreCase) Then first = 1
            End If
            If first >= parts.Length Then Return table.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r.RowState <> DataRowState.Detached).ToList()
            Dim parent As DataRow = Nothing
            For k = parts.Length - 1 To first Step -1
                If _rows.TryGetValue(String.Join(".", parts, 0, k), parent) Then
                    first = k
                    Exit For
                End If
            Next
            If parent Is Nothing Then
                parent = table.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) r.RowState <> DataRowState.Deleted)
                If parent Is Nothing Then Return New List(Of DataRow)
            End If
            Dim current As New List(Of DataRow) From {parent}
            For i = first To parts.Length - 1
                Dim rel = current(0).Table.ChildRelations(parts(i))
                If rel Is Nothing Then Return New List(Of DataRow)
                current = current.SelectMany(Function(r) r.GetChildRows(rel)).ToList()
                If current.Count = 0 Then Return current
            Next
            Return current
        End Function
    End Class

End Namespace
