' Stand-in for DevExpress XtraCharts (chart control, series, views, labels, diagrams), written from the program's use: series take their points from the data source and the control draws plain bars, lines or a pie.
Imports System.Drawing.Drawing2D

Namespace DevExpress.XtraCharts.Printing
    Public Enum PrintSizeMode
        None
        Stretch
        Zoom
    End Enum
End Namespace

Namespace DevExpress.XtraCharts

    ''' <summary>
    ''' Only bar and line views exist in this stub, whereas the DevExpress enum also has pie, area,
    ''' point and many other views.
    ''' </summary>
    Public Enum ViewType
        Bar
        Line
    End Enum
    Public Enum PointView
        ArgumentAndValues
        Argument
        Values
    End Enum
    Public Enum PieExplodeMode
        None
        All
        UsePoints
    End Enum
    Public Enum SortingMode
        None
        Ascending
        Descending
    End Enum
    ''' <summary>
    ''' Only General and Currency are given here, whereas the DevExpress enum also has formats such
    ''' as Percent, Scientific and Number.
    ''' </summary>
    Public Enum NumericFormat
        General
        Currency
    End Enum

    Public Class ChartElement
        Inherits DevExpress.DxComponent
    End Class

    Public Class BorderOptions
        Public Property Visible As Boolean = True
        Public Property Color As Color
    End Class
    Public Class ShadowOptions
        Public Property Visible As Boolean
        Public Property Color As Color
    End Class

    Public Class Legend
        Public Property Visible As Boolean = True
        Public Property BackColor As Color
        Public Property MarkerVisible As Boolean = True
        Public ReadOnly Property Border As New BorderOptions
    End Class

    Public Class ChartTitle
        Public Property Text As String = ""
        Public Property Font As Font
    End Class

    Public Class NumericOptions
        Public Property Format As NumericFormat
        Public Property Precision As Integer = 2
    End Class
    Public Class PercentOptions
        Public Property ValueAsPercent As Boolean = True
    End Class
    Public Class PointOptions
        Inherits ChartElement
        Public Property PointView As PointView
        Public ReadOnly Property ValueNumericOptions As New NumericOptions
    End Class
    Public Class PiePointOptions
        Inherits PointOptions
        Public ReadOnly Property PercentOptions As New PercentOptions
    End Class

    Public Class SeriesLabelBase
        Inherits ChartElement
        Public Property Visible As Boolean = True
        Public Property LineVisible As Boolean
        Public Property LineLength As Integer
        Public Property LineColor As Color
        Public Property TextColor As Color
        Public Property Antialiasing As Boolean
        Public Property OverlappingOptionsTypeName As String
        Public ReadOnly Property Border As New BorderOptions
        Public ReadOnly Property Shadow As New ShadowOptions
    End Class
    Public Class SideBySideBarSeriesLabel
        Inherits SeriesLabelBase
    End Class
    Public Class PointSeriesLabel
        Inherits SeriesLabelBase
    End Class
    Public Class Line3DSeriesLabel
        Inherits SeriesLabelBase
    End Class
    Public Class PieSeriesLabel
        Inherits SeriesLabelBase
    End Class
    Public Class Pie3DSeriesLabel
        Inherits PieSeriesLabel
    End Class

    Public Class SeriesViewBase
        Inherits ChartElement
    End Class
    Public Class SideBySideBarSeriesView
        Inherits SeriesViewBase
    End Class
    Public Class LineSeriesView
        Inherits SeriesViewBase
    End Class
    Public Class Spline3DSeriesView
        Inherits LineSeriesView
    End Class
    Public Class PieSeriesView
        Inherits SeriesViewBase
        Public Property ExplodeMode As PieExplodeMode
        Public Property RuntimeExploding As Boolean
    End Class
    Public Class Pie3DSeriesView
        Inherits PieSeriesView
        Public Property Depth As Integer
        Public Property ExplodedDistancePercentage As Double
    End Class

    Public Class Diagram
        Inherits ChartElement
    End Class
    Public Class ScrollingRange
        Public Property SideMarginsEnabled As Boolean
    End Class
    Public Class AxisRange
        Public Property SideMarginsEnabled As Boolean
        Public ReadOnly Property ScrollingRange As New ScrollingRange
    End Class
    Public Class Axis
        Public Property Visible As Boolean = True
        Public Property VisibleInPanesSerializable As String
        Public ReadOnly Property Range As New AxisRange
    End Class
    Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class
    Public Class SimpleDiagram3D
        Inherits Diagram
        Public Property HorizontalScrollPercent As Double
        Public Property VerticalScrollPercent As Double
        Public Property RotationMatrixSerializable As String
    End Class

    Public Class SeriesPoint
        Public Property Argument As String
        Public Property Values As Double()
        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = If(argument Is Nothing OrElse IsDBNull(argument), "", argument.ToString())
            Me.Values = values
        End Sub
    End Class

    Public Class Series
        Inherits ChartElement
        Public Property Name As String = ""
        Public Property ArgumentDataMember As String = ""
        Public Property ValueDataMembersSerializable As String = ""
        Public Property DataSource As Object
        Public Property Label As SeriesLabelBase = New SideBySideBarSeriesLabel
        Public Property PointOptions As PointOptions = New PointOptions
        Public Property LegendPointOptions As PointOptions = New PointOptions
        Public Property View As SeriesViewBase
        Public Property SeriesPointsSorting As SortingMode
        Public Property SynchronizePointOptions As Boolean = True
        Public ReadOnly Property Points As New List(Of SeriesPoint)
        Public Sub ChangeView(view As ViewType)
            Me.View = If(view = ViewType.Line, New LineSeriesView, CType(New SideBySideBarSeriesView, SeriesViewBase))
        End Sub
    End Class

    Public Class ChartOptionsPrint
        Public Property SizeMode As Printing.PrintSizeMode
    End Class

    ' Data binding and text output shared by ChartControl and the report's XRChart.
    Friend Module ChartData
        Public Function RowsOf(src As Object, member As String) As List(Of DataRow)
            Dim result As New List(Of DataRow)
            If TypeOf src Is DataSet Then
                Dim ds = CType(src, DataSet)
                Dim t = If(String.IsNullOrEmpty(member), If(ds.Tables.Count > 0, ds.Tables(0), Nothing), ds.Tables(member.Split("."c)(0)))
                src = t
            ElseIf TypeOf src Is IListSource Then
                src = CType(src, IListSource).GetList()
            End If
            If TypeOf src Is DataTable Then src = CType(src, DataTable).DefaultView
            If TypeOf src Is IEnumerable Then
                For Each o In CType(src, IEnumerable)
                    If TypeOf o Is DataRowView Then
                        result.Add(CType(o, DataRowView).Row)
                    ElseIf TypeOf o Is DataRow Then
                        result.Add(CType(o, DataRow))
                    End If
                Next
            End If
            Return result
        End Function

        Private Function Number(v As Object) As Double
            If v Is Nothing OrElse IsDBNull(v) Then Return 0
            Dim d As Double
            If Double.TryParse(v.ToString(), d) Then Return d
            Return 0
        End Function

        Private Sub Fill(s As Series, rows As IEnumerable(Of DataRow))
            s.Points.Clear()
            ' Only the first of the semicolon-separated value members is read, so each point gets
            ' a single value, whereas DevExpress binds all of them for views that take several
            ' values per point.
            Dim valueMember = s.ValueDataMembersSerializable.Split(";"c)(0)
            For Each r In rows
                If r.Table.Columns.Contains(s.ArgumentDataMember) AndAlso r.Table.Columns.Contains(valueMember) Then
                    s.Points.Add(New SeriesPoint(r(s.ArgumentDataMember), Number(r(valueMember))))
                End If
            Next
            If s.SeriesPointsSorting = SortingMode.Ascending Then s.Points.Sort(Function(a, b) String.Compare(a.Argument, b.Argument, StringComparison.CurrentCulture))
            If s.SeriesPointsSorting = SortingMode.Descending Then s.Points.Sort(Function(a, b) String.Compare(b.Argument, a.Argument, StringComparison.CurrentCulture))
        End Sub

        ' The series to show: the fixed ones (bound ones refilled from their data member) and, with a series data member, one per distinct value made from the template.
        Public Function Build(fixedSeries As IEnumerable(Of Series), template As Series, seriesMember As String, src As Object, member As String, Optional sorting As SortingMode = SortingMode.None) As List(Of Series)
            Dim result As New List(Of Series)
            For Each s In fixedSeries
                If s.ArgumentDataMember <> "" AndAlso s.ValueDataMembersSerializable <> "" Then Fill(s, RowsOf(If(s.DataSource, src), member))
                If s.View Is Nothing Then s.View = New SideBySideBarSeriesView
                result.Add(s)
            Next
            If Not String.IsNullOrEmpty(seriesMember) AndAlso template.ArgumentDataMember <> "" Then
                Dim groups = RowsOf(src, member).Where(Function(r) r.Table.Columns.Contains(seriesMember)).GroupBy(Function(r) r(seriesMember).ToString()).ToList()
                If sorting = SortingMode.Ascending Then groups = groups.OrderBy(Function(g) g.Key).ToList()
                If sorting = SortingMode.Descending Then groups = groups.OrderByDescending(Function(g) g.Key).ToList()
                For Each g In groups
                    Dim s As New Series With {.Name = g.Key, .ArgumentDataMember = template.ArgumentDataMember, .ValueDataMembersSerializable = template.ValueDataMembersSerializable,
                        .View = If(template.View, New SideBySideBarSeriesView), .Label = template.Label, .PointOptions = template.PointOptions, .LegendPointOptions = template.LegendPointOptions, .SeriesPointsSorting = template.SeriesPointsSorting}
                    Fill(s, g)
                    result.Add(s)
                Next
            End If
            Return result
        End Function

        Public Function FormatValue(s As Series, v As Double) As String
            Dim opts = If(s.LegendPointOptions IsNot Nothing AndAlso s.LegendPointOptions.ValueNumericOptions.Format <> NumericFormat.General, s.LegendPointOptions, s.PointOptions)
            If opts Is Nothing Then Return v.ToString()
            If opts.ValueNumericOptions.Format = NumericFormat.Currency Then Return v.ToString("C" & opts.ValueNumericOptions.Precision)
            Return v.ToString()
        End Function

        ' A point's label as its PointView asks: the argument, the value, or both.
        Public Function LabelText(s As Series, p As SeriesPoint, valueText As String) As String
            Select Case If(s.PointOptions Is Nothing, PointView.Values, s.PointOptions.PointView)
                Case PointView.Argument : Return p.Argument
                Case PointView.ArgumentAndValues : Return p.Argument & ": " & valueText
                Case Else : Return valueText
            End Select
        End Function

        Public Function Describe(list As List(Of Series)) As List(Of String)
            Dim lines As New List(Of String)
            For Each s In list
                lines.Add("[gráfico] " & s.Name)
                Dim total = s.Points.Sum(Function(p) p.Values(0))
                For Each p In s.Points
                    Dim line = "  " & p.Argument.Replace(vbCrLf, " ").Replace(vbLf, " ") & ": " & FormatValue(s, p.Values(0))
                    If TypeOf s.View Is PieSeriesView AndAlso total <> 0 Then line &= " (" & (p.Values(0) / total).ToString("P1") & ")"
                    lines.Add(line)
                Next
            Next
            Return lines
        End Function
    End Module

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize, DevExpress.XtraPrinting.IPrintable
        Private Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.Chocolate, Color.CadetBlue, Color.OliveDrab, Color.Orchid, Color.SlateGray}
        Private _source As Object

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.White
        End Sub

        Public Property AppearanceName As String
        Public Property PaletteName As String
        Public Property DataAdapter As Object
        Public Property SeriesDataMember As String = ""
        Public Property SeriesSorting As SortingMode
        Public Property Diagram As Diagram
        Public ReadOnly Property BorderOptions As New BorderOptions
        Public ReadOnly Property Legend As New Legend
        Public ReadOnly Property OptionsPrint As New ChartOptionsPrint
        Public ReadOnly Property Titles As New List(Of ChartTitle)
        Public ReadOnly Property Series As New List(Of Series)
        Public ReadOnly Property SeriesTemplate As New Series
        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                If value IsNot Nothing Then Series.AddRange(value)
                Invalidate()
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If TypeOf _source Is IBindingList Then RemoveHandler CType(_source, IBindingList).ListChanged, AddressOf OnListChanged
                _source = value
                If TypeOf _source Is IBindingList Then AddHandler CType(_source, IBindingList).ListChanged, AddressOf OnListChanged
                Invalidate()
            End Set
        End Property

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            Invalidate()
        End Sub

        ''' <summary>
        ''' BeginInit does nothing in this stub and EndInit only repaints, whereas DevExpress holds
        ''' back chart updates between the two calls.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Public Function GetSeries() As List(Of Series)
            Return ChartData.Build(Series, SeriesTemplate, SeriesDataMember, DataSource, "", SeriesSorting)
        End Function

        ' The chart as printed text: titles, then each series with its points.
        Public Function GetPrintText() As String Implements DevExpress.XtraPrinting.IPrintable.GetPrintText
            Dim lines As New List(Of String)
            lines.AddRange(Titles.Where(Function(t) t.Text <> "").Select(Function(t) t.Text))
            lines.AddRange(ChartData.Describe(GetSeries()))
            Return String.Join(Environment.NewLine, lines)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim area = ClientRectangle
            area.Inflate(-10, -10)
            For Each t In Titles.Where(Function(x) x.Text <> "")
                Dim f = If(t.Font, New Font(Font.FontFamily, 12))
                Dim h = CInt(g.MeasureString(t.Text, f).Height)
                TextRenderer.DrawText(g, t.Text, f, New Rectangle(area.X, area.Y, area.Width, h), ForeColor, TextFormatFlags.HorizontalCenter)
                area = New Rectangle(area.X, area.Y + h + 4, area.Width, area.Height - h - 4)
            Next
            Dim list = GetSeries().Where(Function(s) s.Points.Count > 0).ToList()
            If list.Count = 0 OrElse area.Width < 20 OrElse area.Height < 20 Then Return
            ' Only the first series is drawn when it has a pie view, whereas DevExpress draws each
            ' pie series as its own pie.
            If TypeOf list(0).View Is PieSeriesView Then
                DrawPie(g, list(0), area)
            Else
                DrawXY(g, list, area)
            End If
        End Sub

        Private Sub DrawPie(g As Graphics, s As Series, area As Rectangle)
            Dim total = s.Points.Sum(Function(p) Math.Abs(p.Values(0)))
            If total = 0 Then Return
            Dim d = Math.Min(area.Width, area.Height) * 2 \ 3
            Dim pie As New Rectangle(area.X + (area.Width - d) \ 2, area.Y + (area.Height - d) \ 2, d, d)
            Dim start = -90.0F
            For i = 0 To s.Points.Count - 1
                Dim p = s.Points(i)
                Dim sweep = CSng(360 * Math.Abs(p.Values(0)) / total)
                Using b As New SolidBrush(Palette(i Mod Palette.Length))
                    g.FillPie(b, pie, start, sweep)
                End Using
                g.DrawPie(Pens.White, pie, start, sweep)
                If s.Label Is Nothing OrElse s.Label.Visible Then
                    Dim mid = (start + sweep / 2) * Math.PI / 180
                    Dim r = d / 2 + 14
                    Dim text = ChartData.LabelText(s, p, (Math.Abs(p.Values(0)) / total).ToString("P0"))
                    Dim sz = g.MeasureString(text, Font)
                    Dim cx = pie.X + d / 2 + r * Math.Cos(mid)
                    Dim cy = pie.Y + d / 2 + r * Math.Sin(mid)
                    g.DrawString(text, Font, Brushes.Black, CSng(If(Math.Cos(mid) < 0, cx - sz.Width, cx)), CSng(cy - sz.Height / 2))
                End If
                start += sweep
            Next
        End Sub

        Private Sub DrawXY(g As Graphics, list As List(Of Series), area As Rectangle)
            Dim args = list.SelectMany(Function(s) s.Points.Select(Function(p) p.Argument)).Distinct().ToList()
            Dim max = Math.Max(list.Max(Function(s) s.Points.Max(Function(p) p.Values(0))), 0)
            Dim min = Math.Min(list.Min(Function(s) s.Points.Min(Function(p) p.Values(0))), 0)
            If max = min Then max = min + 1
            Dim stepSize = Math.Pow(10, Math.Floor(Math.Log10((max - min) / 4)))
            stepSize *= If((max - min) / stepSize > 20, 5, If((max - min) / stepSize > 8, 2, 1))
            max = Math.Floor(max / stepSize) * stepSize + stepSize
            min = Math.Floor(min / stepSize) * stepSize
            Dim plot As New Rectangle(area.X + 60, area.Y, area.Width - 70, area.Height - 40)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            Dim yOf = Function(v As Double) CSng(plot.Bottom - (v - min) / (max - min) * plot.Height)
            g.DrawLine(Pens.Gray, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Gray, plot.Left, yOf(0), plot.Right, yOf(0))
            Dim xy = TryCast(Diagram, XYDiagram)
            For v = min To If(xy Is Nothing OrElse xy.AxisY.Visible, max + stepSize / 2, min - 1) Step stepSize
                g.DrawString(v.ToString("N0"), Font, Brushes.DimGray, area.X, yOf(v) - 6)
            Next
            Dim slot = plot.Width / Math.Max(1, args.Count)
            For i = 0 To If(xy Is Nothing OrElse xy.AxisX.Visible, args.Count - 1, -1)
                Dim sz = g.MeasureString(args(i), Font)
                g.DrawString(args(i), Font, Brushes.Black, CSng(plot.Left + slot * i + (slot - Math.Min(sz.Width, slot)) / 2), plot.Bottom + 4)
            Next
            For si = 0 To list.Count - 1
                Dim s = list(si)
                Dim color = Palette(si Mod Palette.Length)
                If TypeOf s.View Is LineSeriesView Then
                    Dim pts = s.Points.Select(Function(p) New PointF(CSng(plot.Left + slot * args.IndexOf(p.Argument) + slot / 2), yOf(p.Values(0)))).ToArray()
                    Using pen As New Pen(color, 2)
                        If pts.Length > 1 Then g.DrawLines(pen, pts)
                    End Using
                    For Each p In pts
                        g.FillEllipse(New SolidBrush(color), p.X - 3, p.Y - 3, 6, 6)
                    Next
                Else
                    Dim w = CSng(slot * 0.8 / list.Count)
                    For Each p In s.Points
                        Dim x = CSng(plot.Left + slot * args.IndexOf(p.Argument) + slot * 0.1 + w * si)
                        Dim y0 = yOf(0), y1 = yOf(p.Values(0))
                        Using b As New SolidBrush(color)
                            g.FillRectangle(b, x, Math.Min(y0, y1), Math.Max(1, w - 2), Math.Abs(y0 - y1))
                        End Using
                    Next
                End If
                If s.Label Is Nothing OrElse s.Label.Visible Then
                    For Each p In s.Points
                        Dim x = CSng(plot.Left + slot * args.IndexOf(p.Argument) + slot / 2)
                        Dim text = ChartData.LabelText(s, p, ChartData.FormatValue(s, p.Values(0)))
                        g.DrawString(text, Font, Brushes.Black, x - g.MeasureString(text, Font).Width / 2, yOf(p.Values(0)) - 16)
                    Next
                End If
            Next
            ' The legend is drawn here only for two or more XY series and never for a pie, whereas
            ' DevExpress also shows it for a single series and lists a pie's points in it.
            If Legend.Visible AndAlso list.Count > 1 Then
                Dim ly = area.Y
                For si = 0 To list.Count - 1
                    Using b As New SolidBrush(Palette(si Mod Palette.Length))
                        g.FillRectangle(b, area.Right - 120, ly + 3, 10, 10)
                    End Using
                    g.DrawString(list(si).Name, Font, Brushes.Black, area.Right - 106, ly)
                    ly += 16
                Next
            End If
        End Sub
    End Class

End Namespace
