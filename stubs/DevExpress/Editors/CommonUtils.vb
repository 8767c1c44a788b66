' Stand-in for DevExpress (root, Utils, Data, LookAndFeel, Skins namespaces), written from the program's use.
Namespace DevExpress
    Public Class DxComponent
        Inherits Component
        Implements ISupportInitialize
        Private _initCount As Integer
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then OnEndInit()
        End Sub
        Protected ReadOnly Property IsInitializing As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property
        Protected Overridable Sub OnEndInit()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum
    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
        Near = Top
        Far = Bottom
    End Enum
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property HighPriority As Boolean
    End Class

    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _h As HorzAlignment
        Private _v As VertAlignment
        Private _wrap As WordWrap
        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value
                _owner.Options.UseTextOptions = True
                _owner.OnChanged()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value
                _owner.Options.UseTextOptions = True
                _owner.OnChanged()
            End Set
        End Property
        Public Property WordWrap As WordWrap
            Get
                Return _wrap
            End Get
            Set(value As WordWrap)
                _wrap = value
                _owner.Options.UseTextOptions = True
                _owner.OnChanged()
            End Set
        End Property
        Public Function ToContentAlignment() As ContentAlignment
            Dim col = If(_h = HorzAlignment.Center, 1, If(_h = HorzAlignment.Far, 2, 0))
            Dim row = If(_v = VertAlignment.Top, 0, If(_v = VertAlignment.Bottom, 2, 1))
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
        Public Function ToHorizontalAlignment() As HorizontalAlignment
            Return If(_h = HorzAlignment.Center, HorizontalAlignment.Center, If(_h = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left))
        End Function
    End Class

    ' One appearance (colours, font, text layout); the owner listens to Changed and applies what its Options say.
    Public Class AppearanceObject
        Private _backColor, _backColor2, _foreColor, _borderColor As Color
        Private _font As Font
        Private _gradient As Drawing2D.LinearGradientMode
        Public Event Changed As EventHandler
        Public Sub New()
            TextOptions = New TextOptions(Me)
        End Sub
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions
        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Options.UseBackColor = True
                OnChanged()
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return _backColor2
            End Get
            Set(value As Color)
                _backColor2 = value
                OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                Options.UseForeColor = True
                OnChanged()
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Options.UseBorderColor = True
                OnChanged()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = True
                OnChanged()
            End Set
        End Property
        Public Property GradientMode As Drawing2D.LinearGradientMode
            Get
                Return _gradient
            End Get
            Set(value As Drawing2D.LinearGradientMode)
                _gradient = value
                OnChanged()
            End Set
        End Property
        ' Puts the colours and font that Options switch on into a control.
        Public Sub ApplyTo(c As Control, Optional backColor As Boolean = True, Optional font As Boolean = True)
            If backColor AndAlso Options.UseBackColor AndAlso Not _backColor.IsEmpty Then c.BackColor = _backColor
            If Options.UseForeColor AndAlso Not _foreColor.IsEmpty Then c.ForeColor = _foreColor
            If font AndAlso Options.UseFont AndAlso _font IsNot Nothing Then c.Font = _font
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(FormatString) OrElse FormatType = FormatType.None Then Return Convert.ToString(value)
            Dim fmt = If(FormatString.Contains("{"), FormatString, "{0:" & FormatString & "}")
            Try
                Return String.Format(fmt, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    <Serializable>
    Public Class ImageCollectionStreamer
        Public Sub New()
        End Sub
    End Class

    ' A list of images, kept in an ImageList so WinForms controls can show them.
    Public Class ImageCollection
        Inherits DxComponent
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public ReadOnly Property ImageList As New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}
        Public Property ImageSize As Size
            Get
                Return ImageList.ImageSize
            End Get
            Set(value As Size)
                ImageList.ImageSize = value
            End Set
        End Property
        ''' <summary>
        ''' Setting ImageStream loads no images in this stub, because ImageCollectionStreamer
        ''' carries no data and nothing reads the property. In DevExpress the streamer holds the
        ''' images saved by the designer, and setting it fills Images.
        ''' </summary>
        Public Property ImageStream As ImageCollectionStreamer
        Public ReadOnly Property Images As ImageList.ImageCollection
            Get
                Return ImageList.Images
            End Get
        End Property
        Public Shared Function ToImageList(images As Object) As ImageList
            If TypeOf images Is ImageCollection Then Return DirectCast(images, ImageCollection).ImageList
            Return TryCast(images, ImageList)
        End Function
    End Class
End Namespace

Namespace DevExpress.Utils.Menu
    ''' <summary>
    ''' DXPopupMenu has no members in this stub. In DevExpress it holds menu items and can be shown
    ''' as a context menu.
    ''' </summary>
    Public Class DXPopupMenu
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    Public Class GraphicsCache
    End Class
End Namespace

Namespace DevExpress.Utils.Win
    Public Interface IPopupControl
    End Interface
End Namespace

Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum
    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum
    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        [DateTime]
        [String]
        [Boolean]
        [Object]
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    ''' <summary>
    ''' These properties are only stored in this stub and change no drawing. In DevExpress,
    ''' SkinName, UseDefaultLookAndFeel and ParentLookAndFeel decide which skin the owning control
    ''' paints with.
    ''' </summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property ParentLookAndFeel As UserLookAndFeel
    End Class
End Namespace

Namespace DevExpress.LookAndFeel.Helpers
    Public Interface ISupportLookAndFeel
    End Interface
End Namespace

Namespace DevExpress.Skins
    Public Class SkinManager
    End Class
End Namespace
