' Stand-in for DevExpress (XtraEditors.Mask, .Controls and .Repository: editor settings), written from the program's use.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum
    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType
        Public Property SaveLiteral As Boolean = True
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        [Default]
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        MiddleTop = TopCenter
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph
        Left = 4
        Down = 3
        Delete = 13
        DropDown = 10
        Combo = 6
    End Enum
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum
    Public Enum ShowDropDown
        SingleClick
        DoubleClick
        Never
    End Enum
    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        Squeeze
    End Enum
    Public Enum StyleIndeterminate
        Grayed
        Unchecked
        Inactive
    End Enum
    Public Enum DateEditCalendarViewType
        [Default]
        MonthInfo
    End Enum
    Public Enum PopupBorderStyles
        [Default]
        NoBorder
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Combo)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageLocation As ImageLocation, image As Image)
            Me.Kind = kind
            Me.Caption = caption
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            Me.IsLeft = isLeft
            Me.ImageLocation = imageLocation
            Me.Image = image
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut, appearance As SerializableAppearanceObject)
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image)
            Me.Shortcut = shortcut
            Me.Appearance = appearance
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property ImageLocation As ImageLocation
        Public Property Image As Image
        Public Property Shortcut As KeyShortcut
        Public Property Appearance As SerializableAppearanceObject
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class
    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class
    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

    Public Class LookUpColumnInfo
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment)
            Me.New(fieldName, caption)
            Me.Width = width
            Format.FormatType = formatType
            Format.FormatString = formatString
            Me.Visible = visible
            Me.Alignment = alignment
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, sortOrder As Data.ColumnSortOrder)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment)
            Me.SortOrder = sortOrder
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer = 20
        Public ReadOnly Property Format As New FormatInfo
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As Data.ColumnSortOrder
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits Collection(Of LookUpColumnInfo)
        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                Add(c)
            Next
        End Sub
    End Class

    ' Items of a combo box; tells its owner when it changes.
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)
        Public Event Changed As EventHandler
        Public Sub AddRange(values As Object())
            For Each v In values
                Items.Add(v)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ImageComboBoxItem
        Public Sub New()
        End Sub
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub
        Public Property Description As String = ""
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class CheckedListBoxItem
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property CheckState As CheckState
        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits Collection(Of CheckedListBoxItem)
        Public Event Changed As EventHandler
        Public Overloads Sub Add(value As Object)
            MyBase.Add(If(TryCast(value, CheckedListBoxItem), New CheckedListBoxItem(value)))
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ' The settings of an editor (its Properties) or of a grid cell editor.
    Public Class RepositoryItem
        Inherits DxComponent
        Private _readOnly As Boolean
        Public Event PropertiesChanged As EventHandler
        Public Event Click As EventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            For Each a In {Appearance, AppearanceFocused, AppearanceDisabled, AppearanceReadOnly}
                AddHandler a.Changed, Sub() OnPropertiesChanged()
            Next
        End Sub
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property BorderStyle As BorderStyles
        Public Property NullText As String = ""
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnPropertiesChanged()
            End Set
        End Property
        Protected Sub OnPropertiesChanged()
            If Not IsInitializing Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnEndInit()
            OnPropertiesChanged()
        End Sub
        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
        Friend Overridable Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        ' Text of a value as this editor shows it (grid cells use it too).
        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public ReadOnly Property Mask As New MaskProperties
        Public Property MaxLength As Integer
        Public Property CharacterCasing As CharacterCasing
        Public Property PasswordChar As Char
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If DisplayFormat.FormatType <> FormatType.None AndAlso DisplayFormat.FormatString <> "" Then Return DisplayFormat.GetDisplayText(value)
            ' Here the edit mask formats Date and numeric values for display even when
            ' UseMaskAsDisplayFormat is False, whereas DevExpress formats display text with the
            ' mask only when that flag is True.
            If Mask.EditMask <> "" AndAlso (TypeOf value Is Date OrElse (IsNumeric(value) AndAlso Not TypeOf value Is String)) Then
                Try
                    Return String.Format("{0:" & Mask.EditMask & "}", value)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property ButtonsStyle As BorderStyles
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            AddHandler Items.Changed, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Friend Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property ShowDropDown As ShowDropDown
        Public Function ItemOf(value As Object) As ImageComboBoxItem
            For Each o In Items
                Dim it = TryCast(o, ImageComboBoxItem)
                If it IsNot Nothing AndAlso Object.Equals(it.Value, value) Then Return it
            Next
            Return Nothing
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            Dim it = ItemOf(value)
            Return If(it Is Nothing OrElse it.Description = "", MyBase.GetDisplayText(value), it.Description)
        End Function
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            AddHandler Items.Changed, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Items As New CheckedListBoxItemCollection
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property SeparatorChar As Char = ","c
        Public Property ShowAllItemCaption As String = ""
        Public Property ShowAllItemVisible As Boolean = True
        Public Property PopupFormMinSize As Size
    End Class

    ' DataSource rows listed by DisplayMember and keyed by ValueMember.
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property
        Public Function GetList() As IList
            If _dataSource Is Nothing Then Return Nothing
            Return TryCast(ListBindingHelper.GetList(_dataSource), IList)
        End Function
        Public Shared Function GetField(row As Object, member As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(member) Then Return row
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then Return If(drv.Row.Table.Columns.Contains(member), drv(member), Nothing)
            Dim pd = TypeDescriptor.GetProperties(row).Find(member, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(row))
        End Function
        ' Two keys are the same when equal as numbers, dates or text (code passes Integer literals for Int16/Decimal keys).
        Public Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) Then Return b Is Nothing OrElse IsDBNull(b)
            If b Is Nothing OrElse IsDBNull(b) Then Return False
            If Object.Equals(a, b) Then Return True
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not (TypeOf a Is String AndAlso TypeOf b Is String) Then
                Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            End If
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function
        Public Function GetRowByKeyValue(value As Object) As Object
            Dim list = GetList()
            If list Is Nothing Then Return Nothing
            For Each row In list
                If SameValue(GetField(row, ValueMember), value) Then Return row
            Next
            Return Nothing
        End Function
        Public Overrides Function GetDisplayText(value As Object) As String
            Dim row = GetRowByKeyValue(value)
            If row Is Nothing Then Return If(value Is Nothing OrElse IsDBNull(value), NullText, "")
            Return Convert.ToString(GetField(row, DisplayMember))
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit
        Public Property MinValue As Date
        Public Property MaxValue As Date
        Public Overrides Function GetDisplayText(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString(RepositoryItemDateEdit.DateFormat(Mask.EditMask))
            Return MyBase.GetDisplayText(value)
        End Function
        Public Shared Function DateFormat(editMask As String) As String
            ' An empty or one-letter mask such as "d" becomes the fixed pattern dd/MM/yyyy in this
            ' stub, whereas DevExpress reads a one-letter standard date format by the current
            ' culture's patterns.
            If String.IsNullOrEmpty(editMask) OrElse editMask.Length = 1 Then Return "dd/MM/yyyy"
            Return editMask
        End Function
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemButtonEdit
        Public Property Precision As Integer = 2
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemButtonEdit
        Public Property ShowCustomColors As Boolean = True
        Public Property ShowSystemColors As Boolean = True
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""
        Public Event CheckedChanged As EventHandler
        Public Property AutoWidth As Boolean
        Public Property NullStyle As StyleIndeterminate
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnPropertiesChanged()
            End Set
        End Property
        Friend Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemButtonEdit
        Public Property Images As Object
        Public Property SizeMode As PictureSizeMode
        Public Property ShowDropDown As ShowDropDown
        Public Property ShowMenu As Boolean = True
        Public Property ShowPopupShadow As Boolean = True
        Public Property PopupBorderStyle As PopupBorderStyles
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
    End Class
End Namespace
